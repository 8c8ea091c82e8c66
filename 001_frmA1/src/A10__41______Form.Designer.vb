<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統41秀出網路圖檔Form
    Inherits System.Windows.Forms.Form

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
        Me.vvLabel網址 = New System.Windows.Forms.Label()
        Me.vvPictureBoxA = New System.Windows.Forms.PictureBox()
        CType(Me.vvPictureBoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vvLabel網址
        '
        Me.vvLabel網址.BackColor = System.Drawing.SystemColors.Info
        Me.vvLabel網址.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvLabel網址.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel網址.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel網址.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel網址.Name = "vvLabel網址"
        Me.vvLabel網址.Size = New System.Drawing.Size(682, 29)
        Me.vvLabel網址.TabIndex = 8
        Me.vvLabel網址.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vvPictureBoxA
        '
        Me.vvPictureBoxA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPictureBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPictureBoxA.Location = New System.Drawing.Point(0, 29)
        Me.vvPictureBoxA.Name = "vvPictureBoxA"
        Me.vvPictureBoxA.Size = New System.Drawing.Size(682, 493)
        Me.vvPictureBoxA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.vvPictureBoxA.TabIndex = 9
        Me.vvPictureBoxA.TabStop = False
        '
        'Form華山秀出公圖Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 522)
        Me.Controls.Add(Me.vvPictureBoxA)
        Me.Controls.Add(Me.vvLabel網址)
        Me.Name = "Form華山秀出公圖Form"
        Me.Text = "看圖"
        CType(Me.vvPictureBoxA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvLabel網址 As System.Windows.Forms.Label
    Friend WithEvents vvPictureBoxA As System.Windows.Forms.PictureBox
End Class
