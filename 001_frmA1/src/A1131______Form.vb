' Lists the P06停機原因 rows from a LINQ to SQL DataContext, sorted by 停機原因, through the binding
' source bsP06停機原因. Adding and editing open A1132增修停機原因Form with the same DataContext and binding
' source, then reload the rows and select the one whose 序 the dialog returns. Deleting asks for
' confirmation first, then submits the delete. Printing writes every row to a text file in My
' Documents. When the form closes, Ret_是否異動 decides the DialogResult the caller receives.
Imports Vic
Imports Vic.VFunction

Public Class A1131查詢停機原因Form
    Public Ret_是否異動 As Boolean = False

    Private m_Dc As New DC11系統設定DataContext(ConnString)
    ''' <summary>
    ''' These flags are only read in Form_Shown, so a caller must set them before showing the form.
    ''' </summary>
    Public vIn_has新增 As Boolean = True
    Public vIn_has修改 As Boolean = True
    Public vIn_has刪除 As Boolean = True
    Public vIn_has列印 As Boolean = True


    ''' <summary>
    ''' The caller of ShowDialog gets OK only when Ret_是否異動 is True; any other close gives Cancel.
    ''' </summary>
    Private Sub Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Ret_是否異動 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Passing 0 skips the search, so the binding source keeps whatever row it selects after
        ' rebinding.
        subp更新資料(0)

    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        vbtn新增.Visible = Me.vIn_has新增
        vbtn修改.Visible = Me.vIn_has修改
        vbtn刪除.Visible = Me.vIn_has刪除
        vbtn列印.Visible = Me.vIn_has列印
        Ret_是否異動 = False
    End Sub
    Private Sub vCount_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vCount.EnabledChanged
        vbtn修改.Enabled = vCount.Enabled
        vbtn刪除.Enabled = vCount.Enabled
    End Sub

    Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub

    Private Sub subp更新資料(ByVal nn序 As Integer)
        ' A fresh DataContext drops cached entities, so the reload reflects the database; later
        ' dialogs and deletes use this new context.
        m_Dc = New DC11系統設定DataContext(ConnString)
        Dim qq = From a In m_Dc.P06停機原因 Order By a.停機原因
        Me.bsP06停機原因.DataSource = qq
        If nn序 > 0 Then
            ' This is a linear scan by 序; if no row matches, the position is left as the rebind
            ' set it.
            For i As Integer = 0 To Me.bsP06停機原因.Count - 1
                Dim xxP06 As DC11.P06停機原因 = Me.bsP06停機原因(i)
                If xxP06.序 = nn序 Then
                    Me.bsP06停機原因.Position = i
                    Exit For
                End If
            Next
        End If



    End Sub

    Private Sub vvDgvA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvDgvA.DoubleClick
        Me.vbtn修改.PerformClick()
    End Sub

    Private Sub vbtn新增_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn新增.Click
        ' On OK the list is requeried, and the row with the returned 序 becomes current.
        Dim f As New A1132增修停機原因Form(E0_操作模式.新增, m_Dc, Me.bsP06停機原因)

        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            subp更新資料(f.Ret_序)
        End If

    End Sub

    Private Sub vbtn修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn修改.Click
        Dim f As New A1132增修停機原因Form(E0_操作模式.修改, m_Dc, Me.bsP06停機原因)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            subp更新資料(f.Ret_序)
        End If
    End Sub

    Private Sub vbtn刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除.Click
        '--- 詢問確認 ---
        Dim f As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)
        If f.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' If SubmitChanges throws, the error is logged and the form closes without removing
            ' the row from the binding source.
            Dim xxP06 As DC11.P06停機原因 = Me.bsP06停機原因.Current
            m_Dc.P06停機原因.DeleteOnSubmit(xxP06)

            m_Dc.SubmitChanges()

            ' The row is removed locally only after the database delete succeeds, so the grid
            ' matches without a requery.
            Me.bsP06停機原因.RemoveCurrent()
            Me.bsP06停機原因.ResetBindings(False)


        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
            Me.Close()
        Finally
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub vbtn列印_Click(sender As System.Object, e As System.EventArgs) Handles vbtn列印.Click
        Try
            Dim xx As New System.Text.StringBuilder
            Dim s_code As String = ""
            Dim s_item As String = ""

            For i As Integer = 0 To Me.bsP06停機原因.Count - 1
                Dim xx材料 As DC11.P06停機原因 = Me.bsP06停機原因(i)
                ' The code is right-aligned to width 3; for example, 7 becomes "  7", followed by
                ' a space and the 摘要.
                s_code = xx材料.停機原因.ToString.PadLeft(3)
                s_item = xx材料.摘要


                xx.Append(s_code + " " + s_item + System.Environment.NewLine)

            Next

            Dim ss As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\停機原因.txt"

            Dim s2 As String = xx.ToString()

            ' Passing False overwrites any earlier file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(ss, s2, False)
            Func.StartOpen(ss)


        Catch ex As Exception
            MsgBox(ex.Message, , "錯誤訊息...")
        End Try
    End Sub
End Class
