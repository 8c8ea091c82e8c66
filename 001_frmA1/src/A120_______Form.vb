' Shows the rows of the X99編輯中 table, newest 時間 first, and lets the user delete the selected row
' after a confirmation dialog. Loading and each deletion call subp更新資料, which creates a new data
' context and rebinds bsBindingA. Deletion goes through m_Dc, so it relies on the bound rows
' coming from that same context.
Imports Vic

''' <summary>
'''  功能：檢查的資料(避免操作時，他人同時使用相同資料，造成資料不一致)
'''  設計：2012/07/20
'''  說明：只有出現在此的資料，才不會重複使用，資料結束就刪除
'''  使用：新增資料錄，就新增到此
''' </summary>
Public Class A120查詢編輯中資料Form

    Private m_Dc As New DC11系統設定DataContext(ConnString) '所有資料表

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call subp更新資料()

    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub vbtn離開_Click(sender As System.Object, e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub
    Private Sub subp更新資料()

        ' A new context drops the entities cached by the old one, so the list shows what the
        ' database holds now.
        m_Dc = New DC11系統設定DataContext(ConnString)

        Dim aa = From ax In m_Dc.X99編輯中 Order By ax.時間 Descending

        bsBindingA.DataSource = aa

    End Sub

    Private Sub vbtn刪除_Click(sender As System.Object, e As System.EventArgs) Handles vbtn刪除.Click
        Dim mForm As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)
        If mForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Cursor.Current = Cursors.WaitCursor
                Dim mIndexList As ArrayList
                Dim mCurr1 As DC11.X99編輯中 = bsBindingA.Current
                m_Dc.X99編輯中.DeleteOnSubmit(mCurr1)
                m_Dc.SubmitChanges()
                ' The grid position is saved before rebinding replaces the data source, and is
                ' restored afterwards.
                mIndexList = Dgv_指標_記錄(bsBindingA, vvDgvA)
                Call subp更新資料()
                Dgv_指標_還原(bsBindingA, vvDgvA, mIndexList, True)
            Catch ex As Exception
                ' Any failure in the delete or refresh is logged, and the form closes.
                Write_錯誤訊息(ex)
                Me.Close()
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End If

    End Sub

End Class
