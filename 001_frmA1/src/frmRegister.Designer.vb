<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RegIDLabel As System.Windows.Forms.Label
    Friend WithEvents RegCodeLabel As System.Windows.Forms.Label
    Friend WithEvents RegIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegister))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.RegIDLabel = New System.Windows.Forms.Label()
        Me.RegCodeLabel = New System.Windows.Forms.Label()
        Me.RegIDTextBox = New System.Windows.Forms.TextBox()
        Me.RegCodeTextBox = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.RegUserLabel = New System.Windows.Forms.Label()
        Me.RegUserTextBox = New System.Windows.Forms.TextBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(512, 268)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'RegIDLabel
        '
        Me.RegIDLabel.AutoSize = True
        Me.RegIDLabel.Location = New System.Drawing.Point(214, 84)
        Me.RegIDLabel.Margin = New System.Windows.Forms.Padding(4, 8, 4, 0)
        Me.RegIDLabel.Name = "RegIDLabel"
        Me.RegIDLabel.Size = New System.Drawing.Size(69, 20)
        Me.RegIDLabel.TabIndex = 6
        Me.RegIDLabel.Text = "識別碼"
        Me.RegIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegCodeLabel
        '
        Me.RegCodeLabel.AutoSize = True
        Me.RegCodeLabel.Location = New System.Drawing.Point(214, 151)
        Me.RegCodeLabel.Margin = New System.Windows.Forms.Padding(4, 8, 4, 0)
        Me.RegCodeLabel.Name = "RegCodeLabel"
        Me.RegCodeLabel.Size = New System.Drawing.Size(69, 20)
        Me.RegCodeLabel.TabIndex = 7
        Me.RegCodeLabel.Text = "註冊碼"
        Me.RegCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegIDTextBox
        '
        Me.RegIDTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RegIDTextBox.Location = New System.Drawing.Point(218, 108)
        Me.RegIDTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RegIDTextBox.Name = "RegIDTextBox"
        Me.RegIDTextBox.ReadOnly = True
        Me.RegIDTextBox.Size = New System.Drawing.Size(274, 31)
        Me.RegIDTextBox.TabIndex = 1
        Me.RegIDTextBox.TabStop = False
        '
        'RegCodeTextBox
        '
        Me.RegCodeTextBox.Location = New System.Drawing.Point(218, 175)
        Me.RegCodeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RegCodeTextBox.Name = "RegCodeTextBox"
        Me.RegCodeTextBox.Size = New System.Drawing.Size(274, 31)
        Me.RegCodeTextBox.TabIndex = 2
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(292, 219)
        Me.OK.Margin = New System.Windows.Forms.Padding(4)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(96, 36)
        Me.OK.TabIndex = 3
        Me.OK.Text = "確 定"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(396, 219)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(96, 36)
        Me.Cancel.TabIndex = 4
        Me.Cancel.Text = "取 消"
        '
        'RegUserLabel
        '
        Me.RegUserLabel.AutoSize = True
        Me.RegUserLabel.Location = New System.Drawing.Point(214, 17)
        Me.RegUserLabel.Margin = New System.Windows.Forms.Padding(4, 8, 4, 0)
        Me.RegUserLabel.Name = "RegUserLabel"
        Me.RegUserLabel.Size = New System.Drawing.Size(109, 20)
        Me.RegUserLabel.TabIndex = 5
        Me.RegUserLabel.Text = "使用者名稱"
        Me.RegUserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegUserTextBox
        '
        Me.RegUserTextBox.Location = New System.Drawing.Point(218, 41)
        Me.RegUserTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RegUserTextBox.Name = "RegUserTextBox"
        Me.RegUserTextBox.Size = New System.Drawing.Size(274, 31)
        Me.RegUserTextBox.TabIndex = 0
        '
        'frmRegister
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(512, 268)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.RegCodeTextBox)
        Me.Controls.Add(Me.RegUserTextBox)
        Me.Controls.Add(Me.RegIDTextBox)
        Me.Controls.Add(Me.RegUserLabel)
        Me.Controls.Add(Me.RegCodeLabel)
        Me.Controls.Add(Me.RegIDLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Font = New System.Drawing.Font("MingLiU", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegister"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "註冊啟用"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RegUserLabel As System.Windows.Forms.Label
    Friend WithEvents RegUserTextBox As System.Windows.Forms.TextBox

End Class
