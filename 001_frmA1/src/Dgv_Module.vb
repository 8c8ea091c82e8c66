' Helper routines for VDataGridView grids: they copy a selected block of cells as tab-separated
' text, manage a checkbox column headed "選", save and reload column order and width as a string,
' save and restore position, scroll row and sort, and style rows. Dgv_取出_小區塊資料 builds sortable
' "row,displayindex,name" keys that subpp取出row turns back into text. Dgv_參數_存檔 writes the string
' that Dgv_參數_取回 reads. Dgv_指標_記錄 fills the list that Dgv_指標_還原 expects, so it must be called
' before the grid is reloaded and the restore after.
Option Explicit On

Imports System
Imports VB = Microsoft.VisualBasic
Imports Vic

Public Module Dgv_Module

    ''' <summary>
    ''' Returns one line per selected row, with the selected cells joined by tabs in the order the
    ''' user sees the columns. For a cell in row 3 of the column displayed third, named Qty, the key
    ''' is "0000003,002,Qty". Zero-padding both numbers makes the plain string sort order match row
    ''' order first, then display order.
    ''' </summary>
    Public Function Dgv_取出_小區塊資料(vdg As VDataGridView) As String
        Dgv_取出_小區塊資料 = ""

        Dim lst As New List(Of String)
        Dim aSelectRow As New List(Of Integer)
        Dim selected As DataGridViewSelectedCellCollection = vdg.SelectedCells
        Dim ss As String = ""
        Dim ft As String = ""
        Dim ct As String = ""
        Dim st As String = ""
        Dim ss欄名 As String = ""
        Dim sb As System.Text.StringBuilder

        For Each sc As DataGridViewCell In selected
            If aSelectRow.Contains(sc.RowIndex) = False Then
                aSelectRow.Add(sc.RowIndex.ToString)
            End If

            ss欄名 = vdg.Columns(sc.ColumnIndex).Name

            ' Seven digits keep the string sort numeric for row indices up to 9,999,999.
            ft = sc.RowIndex.ToString("0000000")
            ' DisplayIndex is used rather than ColumnIndex, so columns the user dragged are copied
            ' in their on-screen order.
            ct = subpp取出3位數ColumnIndex(vdg, ss欄名)
            st = ss欄名
            ss = ft & "," & ct & "," & st
            lst.Add(ss)

        Next
        lst.Sort()

        ' Rows are emitted in ascending index order, whatever order the cells were selected in.
        aSelectRow.Sort()
        sb = New System.Text.StringBuilder()
        For aR As Integer = 0 To aSelectRow.Count - 1
            ss = subpp取出row(vdg, lst, aSelectRow.Item(aR))
            sb.Append(ss & Environment.NewLine)
        Next
        Dgv_取出_小區塊資料 = sb.ToString
    End Function

    ''' <summary>
    ''' Returns the column's DisplayIndex as three digits, looked up among visible columns only. If
    ''' the name is not among them, the result stays "000".
    ''' </summary>
    Private Function subpp取出3位數ColumnIndex(dgv As VDataGridView, ssName As String) As String
        subpp取出3位數ColumnIndex = "000"

        Dim lst As New List(Of String)
        Dim sIndex As String = ""
        Dim sName As String = ""

        With dgv
            For I As Integer = 0 To .ColumnCount - 1
                If .Columns.Item(I).Visible = True Then
                    sIndex = .Columns.Item(I).DisplayIndex.ToString("000")
                    sName = .Columns.Item(I).Name
                    lst.Add(sIndex & "," & sName)
                End If

            Next
        End With
        lst.Sort()

        For I As Integer = 0 To lst.Count - 1
            If ssName = lst.Item(I).Split(","c)(1) Then
                subpp取出3位數ColumnIndex = lst.Item(I).Split(","c)(0)
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Scans the sorted keys and appends the value of every cell belonging to nnRow; the key order
    ''' puts them left to right. CInt turns "0000003" back into 3 for the comparison. "zwn" marks
    ''' that nothing has been appended yet, so the first value gets no leading tab. A cell whose
    ''' Value.ToString throws is skipped, and if every cell of the row fails, "zwn" is returned as
    ''' is.
    ''' </summary>
    Private Function subpp取出row(vdg As VDataGridView, ssLst As List(Of String), nnRow As Integer) As String
        subpp取出row = "zwn"

        Dim s As String
        Dim t As String = vbTab
        For I As Integer = 0 To ssLst.Count - 1
            If nnRow = CInt(ssLst.Item(I).Split(","c)(0)) Then
                s = ssLst.Item(I).Split(","c)(2)
                Try
                    If subpp取出row = "zwn" Then
                        subpp取出row = vdg.Rows(nnRow).Cells(s).Value.ToString
                    Else
                        subpp取出row = subpp取出row & t & vdg.Rows(nnRow).Cells(s).Value.ToString
                    End If
                Catch ex As Exception
                End Try
            End If
        Next

    End Function

    ''' <summary>
    ''' Sets the grid editable, calls vSetColumnsReadOnly, and then unlocks only the first column
    ''' whose header text equals ssHeadTxt. An empty or missing header text falls back to "選".
    ''' </summary>
    Sub Dgv_選_開啟(vDgvA As VDataGridView, Optional ByVal ssHeadTxt As String = "")
        ssHeadTxt = IIf(String.IsNullOrEmpty(ssHeadTxt), "選", ssHeadTxt)

        With vDgvA
            .ReadOnly = False
            .vSetColumnsReadOnly()

            For i As Integer = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = ssHeadTxt Then '判別是否有參數欄位
                    .Columns(i).ReadOnly = False
                    ' This back color is what Dgv_標示整行顏色 checks to leave the column uncolored.
                    .Columns(i).DefaultCellStyle.BackColor = Cor_編輯
                    Exit For
                End If
            Next
            .MultiSelect = True
        End With
    End Sub

    ''' <summary>
    ''' Looks for the column by the fixed header text "選", sets that cell in every row to IsChk,
    ''' commits the edit and refreshes a BindingSource data source. Returns the row count when
    ''' checking, and 0 when unchecking or when no such column exists.
    ''' </summary>
    Function Dgv_選_ALL(vDgvA As VDataGridView, IsChk As Boolean) As Integer
        Dgv_選_ALL = 0

        Dim ss選 As String = ""
        With vDgvA
            For I As Integer = 0 To .Columns.Count - 1
                If .Columns(I).HeaderText = "選" Then
                    ss選 = .Columns(I).Name
                    Exit For
                End If
            Next
        End With

        If String.IsNullOrEmpty(ss選) = False Then
            For Each dgvRow As DataGridViewRow In vDgvA.Rows
                dgvRow.Cells(ss選).Value = IsChk
            Next
            vDgvA.EndEdit()

            Dim bsBindA As BindingSource = TryCast(vDgvA.DataSource, BindingSource)

            If bsBindA IsNot Nothing Then
                bsBindA.ResetBindings(False)
            End If


            If IsChk Then
                Dgv_選_ALL = vDgvA.Rows.Count
            Else
                Dgv_選_ALL = 0
            End If
        End If

    End Function

    ''' <summary>
    ''' Toggles the checkbox of CurrentRow when the click falls in the column headed ss選. Returns 1
    ''' if the box is now checked and -1 if it is now unchecked. It returns 0 for header clicks
    ''' (index -1), clicks in other columns, or a grid without that column.
    ''' </summary>
    Function Dgv_選_CellClick(vDgvA As VDataGridView, e As DataGridViewCellEventArgs, Optional ByVal ss選 As String = "選") As Integer
        Dgv_選_CellClick = 0

        If e.RowIndex > -1 AndAlso e.ColumnIndex > -1 AndAlso vDgvA.CurrentRow IsNot Nothing Then
            Dim ssNAME As String = ""
            With vDgvA
                For i As Integer = 0 To .Columns.Count - 1
                    If .Columns(i).HeaderText = ss選 Then '判別是否有參數欄位
                        ssNAME = .Columns(i).Name
                        Exit For
                    End If
                Next
            End With

            If String.IsNullOrEmpty(ssNAME) = False Then
                With vDgvA
                    If .Columns(e.ColumnIndex).Name = ssNAME Then
                        Dim bcur = Not .CurrentRow.Cells(ssNAME).Value

                        .CurrentRow.Cells(ssNAME).Value = bcur
                        .EndEdit()
                        If Not .CurrentRow Is Nothing AndAlso bcur Then
                            Return 1
                        Else
                            Return -1
                        End If
                    End If
                End With
            End If

        End If

    End Function


    ''' <summary>
    ''' Unlike Dgv_選_ALL, ss選 here is used directly as the column Name, not matched against header
    ''' text. The BindingSource gets EndEdit rather than ResetBindings.
    ''' </summary>
    Public Function Dgv_選ALL(ByVal vDgvA As VDataGridView, IsChk As Boolean, Optional ss選 As String = "選") As Integer
        Dgv_選ALL = 0

        For Each dgvRow As DataGridViewRow In vDgvA.Rows
            dgvRow.Cells(ss選).Value = IsChk
            vDgvA.EndEdit()
        Next

        Dim bindsrc As BindingSource = TryCast(vDgvA.DataSource, BindingSource)

        If bindsrc IsNot Nothing Then
            bindsrc.EndEdit()
        End If

        If IsChk Then
            Dgv_選ALL = vDgvA.Rows.Count
        Else
            Dgv_選ALL = 0
        End If


    End Function

    ''' <summary>
    ''' In FullRowSelect mode, rows are scanned in order, so the list comes out ascending. Otherwise
    ''' it holds the distinct row indices of the selected cells, in the collection's order and
    ''' unsorted.
    ''' </summary>
    Function Dgv_傳出_List_Integer(ByVal vvDgvA As VDataGridView) As List(Of Integer)

        Dgv_傳出_List_Integer = New List(Of Integer)


        If vvDgvA.SelectionMode = DataGridViewSelectionMode.FullRowSelect Then
            For y As Integer = 0 To vvDgvA.Rows.Count - 1
                Dim vDgvRow As DataGridViewRow = vvDgvA.Rows.Item(y)

                If vDgvRow.Selected Then
                    Dgv_傳出_List_Integer.Add(y)
                End If

            Next
        Else


            Dim selected As DataGridViewSelectedCellCollection = vvDgvA.SelectedCells
            For Each sc As DataGridViewCell In selected
                If Dgv_傳出_List_Integer.Contains(sc.RowIndex) = False Then
                    Dgv_傳出_List_Integer.Add(sc.RowIndex)
                End If
            Next

        End If
    End Function


    ''' <summary>
    ''' On a right click, moves both the BindingSource position and CurrentCell to the clicked cell,
    ''' so a following context-menu action sees that row. Returns True only for the right button.
    ''' </summary>
    Function Dgv_右鍵移動指標(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs, bsBindingA As BindingSource, vvDgvA As VDataGridView) As Boolean
        Dgv_右鍵移動指標 = False

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            bsBindingA.Position = e.RowIndex

            vvDgvA.CurrentCell = vvDgvA.Rows(bsBindingA.Position).Cells(e.ColumnIndex)

            Return True
        End If
    End Function


    ''' <summary>
    ''' Reads the Dgv_參數_存檔 format: "=" separates entries, each entry is "name,width", and entry i
    ''' gets DisplayIndex i. For example, "Name,150=Qty,80" puts Name first at 150 and Qty second at
    ''' 80. A name that is not found is skipped by the empty Catch.
    ''' </summary>
    Function Dgv_參數_取回(dgv As VDataGridView, ssDgv參數 As String) As Boolean
        Dgv_參數_取回 = False
        ' MultiSelect is forced on while the columns are rearranged and set back to its saved
        ' value at the end.
        Dim bMultiSelect As Boolean = dgv.MultiSelect

        dgv.AllowUserToOrderColumns = True
        dgv.MultiSelect = True

        For j As Integer = 0 To dgv.ColumnCount - 1
            ' Every column is reset to 120 first, so columns not named in the string end up 120
            ' wide.
            dgv.Columns(j).Width = 120
        Next

        If String.IsNullOrEmpty(ssDgv參數) = False Then

            Dim lstCV As New List(Of String)
            lstCV.AddRange(ssDgv參數.Split("="c))

            Dim ss欄名 As String
            Dim nn欄寬 As Integer
            For i As Integer = 0 To lstCV.Count - 1
                ss欄名 = lstCV.Item(i).Split(","c)(0)
                nn欄寬 = CInt(VB.Val(lstCV.Item(i).Split(","c)(1)))
                Try
                    With dgv.Columns(ss欄名)
                        .DisplayIndex = i
                        .Width = nn欄寬
                    End With
                Catch ex As Exception
                End Try
            Next

        End If

        dgv.MultiSelect = bMultiSelect
        Return True
    End Function

    ''' <summary>
    ''' Joins the visible columns as "name,width" with "=", in display order. A column with
    ''' DisplayIndex 2, named Qty and 80 wide, gives "002,Qty,80", and Substring(4) removes the
    ''' "002," prefix to leave "Qty,80". Hidden columns are left out, so a later Dgv_參數_取回 gives
    ''' them width 120 and no new DisplayIndex.
    ''' </summary>
    Public Function Dgv_參數_存檔(dgv As VDataGridView) As String
        Dgv_參數_存檔 = ""

        Dim lst As New List(Of String)
        Dim sIndex As String
        Dim sName As String
        Dim sWidth As String
        Dim sDgvInfo As String

        With dgv
            For I As Integer = 0 To .ColumnCount - 1
                sIndex = .Columns(I).DisplayIndex.ToString("000")
                sName = .Columns(I).Name
                sWidth = .Columns(I).Width.ToString
                If .Columns(I).Visible Then
                    lst.Add(sIndex & "," & sName & "," & sWidth)
                End If
            Next
        End With
        lst.Sort()

        For I As Integer = 0 To lst.Count - 1
            sDgvInfo = lst.Item(I).Substring(4)
            If I = 0 Then
                Dgv_參數_存檔 = sDgvInfo
            Else
                Dgv_參數_存檔 = Dgv_參數_存檔 & "=" & sDgvInfo
            End If
        Next

    End Function

    Sub Dgv_關閉排序(dgv As VDataGridView)
        With dgv
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Turns on wrapping and sizes rows to their content. When nn最少行高 &gt; 0, rows below the
    ''' minimum are raised to it and the others get 6 more pixels. With the default of 30, a
    ''' 22-pixel row becomes 30 and a 40-pixel row becomes 46.
    ''' </summary>
    Sub Dgv_更新自動折行(dgv As VDataGridView, Optional ByVal nn最少行高 As Integer = 30)
        With dgv
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AutoResizeRows()

            For Each dgvRow As DataGridViewRow In .Rows
                dgvRow.DefaultCellStyle.WrapMode = DataGridViewTriState.True

                If nn最少行高 > 0 Then
                    If dgvRow.Height < nn最少行高 Then
                        dgvRow.Height = nn最少行高
                    Else
                        dgvRow.Height = dgvRow.Height + 6
                    End If
                End If
            Next

            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Column styles take precedence over the grid default, so both levels are set for the colors
    ''' to show in every column.
    ''' </summary>
    Sub Dgv_光棒底色(dgv As VDataGridView, ccBackColor As Color, ccSelectionBackColor As Color)
        With dgv
            .DefaultCellStyle.BackColor = ccBackColor
            .DefaultCellStyle.SelectionBackColor = ccSelectionBackColor

            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).DefaultCellStyle.BackColor = ccBackColor
                .Columns(i).DefaultCellStyle.SelectionBackColor = ccSelectionBackColor
            Next

        End With
    End Sub

    ''' <summary>
    ''' Switches to cell selection with a transparent selection color, then focuses the grid and
    ''' sends a Right-arrow keystroke to the focused control.
    ''' </summary>
    Sub Dgv_光棒透明(dgv As VDataGridView)
        With dgv
            .Refresh()
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.SelectionBackColor = Color.Transparent

            .Focus()
            SendKeys.Send("{Right}")
        End With
    End Sub

    ''' <summary>
    ''' 不蓋住原本有顏色的cell
    ''' </summary>
    Sub Dgv_標示整行顏色(dgv As VDataGridView, nnRowIndex As Integer, nnColor As Color)
        ' Columns with the Cor_編輯 back color, such as the checkbox column set up by Dgv_選_開啟, keep
        ' their own color.
        For i As Integer = 0 To dgv.Columns.Count - 1
            If dgv.Columns(i).DefaultCellStyle.BackColor <> Cor_編輯 Then
                dgv.Rows.Item(nnRowIndex).Cells(i).Style.BackColor = nnColor
            End If
        Next
    End Sub


    ''' <summary>
    ''' Only negative values change the style; zero and positive values leave the style it was given
    ''' unchanged.
    ''' </summary>
    Sub Dgv_負數用紅底黃字(cs As DataGridViewCellStyle, value As Integer)
        If value < 0 Then
            cs.BackColor = Color.Red
            cs.ForeColor = Color.Yellow
        Else
            cs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' After obj has been added to the list, rebinds, re-applies the grid's current sort and moves
    ''' the position to obj's index in the re-sorted list.
    ''' </summary>
    Sub Dgv_LiToSq新增後取回(dgv As VDataGridView, bs As BindingSource, obj As Object)
        With bs
            .ResetBindings(False)

            With dgv
                ' SortOrder Ascending (1) minus 1 gives ListSortDirection.Ascending (0), and
                ' Descending (2) gives Descending (1).
                If .SortedColumn IsNot Nothing Then .Sort(.SortedColumn, CType(.SortOrder - 1, System.ComponentModel.ListSortDirection))
            End With

            '指到新增的物件
            .Position = .IndexOf(obj)

        End With
    End Sub


    ''' <summary>
    ''' The four entries (position, first displayed row, sorted column, sort order) must stay in the
    ''' order Dgv_指標_還原 reads them. A Nothing BindingSource gives an empty list, which the restore
    ''' treats as nothing to do.
    ''' </summary>
    Public Function Dgv_指標_記錄(ByVal vvBds As BindingSource, ByVal vvDgv As VDataGridView) As System.Collections.ArrayList
        '會記錄用,每筆資料position,dgv顯示的首行,排序欄,排序方式
        Dgv_指標_記錄 = New System.Collections.ArrayList

        If vvBds Is Nothing Then Exit Function

        Dgv_指標_記錄.Add(vvBds.Position)
        Dgv_指標_記錄.Add(vvDgv.FirstDisplayedScrollingRowIndex)
        Dgv_指標_記錄.Add(vvDgv.SortedColumn)
        Dgv_指標_記錄.Add(vvDgv.SortOrder)
    End Function


    ''' <summary>
    ''' Sorting is re-applied before the position is set, so the saved index refers to the same
    ''' sorted order. If the list has shrunk, the position is clamped to the last item: a saved 10
    ''' with 8 items becomes 7.
    ''' </summary>
    Public Sub Dgv_指標_還原(ByVal vvBs As BindingSource, vvDgv As VDataGridView, ByVal aaRec As System.Collections.ArrayList, Optional ByVal IssReSort As Boolean = True)
        If aaRec.Count = 0 Then
            Exit Sub
        End If

        Dim nnPosition As Integer = CInt(aaRec.Item(0))
        Dim nnFirstDisplayedScrollingRow As Integer = CInt(aaRec.Item(1))
        Dim oSortedColumn As DataGridViewColumn = CType(aaRec.Item(2), DataGridViewColumn)
        Dim iSortOrder As System.Windows.Forms.SortOrder = CType(CInt(aaRec.Item(3)), SortOrder)

        '還原排序
        If oSortedColumn IsNot Nothing AndAlso iSortOrder > 0 Then
            If IssReSort Then vvDgv.Sort(oSortedColumn, CType(iSortOrder - 1, System.ComponentModel.ListSortDirection))
        End If


        '還原List指標位置
        If vvBs.Count > 1 Then
            If nnPosition > vvBs.Count - 1 Then
                vvBs.Position = vvBs.Count - 1
            Else
                vvBs.Position = nnPosition
            End If

            '刷新DataBinding
            If vvBs.Position > 0 Then
                ' Position 0 is excluded because stepping back from it would give -1.
                vvBs.Position -= 1
                vvBs.Position += 1
            End If
        Else
            ' With zero or one item, the position is simply set to 0.
            vvBs.Position = 0
        End If

        '還原顯示首行
        If nnFirstDisplayedScrollingRow > -1 AndAlso vvDgv.RowCount > 0 AndAlso nnFirstDisplayedScrollingRow < vvDgv.RowCount Then vvDgv.FirstDisplayedScrollingRowIndex = nnFirstDisplayedScrollingRow

    End Sub

    ''' <summary>
    ''' Converts the current cell selection into whole-row selection, leaving the grid in
    ''' FullRowSelect mode. Passing through CellSelect makes the mode change happen even if the grid
    ''' was already in FullRowSelect. The distinct rows are then selected again, and the wait cursor
    ''' is shown meanwhile.
    ''' </summary>
    Function Dgv_取出RowCollection(vvDgvA As VDataGridView) As DataGridViewSelectedRowCollection
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim aSelectRow As New List(Of Integer)
        Dim selected As DataGridViewSelectedCellCollection = vvDgvA.SelectedCells

        For Each sc As DataGridViewCell In selected
            If aSelectRow.Contains(sc.RowIndex) = False Then
                aSelectRow.Add(sc.RowIndex)
            End If
        Next

        vvDgvA.SelectionMode = DataGridViewSelectionMode.CellSelect
        vvDgvA.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        For i As Integer = 0 To aSelectRow.Count - 1
            vvDgvA.Rows.Item(aSelectRow.Item(i)).Selected = True
        Next

        Dgv_取出RowCollection = vvDgvA.SelectedRows
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Function

    ''' <summary>
    ''' Returns the cell value as text, or "" when CStr of the value is Nothing or empty.
    ''' </summary>
    Function Dgv_取出RowColumn_String(ByVal vvDgvA As VDataGridView, ByVal nnRowIndex As Integer, ByVal nnColumnIndex As Integer) As String
        Dgv_取出RowColumn_String = ""

        If String.IsNullOrEmpty(CStr(vvDgvA.Rows(nnRowIndex).Cells(nnColumnIndex).Value)) = False Then
            Dgv_取出RowColumn_String = vvDgvA.Rows(nnRowIndex).Cells(nnColumnIndex).Value.ToString
        End If

    End Function

End Module
