<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm基底增修傳檔
    Inherits TELRAREL.frm最底層傳檔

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
        Me.vBas標題Label = New System.Windows.Forms.Label
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel
        Me.vBas儲存繼續Button = New System.Windows.Forms.Button
        Me.vBas取消Button = New System.Windows.Forms.Button
        Me.vBas儲存Button = New System.Windows.Forms.Button
        Me.vBas襯底Panel = New System.Windows.Forms.Panel
        Me.vBas標題Panel = New System.Windows.Forms.Panel
        Me.vBas最底層Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas標題Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vBas襯底Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas按鈕Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas標題Panel)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(452, 234)
        '
        'vBas標題Label
        '
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(450, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存繼續Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 180)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(452, 54)
        Me.vBas按鈕Panel.TabIndex = 2
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(50, 8)
        Me.vBas儲存繼續Button.Name = "vBas儲存繼續Button"
        Me.vBas儲存繼續Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas儲存繼續Button.TabIndex = 0
        Me.vBas儲存繼續Button.Text = "儲存繼續"
        Me.vBas儲存繼續Button.UseVisualStyleBackColor = True
        Me.vBas儲存繼續Button.Visible = False
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(316, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 2
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存Button.Location = New System.Drawing.Point(183, 8)
        Me.vBas儲存Button.Name = "vBas儲存Button"
        Me.vBas儲存Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas儲存Button.TabIndex = 1
        Me.vBas儲存Button.Text = "儲 存"
        Me.vBas儲存Button.UseVisualStyleBackColor = True
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(452, 129)
        Me.vBas襯底Panel.TabIndex = 1
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
        Me.vBas標題Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas標題Panel.Controls.Add(Me.vBas標題Label)
        Me.vBas標題Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.vBas標題Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Panel.Name = "vBas標題Panel"
        Me.vBas標題Panel.Size = New System.Drawing.Size(452, 51)
        Me.vBas標題Panel.TabIndex = 0
        '
        'frm基底增修
        '
        Me.CancelButton = Me.vBas取消Button
        Me.ClientSize = New System.Drawing.Size(452, 234)
        Me.Name = "frm基底增修"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas標題Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents vBas標題Label As System.Windows.Forms.Label
    Protected Friend WithEvents vBas襯底Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas按鈕Panel As System.Windows.Forms.Panel
    Protected Friend WithEvents vBas標題Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas取消Button As System.Windows.Forms.Button
    Protected WithEvents vBas儲存Button As System.Windows.Forms.Button
    Protected WithEvents vBas儲存繼續Button As System.Windows.Forms.Button

End Class
