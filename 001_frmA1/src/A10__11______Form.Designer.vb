<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統11印出一張報表Form
    Inherits Global.Vic.frm基底印出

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
    '可以使用 Windows Form 設計工具進行修改
    '請不要使用程式碼編輯器進行修改
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.v8重點提示Label = New System.Windows.Forms.Label()
        Me.vvChkA = New System.Windows.Forms.CheckBox()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.Controls.Add(Me.vvChkA)
        Me.vBas襯底Panel.Controls.Add(Me.v8重點提示Label)
        Me.vBas襯底Panel.Padding = New System.Windows.Forms.Padding(20)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(614, 198)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.v8重點提示Label, 0)
        Me.vBas襯底Panel.Controls.SetChildIndex(Me.vvChkA, 0)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 235)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(614, 54)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(477, 8)
        '
        'vBas直接印出Button
        '
        Me.vBas直接印出Button.Location = New System.Drawing.Point(342, 8)
        '
        'vBas預覽列印Button
        '
        Me.vBas預覽列印Button.Location = New System.Drawing.Point(207, 8)
        '
        'VicCombo指定印表機
        '
        Me.VicCombo指定印表機.Size = New System.Drawing.Size(493, 35)
        Me.VicCombo指定印表機.vvMaskWidth = 383
        '
        'vBasBtn受理紙大
        '
        Me.vBasBtn受理紙大.Location = New System.Drawing.Point(508, 0)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(614, 289)
        '
        'v8重點提示Label
        '
        Me.v8重點提示Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v8重點提示Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.v8重點提示Label.Location = New System.Drawing.Point(20, 20)
        Me.v8重點提示Label.Name = "v8重點提示Label"
        Me.v8重點提示Label.Size = New System.Drawing.Size(572, 156)
        Me.v8重點提示Label.TabIndex = 0
        Me.v8重點提示Label.Text = "Label1"
        Me.v8重點提示Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvChkA
        '
        Me.vvChkA.AutoSize = True
        Me.vvChkA.Font = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChkA.Location = New System.Drawing.Point(272, 145)
        Me.vvChkA.Name = "vvChkA"
        Me.vvChkA.Size = New System.Drawing.Size(68, 28)
        Me.vvChkA.TabIndex = 2
        Me.vvChkA.Text = "AAA"
        Me.vvChkA.UseVisualStyleBackColor = True
        Me.vvChkA.Visible = False
        '
        'A10系統11印出一張報表Form
        '
        Me.ClientSize = New System.Drawing.Size(614, 340)
        Me.Name = "A10系統11印出一張報表Form"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas襯底Panel.PerformLayout()
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents v8重點提示Label As System.Windows.Forms.Label
    Friend WithEvents vvChkA As System.Windows.Forms.CheckBox
End Class
