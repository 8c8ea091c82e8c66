' Shows the 印刷方式 rows of a LINQ to SQL DataContext in a grid, sorted by 順序, and lets the user add,
' edit, delete and reorder them. Adding and editing go through A1112增修印式Form, which receives the
' same DataContext and BindingSource. Deleting and reordering change entities in that context,
' call SubmitChanges, then requery. Every successful change sets Ret_是否異動, and FormClosing turns
' that flag into the dialog result the caller sees. The constructor flags decide which buttons are
' shown once the form appears.
Imports System.Linq.Expressions
Imports Vic
Imports frm.A1.DC11

Public Class A1111印刷方式Form
    Inherits Vic.frm最底層
    ''' <summary>
    ''' Set True after any saved change and reset in Form_Shown, so the caller gets OK only for
    ''' changes made during this showing.
    ''' </summary>
    Public Ret_是否異動 As Boolean = False
    ''' <summary>
    ''' One context serves the whole form and is shared with the edit dialog, so both work on the
    ''' same tracked entities.
    ''' </summary>
    Private m_Dc As New DC11系統設定DataContext(VFunction.ConnString)

    ''' <summary>
    ''' The flags are only stored here, and Form_Shown applies them to the buttons.
    ''' </summary>
    Public Sub New(ByVal has新增 As Boolean, ByVal has修改 As Boolean, ByVal has刪除 As Boolean)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        Me.m_has新增 = has新增
        Me.m_has修改 = has修改
        Me.m_has刪除 = has刪除
    End Sub


    ''' <summary>
    ''' DialogResult is set from the change flag, so it does not matter which button or action
    ''' closed the form.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.Ret_是否異動 = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The query is deferred, and binding enumerates it against the database.
        Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式
                                 Order By r.順序

        vvA前版數Column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        vvA後版數Column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    Private m_has新增 As Boolean = True
    Private m_has修改 As Boolean = True
    Private m_has刪除 As Boolean = True

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.vbtn新增.Visible = m_has新增
        Me.vbtn修改.Visible = m_has修改
        Me.vbtn刪除.Visible = m_has刪除
        ' The three move buttons follow the edit permission because reordering rewrites 順序 on
        ' existing rows.
        Me.vbtn最上.Visible = m_has修改
        Me.vbtn上移.Visible = m_has修改
        Me.vbtn下移.Visible = m_has修改

        Me.Ret_是否異動 = False
    End Sub

    Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub

    Private Sub vvDgvA_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles vvDgvA.CellFormatting
        ' The stored byte is cast to E0_印刷方式 and shown by its member name, or as a number if the
        ' value matches no member.
        If Me.vvDgvA.Columns(e.ColumnIndex).Name = vvA印刷方式Column.Name Then
            Dim p1 As E0_印刷方式 = CByte(Me.vvDgvA.Rows(e.RowIndex).Cells(vvA印刷方式Column.Name).Value)
            e.Value = p1.ToString
        End If

        ' 後版數 is shown only for rows whose 印刷方式 is 前後版, and blanked for every other kind.
        If Me.vvDgvA.Columns(e.ColumnIndex).Name = vvA後版數Column.Name Then
            Dim p1 As E0_印刷方式 = CByte(Me.vvDgvA.Rows(e.RowIndex).Cells(vvA印刷方式Column.Name).Value)
            If p1 <> E0_印刷方式.前後版 Then
                e.Value = String.Empty
            End If
        End If
    End Sub

    Private Sub vvDgvA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvDgvA.DoubleClick
        Me.vbtn修改.PerformClick()
    End Sub


    Private Sub vbtn新增_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn新增.Click
        Dim frm As New A1112增修印式Form(E0_操作模式.新增, Me.m_Dc, Me.bs印刷方式)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Requerying makes the new row appear, and selecting the last row assumes it sorts
            ' last by 順序.
            Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式
                           Order By r.順序
            Me.bs印刷方式.Position = Me.bs印刷方式.Count - 1
            ' With 20 rows and 8 visible, the first visible row becomes 12, so the last row is at
            ' the bottom of the grid.
            If Me.vvDgvA.DisplayedRowCount(False) < Me.bs印刷方式.Count Then
                Me.vvDgvA.FirstDisplayedScrollingRowIndex = Me.bs印刷方式.Count - Me.vvDgvA.DisplayedRowCount(False)
            Else
                Me.vvDgvA.FirstDisplayedScrollingRowIndex = 0
            End If
            Me.Ret_是否異動 = True
        End If
    End Sub

    Private Sub vbtn修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn修改.Click
        ' The row is captured before the dialog so that Refresh reloads that entity's database
        ' values after an edit.
        Dim r As 印刷方式 = Me.bs印刷方式.Current
        Dim frm As New A1112增修印式Form(E0_操作模式.修改, Me.m_Dc, Me.bs印刷方式)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.m_Dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, r)
            Me.Ret_是否異動 = True
        End If
    End Sub

    Private Sub vbtn刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除.Click
        If MsgBox("是否 刪除 ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "提示:") = MsgBoxResult.Yes Then
            Dim r As 印刷方式 = Me.bs印刷方式.Current

            ' The delete is submitted before the row leaves the BindingSource, so a failed submit
            ' leaves the grid unchanged.
            Me.m_Dc.印刷方式.DeleteOnSubmit(r)
            Me.m_Dc.SubmitChanges()

            Me.bs印刷方式.RemoveCurrent()
            Me.bs印刷方式.ResetBindings(False)
            Me.Ret_是否異動 = True
        End If
    End Sub

    Private Sub vbtn最上_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn最上.Click
        Dim ni As Integer = Me.bs印刷方式.Position
        If ni > 0 Then
            ' Rows are matched by the key 序 because the renumbering works on a fresh list, not on
            ' the bound objects.
            Dim pk As Integer = CType(Me.bs印刷方式(ni), 印刷方式).序
            Dim Lis = (From r In Me.m_Dc.印刷方式 Order By r.順序).ToList

            ' With four rows and index 2 selected, that row gets 1 and the others get 2, 3 and 5.
            ' The gaps are harmless because only the order is used.
            For i1 As Integer = 0 To Lis.Count - 1
                With Lis(i1)
                    If .序 = pk Then
                        .順序 = 1
                    Else
                        .順序 = i1 + 2
                    End If
                End With
            Next
            Me.m_Dc.SubmitChanges()
            Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式 Order By r.順序

            Me.bs印刷方式.Position = 0
            Me.Ret_是否異動 = True
        Else
            Console.Beep()
        End If
    End Sub


    Private Sub vbtn上移_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn上移.Click
        Dim pi As Integer = 0
        Dim ni As Integer = Me.bs印刷方式.Position
        If ni > 0 Then
            pi = ni - 1

            ' Swapping the 順序 values of two neighbours moves the row up by one. If both rows hold
            ' the same value, the order does not change.
            Dim p1 As 印刷方式 = Me.bs印刷方式(pi)
            Dim n1 As 印刷方式 = Me.bs印刷方式(ni)

            Dim tmp As Integer = p1.順序
            p1.順序 = n1.順序
            n1.順序 = tmp
            Me.m_Dc.SubmitChanges()

            ' Both entities are reloaded from the database after the submit so they match what was
            ' stored.
            Me.m_Dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, p1)
            Me.m_Dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, n1)

            Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式 Order By r.順序
            ' Selection follows the moved row to its new index.
            Me.bs印刷方式.Position = pi
            Me.Ret_是否異動 = True
        Else
            Console.Beep()
        End If
    End Sub

    Private Sub vbtn下移_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn下移.Click
        Dim ni As Integer = Me.bs印刷方式.Position
        Dim pi As Integer = 0
        ' The last row cannot move down, and an empty list (position -1) also falls through to the
        ' beep.
        If ni < Me.bs印刷方式.Count - 1 Then
            pi = ni + 1

            Dim p1 As 印刷方式 = Me.bs印刷方式(pi)
            Dim n1 As 印刷方式 = Me.bs印刷方式(ni)

            Dim tmp As Integer = p1.順序
            p1.順序 = n1.順序
            n1.順序 = tmp
            Me.m_Dc.SubmitChanges()

            Me.m_Dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, p1)
            Me.m_Dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, n1)

            Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式 Order By r.順序
            Me.bs印刷方式.Position = pi
            Me.Ret_是否異動 = True
        Else
            Console.Beep()
        End If
    End Sub

    Private Sub vbtn自動排序_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn自動排序.Click
        Dim Cnt As Integer = Me.bs印刷方式.Count
        If Cnt = 0 Then
            Console.Beep()
            Exit Sub
        End If

        If MsgBox("共 " & Cnt.ToString & " 筆 < 印刷方式 > 是否 自動排序 ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "提示:") = MsgBoxResult.Yes Then
            Try
                Windows.Forms.Cursor.Current = Cursors.WaitCursor

                ' Renumbers every row from 1 in 印刷名稱 order, discarding any manual order.
                Dim Lis = (From r In Me.m_Dc.印刷方式 Order By r.印刷名稱).ToList

                For i1 As Integer = 0 To Cnt - 1
                    With Lis(i1)
                        .順序 = i1 + 1
                    End With
                Next
                Me.m_Dc.SubmitChanges()

                Me.bs印刷方式.DataSource = From r In Me.m_Dc.印刷方式
                           Order By r.順序
            Catch ex As Exception
                ' Any failure during renumbering is logged and the form closes, and Finally still
                ' restores the cursor.
                Call App錯誤訊息.Write_錯誤訊息(ex)
                Me.Close()
            Finally
                Windows.Forms.Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub

End Class
