' Opens a web page whose address arrives as the form's caption text.
Imports Pridania.Win.Forms6
Public Class A10系統18WebBrowserForm
    Inherits Pridania.frm最底層

    Public Sub New(ByVal ss As String)
        Me.InitializeComponent()
        Me.Text = ss
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An address that is not a valid Uri is ignored, leaving the browser empty.
            WebBrowser1.Url = New Uri(Me.Text)
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
