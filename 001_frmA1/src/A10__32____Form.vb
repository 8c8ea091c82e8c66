' Dialog that collects a user ID and password. Load empties both text boxes and the public return
' fields. The v1儲存Click handler copies the typed values into vRet_UserID and vRet_PassWd, then
' returns OK.
Imports Pridania

Public Class A10系統32確認帳密Form
    '================================================================================
    Public vRet_UserID As String
    Public vRet_PassWd As String
    '================================================================================
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        vRet_UserID = "" : vRet_PassWd = ""
        Me.vvTextBoxUsername.Text = ""
        Me.vvTextBoxPassword.Text = ""
        Me.Cursor = Cursors.Default
    End Sub
    '================================================================================
    Private Sub Form_v1儲存Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.v1儲存Click
        vRet_UserID = Me.vvTextBoxUsername.Text
        vRet_PassWd = Me.vvTextBoxPassword.Text
        ' Setting DialogResult closes a form shown with ShowDialog. The caller should read the
        ' fields only after an OK result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    '================================================================================
End Class
