<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統14顯示等待狀態Form
    Inherits Vic.frm最底層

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
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.vvBarA = New System.Windows.Forms.ProgressBar
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vBas最底層Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Padding = New System.Windows.Forms.Padding(7)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(492, 123)
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Gold
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus.Font = New System.Drawing.Font("標楷體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(11, 11)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(452, 83)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "請稍候 ..."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Orange
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vvBarA)
        Me.Panel1.Controls.Add(Me.lblStatus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(11)
        Me.Panel1.Size = New System.Drawing.Size(476, 107)
        Me.Panel1.TabIndex = 1
        '
        'vvBarA
        '
        Me.vvBarA.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvBarA.Location = New System.Drawing.Point(11, 76)
        Me.vvBarA.Name = "vvBarA"
        Me.vvBarA.Size = New System.Drawing.Size(452, 18)
        Me.vvBarA.TabIndex = 1
        Me.vvBarA.Visible = False
        '
        'A10系統14顯示等待狀態Form
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(492, 123)
        Me.ControlBox = False
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "A10系統14顯示等待狀態Form"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vvBarA As System.Windows.Forms.ProgressBar
End Class
