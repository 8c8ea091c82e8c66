' Fills list controls with the 欄位資料 values of the 預設項目 rows whose 欄位名稱 equals the given field
' name, as text. Each of the four overloads queries through TOP_DC常駐 rather than this instance,
' orders rows by 順序, turns the query into a DataTable with VIC.VFunction.ToDataTable, and then
' rebuilds the control's items from that table. The ComboBox overloads can also keep only rows
' whose data contains a substring, and they restore the entry the control showed before it was
' refilled.
Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

#Region "TakeCODE"

    Public Sub Take_預設項目_ComBox(ByVal cbo As Vic.VicCombo, _
                                    ByVal oo欄位名稱 As Object, _
                                    Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown, _
                                    Optional ByVal ss包含字串 As String = "")
        ' The current text is captured before Items.Clear, so the earlier entry can be put back
        ' after the list is rebuilt.
        Dim sText As String = cbo.Text
        Dim s欄位名 As String = oo欄位名稱.ToString
        Dim o As System.Data.DataTable
        Dim rs As IOrderedQueryable(Of DC21.預設項目)

        ' An empty filter means only the field name is matched. For example, "A" keeps only rows
        ' whose 欄位資料 contains "A". The filter must not be Nothing, since .Length is read directly.
        If ss包含字串.Length = 0 Then
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) _
                 Select row _
                 Order By row.順序
        Else
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) AndAlso _
                        (row.欄位資料.Contains(ss包含字串)) _
                 Select row _
                 Order By row.順序
        End If

        o = VIC.VFunction.ToDataTable(rs)

        With cbo
            Dim [oR] As DataRow
            .Items.Clear()
            ' A blank item always sits at index 0, so SelectedIndex = 0 below means "nothing
            ' chosen".
            .Items.Add("")

            .DropDownStyle = mode
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20

            For Each [oR] In o.Rows
                .Items.Add([oR]("欄位資料"))
            Next
            If String.IsNullOrEmpty(sText) Then
                .SelectedIndex = 0
            Else
                ' In DropDown style, any previous text is written back even when no item matches
                ' it. Other styles hand the search to vvFindString.
                If mode = ComboBoxStyle.DropDown Then
                    .Text = sText
                Else
                    .vvFindString(sText, 0)
                End If
            End If
        End With
    End Sub

    Public Sub Take_預設項目_ComBox(ByVal cbo As ToolStripComboBox, _
                                    ByVal oo欄位名稱 As Object, _
                                    Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown, _
                                    Optional ByVal ss包含字串 As String = "")
        ' The previous text is read before the items are cleared, as in the VicCombo overload.
        Dim sText As String = cbo.Text
        Dim s欄位名 As String = oo欄位名稱.ToString
        Dim o As System.Data.DataTable
        Dim rs As IOrderedQueryable(Of DC21.預設項目)

        If ss包含字串.Length = 0 Then
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) _
                 Select row _
                 Order By row.順序
        Else
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) AndAlso _
                        (row.欄位資料.Contains(ss包含字串)) _
                 Select row _
                 Order By row.順序
        End If

        o = VIC.VFunction.ToDataTable(rs)

        With cbo
            Dim [oR] As DataRow
            .Items.Clear()
            .Items.Add("")
            .DropDownStyle = mode
            .BackColor = Color.Gold
            .MaxDropDownItems = 20
            For Each [oR] In o.Rows
                .Items.Add([oR]("欄位資料"))
            Next
            If String.IsNullOrEmpty(sText) Then
                .SelectedIndex = 0
            Else
                If mode = ComboBoxStyle.DropDown Then
                    .Text = sText
                ' When the style is not DropDown, the text is restored only if FindString reports
                ' an item that starts with it (an index above -1). For example, "Tok" finds
                ' "Tokyo". With no match, the blank item is chosen instead.
                ElseIf .FindString(sText) > -1 Then
                    .Text = sText
                Else
                    .SelectedIndex = 0
                End If
            End If

        End With
    End Sub

    ''' <summary>
    ''' This column overload sets no style or colour and does not restore any value. Only the shared
    ''' item list that the column's cells choose from is rebuilt.
    ''' </summary>
    Public Sub Take_預設項目_ComBox(ByVal cbo As DataGridViewComboBoxColumn, _
                                ByVal oo欄位名稱 As Object, _
                                Optional ByVal ss包含字串 As String = "")
        Dim s欄位名 As String = oo欄位名稱.ToString
        Dim o As System.Data.DataTable
        Dim rs As IOrderedQueryable(Of DC21.預設項目)

        If ss包含字串.Length = 0 Then
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) _
                 Select row _
                 Order By row.順序
        Else
            rs = From row In TOP_DC常駐.預設項目 _
                 Where (row.欄位名稱 = s欄位名) AndAlso _
                        (row.欄位資料.Contains(ss包含字串)) _
                 Select row _
                 Order By row.順序
        End If

        o = VIC.VFunction.ToDataTable(rs)
        With cbo
            Dim [oR] As DataRow
            .Items.Clear()
            .Items.Add("")
            .MaxDropDownItems = 20
            For Each [oR] In o.Rows
                .Items.Add([oR]("欄位資料"))
            Next
        End With
    End Sub

    ''' <summary>
    ''' This overload has no substring filter and no leading blank item. Clearing the items also
    ''' discards any existing check marks.
    ''' </summary>
    Public Sub Take_預設項目_ListBox(ByVal Lst As CheckedListBox, _
                            ByVal oo欄位名稱 As Object)
        Dim s欄位名 As String = oo欄位名稱.ToString()

        Dim rs As IOrderedQueryable(Of DC21.預設項目) = From row In TOP_DC常駐.預設項目 _
                                  Where (row.欄位名稱 = s欄位名) _
                                  Select row _
                                  Order By row.順序

        Dim o As System.Data.DataTable = VIC.VFunction.ToDataTable(rs)

        With Lst
            Dim [oR] As DataRow
            .Items.Clear()
            .BackColor = Color.Gold

            For Each [oR] In o.Rows
                .Items.Add([oR]("欄位資料"))
            Next
        End With
    End Sub

#End Region

End Class
