''' <summary>
''' Lets the user link each first-level material category to a set of second-level categories,
''' stored as rows of M9分類管理 keyed by the first category's text. Loading reads both category lists
''' from 預設項目 by field name, binds the first list to bsBindingA for the grid, and fills
''' vvCheckedListBoxA with the second list's texts. Each grid position change first saves pending
''' edits for the category being left, then records the new category in m_資料1 and re-checks its
''' linked items. Saving replaces all links for m_資料1 with one row per checked item. Closing stores
''' the enable-setting checkbox and offers to save unsaved edits.
''' </summary>
Public Class A1186材料分類管理Form

    Private Const C_分類1 As String = "系統_材料分類"
    Private Const C_分類2 As String = "系統_材料分類2"

    ''' <summary>
    ''' Disposed and recreated on every reload, so queries after the category editor closes see
    ''' fresh data rather than cached entities.
    ''' </summary>
    Private m_DcA As New DC21常駐資料DataContext(Vic.VFunction.ConnString)
    Private m_IsSave As Boolean = False
    Private m_資料1 As String = ""


#Region "畫面--------------------------------------------------------------------"


    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim_Module.SYS.材料_庫存_啟用分類管理 = vvChk啟用分類管理.Checked
        ' Stored through SYS.SetValue under key 1124 before the save prompt, so the checkbox value
        ' is kept whether or not the user saves the links.
        SYS.SetValue(1124, SYS.材料_庫存_啟用分類管理, Nothing)

        If m_IsSave Then
            If MsgBox("您已異動,是否儲存 ?", MsgBoxStyle.YesNo, "提示:") = MsgBoxResult.Yes Then
                subp儲存()
            End If
        End If
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        vvChk啟用分類管理.Checked = SYS.材料_庫存_啟用分類管理

        subp載入資料()
    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' PositionChanged is ignored until the form has been shown, so binding during load does
        ' nothing. Calling the handler here applies the checks for the first row.
        vIs完成Shown = True
        bsBindingA_PositionChanged(Me, e)
    End Sub

    Private Sub vbtn離開1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開1.Click
        Me.Close()
    End Sub

    Private Sub subp載入資料()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        m_DcA.Dispose()
        m_DcA = New DC21常駐資料DataContext(Vic.VFunction.ConnString)

        Dim Ary分類1 As List(Of DC21.預設項目) = _
            (From r In m_DcA.預設項目
            Where r.欄位名稱 = C_分類1
            Order By r.順序).Select(Function(r) r).ToList
        Dim Ary分類2 As List(Of DC21.預設項目) = _
            (From r In m_DcA.預設項目
            Where r.欄位名稱 = C_分類2
            Order By r.順序).Select(Function(r) r).ToList

        ' Both lists must be non-empty; otherwise the grid and checklist keep their previous
        ' contents and the user is told to set up categories first.
        If Ary分類1.Count > 0 AndAlso Ary分類2.Count > 0 Then
            bsBindingA.DataSource = Ary分類1


            vCount.Text = String.Format(vCount.Tag.ToString, bsBindingA.Count.ToString)

            With vvCheckedListBoxA.Items
                .Clear()
                For i1 As Int32 = 0 To Ary分類2.Count - 1
                    ' A null category text becomes an empty entry, so the checklist positions stay
                    ' aligned with Ary分類2.
                    .Add(Vic.VFunction.IsNull((Ary分類2(i1).欄位資料), ""))
                Next
            End With


        Else
            MsgBox("請先 設定材料分類 ... ", , "提示:")
        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub


#End Region

#Region "檢查資料---------------------------------------------------------------"
#End Region

    Private Sub bsBindingA_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsBindingA.PositionChanged
        If vIs完成Shown = False Then Exit Sub
        ' m_資料1 still holds the previous category here, so pending checks are saved under the row
        ' being left, not the new one.
        If m_IsSave Then
            subp儲存()
        End If
        m_IsSave = False
        If bsBindingA.Current Is Nothing Then Exit Sub

        m_資料1 = CType(bsBindingA.Current, DC21.預設項目).欄位資料

        subp刷新分類2()
    End Sub
    Private Sub subp刷新分類2()
        For i1 As Int32 = 0 To vvCheckedListBoxA.Items.Count - 1
            vvCheckedListBoxA.SetItemChecked(i1, False)
        Next

        ' Stored links whose text is no longer in the checklist give IndexOf -1 and are skipped.
        Dim a分類2 As String() = (From r In m_DcA.M9分類管理
                                  Where r.欄位資料1 = m_資料1
                                  Order By r.順序
                            Select r.欄位資料2).ToArray
        Dim index1 As Int32 = 0
        Dim s1 As String = ""
        For i1 As Int32 = 0 To a分類2.Count - 1
            s1 = a分類2(i1)
            index1 = vvCheckedListBoxA.Items.IndexOf(s1)

            If index1 >= 0 Then
                vvCheckedListBoxA.SetItemChecked(index1, True)
            End If

        Next
    End Sub

    Private Sub vbtn儲存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn儲存.Click
        subp儲存()
    End Sub
    Private Sub subp儲存()
        vvTBarA.Focus()
        Dim a分類管理 = (From r In m_DcA.M9分類管理
                               Where r.欄位資料1 = m_資料1
                        Select r).AsEnumerable

        ' Existing links are deleted and submitted before the inserts, so the save is a full
        ' replacement. For example, if the 2nd and 4th of five items are checked, two rows are
        ' written with 順序 1 and 2.
        m_DcA.M9分類管理.DeleteAllOnSubmit(a分類管理)
        m_DcA.SubmitChanges()

        Dim index As Int32 = 0
        Dim s1 As String = ""
        For i1 As Int32 = 0 To vvCheckedListBoxA.Items.Count - 1
            If vvCheckedListBoxA.GetItemChecked(i1) Then
                s1 = vvCheckedListBoxA.Items(i1).ToString
                index += 1
                Dim d1 As New DC21.M9分類管理
                d1.欄位資料1 = m_資料1
                d1.欄位資料2 = s1
                d1.順序 = index

                m_DcA.M9分類管理.InsertOnSubmit(d1)
                m_DcA.SubmitChanges()
            End If
        Next


        MsgBox("儲存成功 ...", , "提示:")

    End Sub

    Private Sub vvCheckedListBoxA_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles vvCheckedListBoxA.ItemCheck
        ' Only changes made while the list has focus mark the form dirty, so programmatic
        ' SetItemChecked calls in subp刷新分類2 do not trigger a save.
        If vvCheckedListBoxA.Focused Then
            m_IsSave = True

            vvLabel已選.Text = String.Format(vvLabel已選.Tag, vvCheckedListBoxA.SelectedIndices.Count.ToString)
        End If
    End Sub

    Private Sub vvBtn清除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn清除.Click
        For i1 As Int32 = 0 To vvCheckedListBoxA.Items.Count - 1
            vvCheckedListBoxA.SetItemChecked(i1, False)
        Next
        ' Set explicitly because the button has focus, so the ItemCheck handler ignores these
        ' changes.
        m_IsSave = True
        vvLabel已選.Text = String.Format(vvLabel已選.Tag, "0")
    End Sub

    Private Sub vvBtn全選_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn全選.Click
        For i1 As Int32 = 0 To vvCheckedListBoxA.Items.Count - 1
            vvCheckedListBoxA.SetItemChecked(i1, True)
        Next
        m_IsSave = True
        vvLabel已選.Text = String.Format(vvLabel已選.Tag, vvCheckedListBoxA.Items.Count.ToString)
    End Sub

    Private Sub vbtn設定分類_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn設定分類.Click
        Dim s1 As String = "系統_材料分類,系統_材料分類2"
        ' Opens the editor restricted to the two category field names, then reloads and re-applies
        ' the current row's checks.
        Dim d As New A1151預設項目Form With {.In_Arr選單標題 = s1.Split(","c)}

        d.ShowDialog()

        subp載入資料()

        ' May save pending edits first, since m_IsSave is checked inside the handler.
        bsBindingA_PositionChanged(Me, e)

    End Sub

    Private Sub vvDgvA_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles vvDgvA.CellFormatting
        If e.RowIndex < 0 Then Exit Sub
        Dim r1 As DC21.預設項目 = Vic.VFunction.vGetRowItem(Of DC21.預設項目)(vvDgvA, e.RowIndex)
        If vvDgvA.Columns(e.ColumnIndex) Is vvA欄位資料 Then
            Dim s分類1 As String = Vic.VFunction.IsNull(r1.欄位資料, "")

            ' Runs one count query per formatted cell in this column. For example, a category "A"
            ' with 3 links displays as "A(3)"; with 0 links it is left unchanged.
            Dim r材料分類 As Int32 = (From r In m_DcA.M9分類管理
                         Where r.欄位資料1 = s分類1
                         Select r).Count

            If r材料分類 > 0 Then
                e.Value = e.Value.ToString & "(" & r材料分類.ToString & ")"
            End If
        End If
    End Sub
End Class
