''' <summary>
''' Shows a message with a wait cursor while long work runs, plus a progress bar that appears once a
''' maximum is set and advances through vvValue.
''' </summary>
Public Class A10系統14顯示等待狀態Form : Inherits Vic.frm最底層

    Public Overloads Sub Show(ByVal Message As String)
        lblStatus.Text = Message
        Me.Show()
        Me.Cursor = Cursors.WaitCursor
        ' Lets the window paint before the caller's work blocks the UI thread.
        Application.DoEvents()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Cursor = Cursors.Default
    End Sub

    Public WriteOnly Property vvMAX() As Integer
        Set(ByVal value As Integer)
            vvBarA.Visible = True
            vvBarA.Maximum = value
            vvBarA.Refresh()
            ' The maximum is put in front of the message, so 250 with "讀取中" shows "250 讀取中".
            Me.lblStatus.Text = value.ToString & " " & Me.lblStatus.Text
            Me.Refresh()
        End Set
    End Property

    Public WriteOnly Property vvValue() As Integer
        Set(ByVal value As Integer)
            ' Values above the maximum are capped at it.
            If value > vvBarA.Maximum Then
                vvBarA.Value = vvBarA.Maximum
            Else
                vvBarA.Value = value
            End If
            vvBarA.Refresh()
            Me.Refresh()
        End Set
    End Property
End Class
