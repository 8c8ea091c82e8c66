<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm最底層_建明_印刷
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm最底層_建明_印刷))
        Me.vBas最底層Panel = New System.Windows.Forms.Panel()
        Me.vBas特殊功能Panel = New System.Windows.Forms.Panel()
        Me.vBas特殊RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.vBas特殊Panel = New System.Windows.Forms.Panel()
        Me.vBas特殊預覽Button = New System.Windows.Forms.Button()
        Me.vBas特殊列印Button = New System.Windows.Forms.Button()
        Me.vBas特殊功能Panel.SuspendLayout()
        Me.vBas特殊Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas最底層Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas最底層Panel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.vBas最底層Panel.Name = "vBas最底層Panel"
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 676)
        Me.vBas最底層Panel.TabIndex = 0
        '
        'vBas特殊功能Panel
        '
        Me.vBas特殊功能Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas特殊功能Panel.Controls.Add(Me.vBas特殊RichTextBox)
        Me.vBas特殊功能Panel.Controls.Add(Me.vBas特殊Panel)
        Me.vBas特殊功能Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas特殊功能Panel.Name = "vBas特殊功能Panel"
        Me.vBas特殊功能Panel.Size = New System.Drawing.Size(1006, 57)
        Me.vBas特殊功能Panel.TabIndex = 0
        '
        'vBas特殊RichTextBox
        '
        Me.vBas特殊RichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas特殊RichTextBox.Location = New System.Drawing.Point(162, 0)
        Me.vBas特殊RichTextBox.Name = "vBas特殊RichTextBox"
        Me.vBas特殊RichTextBox.Size = New System.Drawing.Size(842, 55)
        Me.vBas特殊RichTextBox.TabIndex = 1
        Me.vBas特殊RichTextBox.TabStop = False
        Me.vBas特殊RichTextBox.Text = ""
        '
        'vBas特殊Panel
        '
        Me.vBas特殊Panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vBas特殊Panel.Controls.Add(Me.vBas特殊預覽Button)
        Me.vBas特殊Panel.Controls.Add(Me.vBas特殊列印Button)
        Me.vBas特殊Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.vBas特殊Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas特殊Panel.Name = "vBas特殊Panel"
        Me.vBas特殊Panel.Size = New System.Drawing.Size(162, 55)
        Me.vBas特殊Panel.TabIndex = 0
        '
        'vBas特殊預覽Button
        '
        Me.vBas特殊預覽Button.Location = New System.Drawing.Point(82, 7)
        Me.vBas特殊預覽Button.Name = "vBas特殊預覽Button"
        Me.vBas特殊預覽Button.Size = New System.Drawing.Size(67, 37)
        Me.vBas特殊預覽Button.TabIndex = 1
        Me.vBas特殊預覽Button.TabStop = False
        Me.vBas特殊預覽Button.Text = "預覽"
        Me.vBas特殊預覽Button.UseVisualStyleBackColor = True
        '
        'vBas特殊列印Button
        '
        Me.vBas特殊列印Button.Location = New System.Drawing.Point(9, 7)
        Me.vBas特殊列印Button.Name = "vBas特殊列印Button"
        Me.vBas特殊列印Button.Size = New System.Drawing.Size(67, 37)
        Me.vBas特殊列印Button.TabIndex = 0
        Me.vBas特殊列印Button.TabStop = False
        Me.vBas特殊列印Button.Text = "印出"
        Me.vBas特殊列印Button.UseVisualStyleBackColor = True
        '
        'frm最底層_建明_印刷
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 676)
        Me.Controls.Add(Me.vBas最底層Panel)
        Me.Controls.Add(Me.vBas特殊功能Panel)
        Me.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm最底層_建明_印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.vBas特殊功能Panel.ResumeLayout(False)
        Me.vBas特殊Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents vBas最底層Panel As System.Windows.Forms.Panel
    Private WithEvents vBas特殊功能Panel As System.Windows.Forms.Panel
    Private WithEvents vBas特殊Panel As System.Windows.Forms.Panel
    Private WithEvents vBas特殊RichTextBox As System.Windows.Forms.RichTextBox
    Private WithEvents vBas特殊列印Button As System.Windows.Forms.Button
    Private WithEvents vBas特殊預覽Button As System.Windows.Forms.Button

End Class
