<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統34更改密碼Form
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
    '請不要使用程式碼編輯工具進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.VicLabel員工代號 = New Vic.VicLabel
        Me.VicLabel員工姓名 = New Vic.VicLabel
        Me.VicLabel舊帳號 = New Vic.VicLabel
        Me.VicText舊密碼 = New Vic.VicText
        Me.VicText新帳號 = New Vic.VicText
        Me.VicText新密碼1 = New Vic.VicText
        Me.VicText新密碼2 = New Vic.VicText
        Me.Label1 = New System.Windows.Forms.Label
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
        Me.vBas襯底Panel.Controls.Add(Me.Label1)
        Me.vBas襯底Panel.Controls.Add(Me.VicText新密碼2)
        Me.vBas襯底Panel.Controls.Add(Me.VicText新密碼1)
        Me.vBas襯底Panel.Controls.Add(Me.VicText新帳號)
        Me.vBas襯底Panel.Controls.Add(Me.VicText舊密碼)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel舊帳號)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel員工姓名)
        Me.vBas襯底Panel.Controls.Add(Me.VicLabel員工代號)
        Me.vBas襯底Panel.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas襯底Panel.Size = New System.Drawing.Size(438, 434)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 485)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(438, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.Gold
        Me.vBas標題Panel.Size = New System.Drawing.Size(438, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(302, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(169, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(36, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(438, 539)
        '
        'VicLabel員工代號
        '
        Me.VicLabel員工代號.Location = New System.Drawing.Point(49, 34)
        Me.VicLabel員工代號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel員工代號.Name = "VicLabel員工代號"
        Me.VicLabel員工代號.Size = New System.Drawing.Size(339, 35)
        Me.VicLabel員工代號.TabIndex = 48
        Me.VicLabel員工代號.TabStop = False
        Me.VicLabel員工代號.vvDefault = ""
        Me.VicLabel員工代號.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel員工代號.vvFormatString = ""
        Me.VicLabel員工代號.vvMaskBackColor遮罩 = System.Drawing.SystemColors.InactiveCaption
        Me.VicLabel員工代號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel員工代號.vvMaskWidth = 221
        Me.VicLabel員工代號.vv標題文字 = "員工代號:"
        Me.VicLabel員工代號.vv注釋文字 = ""
        Me.VicLabel員工代號.vv空白填值 = ""
        '
        'VicLabel員工姓名
        '
        Me.VicLabel員工姓名.Location = New System.Drawing.Point(49, 76)
        Me.VicLabel員工姓名.Margin = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.VicLabel員工姓名.Name = "VicLabel員工姓名"
        Me.VicLabel員工姓名.Size = New System.Drawing.Size(339, 35)
        Me.VicLabel員工姓名.TabIndex = 49
        Me.VicLabel員工姓名.TabStop = False
        Me.VicLabel員工姓名.vvDefault = ""
        Me.VicLabel員工姓名.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel員工姓名.vvFormatString = ""
        Me.VicLabel員工姓名.vvMaskBackColor遮罩 = System.Drawing.SystemColors.InactiveCaption
        Me.VicLabel員工姓名.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel員工姓名.vvMaskWidth = 221
        Me.VicLabel員工姓名.vv標題文字 = "員工姓名:"
        Me.VicLabel員工姓名.vv注釋文字 = ""
        Me.VicLabel員工姓名.vv空白填值 = ""
        '
        'VicLabel舊帳號
        '
        Me.VicLabel舊帳號.Location = New System.Drawing.Point(49, 136)
        Me.VicLabel舊帳號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel舊帳號.Name = "VicLabel舊帳號"
        Me.VicLabel舊帳號.Size = New System.Drawing.Size(339, 35)
        Me.VicLabel舊帳號.TabIndex = 50
        Me.VicLabel舊帳號.TabStop = False
        Me.VicLabel舊帳號.vvDefault = ""
        Me.VicLabel舊帳號.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel舊帳號.vvFormatString = ""
        Me.VicLabel舊帳號.vvMaskBackColor遮罩 = System.Drawing.SystemColors.InactiveCaption
        Me.VicLabel舊帳號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel舊帳號.vvMaskWidth = 221
        Me.VicLabel舊帳號.vv標題文字 = "舊 帳 號:"
        Me.VicLabel舊帳號.vv注釋文字 = ""
        Me.VicLabel舊帳號.vv空白填值 = ""
        '
        'VicText舊密碼
        '
        Me.VicText舊密碼.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText舊密碼.Location = New System.Drawing.Point(49, 178)
        Me.VicText舊密碼.Margin = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.VicText舊密碼.MaxLength = 16
        Me.VicText舊密碼.Modified = False
        Me.VicText舊密碼.Name = "VicText舊密碼"
        Me.VicText舊密碼.Size = New System.Drawing.Size(339, 35)
        Me.VicText舊密碼.TabIndex = 51
        Me.VicText舊密碼.vvDefault = ""
        Me.VicText舊密碼.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText舊密碼.vvFormatString = ""
        Me.VicText舊密碼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText舊密碼.vvMaskWidth = 221
        Me.VicText舊密碼.vv允許符號 = ""
        Me.VicText舊密碼.vv標題文字 = "舊 密 碼:"
        Me.VicText舊密碼.vv注釋文字 = ""
        Me.VicText舊密碼.vv空白填值 = ""
        '
        'VicText新帳號
        '
        Me.VicText新帳號.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText新帳號.Location = New System.Drawing.Point(49, 238)
        Me.VicText新帳號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText新帳號.MaxLength = 16
        Me.VicText新帳號.Modified = False
        Me.VicText新帳號.Name = "VicText新帳號"
        Me.VicText新帳號.Size = New System.Drawing.Size(339, 35)
        Me.VicText新帳號.TabIndex = 52
        Me.VicText新帳號.vvDefault = ""
        Me.VicText新帳號.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText新帳號.vvFormatString = ""
        Me.VicText新帳號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText新帳號.vvMaskWidth = 221
        Me.VicText新帳號.vv允許符號 = ""
        Me.VicText新帳號.vv標題文字 = "新 帳 號:"
        Me.VicText新帳號.vv注釋文字 = ""
        Me.VicText新帳號.vv空白填值 = ""
        '
        'VicText新密碼1
        '
        Me.VicText新密碼1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText新密碼1.Location = New System.Drawing.Point(49, 285)
        Me.VicText新密碼1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText新密碼1.MaxLength = 16
        Me.VicText新密碼1.Modified = False
        Me.VicText新密碼1.Name = "VicText新密碼1"
        Me.VicText新密碼1.Size = New System.Drawing.Size(339, 35)
        Me.VicText新密碼1.TabIndex = 53
        Me.VicText新密碼1.vvDefault = ""
        Me.VicText新密碼1.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText新密碼1.vvFormatString = ""
        Me.VicText新密碼1.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText新密碼1.vvMaskWidth = 221
        Me.VicText新密碼1.vv允許符號 = ""
        Me.VicText新密碼1.vv標題文字 = "新 密 碼:"
        Me.VicText新密碼1.vv注釋文字 = ""
        Me.VicText新密碼1.vv空白填值 = ""
        '
        'VicText新密碼2
        '
        Me.VicText新密碼2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicText新密碼2.Location = New System.Drawing.Point(49, 327)
        Me.VicText新密碼2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText新密碼2.MaxLength = 16
        Me.VicText新密碼2.Modified = False
        Me.VicText新密碼2.Name = "VicText新密碼2"
        Me.VicText新密碼2.Size = New System.Drawing.Size(339, 35)
        Me.VicText新密碼2.TabIndex = 54
        Me.VicText新密碼2.vvDefault = ""
        Me.VicText新密碼2.vvFont = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText新密碼2.vvFormatString = ""
        Me.VicText新密碼2.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText新密碼2.vvMaskWidth = 221
        Me.VicText新密碼2.vv允許符號 = ""
        Me.VicText新密碼2.vv標題文字 = "確認密碼:"
        Me.VicText新密碼2.vv注釋文字 = ""
        Me.VicText新密碼2.vv空白填值 = ""
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("細明體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(0, 388)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 44)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "注意: 本系統 帳號 與 密碼 均認英文字母大小寫"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A10系統34更改密碼Form
        '
        Me.ClientSize = New System.Drawing.Size(438, 539)
        Me.Name = "A10系統34更改密碼Form"
        Me.Tag = ""
        Me.Text = "更改密碼"
        Me.v1操作模式 = Vic.E0_操作模式.更改密碼
        Me.v1標題文字 = "<< 更 改 密 碼 >>"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VicLabel員工代號 As Vic.VicLabel
    Friend WithEvents VicLabel舊帳號 As Vic.VicLabel
    Friend WithEvents VicLabel員工姓名 As Vic.VicLabel
    Friend WithEvents VicText新帳號 As Vic.VicText
    Friend WithEvents VicText舊密碼 As Vic.VicText
    Friend WithEvents VicText新密碼2 As Vic.VicText
    Friend WithEvents VicText新密碼1 As Vic.VicText
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
