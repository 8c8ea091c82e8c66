<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統31指定伺服器1庫Form
    Inherits Pridania.frm最底層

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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.NO_Button = New System.Windows.Forms.Button
        Me.vLal狀態1 = New System.Windows.Forms.Label
        Me.vButton1PingIP = New System.Windows.Forms.Button
        Me.vTextBox1IP = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.vButton掃描 = New System.Windows.Forms.Button
        Me.vvChk本機優先 = New System.Windows.Forms.CheckBox
        Me.vProgressBar進度表 = New System.Windows.Forms.ProgressBar
        Me.vLabel網路卡IP = New System.Windows.Forms.Label
        Me.vLabel網路線 = New System.Windows.Forms.Label
        Me.vComboBox1伺服器 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.vvLabel2本機網路卡IP = New System.Windows.Forms.Label
        Me.vButton0PingIP = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.vLal狀態2 = New System.Windows.Forms.Label
        Me.vButton2測試連線 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.vBas最底層Panel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.NO_Button)
        Me.vBas最底層Panel.Controls.Add(Me.OK_Button)
        Me.vBas最底層Panel.Controls.Add(Me.TabControl1)
        Me.vBas最底層Panel.Font = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas最底層Panel.Padding = New System.Windows.Forms.Padding(20, 20, 20, 70)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(994, 474)
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OK_Button.Location = New System.Drawing.Point(672, 417)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(6, 4, 20, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(124, 42)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "確定"
        '
        'NO_Button
        '
        Me.NO_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NO_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.NO_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NO_Button.Location = New System.Drawing.Point(822, 417)
        Me.NO_Button.Margin = New System.Windows.Forms.Padding(6, 4, 10, 4)
        Me.NO_Button.Name = "NO_Button"
        Me.NO_Button.Size = New System.Drawing.Size(124, 42)
        Me.NO_Button.TabIndex = 1
        Me.NO_Button.Text = "取消"
        '
        'vLal狀態1
        '
        Me.vLal狀態1.BackColor = System.Drawing.SystemColors.Info
        Me.vLal狀態1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLal狀態1.ForeColor = System.Drawing.Color.MediumBlue
        Me.vLal狀態1.Location = New System.Drawing.Point(856, 151)
        Me.vLal狀態1.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.vLal狀態1.Name = "vLal狀態1"
        Me.vLal狀態1.Size = New System.Drawing.Size(61, 35)
        Me.vLal狀態1.TabIndex = 8
        Me.vLal狀態1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vButton1PingIP
        '
        Me.vButton1PingIP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vButton1PingIP.Location = New System.Drawing.Point(672, 150)
        Me.vButton1PingIP.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.vButton1PingIP.Name = "vButton1PingIP"
        Me.vButton1PingIP.Size = New System.Drawing.Size(171, 37)
        Me.vButton1PingIP.TabIndex = 1
        Me.vButton1PingIP.Text = "Ping"
        '
        'vTextBox1IP
        '
        Me.vTextBox1IP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vTextBox1IP.Location = New System.Drawing.Point(209, 151)
        Me.vTextBox1IP.Margin = New System.Windows.Forms.Padding(0, 0, 10, 20)
        Me.vTextBox1IP.Name = "vTextBox1IP"
        Me.vTextBox1IP.Size = New System.Drawing.Size(453, 35)
        Me.vTextBox1IP.TabIndex = 0
        Me.vTextBox1IP.Text = "192.168.0.168"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 36)
        Me.TabControl1.Location = New System.Drawing.Point(20, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(954, 384)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.vButton掃描)
        Me.TabPage2.Controls.Add(Me.vvChk本機優先)
        Me.TabPage2.Controls.Add(Me.vProgressBar進度表)
        Me.TabPage2.Controls.Add(Me.vLabel網路卡IP)
        Me.TabPage2.Controls.Add(Me.vLabel網路線)
        Me.TabPage2.Controls.Add(Me.vComboBox1伺服器)
        Me.TabPage2.Controls.Add(Me.vTextBox1IP)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.vvLabel2本機網路卡IP)
        Me.TabPage2.Controls.Add(Me.vButton0PingIP)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.vLal狀態2)
        Me.TabPage2.Controls.Add(Me.vButton2測試連線)
        Me.TabPage2.Controls.Add(Me.vLal狀態1)
        Me.TabPage2.Controls.Add(Me.vButton1PingIP)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(946, 340)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "指定伺服器 "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'vButton掃描
        '
        Me.vButton掃描.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vButton掃描.Location = New System.Drawing.Point(672, 205)
        Me.vButton掃描.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.vButton掃描.Name = "vButton掃描"
        Me.vButton掃描.Size = New System.Drawing.Size(84, 37)
        Me.vButton掃描.TabIndex = 42
        Me.vButton掃描.Text = "掃描"
        Me.ToolTip1.SetToolTip(Me.vButton掃描, "掃描:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 內網的 SQL Serv" & _
                "er" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'vvChk本機優先
        '
        Me.vvChk本機優先.AutoSize = True
        Me.vvChk本機優先.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvChk本機優先.Location = New System.Drawing.Point(693, 272)
        Me.vvChk本機優先.Name = "vvChk本機優先"
        Me.vvChk本機優先.Size = New System.Drawing.Size(152, 28)
        Me.vvChk本機優先.TabIndex = 41
        Me.vvChk本機優先.Text = "本機資料庫"
        Me.vvChk本機優先.UseVisualStyleBackColor = True
        '
        'vProgressBar進度表
        '
        Me.vProgressBar進度表.Location = New System.Drawing.Point(209, 273)
        Me.vProgressBar進度表.Margin = New System.Windows.Forms.Padding(0, 0, 10, 20)
        Me.vProgressBar進度表.Name = "vProgressBar進度表"
        Me.vProgressBar進度表.Size = New System.Drawing.Size(453, 23)
        Me.vProgressBar進度表.TabIndex = 40
        '
        'vLabel網路卡IP
        '
        Me.vLabel網路卡IP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vLabel網路卡IP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLabel網路卡IP.ForeColor = System.Drawing.Color.MediumBlue
        Me.vLabel網路卡IP.Location = New System.Drawing.Point(209, 96)
        Me.vLabel網路卡IP.Margin = New System.Windows.Forms.Padding(0, 0, 10, 20)
        Me.vLabel網路卡IP.Name = "vLabel網路卡IP"
        Me.vLabel網路卡IP.Size = New System.Drawing.Size(708, 35)
        Me.vLabel網路卡IP.TabIndex = 34
        Me.vLabel網路卡IP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vLabel網路線
        '
        Me.vLabel網路線.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vLabel網路線.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLabel網路線.ForeColor = System.Drawing.Color.MediumBlue
        Me.vLabel網路線.Location = New System.Drawing.Point(209, 41)
        Me.vLabel網路線.Margin = New System.Windows.Forms.Padding(0, 0, 10, 20)
        Me.vLabel網路線.Name = "vLabel網路線"
        Me.vLabel網路線.Size = New System.Drawing.Size(708, 35)
        Me.vLabel網路線.TabIndex = 33
        Me.vLabel網路線.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vComboBox1伺服器
        '
        Me.vComboBox1伺服器.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vComboBox1伺服器.FormattingEnabled = True
        Me.vComboBox1伺服器.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vComboBox1伺服器.Location = New System.Drawing.Point(209, 206)
        Me.vComboBox1伺服器.Margin = New System.Windows.Forms.Padding(0, 0, 10, 20)
        Me.vComboBox1伺服器.Name = "vComboBox1伺服器"
        Me.vComboBox1伺服器.Size = New System.Drawing.Size(453, 35)
        Me.vComboBox1伺服器.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 24)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "連接網路卡線路:"
        '
        'vvLabel2本機網路卡IP
        '
        Me.vvLabel2本機網路卡IP.AutoSize = True
        Me.vvLabel2本機網路卡IP.Location = New System.Drawing.Point(16, 99)
        Me.vvLabel2本機網路卡IP.Name = "vvLabel2本機網路卡IP"
        Me.vvLabel2本機網路卡IP.Size = New System.Drawing.Size(190, 24)
        Me.vvLabel2本機網路卡IP.TabIndex = 31
        Me.vvLabel2本機網路卡IP.Text = "本機網路卡 IP :"
        '
        'vButton0PingIP
        '
        Me.vButton0PingIP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vButton0PingIP.Location = New System.Drawing.Point(17, 150)
        Me.vButton0PingIP.Name = "vButton0PingIP"
        Me.vButton0PingIP.Size = New System.Drawing.Size(179, 35)
        Me.vButton0PingIP.TabIndex = 0
        Me.vButton0PingIP.Text = "Ping IP :"
        Me.vButton0PingIP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.vButton0PingIP.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 24)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "伺服器IP或名稱:"
        '
        'vLal狀態2
        '
        Me.vLal狀態2.BackColor = System.Drawing.SystemColors.Info
        Me.vLal狀態2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLal狀態2.ForeColor = System.Drawing.Color.MediumBlue
        Me.vLal狀態2.Location = New System.Drawing.Point(856, 206)
        Me.vLal狀態2.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.vLal狀態2.Name = "vLal狀態2"
        Me.vLal狀態2.Size = New System.Drawing.Size(61, 35)
        Me.vLal狀態2.TabIndex = 13
        Me.vLal狀態2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vButton2測試連線
        '
        Me.vButton2測試連線.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vButton2測試連線.Location = New System.Drawing.Point(759, 205)
        Me.vButton2測試連線.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.vButton2測試連線.Name = "vButton2測試連線"
        Me.vButton2測試連線.Size = New System.Drawing.Size(84, 37)
        Me.vButton2測試連線.TabIndex = 1
        Me.vButton2測試連線.Text = "連線"
        Me.ToolTip1.SetToolTip(Me.vButton2測試連線, "確認:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " SQL Server 是否存在 ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'A10系統31指定伺服器1庫Form
        '
        Me.ClientSize = New System.Drawing.Size(994, 474)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "A10系統31指定伺服器1庫Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "指定伺服器"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents NO_Button As System.Windows.Forms.Button
    Friend WithEvents vLal狀態1 As System.Windows.Forms.Label
    Friend WithEvents vButton1PingIP As System.Windows.Forms.Button
    Friend WithEvents vTextBox1IP As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents vLal狀態2 As System.Windows.Forms.Label
    Friend WithEvents vButton2測試連線 As System.Windows.Forms.Button
    Friend WithEvents vComboBox1伺服器 As System.Windows.Forms.ComboBox
    Friend WithEvents vButton0PingIP As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents vvLabel2本機網路卡IP As System.Windows.Forms.Label
    Friend WithEvents vLabel網路線 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents vLabel網路卡IP As System.Windows.Forms.Label
    Friend WithEvents vProgressBar進度表 As System.Windows.Forms.ProgressBar
    Friend WithEvents vvChk本機優先 As System.Windows.Forms.CheckBox
    Friend WithEvents vButton掃描 As System.Windows.Forms.Button

End Class
