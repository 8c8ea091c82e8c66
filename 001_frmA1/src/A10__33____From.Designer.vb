<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統33登入系統From
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents vvTextBoxUsername As System.Windows.Forms.TextBox
    Friend WithEvents vvTextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A10系統33登入系統From))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.vvTextBoxPassword = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.vvTextBoxUsername = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.vvChk顯示密碼 = New System.Windows.Forms.CheckBox
        Me.vvPictureA = New System.Windows.Forms.PictureBox
        Me.vvPanelA = New System.Windows.Forms.Panel
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.vvPictureA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvPanelA.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(516, 243)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UsernameLabel.Location = New System.Drawing.Point(238, 24)
        Me.UsernameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(236, 31)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "帳號:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PasswordLabel.Location = New System.Drawing.Point(238, 99)
        Me.PasswordLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(236, 31)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "密碼:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vvTextBoxPassword
        '
        Me.vvTextBoxPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvTextBoxPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.vvTextBoxPassword.Location = New System.Drawing.Point(237, 129)
        Me.vvTextBoxPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.vvTextBoxPassword.MaxLength = 50
        Me.vvTextBoxPassword.Name = "vvTextBoxPassword"
        Me.vvTextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.vvTextBoxPassword.Size = New System.Drawing.Size(236, 31)
        Me.vvTextBoxPassword.TabIndex = 3
        '
        'OK
        '
        Me.OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK.Location = New System.Drawing.Point(241, 183)
        Me.OK.Margin = New System.Windows.Forms.Padding(4)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(100, 35)
        Me.OK.TabIndex = 4
        Me.OK.Text = "確 定"
        '
        'Cancel
        '
        Me.Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(370, 183)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(100, 35)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "取 消"
        '
        'vvTextBoxUsername
        '
        Me.vvTextBoxUsername.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvTextBoxUsername.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.vvTextBoxUsername.Location = New System.Drawing.Point(237, 54)
        Me.vvTextBoxUsername.Margin = New System.Windows.Forms.Padding(4)
        Me.vvTextBoxUsername.MaxLength = 50
        Me.vvTextBoxUsername.Name = "vvTextBoxUsername"
        Me.vvTextBoxUsername.Size = New System.Drawing.Size(235, 31)
        Me.vvTextBoxUsername.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vvPanelA)
        Me.Panel1.Controls.Add(Me.vvChk顯示密碼)
        Me.Panel1.Controls.Add(Me.Cancel)
        Me.Panel1.Controls.Add(Me.OK)
        Me.Panel1.Controls.Add(Me.vvTextBoxPassword)
        Me.Panel1.Controls.Add(Me.vvTextBoxUsername)
        Me.Panel1.Controls.Add(Me.PasswordLabel)
        Me.Panel1.Controls.Add(Me.UsernameLabel)
        Me.Panel1.Controls.Add(Me.LogoPictureBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 245)
        Me.Panel1.TabIndex = 6
        '
        'vvChk顯示密碼
        '
        Me.vvChk顯示密碼.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vvChk顯示密碼.AutoSize = True
        Me.vvChk顯示密碼.Font = New System.Drawing.Font("細明體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChk顯示密碼.Location = New System.Drawing.Point(339, 105)
        Me.vvChk顯示密碼.Name = "vvChk顯示密碼"
        Me.vvChk顯示密碼.Size = New System.Drawing.Size(102, 21)
        Me.vvChk顯示密碼.TabIndex = 7
        Me.vvChk顯示密碼.TabStop = False
        Me.vvChk顯示密碼.Text = "顯示密碼"
        Me.vvChk顯示密碼.UseVisualStyleBackColor = True
        '
        'vvPictureA
        '
        Me.vvPictureA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPictureA.Location = New System.Drawing.Point(0, 0)
        Me.vvPictureA.Name = "vvPictureA"
        Me.vvPictureA.Size = New System.Drawing.Size(198, 193)
        Me.vvPictureA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.vvPictureA.TabIndex = 6
        Me.vvPictureA.TabStop = False
        '
        'vvPanelA
        '
        Me.vvPanelA.Controls.Add(Me.vvPictureA)
        Me.vvPanelA.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvPanelA.Location = New System.Drawing.Point(0, 0)
        Me.vvPanelA.Name = "vvPanelA"
        Me.vvPanelA.Padding = New System.Windows.Forms.Padding(0, 0, 0, 50)
        Me.vvPanelA.Size = New System.Drawing.Size(198, 243)
        Me.vvPanelA.TabIndex = 8
        '
        'A10系統33登入系統From
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(528, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "A10系統33登入系統From"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.vvPictureA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvPanelA.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vvPictureA As System.Windows.Forms.PictureBox
    Friend WithEvents vvChk顯示密碼 As System.Windows.Forms.CheckBox
    Friend WithEvents vvPanelA As System.Windows.Forms.Panel

End Class
