<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1112增修印式Form
    Inherits Vic.frm最底層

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
        Me.components = New System.ComponentModel.Container
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel
        Me.vBas取消Button = New System.Windows.Forms.Button
        Me.vBas儲存Button = New System.Windows.Forms.Button
        Me.vBas標題Panel = New System.Windows.Forms.Panel
        Me.vBas標題Label = New System.Windows.Forms.Label
        Me.vBas襯底Panel = New System.Windows.Forms.Panel
        Me.VicNumeric後版數 = New Vic.VicNumeric
        Me.VicNumeric前版數 = New Vic.VicNumeric
        Me.VicCombo對應政策 = New Vic.VicCombo
        Me.VicText印刷方式 = New Vic.VicText
        Me.vBas最底層Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas標題Panel.SuspendLayout()
        Me.vBas襯底Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vBas襯底Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas標題Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas按鈕Panel)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(479, 369)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 315)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(479, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(343, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 1
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存Button.Location = New System.Drawing.Point(210, 8)
        Me.vBas儲存Button.Name = "vBas儲存Button"
        Me.vBas儲存Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas儲存Button.TabIndex = 0
        Me.vBas儲存Button.Text = "儲 存"
        Me.vBas儲存Button.UseVisualStyleBackColor = True
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
        Me.vBas標題Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas標題Panel.Controls.Add(Me.vBas標題Label)
        Me.vBas標題Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.vBas標題Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Panel.Name = "vBas標題Panel"
        Me.vBas標題Panel.Size = New System.Drawing.Size(479, 51)
        Me.vBas標題Panel.TabIndex = 4
        '
        'vBas標題Label
        '
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(477, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric後版數)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric前版數)
        Me.vBas襯底Panel.Controls.Add(Me.VicCombo對應政策)
        Me.vBas襯底Panel.Controls.Add(Me.VicText印刷方式)
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(479, 264)
        Me.vBas襯底Panel.TabIndex = 5
        '
        'VicNumeric後版數
        '
        Me.VicNumeric後版數.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric後版數.Location = New System.Drawing.Point(70, 181)
        Me.VicNumeric後版數.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric後版數.Name = "VicNumeric後版數"
        Me.VicNumeric後版數.ReadOnly = True
        Me.VicNumeric後版數.Size = New System.Drawing.Size(337, 31)
        Me.VicNumeric後版數.TabIndex = 3
        Me.VicNumeric後版數.Text = "0"
        Me.VicNumeric後版數.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VicNumeric後版數.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric後版數.vvBackColor = System.Drawing.Color.PowderBlue
        Me.VicNumeric後版數.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric後版數.vvFormatString = ""
        Me.VicNumeric後版數.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric後版數.vvMaskTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VicNumeric後版數.vvMaskWidth = 188
        Me.VicNumeric後版數.vv標題文字 = "預設 後 版 數:"
        Me.VicNumeric後版數.vv注釋文字 = ""
        Me.VicNumeric後版數.vv空白填值 = "0"
        '
        'VicNumeric前版數
        '
        Me.VicNumeric前版數.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric前版數.Location = New System.Drawing.Point(70, 143)
        Me.VicNumeric前版數.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric前版數.Name = "VicNumeric前版數"
        Me.VicNumeric前版數.ReadOnly = True
        Me.VicNumeric前版數.Size = New System.Drawing.Size(337, 31)
        Me.VicNumeric前版數.TabIndex = 2
        Me.VicNumeric前版數.Text = "0"
        Me.VicNumeric前版數.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VicNumeric前版數.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VicNumeric前版數.vvBackColor = System.Drawing.Color.PowderBlue
        Me.VicNumeric前版數.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric前版數.vvFormatString = ""
        Me.VicNumeric前版數.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric前版數.vvMaskTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VicNumeric前版數.vvMaskWidth = 188
        Me.VicNumeric前版數.vv標題文字 = "預設 前 版 數:"
        Me.VicNumeric前版數.vv注釋文字 = ""
        Me.VicNumeric前版數.vv空白填值 = "0"
        '
        'VicCombo對應政策
        '
        Me.VicCombo對應政策.DataSource = Nothing
        Me.VicCombo對應政策.DisplayMember = ""
        Me.VicCombo對應政策.DroppedDown = False
        Me.VicCombo對應政策.Location = New System.Drawing.Point(70, 105)
        Me.VicCombo對應政策.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicCombo對應政策.Name = "VicCombo對應政策"
        Me.VicCombo對應政策.SelectedIndex = -1
        Me.VicCombo對應政策.SelectedItem = Nothing
        Me.VicCombo對應政策.SelectedText = ""
        Me.VicCombo對應政策.SelectedValue = Nothing
        Me.VicCombo對應政策.Size = New System.Drawing.Size(337, 28)
        Me.VicCombo對應政策.TabIndex = 1
        Me.VicCombo對應政策.ValueMember = ""
        Me.VicCombo對應政策.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo對應政策.vvFormatString = ""
        Me.VicCombo對應政策.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo對應政策.vvMaskWidth = 188
        Me.VicCombo對應政策.vv允許符號 = ""
        Me.VicCombo對應政策.vv標題文字 = "系統 對應政策:"
        Me.VicCombo對應政策.vv注釋文字 = ""
        Me.VicCombo對應政策.vv空白填值 = ""
        '
        'VicText印刷方式
        '
        Me.VicText印刷方式.Location = New System.Drawing.Point(70, 50)
        Me.VicText印刷方式.Margin = New System.Windows.Forms.Padding(0, 0, 0, 18)
        Me.VicText印刷方式.MaxLength = 8
        Me.VicText印刷方式.Modified = False
        Me.VicText印刷方式.Name = "VicText印刷方式"
        Me.VicText印刷方式.Size = New System.Drawing.Size(337, 31)
        Me.VicText印刷方式.TabIndex = 0
        Me.VicText印刷方式.vvDefault = ""
        Me.VicText印刷方式.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText印刷方式.vvFormatString = ""
        Me.VicText印刷方式.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText印刷方式.vvMaskWidth = 188
        Me.VicText印刷方式.vv允許符號 = ""
        Me.VicText印刷方式.vv標題文字 = "　　 印刷方式:"
        Me.VicText印刷方式.vv注釋文字 = ""
        Me.VicText印刷方式.vv空白填值 = ""
        '
        'A1112增修印式Form
        '
        Me.ClientSize = New System.Drawing.Size(479, 369)
        Me.Name = "A10系統242增修印式Form"
        Me.Text = "印刷方式"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas標題Panel.ResumeLayout(False)
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents vBas按鈕Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas取消Button As System.Windows.Forms.Button
    Protected WithEvents vBas儲存Button As System.Windows.Forms.Button
    Protected Friend WithEvents vBas標題Panel As System.Windows.Forms.Panel
    Private WithEvents vBas標題Label As System.Windows.Forms.Label
    Protected Friend WithEvents vBas襯底Panel As System.Windows.Forms.Panel
    Friend WithEvents VicText印刷方式 As Vic.VicText
    Friend WithEvents VicNumeric前版數 As Vic.VicNumeric
    Friend WithEvents VicCombo對應政策 As Vic.VicCombo
    Friend WithEvents VicNumeric後版數 As Vic.VicNumeric
End Class
