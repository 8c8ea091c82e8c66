<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統22選檔秀圖Form
    Inherits Vic.frm基底增修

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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.vListBox1 = New System.Windows.Forms.ListBox
        Me.vLabel檔名 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.vButton開啟 = New System.Windows.Forms.Button
        Me.vButton刪除 = New System.Windows.Forms.Button
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
        Me.vBas襯底Panel.Controls.Add(Me.vListBox1)
        Me.vBas襯底Panel.Controls.Add(Me.Panel1)
        Me.vBas襯底Panel.Padding = New System.Windows.Forms.Padding(16)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(1006, 528)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.vBas按鈕Panel.Controls.Add(Me.vButton刪除)
        Me.vBas按鈕Panel.Controls.Add(Me.vButton開啟)
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 579)
        Me.vBas按鈕Panel.Controls.SetChildIndex(Me.vBas儲存Button, 0)
        Me.vBas按鈕Panel.Controls.SetChildIndex(Me.vBas取消Button, 0)
        Me.vBas按鈕Panel.Controls.SetChildIndex(Me.vBas儲存繼續Button, 0)
        Me.vBas按鈕Panel.Controls.SetChildIndex(Me.vButton開啟, 0)
        Me.vBas按鈕Panel.Controls.SetChildIndex(Me.vButton刪除, 0)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(864, 8)
        Me.vBas取消Button.Text = "關 閉"
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(746, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(613, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 633)
        '
        'vListBox1
        '
        Me.vListBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.vListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vListBox1.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vListBox1.FormattingEnabled = True
        Me.vListBox1.ItemHeight = 27
        Me.vListBox1.Location = New System.Drawing.Point(16, 16)
        Me.vListBox1.Name = "vListBox1"
        Me.vListBox1.Size = New System.Drawing.Size(972, 407)
        Me.vListBox1.TabIndex = 0
        '
        'vLabel檔名
        '
        Me.vLabel檔名.BackColor = System.Drawing.SystemColors.Info
        Me.vLabel檔名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vLabel檔名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vLabel檔名.Location = New System.Drawing.Point(0, 0)
        Me.vLabel檔名.Name = "vLabel檔名"
        Me.vLabel檔名.Size = New System.Drawing.Size(972, 74)
        Me.vLabel檔名.TabIndex = 1
        Me.vLabel檔名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.vLabel檔名)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(16, 436)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(972, 74)
        Me.Panel1.TabIndex = 2
        '
        'vButton開啟
        '
        Me.vButton開啟.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vButton開啟.Location = New System.Drawing.Point(716, 8)
        Me.vButton開啟.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.vButton開啟.Name = "vButton開啟"
        Me.vButton開啟.Size = New System.Drawing.Size(115, 36)
        Me.vButton開啟.TabIndex = 0
        Me.vButton開啟.Text = "開啟圖檔"
        Me.vButton開啟.UseVisualStyleBackColor = True
        '
        'vButton刪除
        '
        Me.vButton刪除.Location = New System.Drawing.Point(16, 8)
        Me.vButton刪除.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.vButton刪除.Name = "vButton刪除"
        Me.vButton刪除.Size = New System.Drawing.Size(115, 36)
        Me.vButton刪除.TabIndex = 3
        Me.vButton刪除.Text = "刪除圖檔"
        Me.vButton刪除.UseVisualStyleBackColor = True
        Me.vButton刪除.Visible = False
        '
        'A10系統22選檔秀圖Form
        '
        Me.ClientSize = New System.Drawing.Size(1006, 633)
        Me.Name = "A10系統22選檔秀圖Form"
        Me.Text = "開啟檔案"
        Me.v1操作模式 = Vic.E0_操作模式.瀏覽
        Me.v1標題文字 = "開 啟 檔 案"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents vLabel檔名 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vButton開啟 As System.Windows.Forms.Button
    Friend WithEvents vButton刪除 As System.Windows.Forms.Button
End Class
