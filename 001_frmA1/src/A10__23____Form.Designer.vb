Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統23輸入文字Form
    Inherits Vic.frm基底增修
#Region "Windows 窗體設計工具產生的程式碼"

    '表單覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows 窗體設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows 窗體設計工具所需的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VicText輸入 = New Vic.VicText()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
        Me.vBas襯底Panel.Controls.Add(Me.VicText輸入)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(631, 133)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 184)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(631, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.Gold
        Me.vBas標題Panel.Size = New System.Drawing.Size(631, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(495, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(362, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(229, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(631, 238)
        '
        'VicText輸入
        '
        Me.VicText輸入.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText輸入.Location = New System.Drawing.Point(28, 48)
        Me.VicText輸入.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText輸入.Modified = False
        Me.VicText輸入.Name = "VicText輸入"
        Me.VicText輸入.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VicText輸入.Size = New System.Drawing.Size(572, 35)
        Me.VicText輸入.TabIndex = 0
        Me.VicText輸入.vvDefault = ""
        Me.VicText輸入.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText輸入.vvFormatString = ""
        Me.VicText輸入.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText輸入.vvMaskWidth = 454
        Me.VicText輸入.vv允許符號 = ""
        Me.VicText輸入.vv標題文字 = "輸入資料:"
        Me.VicText輸入.vv注釋文字 = ""
        Me.VicText輸入.vv空白填值 = ""
        '
        'A10系統23輸入文字Form
        '
        Me.ClientSize = New System.Drawing.Size(631, 238)
        Me.Name = "A10系統23輸入文字Form"
        Me.v1操作模式 = Vic.E0_操作模式.修改
        Me.v1標題文字 = "修 改"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents VicText輸入 As Vic.VicText
#End Region
End Class
