<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm最底層傳檔
    Inherits Global.System.Windows.Forms.Form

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
    '可以使用 Windows Form 設計工具修改它。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm最底層傳檔))
        Me.vBas最底層Panel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas最底層Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas最底層Panel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.vBas最底層Panel.Name = "vBas最底層Panel"
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 691)
        Me.vBas最底層Panel.TabIndex = 0
        '
        'frm最底層傳檔
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 691)
        Me.Controls.Add(Me.vBas最底層Panel)
        Me.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm最底層傳檔"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents vBas最底層Panel As System.Windows.Forms.Panel
End Class
