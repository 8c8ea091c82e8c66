' Adds hand-written SQL commands and combo-box fillers to the 印刷參數 data context. The insert and
' delete methods format their arguments into SQL text and run it through ExecuteCommand, returning
' the count that call reports. The list helpers query the context's tables, turn the results into
' a DataTable or string array, and bind or load them into a combo box. Staff names come from
' TOP_DC常駐.Take_員工_姓名, looked up one row at a time. Each combo helper exists once for ComboBox and
' once for VicCombo; the two versions differ only in how the gold background is set.
Imports Vic
Imports frm.A1.DC23
Partial Public Class DC23印刷參數DataContext
    '===USER ADD== by VicTools.AddInsert() 

    Public Function P03機台業績_Insert(ByVal nn機台序號 As Integer, ByVal dd日期 As Date, ByVal nn係數 As Decimal) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' The date is reduced to its day and stored at 00:00:00, so any time of day in dd日期 is
        ' dropped. An afternoon time on some day is written as that day at midnight.
        nnsql = "INSERT INTO PWork.P03機台業績 (機台序號, 起始日期, 係數) VALUES ({0}, CONVERT(DATETIME, '{1} 00:00:00', 102), {2})"
        nnsql = String.Format(nnsql, nn機台序號.ToString, dd日期.ToString("yyyy-MM-dd"), nn係數.ToString)
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            ' The caller receives the exception, not this zero.
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    '===USER ADD== by VicTools.AddDelete() P03機台業績


    Public Function P03機台業績_Delete(ByVal nn機台序號 As Integer, ByVal dd日期 As Date) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' This matches the same midnight value the insert writes, so a row added with the same
        ' serial and date is found whatever time dd日期 carries.
        nnsql = "DELETE FROM PWork.P03機台業績 WHERE (機台序號 = {0}) AND (起始日期 = CONVERT(DATETIME, '{1} 00:00:00', 102))"
        nnsql = String.Format(nnsql, nn機台序號.ToString, dd日期.ToString("yyyy-MM-dd"))
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    '===USER ADD== by VicTools.AddInsert() 


    Public Function P05班別業績_Insert(ByVal nn班別序號 As Integer, ByVal dd日期 As Date, ByVal nn係數 As Decimal) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' This has the same shape as the machine insert, keyed by shift serial instead of machine
        ' serial.
        nnsql = "INSERT INTO PWork.P05班別業績 (班別序號, 起始日期, 係數) VALUES ({0}, CONVERT(DATETIME, '{1} 00:00:00', 102), {2})"
        nnsql = String.Format(nnsql, nn班別序號.ToString, dd日期.ToString("yyyy-MM-dd"), nn係數.ToString)
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    '===USER ADD== by VicTools.AddDelete() P05班別業績


    Public Function P05班別業績_Delete(ByVal nn班別序號 As Integer, ByVal dd日期 As Date) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' Deletes by shift serial and the midnight start date, mirroring P05班別業績_Insert.
        nnsql = "DELETE FROM PWork.P05班別業績 WHERE (班別序號 = {0}) AND (起始日期 = CONVERT(DATETIME, '{1} 00:00:00', 102))"
        nnsql = String.Format(nnsql, nn班別序號.ToString, dd日期.ToString("yyyy-MM-dd"))
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    '===USER ADD== by VicTools.AddInsert() 


    Public Function X03職務群組_Insert(ByVal nn職務 As Byte, ByVal nn人事序號 As Integer, ByVal nn順序 As Integer) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' 職務 is a Byte, so the job code is written unquoted as a number from 0 to 255.
        nnsql = "INSERT INTO dbo.X03職務群組 (職務, 人事序號, 順序) VALUES ({0}, {1}, {2})"
        nnsql = String.Format(nnsql, nn職務.ToString, nn人事序號.ToString, nn順序.ToString)
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    '===USER ADD== by VicTools.AddDelete() X03職務群組


    Public Function X03職務群組_Delete(ByVal nn職務 As Byte, ByVal nn人事序號 As Integer) As Integer
        Dim nnsql As String
        Dim nnReturn As Integer
        nnReturn = 0
        ' 順序 is not part of the condition, so every row for this job and staff pair is removed.
        nnsql = "DELETE FROM dbo.X03職務群組 WHERE (職務 = {0}) AND (人事序號 = {1})"
        nnsql = String.Format(nnsql, nn職務.ToString, nn人事序號.ToString)
        Try
            nnReturn = Me.ExecuteCommand(nnsql)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function

    ''' <summary>
    ''' Swaps the 順序 values of two rows. Each row is found by job and staff serial and given the
    ''' other object's order. For example, if r1 has 3 and r2 has 5, r1 becomes 5 and r2 becomes 3.
    ''' The order values are read from the passed objects, not re-read from the database.
    ''' </summary>
    Public Function X03職務群組_順序對調(ByVal r1 As X03職務群組, ByVal r2 As X03職務群組) As Integer
        Dim nnsql As String
        Dim nnsql1 As String
        Dim nnsql2 As String
        Dim nnReturn As Integer
        nnReturn = 0
        nnsql = "UPDATE dbo.X03職務群組 SET 順序 = {2}  WHERE (職務 = {0}) AND (人事序號 = {1})"
        nnsql1 = String.Format(nnsql, r1.職務.ToString, r1.人事序號.ToString, r2.順序)
        nnsql2 = String.Format(nnsql, r2.職務.ToString, r2.人事序號.ToString, r1.順序)
        Try
            ' The two updates run as separate commands. An exception from the second leaves the
            ' first change in place. The returned count comes from the second update only.
            nnReturn = Me.ExecuteCommand(nnsql1)
            nnReturn = Me.ExecuteCommand(nnsql2)
        Catch ex As Exception
            nnReturn = 0
            Throw ex
        End Try
        Return nnReturn
    End Function


    Public Function Take_X03職務群組(ByVal ee職務 As Vic.E1_員工職務) As String()
        ' Staff serials for the job, in 順序 order. A job with no rows gives an empty array.
        Dim nn序號() As Integer = (From r In Me.X03職務群組 Where r.職務 = ee職務 Order By r.順序 Select r.人事序號).ToArray
        Dim nn姓名 As String
        Dim mySource As New List(Of String)
        For nn As Integer = 0 To (nn序號.Count - 1)
            nn姓名 = TOP_DC常駐.Take_員工_姓名(nn序號(nn))
            ' Each entry is the serial, a comma, then the looked-up name, for example "12,"
            ' followed by that person's name.
            mySource.Add(nn序號(nn).ToString & "," & nn姓名)
        Next
        Return mySource.ToArray
    End Function

    Public Sub Take_公司部門_ComBox(ByVal cbo As VicCombo)
        ' Departments are sorted by X91序號 first, then by 順序 within it.
        Dim nn As String() = (From r In Me.X92部門 Order By r.X91序號, r.順序 Select r.部門).ToArray
        ' The current text is saved before Items.Clear wipes it, so the earlier selection can be
        ' restored afterwards.
        Dim nn部門 As String = cbo.Text
        With cbo
            .Items.Clear()
            ' A blank first item lets the user choose no department.
            .Items.Add("")
            If nn.Count > 0 Then
                .Items.AddRange(nn)
            End If
            .MaxDropDownItems = 20
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            If Not String.IsNullOrEmpty(nn部門) Then
                .Text = nn部門
            End If
        End With
    End Sub


    ''' <summary>
    ''' Binds the job's staff to the combo box. Name lookups fill an added 姓名 column, and a blank
    ''' row is put at the top.
    ''' </summary>
    Public Sub Set職務選單(ByVal cbo As ComboBox, ByVal ee職務 As Vic.E1_員工職務)
        Dim nn As IQueryable(Of X03職務群組) = From r In Me.X03職務群組 _
                                              Where r.職務 = ee職務 _
                                              Order By r.順序 _
                                              Select r
        Dim nnTable2 As DataTable
        Dim nnRow As DataRow
        nnTable2 = nn.ToDataTable
        Dim nnColumnD As New DataColumn
        Dim nnFieldD_名稱, nnFieldD_序號 As String
        Dim nn人事序號 As Integer
        nnFieldD_名稱 = "姓名"
        nnFieldD_序號 = "人事序號"
        nnColumnD.Caption = nnFieldD_名稱
        nnColumnD.ColumnName = nnFieldD_名稱
        nnTable2.Columns.Add(nnColumnD)
        For ii As Integer = 0 To nnTable2.Rows.Count - 1
            ' The cell holds the staff serial as an object. It is converted to Integer here for
            ' the name lookup.
            nn人事序號 = nnTable2.Rows(ii)(nnFieldD_序號)
            nnTable2.Rows(ii)(nnFieldD_名稱) = TOP_DC常駐.Take_員工_姓名(nn人事序號)
        Next
        ' The placeholder row has 順序 -1, 人事序號 0 and an empty name. It is inserted at index 0, so
        ' the list opens with a blank entry whose value is 0.
        nnRow = nnTable2.NewRow
        nnRow("職務") = ee職務
        nnRow("順序") = -1
        nnRow(nnFieldD_序號) = 0
        nnRow(nnFieldD_名稱) = ""
        nnTable2.Rows.InsertAt(nnRow, 0)
        '===END
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 20
            ' 姓名 is shown to the user, and 人事序號 becomes SelectedValue.
            .DisplayMember = nnFieldD_名稱
            .ValueMember = nnFieldD_序號
            .DataSource = nnTable2
        End With
    End Sub

    ''' <summary>
    ''' This matches the ComboBox overload line for line, except that it uses vvBackColor.
    ''' </summary>
    Public Sub Set職務選單(ByVal cbo As VicCombo, ByVal ee職務 As Vic.E1_員工職務)
        Dim nn As IQueryable(Of X03職務群組) = From r In Me.X03職務群組 _
                              Where r.職務 = ee職務 _
                              Order By r.順序 _
                              Select r
        Dim nnTable2 As DataTable
        Dim nnRow As DataRow
        nnTable2 = nn.ToDataTable
        Dim nnColumnD As New DataColumn
        Dim nnFieldD_名稱, nnFieldD_序號 As String
        Dim nn人事序號 As Integer
        nnFieldD_名稱 = "姓名"
        nnFieldD_序號 = "人事序號"
        nnColumnD.Caption = nnFieldD_名稱
        nnColumnD.ColumnName = nnFieldD_名稱
        nnTable2.Columns.Add(nnColumnD)
        For ii As Integer = 0 To nnTable2.Rows.Count - 1
            nn人事序號 = nnTable2.Rows(ii)(nnFieldD_序號)
            nnTable2.Rows(ii)(nnFieldD_名稱) = TOP_DC常駐.Take_員工_姓名(nn人事序號)
        Next
        nnRow = nnTable2.NewRow
        nnRow("職務") = ee職務
        nnRow("順序") = -1
        nnRow(nnFieldD_序號) = 0
        nnRow(nnFieldD_名稱) = ""
        nnTable2.Rows.InsertAt(nnRow, 0)
        '===END
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = nnFieldD_名稱
            .ValueMember = nnFieldD_序號
            .DataSource = nnTable2
        End With
    End Sub

    Public Sub Set班別名稱(ByVal cbo As ComboBox)
        ' Shifts are listed by their 上班時間. 班別 is shown and 序 is the value.
        Dim nn As IQueryable(Of P04班別) = From r In Me.P04班別 Order By r.上班時間 Select r
        Dim nnTable2 As DataTable
        nnTable2 = nn.ToDataTable

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 10
            .DisplayMember = "班別"
            .ValueMember = "序"
            .DataSource = nnTable2
        End With
    End Sub

    ''' <summary>
    ''' This is the VicCombo form of the shift list, with the same query and binding.
    ''' </summary>
    Public Sub Set班別名稱(ByVal cbo As VicCombo)
        Dim nn As IQueryable(Of P04班別) = From r In Me.P04班別 Order By r.上班時間 Select r
        Dim nnTable2 As DataTable
        nnTable2 = nn.ToDataTable

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 10
            .DisplayMember = "班別"
            .ValueMember = "序"
            .DataSource = nnTable2
        End With
    End Sub

    Public Sub Set機台名稱(ByVal cbo As ComboBox)
        ' Only machines whose 停用 flag is false are listed, in 順序 order, with 名稱 shown and 序 as the
        ' value.
        Dim nn As IQueryable(Of P02印刷機台) = From r In Me.P02印刷機台 Where Not r.停用 Order By r.順序 Select r
        Dim nnTable2 As DataTable
        nnTable2 = nn.ToDataTable

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 10
            .DisplayMember = "名稱"
            .ValueMember = "序"
            .DataSource = nnTable2
        End With
    End Sub


    ''' <summary>
    ''' This is the VicCombo form of the machine list. Disabled machines are likewise left out.
    ''' </summary>
    Public Sub Set機台名稱(ByVal cbo As VicCombo)
        Dim nn As IQueryable(Of P02印刷機台) = From r In Me.P02印刷機台 Where Not r.停用 Order By r.順序 Select r
        Dim nnTable2 As DataTable
        nnTable2 = nn.ToDataTable

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 10
            .DisplayMember = "名稱"
            .ValueMember = "序"
            .DataSource = nnTable2
        End With
    End Sub
End Class
