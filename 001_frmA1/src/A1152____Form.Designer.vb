Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1152增修項目Form
    Inherits Vic.frm基底增修

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VicTextA = New Vic.VicText
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.Controls.Add(Me.VicTextA)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(382, 114)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 165)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(382, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.Size = New System.Drawing.Size(382, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(246, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(113, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(-20, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(382, 219)
        '
        'VicTextA
        '
        Me.VicTextA.Location = New System.Drawing.Point(19, 39)
        Me.VicTextA.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicTextA.Modified = False
        Me.VicTextA.Name = "VicTextA"
        Me.VicTextA.Size = New System.Drawing.Size(342, 31)
        Me.VicTextA.TabIndex = 0
        Me.VicTextA.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６"
        Me.VicTextA.vvDefault = ""
        Me.VicTextA.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicTextA.vvFormatString = ""
        Me.VicTextA.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicTextA.vvMaskWidth = 183
        Me.VicTextA.vv允許符號 = ""
        Me.VicTextA.vv標題文字 = "１２３４５６７:"
        Me.VicTextA.vv注釋文字 = ""
        Me.VicTextA.vv空白填值 = ""
        '
        'A1152增修項目Form
        '
        Me.ClientSize = New System.Drawing.Size(382, 219)
        Me.Name = "A1152增修項目Form"
        Me.Text = "預設項目"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents VicTextA As Vic.VicText

End Class
