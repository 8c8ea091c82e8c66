<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C10傳檔12確認下單Form
    Inherits frm最底層傳檔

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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.vvBtn取消 = New System.Windows.Forms.Button
        Me.vvBtn確認 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vBas最底層Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas最底層Panel.Controls.Add(Me.Panel2)
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(552, 196)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.vvBtn取消)
        Me.Panel1.Controls.Add(Me.vvBtn確認)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 99)
        Me.Panel1.TabIndex = 0
        '
        'vvBtn取消
        '
        Me.vvBtn取消.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.vvBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vvBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn取消.ForeColor = System.Drawing.Color.Black
        Me.vvBtn取消.Location = New System.Drawing.Point(316, 22)
        Me.vvBtn取消.Name = "vvBtn取消"
        Me.vvBtn取消.Size = New System.Drawing.Size(148, 55)
        Me.vvBtn取消.TabIndex = 1
        Me.vvBtn取消.Text = "取消下單"
        Me.vvBtn取消.UseVisualStyleBackColor = False
        '
        'vvBtn確認
        '
        Me.vvBtn確認.BackColor = System.Drawing.Color.Red
        Me.vvBtn確認.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn確認.ForeColor = System.Drawing.Color.Yellow
        Me.vvBtn確認.Location = New System.Drawing.Point(89, 22)
        Me.vvBtn確認.Name = "vvBtn確認"
        Me.vvBtn確認.Size = New System.Drawing.Size(148, 55)
        Me.vvBtn確認.TabIndex = 0
        Me.vvBtn確認.Text = "確認下單"
        Me.vvBtn確認.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(550, 95)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.Label1.Size = New System.Drawing.Size(550, 95)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "請確認下單內容是否正確，如果正確請按下單 ，如果有誤請取消下單。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C10傳檔12確認下單Form
        '
        Me.AcceptButton = Me.vvBtn確認
        Me.CancelButton = Me.vvBtn取消
        Me.ClientSize = New System.Drawing.Size(552, 196)
        Me.ControlBox = False
        Me.Name = "C10傳檔12確認下單Form"
        Me.Text = " 請再確認一次 ..."
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents vvBtn取消 As System.Windows.Forms.Button
    Friend WithEvents vvBtn確認 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
