<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統12提示重大刪除Form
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.vvChkA = New System.Windows.Forms.CheckBox()
        Me.vBas標題Label = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.vBas取消Button = New System.Windows.Forms.Button()
        Me.vBas確定Button = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Font = New System.Drawing.Font("細明體", 13.8!)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(582, 355)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(25)
        Me.Panel1.Size = New System.Drawing.Size(582, 355)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.vvChkA)
        Me.Panel3.Controls.Add(Me.vBas標題Label)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(25, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(530, 218)
        Me.Panel3.TabIndex = 1
        '
        'vvChkA
        '
        Me.vvChkA.AutoSize = True
        Me.vvChkA.Font = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChkA.Location = New System.Drawing.Point(197, 153)
        Me.vvChkA.Name = "vvChkA"
        Me.vvChkA.Size = New System.Drawing.Size(68, 28)
        Me.vvChkA.TabIndex = 1
        Me.vvChkA.Text = "AAA"
        Me.vvChkA.UseVisualStyleBackColor = True
        Me.vvChkA.Visible = False
        '
        'vBas標題Label
        '
        Me.vBas標題Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("標楷體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(528, 216)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "是 否 刪 除 ？"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(25, 243)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(530, 85)
        Me.Panel2.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel4.Controls.Add(Me.vBas取消Button)
        Me.Panel4.Controls.Add(Me.vBas確定Button)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(528, 83)
        Me.Panel4.TabIndex = 2
        '
        'vBas取消Button
        '
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Font = New System.Drawing.Font("細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas取消Button.Location = New System.Drawing.Point(321, 17)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(129, 49)
        Me.vBas取消Button.TabIndex = 0
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas確定Button
        '
        Me.vBas確定Button.Font = New System.Drawing.Font("細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas確定Button.Location = New System.Drawing.Point(88, 17)
        Me.vBas確定Button.Name = "vBas確定Button"
        Me.vBas確定Button.Size = New System.Drawing.Size(129, 49)
        Me.vBas確定Button.TabIndex = 1
        Me.vBas確定Button.Text = "確 定"
        Me.vBas確定Button.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 600
        '
        'A10系統12提示重大刪除Form
        '
        Me.ClientSize = New System.Drawing.Size(582, 355)
        Me.ControlBox = False
        Me.Name = "A10系統12提示重大刪除Form"
        Me.Text = "這是重大事件..."
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents vBas取消Button As System.Windows.Forms.Button
    Friend WithEvents vBas確定Button As System.Windows.Forms.Button
    Friend WithEvents vBas標題Label As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents vvChkA As System.Windows.Forms.CheckBox

End Class
