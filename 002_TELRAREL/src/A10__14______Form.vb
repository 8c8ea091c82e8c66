''' <summary>
''' Displays a status message, wait cursor and optional progress bar while the caller keeps the UI
''' thread busy. Show(Message) pumps DoEvents so the form paints before the work continues. vvMAX
''' reveals vvBarA and must be set before vvValue. Closing restores the cursor.
''' </summary>
Public Class A10系統14顯示等待狀態Form

    Public Overloads Sub Show(ByVal Message As String)
        lblStatus.Text = Message
        Me.Show()
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Cursor = Cursors.Default
    End Sub

    WriteOnly Property vvMAX() As Integer
        Set(ByVal Value As Integer)
            vvBarA.Visible = True
            vvBarA.Maximum = Value
            vvBarA.Refresh()
            Refresh()
        End Set
    End Property

    WriteOnly Property vvValue() As Integer
        Set(ByVal Value As Integer)
            vvBarA.Value = Value
            vvBarA.Refresh()
            Me.Refresh()
        End Set
    End Property
End Class
