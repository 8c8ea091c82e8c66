' Designer part of a form derived from Vic.frm最底層: disposal releases the component container, and
' two fields hold a string list and a bitmap.
Imports Vic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class A10系統15統計圖_1_長條Form
    Inherits Vic.frm最底層

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped during finalization or when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Private m_Lst金額與名稱 As List(Of String)
    Private m_Image As Bitmap
End Class
