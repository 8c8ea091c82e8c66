<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統18WebBrowserForm
        Inherits Pridania.frm最底層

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
            Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
            Me.vBas最底層Panel.SuspendLayout()
            Me.SuspendLayout()
            '
            'vBas最底層Panel
            '
            Me.vBas最底層Panel.Controls.Add(Me.WebBrowser1)
            '
            'WebBrowser1
            '
            Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
            Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
            Me.WebBrowser1.Name = "WebBrowser1"
            Me.WebBrowser1.Size = New System.Drawing.Size(1016, 696)
            Me.WebBrowser1.TabIndex = 0
            '
            'A10系統18WebBrowserForm
            '
            Me.ClientSize = New System.Drawing.Size(1016, 696)
            Me.Name = "A10系統18WebBrowserForm"
            Me.vBas最底層Panel.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    End Class
