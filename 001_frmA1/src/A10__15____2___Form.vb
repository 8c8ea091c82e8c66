' Designer-generated partial of a form built on Vic.frm最底層 that declares its label controls and
' two private fields, a string list and a bitmap. Its Dispose override releases the designer's
' component container only on an explicit dispose call, then always hands control to the base
' form's Dispose so the inherited cleanup still runs.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class A10系統15統計圖_2_長條Form
    Inherits Vic.frm最底層

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' The 24 labels vvLabelR00 through vvLabelR23 are declared WithEvents, so event handlers
    ''' elsewhere in the partial class can attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents vvLabelR00 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR23 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR22 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR21 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR20 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR19 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR18 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR17 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR16 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR15 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR14 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR13 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR12 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR11 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR10 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR09 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR08 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR07 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR06 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR05 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR04 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR03 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR02 As System.Windows.Forms.Label
    Friend WithEvents vvLabelR01 As System.Windows.Forms.Label

    Private m_Lst金額與名稱 As System.Collections.Generic.List(Of String)
    Private m_Image As System.Drawing.Bitmap

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing unless designer code created a container, so the check avoids a
        ' null call, and disposing is False on the finalizer path, where managed objects must not
        ' be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not the branch above ran, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
