<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C10傳檔11選加工項目Form
    Inherits frm最底層傳檔

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vvBtn取消 = New System.Windows.Forms.Button()
        Me.vvBtn確認 = New System.Windows.Forms.Button()
        Me.vvFlowLayoutPanelA = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.vvLabel檔名 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvFlowLayoutPanelA)
        Me.vBas最底層Panel.Controls.Add(Me.Panel2)
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vvBtn取消)
        Me.Panel1.Controls.Add(Me.vvBtn確認)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 640)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 56)
        Me.Panel1.TabIndex = 0
        '
        'vvBtn取消
        '
        Me.vvBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vvBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn取消.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vvBtn取消.Location = New System.Drawing.Point(535, 9)
        Me.vvBtn取消.Name = "vvBtn取消"
        Me.vvBtn取消.Size = New System.Drawing.Size(125, 36)
        Me.vvBtn取消.TabIndex = 3
        Me.vvBtn取消.Text = "取 消"
        Me.vvBtn取消.UseVisualStyleBackColor = True
        '
        'vvBtn確認
        '
        Me.vvBtn確認.BackColor = System.Drawing.Color.Red
        Me.vvBtn確認.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn確認.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vvBtn確認.Location = New System.Drawing.Point(331, 9)
        Me.vvBtn確認.Name = "vvBtn確認"
        Me.vvBtn確認.Size = New System.Drawing.Size(125, 36)
        Me.vvBtn確認.TabIndex = 2
        Me.vvBtn確認.Text = "確 定"
        Me.vvBtn確認.UseVisualStyleBackColor = True
        '
        'vvFlowLayoutPanelA
        '
        Me.vvFlowLayoutPanelA.AutoScroll = True
        Me.vvFlowLayoutPanelA.BackColor = System.Drawing.SystemColors.ControlDark
        Me.vvFlowLayoutPanelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvFlowLayoutPanelA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvFlowLayoutPanelA.Location = New System.Drawing.Point(0, 0)
        Me.vvFlowLayoutPanelA.Name = "vvFlowLayoutPanelA"
        Me.vvFlowLayoutPanelA.Size = New System.Drawing.Size(1016, 597)
        Me.vvFlowLayoutPanelA.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.vvLabel檔名)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 597)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 43)
        Me.Panel2.TabIndex = 4
        '
        'vvLabel檔名
        '
        Me.vvLabel檔名.BackColor = System.Drawing.SystemColors.Info
        Me.vvLabel檔名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvLabel檔名.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel檔名.Location = New System.Drawing.Point(1, 0)
        Me.vvLabel檔名.Name = "vvLabel檔名"
        Me.vvLabel檔名.Size = New System.Drawing.Size(1014, 43)
        Me.vvLabel檔名.TabIndex = 2
        Me.vvLabel檔名.Text = "檔名"
        Me.vvLabel檔名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(1015, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 43)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 43)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'Form加工項目
        '
        Me.AcceptButton = Me.vvBtn確認
        Me.CancelButton = Me.vvBtn取消
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.MinimizeBox = False
        Me.Name = "Form加工項目"
        Me.Text = " 請選 加工項目"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vvBtn取消 As System.Windows.Forms.Button
    Friend WithEvents vvBtn確認 As System.Windows.Forms.Button
    Friend WithEvents vvFlowLayoutPanelA As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents vvLabel檔名 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
