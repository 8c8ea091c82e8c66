<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1132增修停機原因Form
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
        Me.components = New System.ComponentModel.Container()
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel()
        Me.vBas取消Button = New System.Windows.Forms.Button()
        Me.vBas儲存Button = New System.Windows.Forms.Button()
        Me.vBas標題Panel = New System.Windows.Forms.Panel()
        Me.vBas標題Label = New System.Windows.Forms.Label()
        Me.vBas襯底Panel = New System.Windows.Forms.Panel()
        Me.VicText停機摘要 = New Vic.VicText()
        Me.VicNumeric停機原因 = New Vic.VicNumeric()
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
        Me.vBas最底層Panel.Size = New System.Drawing.Size(956, 308)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 254)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(956, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(820, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 1
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存Button.Location = New System.Drawing.Point(687, 8)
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
        Me.vBas標題Panel.Size = New System.Drawing.Size(956, 51)
        Me.vBas標題Panel.TabIndex = 4
        '
        'vBas標題Label
        '
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(954, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Controls.Add(Me.VicText停機摘要)
        Me.vBas襯底Panel.Controls.Add(Me.VicNumeric停機原因)
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(956, 203)
        Me.vBas襯底Panel.TabIndex = 5
        '
        'VicText停機摘要
        '
        Me.VicText停機摘要.Location = New System.Drawing.Point(36, 112)
        Me.VicText停機摘要.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText停機摘要.MaxLength = 50
        Me.VicText停機摘要.Modified = False
        Me.VicText停機摘要.Name = "VicText停機摘要"
        Me.VicText停機摘要.Size = New System.Drawing.Size(883, 31)
        Me.VicText停機摘要.TabIndex = 3
        Me.VicText停機摘要.vvDefault = ""
        Me.VicText停機摘要.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText停機摘要.vvFormatString = ""
        Me.VicText停機摘要.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText停機摘要.vvMaskWidth = 784
        Me.VicText停機摘要.vv允許符號 = ""
        Me.VicText停機摘要.vv標題文字 = "停機摘要:"
        Me.VicText停機摘要.vv注釋文字 = ""
        Me.VicText停機摘要.vv空白填值 = ""
        '
        'VicNumeric停機原因
        '
        Me.VicNumeric停機原因.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric停機原因.Location = New System.Drawing.Point(36, 57)
        Me.VicNumeric停機原因.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicNumeric停機原因.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.VicNumeric停機原因.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric停機原因.Name = "VicNumeric停機原因"
        Me.VicNumeric停機原因.Size = New System.Drawing.Size(221, 31)
        Me.VicNumeric停機原因.TabIndex = 2
        Me.VicNumeric停機原因.Text = "1"
        Me.VicNumeric停機原因.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VicNumeric停機原因.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric停機原因.vvDefault = 1
        Me.VicNumeric停機原因.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric停機原因.vvFormatString = ""
        Me.VicNumeric停機原因.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric停機原因.vvMaskTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VicNumeric停機原因.vvMaskWidth = 122
        Me.VicNumeric停機原因.vv標題文字 = "停機原因:"
        Me.VicNumeric停機原因.vv注釋文字 = ""
        Me.VicNumeric停機原因.vv空白填值 = "1"
        '
        'A1132增修停機原因Form
        '
        Me.ClientSize = New System.Drawing.Size(956, 308)
        Me.Name = "A1132增修停機原因Form"
        Me.Text = "停機原因"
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
    Friend WithEvents VicText停機摘要 As Vic.VicText
    Friend WithEvents VicNumeric停機原因 As Vic.VicNumeric
End Class
