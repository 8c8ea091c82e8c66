' Gives WinForms screens shared helpers: reads of a field that fall back to a caller default on
' DBNull (from BindingSource, DataRow, DataView and grid rows), plus handlers for Validating,
' Binding Format/Parse and KeyDown that callers attach to input controls. Each handler casts
' sender to one control type, so it must be wired only to that type. The module keeps no state.
' The 製程 routines read the 工作類別 column row by row through the BindingSource overload of Tak1_欄位值:
' the 是否 checks look at the first two rows to detect a "*" or "[" grouping, and the 載入 routines
' then walk every row to collect headers or the items under one header. The x模數 helpers split and
' rebuild values on the " x " separator.
Imports Vic

''' <summary>
''' VB函式庫
''' </summary>
''' <remarks></remarks>
Public Module Lib_VB

    ''' <summary>
    ''' 取資料表欄位值
    ''' </summary>
    ''' <param name="bs"></param>
    ''' <param name="ps"></param>
    ''' <param name="fd"></param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Tak1_欄位值(bs As BindingSource, ps As Integer, fd As String, vDef As Object) As Object
        '
        Dim vValue As Object = vDef

        ' An index of -1 means the BindingSource's current row. Any index above Count-1 skips the
        ' read and returns vDef. For example, with 3 rows ps=2 reads the last row and ps=3 gives
        ' vDef. An empty source always gives vDef.
        If bs.Count > 0 AndAlso ps <= bs.Count - 1 Then

            Dim dr As DataRow
            If ps = -1 Then
                '現在指標所在資料列
                dr = vvGetRow(bs.Current)
            Else
                dr = vvGetRow(bs.Item(ps))
            End If

            ' DBNull in the column becomes vDef. Callers such as the 製程 checks pass "" as vDef and
            ' then use the result directly as a String.
            If dr.IsNull(fd) Then
                vValue = vDef
            Else
                vValue = dr.Item(fd)
            End If
        End If

        Return vValue
        '
    End Function

    ''' <summary>
    ''' 取資料列
    ''' </summary>
    ''' <param name="item"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function vvGetRow(item As Object) As DataRow
        ' Items of a BindingSource bound to a DataTable or DataView arrive as DataRowView, and the
        ' underlying DataRow comes from .Row. Any other item type yields Nothing.
        Dim rv As DataRowView = TryCast(item, DataRowView)
        If rv IsNot Nothing Then
            Return rv.Row
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' 取資料列欄位值
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <param name="fd"></param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Tak1_欄位值(dr As DataRow, fd As String, vDef As Object) As Object
        '
        Dim mValue As Object = vDef
        ' A Nothing row returns vDef. Otherwise DBNull maps to vDef and any other value is
        ' returned as stored.
        If dr IsNot Nothing Then
            If dr.IsNull(fd) Then
                mValue = vDef
            Else
                mValue = dr.Item(fd)
            End If
        End If
        Return mValue
        '
    End Function

    ''' <summary>
    ''' 取表格欄位值
    ''' </summary>
    ''' <param name="dgv"></param>
    ''' <param name="nRowIndex"></param>
    ''' <param name="fd"></param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Tak1_欄位值(dgv As VDataGridView, nRowIndex As Integer, fd As String, vDef As Object) As Object
        '
        Dim vValue As Object = vDef
        ' Uses the same -1 convention, but here -1 means the grid's CurrentRow, the row holding
        ' the cell cursor. The cast to DataGridView reaches the base-class members.
        If dgv.Rows.Count > 0 AndAlso nRowIndex <= dgv.Rows.Count - 1 Then
            Dim dvgDr As DataGridViewRow
            If nRowIndex = -1 Then
                dvgDr = CType(dgv, DataGridView).CurrentRow
            Else
                dvgDr = CType(dgv, DataGridView).Rows(nRowIndex)
            End If

            ' Only DBNull maps to vDef. A cell whose Value is Nothing is returned as Nothing.
            If dvgDr.Cells(fd).Value Is DBNull.Value Then
                vValue = vDef
            Else
                vValue = dvgDr.Cells(fd).Value
            End If
        End If
        Return vValue
        '
    End Function

    ''' <summary>
    ''' 取表格欄位值
    ''' </summary>
    ''' <param name="dgv"></param>
    ''' <param name="nRowIndex"></param>
    ''' <param name="nColumnIndex">指定欄位索引</param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Tak1_欄位值(dgv As VDataGridView, nRowIndex As Integer, nColumnIndex As Integer, vDef As Object) As Object
        '
        Dim vValue As Object = vDef
        ' Same as the name-based overload, except that the cell is chosen by column position, so
        ' the column's Name plays no part.
        If dgv.Rows.Count > 0 AndAlso nRowIndex <= dgv.Rows.Count - 1 Then
            Dim dvgDr As DataGridViewRow
            If nRowIndex = -1 Then
                dvgDr = CType(dgv, DataGridView).CurrentRow
            Else
                dvgDr = CType(dgv, DataGridView).Rows(nRowIndex)
            End If

            If dvgDr.Cells(nColumnIndex).Value Is DBNull.Value Then
                vValue = vDef
            Else
                vValue = dvgDr.Cells(nColumnIndex).Value
            End If
        End If
        Return vValue
        '
    End Function

    ''' <summary>
    ''' 取表格欄位值
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <param name="fd"></param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Tak1_欄位值(dr As DataGridViewRow, fd As String, vDef As Object) As Object
        '
        Dim mValue As Object = vDef
        If dr IsNot Nothing Then
            ' The caller already holds the row, so there is no index range test, only the Nothing
            ' test.
            If dr.Cells(fd).Value Is DBNull.Value Then
                mValue = vDef
            Else
                mValue = dr.Cells(fd).Value
            End If
        End If
        Return mValue
        '
    End Function


    ''' <summary>
    ''' 取表格欄位值
    ''' </summary>
    ''' <param name="dv"></param>
    ''' <param name="nRowIndex"></param>
    ''' <param name="fd"></param>
    ''' <param name="vDef"></param>
    ''' <returns></returns>
    ''' <remarks>真的比較快，BS 591748 *6 比表格BS Object (dgv.rows.item(0)(fdName).value) 587615 *6，越多行差越大</remarks>
    Public Function Tak1_欄位值(dv As DataView, nRowIndex As Integer, fd As String, vDef As Object) As Object
        '
        Dim vValue As Object = vDef
        ' Unlike the other indexed overloads, -1 is rejected here, since a DataView has no current
        ' position. Rows are taken in the view's sorted and filtered order. For example, with 4
        ' rows visible, index 3 reads the last one and -1 or 4 give vDef.
        If (dv.Count > 0) AndAlso (nRowIndex <= dv.Count - 1) AndAlso nRowIndex > -1 Then
            If dv.Item(nRowIndex).Item(fd) Is DBNull.Value Then
                vValue = vDef
            Else
                vValue = dv.Item(nRowIndex).Item(fd)
            End If
        End If
        Return vValue
        '
    End Function


    ''' <summary>
    ''' 設定自動完成，CAC
    ''' </summary>
    ''' <param name="cbo"></param>
    ''' <param name="aString"></param>
    ''' <param name="IsToItems">加入Items</param>
    ''' <remarks></remarks>
    Public Sub Set_自動完成ComboBox(cbo As ComboBox, aString() As String, IsToItems As Boolean)
        '
        Dim Acs As New AutoCompleteStringCollection
        ' The same array feeds the custom source and, when IsToItems is set, the item list.
        Acs.AddRange(aString)

        With cbo
            .AutoCompleteCustomSource = Acs
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend

            ' With IsToItems the source switches to ListItems, so the custom collection assigned
            ' above stops being consulted. Sorted orders the added items alphabetically and keeps
            ' later additions sorted too.
            If IsToItems Then
                .Items.AddRange(aString)
                .Sorted = True
                .AutoCompleteSource = AutoCompleteSource.ListItems
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            End If
        End With
        '
    End Sub

    ''' <summary>
    ''' 設定自動完成，CCAS
    ''' </summary>
    ''' <param name="oText"></param>
    ''' <param name="aString"></param>
    ''' <remarks></remarks>
    Public Sub Set_自動完成TextBox(oText As TextBox, aString() As String)
        '
        Dim Acs As New AutoCompleteStringCollection
        ' Unlike the ComboBox variant, this only attaches the custom source; the TextBox has no
        ' item list to fill.
        Acs.AddRange(aString)

        With oText
            .AutoCompleteCustomSource = Acs
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
        End With
        '
    End Sub

    ''' <summary>
    ''' 設定NumericUpDown，離開時設定為：最小值
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_NumericUpDown空白給最小值(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140718 測試時加入，空白（為零）給最小值
        If Val(DirectCast(sender, NumericUpDown).Text) = 0 Then
            ' Val returns 0 for blank or non-numeric text as well as for a literal zero, so all of
            ' these become Minimum. For example, text "" or "abc" with Minimum 1 becomes 1.
            ' Invalidate repaints the control so the shown text matches Value. e is ignored and
            ' validation is never cancelled.
            DirectCast(sender, NumericUpDown).Value = DirectCast(sender, NumericUpDown).Minimum
            DirectCast(sender, NumericUpDown).Invalidate()
        End If
        '
    End Sub

    ''' <summary>
    ''' 設定NumericUpDown，離開時設定為：0
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_NumericUpDown空白給0(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140718 測試時加入，空白（為零）給0
        If Val(DirectCast(sender, NumericUpDown).Text) = 0 Then
            ' Assigning 0 needs 0 to lie within Minimum..Maximum. Otherwise the NumericUpDown
            ' Value setter raises ArgumentOutOfRangeException.
            DirectCast(sender, NumericUpDown).Value = 0
            DirectCast(sender, NumericUpDown).Invalidate()
        End If
        '
    End Sub

    ''' <summary>
    ''' 設定NumericUpDown，離開時設定為：1
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_NumericUpDown空白給1(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140718 測試時加入，空白（為零）給1
        If Val(DirectCast(sender, NumericUpDown).Text) = 0 Then
            ' Same test as the other NumericUpDown handlers. The fixed value 1 must lie within
            ' Minimum..Maximum.
            DirectCast(sender, NumericUpDown).Value = 1
            DirectCast(sender, NumericUpDown).Invalidate()
        End If
        '
    End Sub

    ''' <summary>
    ''' 設定文字方塊，離開時設定為：「0」，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_TextBox_Validating空白給0(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140714 測試時加入，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
        If Val(DirectCast(sender, TextBox).Text) = 0 Then
            ' Val reads only the leading number. So "", "0.0" and "abc" all become "0", while
            ' "12abc" is left as typed because Val gives 12.
            DirectCast(sender, TextBox).Text = "0"
        End If
        '
    End Sub

    Public Sub Of_TextBox_Validating至少給1(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140714 測試時加入，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
        If Val(DirectCast(sender, TextBox).Text) = 0 Then
            ' Same test, but blank or zero text becomes "1". Negative text such as "-3" is kept,
            ' because Val gives -3.
            DirectCast(sender, TextBox).Text = "1"
        End If
        '
    End Sub

    ''' <summary>
    ''' 設定文字方塊，離開時設定為：（0-100），解決資料庫NULL欄位，沒輸入資料，顯示空白問題
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_TextBox_Validating空白給100(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140714 測試時加入，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
        If Val(DirectCast(sender, TextBox).Text) = 0 Then
            ' Only blank or zero text becomes "100". Values outside 0–100, such as "150", are left
            ' as typed.
            DirectCast(sender, TextBox).Text = "100"
        End If
        '
    End Sub

    ''' <summary>
    ''' 設定下拉式方塊，離開時設定為：「0」，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_ComboBox_Validating空白給0(sender As Object, e As System.ComponentModel.CancelEventArgs)
        '20140714 測試時加入，解決資料庫NULL欄位，沒輸入資料，顯示空白問題
        Dim oCombo As ComboBox = DirectCast(sender, ComboBox)
        ' SelectedIndex is cleared before Text is assigned, because setting SelectedIndex to -1
        ' also clears the text. In the reverse order the "0" would be wiped out.
        If Val(oCombo.Text) = 0 Then
            oCombo.SelectedIndex = -1
            oCombo.Text = "0"
        End If
        '
    End Sub

    ''' <summary>
    ''' 輸出格式化（取消％），輸出Decimal小數1位數
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_TextFormat輸出小數1位(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Binding Format handler: DBNull shows as empty text. Decimal.Round uses banker's rounding
        ' by default, so 2.25 shows "2.2" and 2.35 shows "2.4". The Object value is converted to
        ' Decimal through late binding.
        If IsDBNull(e.Value) Then
            e.Value = ""
        Else
            '輸出Decimal，小數1位數
            e.Value = Decimal.Round(e.Value, 1).ToString()
        End If
    End Sub

    ''' <summary>
    ''' 輸出格式化（取消％），輸出Decimal小數2位數
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_TextFormat輸出小數2位(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Two decimals with the same midpoint rule: 1.005 shows "1.00" and 1.015 shows "1.02".
        ' Trailing zeros stay, because the rounded Decimal keeps two places.
        If IsDBNull(e.Value) Then
            e.Value = ""
        Else
            '輸出Decimal，小數2位數
            e.Value = Decimal.Round(e.Value, 2).ToString()
        End If
    End Sub

    ''' <summary>
    ''' 輸出格式化（取消％），輸出Decimal小數去尾
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_TextFormat輸出小數去尾(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' The custom format drops trailing zeros and keeps at most six decimals. For example,
        ' 12.500 shows "12.5", 3.000 shows "3", and 0.1234567 is rounded to "0.123457".
        If IsDBNull(e.Value) Then
            e.Value = ""
        Else
            '輸出Decimal，小數去尾
            e.Value = CDec(e.Value).ToString("#0.######")
        End If
    End Sub

    ''' <summary>
    ''' 取得核取的單選設定
    ''' </summary>
    ''' <param name="Lst"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Take_Find_RadioButton(Lst As System.Collections.Generic.List(Of RadioButton)) As Integer
        ' FindIndex returns the position of the first checked button in the caller's list order,
        ' or -1 when none is checked. The result follows the list, not the on-screen layout.
        Return Lst.FindIndex(AddressOf Of_FindRadioButton)
    End Function

    ''' <summary>
    ''' 查詢Rb
    ''' </summary>
    ''' <param name="rb"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Of_FindRadioButton(rb As RadioButton) As Boolean
        Return rb.Checked
    End Function

    ''' <summary>
    ''' 輸出格式化（加％），輸出Int
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_稅率Format(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Format handler for a rate column: the stored fraction is shown as a whole percent. Int
        ' floors the product, so 0.05 shows 5 and 0.129 shows 12.
        e.Value = Int(CDec(e.Value) * 100)
    End Sub

    ''' <summary>
    ''' 輸入格式化（加％）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Of_稅率Parse(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Parse handler that turns the typed percent back into a fraction. Late binding multiplies
        ' e.Value, so "5" becomes 0.05. A value of 0.129 sent through Format and then Parse comes
        ' back as 0.12.
        e.Value = e.Value * 0.01
    End Sub

    ''' <summary>
    ''' 文字方塊，KeyDown，只允許：數字
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Iss_TextKeyDown允許數字(e As System.Windows.Forms.KeyEventArgs) As Boolean
        ' An empty Case branch marks an allowed key, and only Case Else suppresses the key, so the
        ' function returns True exactly when the key is let through. Allowed keys are top-row and
        ' keypad digits, the keypad decimal, both minus keys, Backspace, Delete, Left, Right,
        ' Home, End, Esc and Enter. Only KeyCode is tested and modifiers are ignored, so Shift+D1
        ' also passes.
        Select Case e.KeyCode
            Case Keys.D0 To Keys.D9 '數字
            Case Keys.NumPad0 To Keys.NumPad9 '數字

            Case Keys.Decimal '小數點 '.' char 是小數點

            Case Keys.Back, Keys.Delete '退格 '8' char 是退格  
            Case Keys.Left, Keys.Right '移動 '37'前進 'char 是左鍵
            Case Keys.End, Keys.Home '跳行頭尾
            Case Keys.Escape '&H1B'Esc。 'char 是Esc。   用在取消編輯
            Case Keys.Return '&HD、&HA'Enter。  'char 是Enter。 先按 Esc 再按 Enter
            Case Keys.OemMinus, Keys.Subtract
            Case Else
                e.SuppressKeyPress = True
        End Select

        Return e.SuppressKeyPress = False
        '
    End Function

    ''' <summary>
    ''' 文字方塊，KeyDown，只允許：數字和英文字母
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Iss_TextKeyDown允許數字英文字母(e As System.Windows.Forms.KeyEventArgs) As Boolean
        ' Same pattern as the digits-only filter. Letters A–Z are added, while the decimal point
        ' and minus keys are dropped. Upper and lower case share one KeyCode, so both are let
        ' through.
        Select Case e.KeyCode
            Case Keys.D0 To Keys.D9 '數字
            Case Keys.NumPad0 To Keys.NumPad9 '數字

            Case Keys.A To Keys.Z '英文字母

            Case Keys.Back, Keys.Delete '退格 '8' char 是退格  
            Case Keys.Left, Keys.Right '移動 '37'前進 'char 是左鍵
            Case Keys.End, Keys.Home '跳行頭尾
            Case Keys.Escape '&H1B'Esc。 'char 是Esc。   用在取消編輯
            Case Keys.Return '&HD、&HA'Enter。  'char 是Enter。 先按 Esc 再按 Enter
            Case Else
                e.SuppressKeyPress = True
        End Select

        Return e.SuppressKeyPress = False
        '
    End Function

    ''' <summary>
    ''' 設定工具單顯示狀態
    ''' </summary>
    ''' <param name="vTBar">目標工具單</param>
    ''' <param name="IsVisible">True顯示， False隱藏</param>
    ''' <remarks></remarks>
    Public Sub Set_Toolbar開關(vTBar As VBindingToolBar, IsVisible As Boolean)
        ' Layout is suspended while each item's Visible flag changes, so the strip lays out once
        ' at ResumeLayout rather than after every item. Only the items are toggled; the toolbar's
        ' own Visible flag is not touched.
        vTBar.SuspendLayout()
        For Each tsit As ToolStripItem In vTBar.Items
            tsit.Visible = IsVisible
        Next
        vTBar.ResumeLayout() 'Toolbar暫停更新，改善程式畫面閃爍 
        '
    End Sub

    ''' <summary>
    ''' 日期區間下拉式方塊_SelectedIndexChanged
    ''' </summary>
    ''' <param name="m_filter">目標篩選器</param>
    ''' <param name="VicCombo日期區間">目標日期區間下拉式方塊</param>
    ''' <param name="VicDate1">目標日期文字方塊</param>
    ''' <param name="VicDate2">目標日期文字方塊</param>
    ''' <remarks></remarks>
    Public Sub Set_日期區間_SelectedIndexChanged(m_filter As DataV.DataFilter, VicCombo日期區間 As VicCombo, VicDate1 As VicDate, VicDate2 As VicDate)
        '
        Select Case VicCombo日期區間.SelectedIndex
            ' Indexes 10, 11 and 12 pin both dates to the same day, offset 0, -1 or -2 days from
            ' Mai_現在時間(). They also disable both date boxes so the range cannot be edited.
            Case 10 '今日
                VicDate1.Value = Mai_現在時間()
                VicDate2.Value = Mai_現在時間()
                VicDate1.Enabled = False '關閉日期程式 
                VicDate2.Enabled = False '關閉日期程式 
            Case 11 '昨日
                VicDate1.Value = Mai_現在時間().AddDays(-1)
                VicDate2.Value = Mai_現在時間().AddDays(-1)
                VicDate1.Enabled = False '關閉日期程式 
                VicDate2.Enabled = False '關閉日期程式 
            Case 12 '前日
                VicDate1.Value = Mai_現在時間().AddDays(-2)
                VicDate2.Value = Mai_現在時間().AddDays(-2)
                VicDate1.Enabled = False '關閉日期程式 
                VicDate2.Enabled = False '關閉日期程式 

            ' Index 15 asks for confirmation only when the combo has focus, which separates a user
            ' choice from a change made in code. Answering No sets SelectedIndex to 10; when this
            ' routine handles SelectedIndexChanged, that re-enters and runs the 今日 branch.
            Case 15 '全部
                If VicCombo日期區間.Focused Then
                    Dim vAns = MsgBox("是否要 < 全部 > ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "提示:")
                    If vAns = MsgBoxResult.Yes Then
                        VicDate1.Enabled = False '關閉日期程式 
                        VicDate2.Enabled = False '關閉日期程式 
                    Else
                        VicCombo日期區間.SelectedIndex = 10
                    End If
                Else
                    VicDate1.Enabled = False '關閉日期程式 
                    VicDate2.Enabled = False '關閉日期程式 
                End If

            Case Else
                ' Every other index takes the start date from the filter text. The part between
                ' the first pair of single quotes must hold at least 8 characters laid out as
                ' year, month and day. For example, "20140102" becomes "2014/01/02" and then a
                ' Date. The end date comes from Mai_現在時間(), and both boxes are enabled.
                Dim sFilter = m_filter.GetResult '= ( 年='102' ) AND ( 月='1' )
                Dim sTakYmd = sFilter.Split("'")(1) '102014012
                Dim sYMD = String.Concat(sTakYmd.Substring(0, 4), "/", sTakYmd.Substring(4, 2), "/", sTakYmd.Substring(6, 2)) '2014/01/02
                VicDate1.Value = CDate(sYMD)
                VicDate2.Value = Mai_現在時間() '配合原始篩選器2014/01/28
                VicDate1.Enabled = True '開啟日期程式 
                VicDate2.Enabled = True '開啟日期程式 
        End Select

        ' Tab is sent only for user-driven changes, so after a choice the focus moves on to the
        ' next control.
        If VicCombo日期區間.Focused Then
            SendKeys.Send("{Tab}")
        End If
        '
    End Sub

    ''' <summary>
    ''' 取符合搜尋字串定位索引
    ''' </summary>
    ''' <param name="bs"></param>
    ''' <param name="fd"></param>
    ''' <param name="st">搜尋參數字串。</param>
    ''' <remarks>用左右兩邊作為搜尋參數，參數字串內的需全等於欄位字串的左邊或右邊。</remarks>
    Public Function Take_Position(bs As BindingSource, fd As String, st As String) As Integer
        '
        Dim cstrTarget As String = "" '目標值
        Dim cstrBegin As String = "" '開頭部份字串
        Dim cstrEnd As String = "" '末尾部份字串

        Dim nIndex As Integer = 0
        Dim nPosition As Integer = -1
        nPosition = -1

        '判斷目標為空字串，傳回-1，防止會定位在第一筆
        If String.IsNullOrEmpty(st) Then
            Return nPosition
        End If

        ' Rows are scanned in BindingSource order (after any sort or filter), and the first match
        ' wins. Each item is cast to DataRowView, so the source must be bound to a DataTable or
        ' DataView.
        For nIndex = 0 To bs.Count - 1
            Dim dr As DataRow = DirectCast(bs.Item(nIndex), DataRowView).Row

            ' The field value is converted to String. Only a prefix as long as st is compared,
            ' after both sides are narrowed from full-width to half-width and compared
            ' case-insensitively. For example, st "ab" matches "ABC" but not "xab". Values shorter
            ' than st are skipped.
            cstrTarget = dr.Item(fd)
            If cstrTarget.Length >= st.Length Then
                '取開頭部份字串
                cstrBegin = cstrTarget.ToString().Substring(0, st.Length)
                '取末尾部份字串
                cstrEnd = st

                '全形字串轉半形
                cstrBegin = StrConv(cstrBegin, VbStrConv.Narrow)
                '全形字串轉半形
                cstrEnd = StrConv(cstrEnd, VbStrConv.Narrow)

                '忽略區分大小寫，判斷目標相等傳回0才成立。
                If String.Compare(cstrBegin, cstrEnd, True) = 0 Then
                    nPosition = nIndex
                    Exit For
                End If
            End If
        Next
        Return nPosition
        '
    End Function

    ''' <summary>
    ''' 取Host IPV4，傳回字串；如果有兩張網卡綁定，隔開顯示
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Take_HostIPV4() As String
        '
        Dim AnsStr As String = String.Empty '排除非ipv4（正常會有ipv4ipv6），避免輸出 :: ，這部分跟使用者無關
        ' Returns "" when no network is available or no IPv4 address is found. An address counts
        ' as IPv4 when its text contains ".", since IPv6 text uses ":". Several IPv4 addresses are
        ' joined as "A  /  B".
        If My.Computer.Network.IsAvailable Then
            Dim sHostName As String = System.Net.Dns.GetHostName() '傳回主機的位置，電腦名稱   
            Dim HostIpArray = System.Net.Dns.GetHostEntry(sHostName).AddressList() '最後得到我們要的IP資訊
            Dim nCount = 0
            For Each HostIP As System.Net.IPAddress In HostIpArray
                If HostIP.ToString.Contains(".") Then '只看IPV4，IPV6會有 ':' 符號
                    If nCount = 0 Then
                        AnsStr = HostIP.ToString
                    Else '有兩張網卡綁定，隔開顯示
                        AnsStr &= "  /  " & HostIP.ToString
                    End If
                    nCount += 1
                End If
            Next
        End If
        Return AnsStr
        '
    End Function

    ''' <summary>
    ''' 判斷「牌價」資料表的「工作類別」欄位，是否可以用自動排序顯示
    ''' </summary>
    ''' <param name="bs牌價">目標「牌價」資料表連接的來源控制向</param>
    ''' <param name="ss欄位名稱_工作類別">目標資料表關聯欄位</param>
    ''' <returns>「True」：是 「False」：否</returns>
    ''' <remarks></remarks>
    Public Function Sub_製程_是否自動排序(bs牌價 As System.Windows.Forms.BindingSource, _
                                         ss欄位名稱_工作類別 As String) As Boolean

        ' Automatic sorting is allowed only when neither the "*" layout nor the "[" layout is
        ' detected. Both layouts rely on row order to group items under their header row.
        Dim bsAns As Boolean = False

        If Sub_製程_二層星號_是否(bs牌價, ss欄位名稱_工作類別) = True OrElse _
        Sub_製程_三層中括_是否(bs牌價, ss欄位名稱_工作類別) = True Then

            bsAns = False '一定要二層星號排序，或三層中括，固定順序，一定不可以自動排序
        Else

            bsAns = True '可以自動排序
        End If

        Return bsAns
        '
    End Function

    ''' <summary>
    ''' 判斷「牌價」資料表的「工作類別」欄位，是否為「二層星號」顯示
    ''' </summary>
    ''' <param name="bs牌價">目標「牌價」資料表連接的來源控制向</param>
    ''' <param name="ss欄位名稱_工作類別">目標資料表關聯欄位</param>
    ''' <returns>「True」：是 「False」：否</returns>
    ''' <remarks></remarks>
    Public Function Sub_製程_二層星號_是否(bs牌價 As System.Windows.Forms.BindingSource, _
                                           ss欄位名稱_工作類別 As String) As Boolean

        ' Looks only at the first two rows, and the source must have at least four rows. Both
        ' values must be longer than one character, row 0 must start with "*" and row 1 must not.
        ' For example, "*A", "B1", ... gives True. If row 1 also starts with "*", or either value
        ' has fewer than two characters, the result is False.
        Dim bsAns As Boolean = False


        '判斷資料總數是否要大於3
        If bs牌價.Count > 3 Then
            'Null值會報錯，我們需要空白，所以改作副程式
            Dim 工作類別First欄位值 As String = Tak1_欄位值(bs牌價, 0, ss欄位名稱_工作類別, "")
            Dim 工作類別Second欄位值 As String = Tak1_欄位值(bs牌價, 1, ss欄位名稱_工作類別, "")

            'SQL語法寫星號 左右的%
            If 工作類別First欄位值.Length > 1 AndAlso 工作類別Second欄位值.Length > 1 Then
                '判斷是否為二層星號，星號開頭 AndAlso 第二筆不等於星號開頭
                If 工作類別First欄位值.StartsWith("*") = True AndAlso 工作類別Second欄位值.StartsWith("*") = False Then

                    bsAns = True
                Else

                    bsAns = False
                End If
            End If

        End If

        Return bsAns
        '
    End Function

    ''' <summary>
    ''' 判斷「牌價」資料表的「工作類別」欄位，是否為「三層中括」顯示
    ''' </summary>
    ''' <param name="bs牌價">目標「牌價」資料表連接的來源控制向</param>
    ''' <param name="ss欄位名稱_工作類別">目標資料表關聯欄位</param>
    ''' <returns>「True」：是 「False」：否</returns>
    ''' <remarks></remarks>
    Public Function Sub_製程_三層中括_是否(bs牌價 As System.Windows.Forms.BindingSource, _
                                           ss欄位名稱_工作類別 As String) As Boolean

        ' Same rules as the star check, with "[" as the marker. For example, "[A]1", "B1", ...
        ' gives True, while "[A]1", "[B]2", ... gives False.
        Dim bsAns As Boolean = False


        '判斷資料總數是否要大於3
        If bs牌價.Count > 3 Then
            'Null值會報錯，我們需要空白，所以改作副程式
            Dim 工作類別First欄位值 As String = Tak1_欄位值(bs牌價, 0, ss欄位名稱_工作類別, "")
            Dim 工作類別Second欄位值 As String = Tak1_欄位值(bs牌價, 1, ss欄位名稱_工作類別, "")

            'SQL語法寫中括 左邊的%
            If 工作類別First欄位值.Length > 1 AndAlso 工作類別Second欄位值.Length > 1 Then
                '判斷是否為三層中括，中括開頭 AndAlso 第二筆不等於中括開頭
                If 工作類別First欄位值.StartsWith("[") = True AndAlso 工作類別Second欄位值.StartsWith("[") = False Then

                    bsAns = True
                Else

                    bsAns = False
                End If
            End If

        End If

        Return bsAns
        '
    End Function

    ''' <summary>
    ''' 「牌價」資料表的「工作類別」欄位，載入「二層星號」顯示
    ''' </summary>
    ''' <param name="bs牌價">目標「牌價」資料表連接的來源控制向</param>
    ''' <param name="ss工作類別">已經確定「二層星號」之後，的傳入參數</param>
    ''' <returns>目標箱子集合</returns>
    ''' <remarks></remarks>
    Public Function Sub_製程_二層星號_載入(bs牌價 As System.Windows.Forms.BindingSource, _
                                           ss工作類別 As String) As System.Collections.Generic.List(Of String)

        ' Both modes read the column literally named 工作類別 through the DBNull-tolerant Tak1_欄位值
        ' with "" as default, so empty cells are skipped instead of failing.
        Dim 工作類別集合 As New System.Collections.Generic.List(Of String)

        'Null值會報錯，我們需要空白，所以改作副程式
        Dim field工作類別 As String = "工作類別"
        ' With ss "*", every non-empty value starting with "*" is collected, which gives the
        ' header list in row order. Any other ss collects the rows that follow the row equal to
        ' ss.
        Dim 工作類別值 As String = ""

        '執行時間需要一些，傳回時間會比較久，所以加入「沙漏」
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        '表頭過濾，設定為 * 時，傳入所有 * 開頭項目。
        If ss工作類別 = "*" Then

            '執行工作類別群組處理
            For index = 0 To bs牌價.Count - 1
                工作類別值 = Tak1_欄位值(bs牌價, index, field工作類別, "")
                '加入一個工作類別值欄位(不可以值空白，且第一個值固定以「*」開頭)
                If 工作類別值.Length > 0 AndAlso 工作類別值.StartsWith("*") Then

                    '加入一個工作類別值欄位
                    工作類別集合.Add(工作類別值)
                End If
            Next

        Else
            '表頭過濾，項目篩選。其他正常情況處理...

            Dim bs有篩選內容 As Boolean = False


            '執行工作類別群組處理
            For index = 0 To bs牌價.Count - 1
                工作類別值 = Tak1_欄位值(bs牌價, index, field工作類別, "")

                '有篩選內容
                If bs有篩選內容 = True AndAlso 工作類別值.Length > 0 Then

                    '有篩選內容，且工作類別已經 * 開頭，結束程式！
                    If 工作類別值.StartsWith("*") Then

                        ' Reaching the next "*" value means the next header has started, so
                        ' collecting stops. For example, rows "*A", "a1", "", "a2", "*B", "b1"
                        ' with ss "*A" give ["a1", "a2"], and the blank row is passed over. The
                        ' header row itself is never added, because the flag is tested before the
                        ' match sets it. If no row equals ss, the list stays empty.
                        Exit For
                    Else

                        '加入一個工作類別值欄位
                        工作類別集合.Add(工作類別值)
                    End If

                End If

                '尚未設定篩選，並且篩選項目相等於第一筆 工作類別值。
                If 工作類別值 = ss工作類別 Then
                    '設定多筆篩選內容
                    bs有篩選內容 = True
                End If
            Next
        End If

        '設定「一般」指標
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Return 工作類別集合
        '
    End Function

    ''' <summary>
    ''' 「牌價」資料表的「工作類別」欄位，載入「三層中括」顯示
    ''' </summary>
    ''' <param name="bs牌價">目標「牌價」資料表連接的來源控制向</param>
    ''' <param name="ss工作類別">已經確定「三層中括」之後，的傳入參數</param>
    ''' <returns>目標箱子集合</returns>
    ''' <remarks></remarks>
    Public Function Sub_製程_三層中括_載入(bs牌價 As System.Windows.Forms.BindingSource, _
                                           ss工作類別 As String) As System.Collections.Generic.List(Of String)

        Dim 工作類別集合 As New System.Collections.Generic.List(Of String)

        'Null值會報錯，我們需要空白，所以改作副程式
        Dim field工作類別 As String = "工作類別"
        ' An ss that starts with "[" and ends with "]", other than "[]", collects every value in
        ' any row that starts with ss. For example, "[A]" picks "[A]x1" and "[A]x2", and also
        ' "[A]" itself if such a row exists.
        Dim 工作類別值 As String = ""

        '判斷是否結束，讀取到兩個中括時結束。
        Dim iIndexFirst As Integer = -1 '一前一後兩個中括的中間X值。
        ' With ss "[]", each value that starts with "[" and contains "]" adds its prefix up to and
        ' including the first "]", once only. For example, "[A]x1", "[A]x2", "[B]y" give ["[A]",
        ' "[B]"]. A value such as "[A" with no "]" is skipped.
        Dim i_excepting左中括 = ""

        '執行時間需要一些，傳回時間會比較久，所以加入「沙漏」
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        '表頭過濾，設定為 [] 時，傳入所有 [] 項目。
        If ss工作類別 = "[]" Then

            '執行工作類別群組處理
            For index = 0 To bs牌價.Count - 1
                工作類別值 = Tak1_欄位值(bs牌價, index, field工作類別, "")

                '加入一個工作類別值欄位(不可以值空白)
                If 工作類別值.Length > 0 Then
                    '取中括 中間的位置
                    iIndexFirst = 工作類別值.IndexOf("]")
                    '只加入開頭[與第二位置大於零的部分。
                    If 工作類別值.StartsWith("[") AndAlso iIndexFirst > -1 Then
                        '取左邊中括部分
                        i_excepting左中括 = 工作類別值.Substring(0, iIndexFirst + 1)

                        '只加入沒有的部分
                        If (工作類別集合.IndexOf(i_excepting左中括) < 0) Then

                            '加入一個工作類別值欄位
                            工作類別集合.Add(i_excepting左中括)
                        End If
                    End If
                End If
            Next

        ElseIf ss工作類別.StartsWith("[") AndAlso ss工作類別.EndsWith("]") Then
            '表頭過濾，項目篩選為[開頭與結尾之間有資料的。


            '執行工作類別群組處理
            For index = 0 To bs牌價.Count - 1
                工作類別值 = Tak1_欄位值(bs牌價, index, field工作類別, "")

                '加入一個工作類別值欄位(不可以值空白，且以篩選項目開頭)
                If 工作類別值.Length > 0 AndAlso 工作類別值.StartsWith(ss工作類別) Then

                    '加入一個工作類別值欄位
                    工作類別集合.Add(工作類別值)
                End If
            Next

        Else
            '表頭過濾，項目篩選。其他正常情況處理...

            Dim bs有篩選內容 As Boolean = False


            '執行工作類別群組處理
            For index = 0 To bs牌價.Count - 1
                工作類別值 = Tak1_欄位值(bs牌價, index, field工作類別, "")

                '有篩選內容
                If bs有篩選內容 = True AndAlso 工作類別值.Length > 0 Then

                    '有篩選內容，且工作類別已經 * 開頭，結束程式！
                    If 工作類別值.StartsWith("*") Then

                        ' In the plain-name mode, collecting stops at the next value starting with
                        ' "*" or "[", so only the rows up to the next header of either layout are
                        ' gathered. For example, rows "g1", "k1", "", "k2", "[B]" with ss "g1"
                        ' give ["k1", "k2"].
                        Exit For
                    ElseIf 工作類別值.StartsWith("[") Then
                        '有篩選內容，且工作類別已經 [ 開頭，結束程式！
                        Exit For
                    Else
                        '加入一個工作類別值欄位
                        工作類別集合.Add(工作類別值)

                    End If

                End If

                '尚未設定篩選，並且篩選項目相等於第一筆 工作類別值。
                If 工作類別值 = ss工作類別 Then
                    '設定多筆篩選內容
                    bs有篩選內容 = True
                End If
            Next

        End If

        '設定「一般」指標
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Return 工作類別集合
        '
    End Function

    ''' <summary>
    ''' 工作類別與模數串起來，串成一個字串
    ''' </summary>
    ''' <param name="ss工作類別">已經確定「三層中括」之後，的傳入參數</param>
    ''' <returns>目標箱子集合</returns>
    ''' <remarks></remarks>
    Public Function Sub_工作類別x模數_串起來(ByVal ss工作類別 As String, _
                                      ByVal ssX模數 As String) As String

        ' bsAns starts as the untrimmed input. So when either part is empty after trimming, the
        ' original ss工作類別 is returned unchanged, trailing spaces included.
        Dim bsAns As String = ss工作類別

        '右邊空白一律拿掉
        ss工作類別 = ss工作類別.TrimEnd()

        'X模數左右空白一律拿掉
        ssX模數 = ssX模數.Trim()

        If Not String.IsNullOrEmpty(ss工作類別) AndAlso Not String.IsNullOrEmpty(ssX模數) Then

            ' VB Split with CompareMethod.Text matches the separator case-insensitively, so " X "
            ' counts too. Any quantity already present after the first separator is replaced. For
            ' example, "A x 2模" with "3模" gives "A x 3模", and plain "A" with "3模" gives the same
            ' result.
            Dim as工作類別 = [Split](ss工作類別, " x ", -1, CompareMethod.Text)
            If as工作類別.Count > 1 Then '已經有數量單位了
                bsAns = as工作類別(0) & " x " & ssX模數
            Else
                bsAns = ss工作類別 & " x " & ssX模數
            End If

        End If

        Return bsAns
        '
    End Function

    ''' <summary>
    ''' 拆開工作類別，分「工作類別」與「模數」 Array(0),Array(1)
    ''' </summary>
    ''' <param name="ss工作類別"></param>
    ''' <returns>字串集合，0是工作類別；1是模數。</returns>
    ''' <remarks></remarks>
    Public Function Sub_工作類別x模數_拆開(ByVal ss工作類別 As String) As String()

        '傳回值"工作類別","模數"
        Dim astAns() As String = {ss工作類別, "1模"}

        '用來計算分割後的項目數量
        Dim as工作類別() As String

        ' Without a separator, the result is the whole input paired with "1模". Contains is
        ' case-sensitive but Split is not, so "A X 2模" stays whole. "A x 2 X 3" splits on both
        ' separators, and only the first two parts, "A" and "2", are kept.
        If Not String.IsNullOrEmpty(ss工作類別) AndAlso ss工作類別.Contains(" x ") Then

            as工作類別 = [Split](ss工作類別, " x ", -1, CompareMethod.Text)
            If as工作類別.Count > 1 Then
                astAns(0) = as工作類別(0)
                astAns(1) = as工作類別(1)
            End If

        End If

        Return astAns
        '
    End Function

    ''' <summary>
    ''' 工作類別數量單位，（計算）取數字倍數型態
    ''' </summary>
    ''' <param name="ss工作類別"></param>
    ''' <returns>計算倍數型態，小數型態</returns>
    ''' <remarks></remarks>
    Public Function Sub_工作類別_x倍數(ByVal ss工作類別 As String) As Decimal

        ' The multiplier defaults to 1. It is read from the text after the first " x " only when
        ' the text before it does not end in a digit. For example, "A x 2模" gives 2, since Val
        ' stops at 模, and "A2 x 3" gives 1. "A x 模" also gives 1, because Val returns 0 and zero
        ' is turned into 1.
        Dim bsAns As Decimal = 1

        '用來計算分割後的項目數量
        Dim as工作類別() As String

        '分割符號為" x "
        as工作類別 = [Split](ss工作類別, " x ", -1, CompareMethod.Text)

        '數量單位
        If as工作類別.Count > 1 Then

            'X之前
            Dim 工作類別數量 As String = as工作類別(0).Trim()

            '工作類別字串不為空白，取最後一碼
            If 工作類別數量.Length > 0 Then '預設工作類別第一碼已經去除空白
                工作類別數量 = 工作類別數量.Substring(工作類別數量.Length - 1, 1)

                '判斷不是數字
                If Not IsNumeric(工作類別數量) Then

                    '計算倍數，轉換＂Decimal＂型態，x之後
                    bsAns = Val(as工作類別(1).Trim())

                    'Val 為零，轉換為一
                    If bsAns = 0 Then bsAns = 1

                End If
            End If

        End If

        Return bsAns
        '
    End Function
    '
End Module
