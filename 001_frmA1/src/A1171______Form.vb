' Lists holiday date records from a LINQ to SQL data context in a grid bound through bsBindingA,
' newest first, and lets the user add, edit, copy, delete and export them. Add, edit and copy open
' dialog forms that receive the current data context and binding source. On OK the list is queried
' again and moved to the record key the dialog returns. Deletion asks for confirmation, then
' submits through the same context. Ret_是否異動 decides the dialog result on closing.
Imports System.Data.Linq.SqlClient
Imports frm.A1.DC11
Public Class A1171查詢假日日期Form
#Region "自訂屬性"
    Public Ret_是否異動 As Boolean = False
    Public vIn_has新增 As Boolean = True
    Public vIn_has修改 As Boolean = True
    Public vIn_has刪除 As Boolean = True
#End Region

#Region "自訂變數"
    ''' <summary>
    ''' Replaced by a fresh instance on every refresh, so the dialogs always get the context that
    ''' loaded the current list.
    ''' </summary>
    Private m_Dc As New DC11系統設定DataContext(Vic.VFunction.ConnString)
    Private m_X33 As X33假日日期

    '------------------------------------------------------
#End Region
    '------------------------------------------------------
#Region "Form事件"
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The caller sees OK only when Ret_是否異動 is True, otherwise Cancel.
        If Ret_是否異動 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    '------------------------------------------------------
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call subp更新資料(0)
    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        vbtn新增.Visible = vIn_has新增
        vbtn修改.Visible = vIn_has修改
        vbtn刪除.Visible = vIn_has刪除
        ' Shown runs after Load, so the flag is reset after the initial query.
        Ret_是否異動 = False
    End Sub

    Private Sub vCount_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vCount.EnabledChanged
        ' Edit and delete are usable exactly when vCount is enabled.
        Me.vbtn修改.Enabled = vCount.Enabled
        Me.vbtn刪除.Enabled = vCount.Enabled
    End Sub

#End Region

    '------------------------------------------------------

#Region "Button事件"
    '離開
    Private Sub vbtn離開_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub
    '------------------------------------------------------
    Private Sub subp更新資料(ByVal nn序 As Integer)
        ' A new context makes the query read current rows instead of entities cached by the
        ' previous context.
        m_Dc = New DC11系統設定DataContext(Vic.VFunction.ConnString)
        Dim q = From c In m_Dc.X33假日日期 Order By c.假日日期 Descending
        bsBindingA.DataSource = q
        '搖到指定的項目
        If nn序 > 0 Then
            ' Skipped for zero, as used at load. Otherwise a linear scan moves to the row whose 序
            ' matches: for example, key 7 found at index 3 sets Position to 3. With no match the
            ' position stays where the new data source put it.
            For i As Integer = 0 To bsBindingA.Count - 1
                Dim v As X33假日日期 = bsBindingA.Item(i)
                If v.序 = nn序 Then
                    bsBindingA.Position = i
                    Exit For
                End If
            Next
        End If
    End Sub


    '----
    Private Sub vvDgvA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvDgvA.DoubleClick
        ' Routing through the edit button reuses its empty-selection check.
        Call vbtn修改.PerformClick()
    End Sub

    Private Sub vbtn複製_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn複製.Click
        If bsBindingA.Current Is Nothing Then
            Console.Beep()
            Exit Sub
        End If


        Dim frm As New A1173複製假日日期Form(m_Dc, bsBindingA)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call subp更新資料(frm.Ret_序)
        End If
    End Sub
    '新增
    Private Sub vbtn新增_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn新增.Click
        Dim frm As New A1172增修假日日期Form(Vic.E0_操作模式.新增, m_Dc, bsBindingA)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call subp更新資料(frm.Ret_序)
        End If
    End Sub
    '------------------------------------------------------
    '修改
    Private Sub vbtn修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn修改.Click
        ' Beeps and does nothing when the list has no current record.
        If bsBindingA.Current Is Nothing Then
            Console.Beep()
            Exit Sub
        End If


        Dim frm As New A1172增修假日日期Form(Vic.E0_操作模式.修改, m_Dc, bsBindingA)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call subp更新資料(frm.Ret_序)
        End If
    End Sub
    '------------------------------------------------------
    Private Sub vbtn刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除.Click
        If bsBindingA.Current Is Nothing Then
            Console.Beep()
            Exit Sub
        End If

        ' Only OK from the confirmation dialog proceeds.
        Dim frm As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Cursor.Current = Cursors.WaitCursor
                Dim v序 As X33假日日期 = bsBindingA.Current
                '寫入資料庫
                m_Dc.X33假日日期.DeleteOnSubmit(v序)
                ' The database delete runs before the row leaves the binding list, so a failure
                ' leaves the grid unchanged. Any exception is logged and the form closes.
                m_Dc.SubmitChanges()
                '刪除
                bsBindingA.RemoveCurrent()
                bsBindingA.ResetBindings(False)
            Catch ex As Exception
                Call App錯誤訊息.Write_錯誤訊息(ex)
                Me.Close()
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub
    Private Sub vbtn列印_Click(sender As Object, e As EventArgs) Handles vbtn列印.Click

        Try
            Dim vsb As New System.Text.StringBuilder()
            Dim v假日, v名稱 As String
            v假日 = "" : v名稱 = ""
            For i As Integer = 0 To bsBindingA.Count - 1
                Dim v As X33假日日期 = bsBindingA.Item(i)
                ' The day name follows the current culture. The format's trailing space plus the
                ' appended space put two spaces before the name.
                v假日 = v.假日日期.ToString("yyyy/MM/dd (ddd) ")
                v名稱 = v.假日名稱
                vsb.Append(v假日 & " " & v名稱 & _
                           Environment.NewLine)
            Next
            ' Written to the user's Documents folder and overwritten on each export (append
            ' False).
            Dim vFileName As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\假日日期.txt"
            Dim vData As String
            vData = vsb.ToString()
            My.Computer.FileSystem.WriteAllText(vFileName, vData, False)
            ' The file is opened only after it has been fully written.
            Vic.Func.StartOpen(vFileName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤訊息...")
        End Try

    End Sub
#End Region


    Private Sub vvDgvA_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles vvDgvA.CellFormatting
        If e.ColumnIndex >= 0 Then
            ' Header cells have a negative row index and are left unstyled.
            If e.RowIndex < 0 Then Exit Sub
            m_X33 = Vic.VFunction.vGetRowItem(Of X33假日日期)(vvDgvA, e.RowIndex)

            ' Shading alternates by year parity: odd years use Cor_標示 and even years use Cor_瀏覽.
            ' Because the list is sorted by date, the colour switches at each year boundary.
            If m_X33.假日日期.Year Mod 2 = 1 Then
                e.CellStyle.BackColor = Cor_標示
            Else
                e.CellStyle.BackColor = Cor_瀏覽
            End If

        End If
    End Sub


End Class
