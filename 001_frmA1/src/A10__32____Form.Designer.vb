<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統32確認帳密Form
    Inherits Pridania.frm基底增修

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
        Me.vvTextBoxPassword = New System.Windows.Forms.TextBox()
        Me.vvTextBoxUsername = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
        Me.vBas襯底Panel.Controls.Add(Me.Label2)
        Me.vBas襯底Panel.Controls.Add(Me.Label1)
        Me.vBas襯底Panel.Controls.Add(Me.UsernameLabel)
        Me.vBas襯底Panel.Controls.Add(Me.vvTextBoxPassword)
        Me.vBas襯底Panel.Controls.Add(Me.PasswordLabel)
        Me.vBas襯底Panel.Controls.Add(Me.vvTextBoxUsername)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(558, 267)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.vvTextBoxUsername, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.PasswordLabel, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.vvTextBoxPassword, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.UsernameLabel, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.Label1, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.Label2, 0)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(558, 372)
        '
        'vvTextBoxPassword
        '
        Me.vvTextBoxPassword.Location = New System.Drawing.Point(293, 61)
        Me.vvTextBoxPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.vvTextBoxPassword.MaxLength = 16
        Me.vvTextBoxPassword.Name = "vvTextBoxPassword"
        Me.vvTextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.vvTextBoxPassword.Size = New System.Drawing.Size(235, 31)
        Me.vvTextBoxPassword.TabIndex = 7
        '
        'vvTextBoxUsername
        '
        Me.vvTextBoxUsername.Location = New System.Drawing.Point(29, 61)
        Me.vvTextBoxUsername.Margin = New System.Windows.Forms.Padding(4)
        Me.vvTextBoxUsername.Name = "vvTextBoxUsername"
        Me.vvTextBoxUsername.Size = New System.Drawing.Size(235, 31)
        Me.vvTextBoxUsername.TabIndex = 5
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(298, 26)
        Me.PasswordLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(230, 31)
        Me.PasswordLabel.TabIndex = 6
        Me.PasswordLabel.Text = "密碼:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(34, 26)
        Me.UsernameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(230, 31)
        Me.UsernameLabel.TabIndex = 4
        Me.UsernameLabel.Text = "帳號:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Location = New System.Drawing.Point(0, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(556, 125)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "確認您已經擁有 系統參數 的 修改權"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(0, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(556, 1)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Label2"
        '
        'A10系統32確認帳密Form
        '
        Me.ClientSize = New System.Drawing.Size(558, 372)
        Me.Name = "A08輸入帳號密碼Form"
        Me.Tag = ""
        Me.Text = "請輸入 帳號 密碼"
        Me.v1操作模式 = Pridania.E0_操作模式.預設
        Me.v1標題文字 = "請輸入 帳號 密碼"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas襯底Panel.PerformLayout()
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvTextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents vvTextBoxUsername As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class
