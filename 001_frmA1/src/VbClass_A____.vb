' Adds query helpers to the system-setting context in four groups. The first checks whether a
' delivery method name exists and whether an id is still used by order lines, shipments or
' customers. The second labels dates as rest days and derives plate-opening and due dates from the
' holiday table and the SYS payroll settings. The third splits an address into a county-and-town
' prefix, a remainder and a postal code using the postal town table. The fourth saves and restores
' a grid's column order and widths as one row per employee, computer name and page.
Imports Vic

Partial Class DC11系統設定DataContext
    ''' <summary>
    ''' Reports True for a blank or all-space name and for any query failure, including
    ''' SingleOrDefault throwing when several rows share the name. It returns False only when the
    ''' query cleanly finds no row.
    ''' </summary>
    Public Function Take_送貨方式_IsExist(ByVal ss名稱 As String) As Boolean
        If String.IsNullOrEmpty(ss名稱.TrimEnd) Then Return True

        Dim aa As DC11.SS送貨方式
        Try
            aa = (From r In SS送貨方式
                  Where r.名稱 = ss名稱
                  Select r).SingleOrDefault
            Return aa IsNot Nothing
        Catch ex As Exception
            Return True
        End Try

    End Function

    Public Function Take_送貨方式_IsExist訂單(ByVal nn序號 As Integer) As Boolean
        Dim ss As String
        Dim aa As Boolean = False

        ' The id is formatted straight into the SQL text. TOP (1) keeps the result to at most one
        ' row, so a non-empty list means at least one order line uses the method. Failures
        ' propagate to the caller.
        ss = "SELECT TOP (1) [序號] FROM [POrder].[O2訂單明細] WHERE [送貨方式] = {0}"
        ss = String.Format(ss, nn序號)

        Try
            Dim aaList As List(Of Integer) = ExecuteQuery(Of Integer)(ss).ToList

            If aaList.Count > 0 Then aa = True
        Catch ex As Exception
            Throw ex
        End Try

        Return aa
    End Function
    Public Function Take_送貨方式_IsExist出貨(ByVal nn序號 As Integer) As Boolean
        Dim ss As String
        Dim aa As Boolean = False

        ' Same check as the order version, against the shipment table. The selected column is read
        ' as Integer, so it must map to that type.
        ss = "SELECT TOP (1) [出貨單號] FROM [POrder].[S1出貨單] WHERE [送貨方式] = {0}"
        ss = String.Format(ss, nn序號)

        Try
            Dim aaList As List(Of Integer) = ExecuteQuery(Of Integer)(ss).ToList

            If aaList.Count > 0 Then aa = True
        Catch ex As Exception
            Throw ex
        End Try

        Return aa
    End Function
    Public Function Take_送貨方式_IsExist客戶(ByVal nn序號 As Integer) As Boolean
        Dim ss As String
        Dim aa As Boolean = False

        ' The selected customer code is read as String because ExecuteQuery maps the single
        ' returned column onto the element type.
        ss = "SELECT TOP (1) [客戶代號] FROM [dbo].[X11客戶資料] WHERE [送貨方式] = {0}"
        ss = String.Format(ss, nn序號)

        Try
            Dim aaList As List(Of String) = ExecuteQuery(Of String)(ss).ToList

            If aaList.Count > 0 Then aa = True
        Catch ex As Exception
            Throw ex
        End Try

        Return aa
    End Function

    ''' <summary>
    ''' Fills the list from E36_例假定義 and makes it select-only. nnDefaPoint defaults to the first
    ''' item, and an index beyond the item count makes SelectedIndex throw.
    ''' </summary>
    Public Sub Take_例假定義_ComBox(ByVal cbo As ComboBox, Optional ByVal nnDefaPoint As Integer = 0)

        AddEnumToItem(cbo, GetType(E36_例假定義))
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
        cbo.BackColor = Color.Pink
        cbo.SelectedIndex = nnDefaPoint
    End Sub
    ''' <summary>
    ''' Same setup for VicCombo, which takes its colour through vvBackColor instead of BackColor.
    ''' </summary>
    Public Sub Take_例假定義_ComBox(ByVal cbo As VicCombo, Optional ByVal nnDefaPoint As Integer = 0)

        AddEnumToItem(cbo, GetType(E36_例假定義))
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
        cbo.vvBackColor = Color.Pink
        cbo.SelectedIndex = nnDefaPoint
    End Sub

    ''' <summary>
    ''' Returns a rest-day label for the date, or an empty string meaning an ordinary day. A
    ''' holiday-table row wins outright and yields its name, which may be empty. Without such a row,
    ''' the employee shift mode yields an empty string. Otherwise, Sunday is 例假 under every setting
    ''' except 輪休, and Saturday depends on the setting. For example, under 隔週休 the second Saturday
    ''' of a month gives 隔週休 and the first gives an empty string.
    ''' </summary>
    Public Function Take_例假定義(ByVal ddDate As Date) As String
        Dim aa As DC11.X33假日日期
        Dim ss As String = ""

        ' Comparing against ddDate.Date lets callers pass values that carry a time of day.
        aa = (From r In X33假日日期 _
              Where r.假日日期 = ddDate.Date _
              Select r).FirstOrDefault
        If aa IsNot Nothing Then
            ss = VFunction.IsNull(aa.假日名稱, "")
        Else

            If SYS.薪資_刷卡_取用上班別 = E37_取用上班別.員工 Then

            Else
                If ddDate.DayOfWeek = DayOfWeek.Sunday Then
                    Select Case SYS.薪資_例假_例假定義
                        Case E36_例假定義.週末半日 : ss = "例假"
                        Case E36_例假定義.週休一日 : ss = "例假"
                        Case E36_例假定義.週休二日 : ss = "例假"
                        Case E36_例假定義.隔週休 : ss = "例假"
                        Case E36_例假定義.輪休

                    End Select
                ElseIf ddDate.DayOfWeek = DayOfWeek.Saturday Then
                    Select Case SYS.薪資_例假_例假定義
                        Case E36_例假定義.輪休
                        Case E36_例假定義.週末半日 : ss = "上半天班"
                        Case E36_例假定義.週休一日
                        Case E36_例假定義.週休二日 : ss = "例假"
                        Case E36_例假定義.隔週休 : If Take_例假定義_是否隔週休(ddDate) Then ss = "隔週休"

                    End Select
                End If
            End If

        End If

      
        Return ss
    End Function
    ''' <summary>
    ''' Lists the month's Saturdays and returns True for the second and fourth. Every month has at
    ''' least 28 days and so at least four Saturdays, which keeps aaList(3) in range. For example,
    ''' in a month starting on a Saturday, the Saturdays are the 1st, 8th, 15th, 22nd and 29th, so
    ''' only the 8th and 22nd match.
    ''' </summary>
    Public Function Take_例假定義_是否隔週休(ByVal ddDate As Date) As Boolean
        Dim a6 As Boolean = False

        Dim aa As Integer = Date.DaysInMonth(ddDate.Year, ddDate.Month)
        Dim aaList As New List(Of Date)
        Dim dd As Date = Today
        For i = 1 To aa
            dd = New Date(ddDate.Year, ddDate.Month, i)
            If dd.DayOfWeek = DayOfWeek.Saturday Then
                aaList.Add(dd)
            End If
        Next

        a6 = ddDate.Date = aaList(1) OrElse ddDate.Date = aaList(3)

        Return a6
    End Function
    Public Function Take_例假定義_是否工作日(ByVal ddDate As Date) As Boolean
        Dim sa As String
        Dim aa As Boolean = False

        sa = Take_例假定義(ddDate)

        ' An empty label counts as working, and so does the half-day label. A named holiday row
        ' counts as non-working unless its name is 工作日, whatever the row's own 工作日 flag holds.
        If String.IsNullOrEmpty(sa) OrElse sa = "工作日" OrElse sa = "上半天班" Then
            aa = True
        End If

        Return aa
    End Function
    Public Function Take_例假定義_是否上半天班(ByVal ddDate As Date) As Boolean
        Dim sa As String
        Dim aa As Boolean = False

        sa = Take_例假定義(ddDate)

        aa = sa = "上半天班"

        Return aa
    End Function

    ''' <summary>
    ''' Starts at the order date. When plate days are given, it moves to the earliest day in the
    ''' seven days from the order date whose DayOfWeek value (Sunday 0 to Saturday 6) is in the
    ''' array. It then steps forward at most nn工作天數 days and stops on the first working day. A
    ''' holiday row's 工作日 flag decides first, and otherwise only weekends are off; SYS settings play
    ''' no part here.
    ''' </summary>
    Public Function Take_例假定義_合版預交日期(ByVal dd訂單日期 As Date, ByVal Arr開版日ID() As Integer, ByVal nn工作天數 As Integer) As Date
        Dim dd交易日期 As Date
        Dim aa As DC11.X33假日日期

        dd交易日期 = dd訂單日期
        Dim aa工作日 As Boolean

        Dim dd計算開版日期 As Date
        Dim aaList開版日期 As New List(Of Date)

        ' The seven offsets cover each weekday exactly once, so the list is empty only when no
        ' array value is between 0 and 6. In that case aaList開版日期(0) throws.
        If Arr開版日ID.Length > 0 Then
            dd計算開版日期 = dd訂單日期.AddDays(0)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(1)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(2)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(3)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

           

            dd計算開版日期 = dd訂單日期.AddDays(4)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(5)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(6)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            aaList開版日期.Sort()
            dd交易日期 = aaList開版日期(0)
        End If

        aa工作日 = False

        ' For example, take an order on Friday with plate day {1}. The start becomes Monday, and
        ' with no holiday rows the first step lands on Tuesday, which is returned. If the loop
        ' runs out, the result is the start plus nn工作天數, and a count of zero or less returns the
        ' start unchanged.
        For i As Integer = 1 To nn工作天數

            dd交易日期 = dd交易日期.AddDays(1)
            aa = (From r In X33假日日期 _
                 Where r.假日日期 = dd交易日期 _
                 Select r).FirstOrDefault

            If aa Is Nothing Then
                If dd交易日期.DayOfWeek = DayOfWeek.Sunday Then
                    aa工作日 = False
                ElseIf dd交易日期.DayOfWeek = DayOfWeek.Saturday Then
                    aa工作日 = False
                Else
                    aa工作日 = True
                End If
            Else
                aa工作日 = aa.工作日
            End If
            If aa工作日 Then
                Exit For
            End If


        Next

        Return dd交易日期



    End Function
    ''' <summary>
    ''' Builds the same sorted candidate dates within the order week and returns the first one that
    ''' is a working day under the same holiday and weekend rule. If none qualifies, the last
    ''' candidate is returned. If the array is empty, the order date is returned unchanged.
    ''' </summary>
    Public Function Take_例假定義_合版開版日期(ByVal dd訂單日期 As Date, ByVal Arr開版日ID() As Integer) As Date
        Dim dd交易日期 As Date

        Dim aa As DC11.X33假日日期

        dd交易日期 = dd訂單日期
        Dim aa工作日 As Boolean

        Dim dd計算開版日期 As Date
        Dim aaList開版日期 As New List(Of Date)


        If Arr開版日ID.Length > 0 Then
            dd計算開版日期 = dd訂單日期.AddDays(0)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(1)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(2)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(3)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(4)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(5)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            dd計算開版日期 = dd訂單日期.AddDays(6)
            If Arr開版日ID.Contains(dd計算開版日期.DayOfWeek) Then aaList開版日期.Add(dd計算開版日期)

            aaList開版日期.Sort()

        End If

        aa工作日 = False

        For i As Integer = 0 To aaList開版日期.Count - 1

            dd交易日期 = aaList開版日期(i)

            aa = (From r In X33假日日期 _
                 Where r.假日日期 = dd交易日期 _
                 Select r).FirstOrDefault

            If aa Is Nothing Then
                If dd交易日期.DayOfWeek = DayOfWeek.Sunday Then
                    aa工作日 = False
                ElseIf dd交易日期.DayOfWeek = DayOfWeek.Saturday Then
                    aa工作日 = False
                Else
                    aa工作日 = True
                End If
            Else
                aa工作日 = aa.工作日
            End If
            If aa工作日 Then
                Exit For
            End If
        Next

        Return dd交易日期

    End Function

    ''' <summary>
    ''' Returns three strings: the county-and-town prefix, the rest of the address, and the postal
    ''' code. When no county-and-town prefix can be matched, the first element stays empty and the
    ''' second holds the whole normalised address. Index 2 holds the caller's trimmed code. A code
    ''' taken from leading digits of the address is used for the lookup but is not placed in index
    ''' 2.
    ''' </summary>
    Public Function Take_郵區鄉鎮_切割地址(ByVal ss郵區 As String, ByVal ss地址 As String) As String()
        Dim s2 As String
        Dim s3() As String = New String() {"", "", ""}

        s2 = ""

        ss郵區 = If(String.IsNullOrEmpty(ss郵區), "", ss郵區.Trim)
        ss地址 = If(String.IsNullOrEmpty(ss地址), "", ss地址.Trim)

        s3(2) = ss郵區

        '地址太短
        If ss地址.Length < 6 Then
            s3(0) = ""
            s3(1) = ss地址
            Return s3
        End If

        ' A leading five-digit run and then a three-digit run are cut off the address. Each
        ' replaces the code only when the caller's code is shorter.
        If Char.IsNumber(ss地址, 0) AndAlso Char.IsNumber(ss地址, 1) AndAlso Char.IsNumber(ss地址, 2) AndAlso Char.IsNumber(ss地址, 3) AndAlso Char.IsNumber(ss地址, 4) Then
            If ss郵區.Length < 5 Then ss郵區 = ss地址.Substring(0, 5)
            ss地址 = ss地址.Substring(5)
        End If

        If Char.IsNumber(ss地址, 0) AndAlso Char.IsNumber(ss地址, 1) AndAlso Char.IsNumber(ss地址, 2) Then
            If ss郵區.Length < 3 Then ss郵區 = ss地址.Substring(0, 3)
            ss地址 = ss地址.Substring(3)
        End If

        ' Checked again because removing the digits can leave fewer than six characters, and the
        ' steps below read up to position 5.
        If ss地址.Length < 6 Then
            s3(0) = ""
            s3(1) = ss地址
            Return s3
        End If
        If AscW(ss地址.Substring(2, 1)) = 24063 Then ss地址 = ss地址.Substring(0, 2) & "市" & ss地址.Substring(3)
        If AscW(ss地址.Substring(5, 1)) = 24063 Then ss地址 = ss地址.Substring(0, 5) & "市" & ss地址.Substring(6)

        ' 改制的直轄市
        ss地址 = Take_郵區鄉鎮_升格直轄市(ss地址)

        ' 如果沒有郵遞區號,就由地址取得郵遞區號
        If String.IsNullOrEmpty(ss郵區) Then
            ' With no code at all, the code is looked up from the address text. It is reported
            ' only if the caller supplied none.
            ss郵區 = Take_郵區鄉鎮_郵遞區號(ss地址)
            If String.IsNullOrEmpty(s3(2)) Then s3(2) = ss郵區
        End If

        ' 由郵遞區號取得縣市鄉鎮
        s2 = Take_郵區鄉鎮_縣市鄉鎮(ss郵區)

        '沒資料
        If String.IsNullOrEmpty(s2) Then
            s3(0) = ""
            s3(1) = ss地址
            Return s3
        End If

        '地址開頭有完整縣市鄉鎮
        If ss地址.StartsWith(s2) Then
            s3(0) = s2
            s3(1) = ss地址.Substring(s2.Length)
            Return s3
        End If

        '地址開頭只有縣市, 沒有市區鄉鎮
        If s2.Substring(0, 2) = ss地址.Substring(0, 2) Then
            s3(0) = s2
            s3(1) = ss地址.Substring(3)
            Return s3
        End If

        '地址開頭只有市區鄉鎮, 沒有縣市 且縣市鄉鎮為6字
        If s2.Length = 6 AndAlso s2.Substring(3, 2) = ss地址.Substring(0, 2) Then
            s3(0) = s2
            s3(1) = ss地址.Substring(3)
            Return s3
        End If
        s3(0) = ""
        s3(1) = ss地址
        Return s3
    End Function

    ''' <summary>
    ''' Applies the five county-to-city renames in turn. Each later rename sees the text produced by
    ''' the earlier ones, and text of five characters or fewer is returned unchanged.
    ''' </summary>
    Public Function Take_郵區鄉鎮_升格直轄市(ByVal ssAddr As String) As String
        Dim s4 As String = If(String.IsNullOrEmpty(ssAddr), "", ssAddr)

        If s4.Length > 5 Then s4 = Take_郵區鄉鎮_改制直轄市("台北縣", "新北市", s4)
        If s4.Length > 5 Then s4 = Take_郵區鄉鎮_改制直轄市("桃園縣", "桃園市", s4)
        If s4.Length > 5 Then s4 = Take_郵區鄉鎮_改制直轄市("台中縣", "台中市", s4)
        If s4.Length > 5 Then s4 = Take_郵區鄉鎮_改制直轄市("台南縣", "台南市", s4)
        If s4.Length > 5 Then s4 = Take_郵區鄉鎮_改制直轄市("高雄縣", "高雄市", s4)

        Return s4
    End Function
    ''' <summary>
    ''' First normalises a leading 臺 to 台 and prefixes 台 to text starting with 北縣. Because this runs
    ''' on every call, the normalisation also applies when no county matches. The rename applies
    ''' only when the old county is followed by a two-character town and one of 市, 鄉 or 鎮. For
    ''' example, 台中縣豐原市中正路 becomes 台中市豐原區中正路.
    ''' </summary>
    Private Function Take_郵區鄉鎮_改制直轄市(ByVal ss改制前 As String, ByVal ss改制後 As String, ByVal ssAddr As String) As String
        Dim s4 As String = If(String.IsNullOrEmpty(ssAddr), "", ssAddr)
        If s4.Length > 5 AndAlso s4.Substring(0, 1) = "臺" Then s4 = "台" & s4.Substring(1)
        If s4.Length > 5 AndAlso s4.Substring(0, 2) = "北縣" Then s4 = "台" & s4
        If s4.Length > 5 AndAlso s4.Substring(0, 3) = ss改制前 AndAlso "市鄉鎮".Contains(s4.Substring(5, 1)) Then
            If s4.Length > 6 Then
                s4 = ss改制後 & s4.Substring(3, 2) & "區" & s4.Substring(6)
            Else
                s4 = ss改制後 & s4.Substring(3, 2) & "區"
            End If
        End If
        Return s4
    End Function
    ''' <summary>
    ''' Uses only the first three characters of the code. It returns the trimmed county and town
    ''' joined together, or an empty string when no row matches.
    ''' </summary>
    Private Function Take_郵區鄉鎮_縣市鄉鎮(ByVal ss郵遞區號 As String) As String
        Dim ss As String
        Dim aa As DC11.X32郵遞區號鄉鎮

        ss = ""
        If Not String.IsNullOrEmpty(ss郵遞區號.Trim) Then
            If ss郵遞區號.Length > 3 Then ss郵遞區號 = ss郵遞區號.Substring(0, 3)
            aa = (From r In X32郵遞區號鄉鎮 _
                          Where r.郵遞區號 = ss郵遞區號.Trim _
                          Select r).FirstOrDefault

            If aa IsNot Nothing Then ss = VFunction.IsNull(aa.縣市, "").Trim & VFunction.IsNull(aa.鄉鎮, "").Trim

        End If
        Return ss
    End Function

    ''' <summary>
    ''' Tries the first six, then five, then three characters of the address against the joined
    ''' county and town, and the first match wins. The strict comparisons mean a six-character
    ''' prefix is tried only when the address has at least seven characters.
    ''' </summary>
    Private Function Take_郵區鄉鎮_郵遞區號(ByVal ss縣市鄉鎮地址 As String) As String
        Dim ss As String = ""

        Dim ss郵遞區號F5 As String = ""

        ss縣市鄉鎮地址 = ss縣市鄉鎮地址.Trim

        Dim aa As DC11.X32郵遞區號鄉鎮

        If ss.Length = 0 AndAlso ss縣市鄉鎮地址.Length > 6 Then
            ss郵遞區號F5 = ss縣市鄉鎮地址.Substring(0, 6)
            aa = (From r In X32郵遞區號鄉鎮 _
                 Where r.縣市 & r.鄉鎮 = ss郵遞區號F5 _
                 Select r).FirstOrDefault

            If aa IsNot Nothing Then ss = aa.郵遞區號
        End If

        If ss.Length = 0 AndAlso ss縣市鄉鎮地址.Length > 5 Then
            ss郵遞區號F5 = ss縣市鄉鎮地址.Substring(0, 5)
            aa = (From r In X32郵遞區號鄉鎮 _
                 Where r.縣市 & r.鄉鎮 = ss郵遞區號F5 _
                 Select r).FirstOrDefault

            If aa IsNot Nothing Then ss = aa.郵遞區號
        End If

        If ss.Length = 0 AndAlso ss縣市鄉鎮地址.Length > 3 Then
            ss郵遞區號F5 = ss縣市鄉鎮地址.Substring(0, 3)
            aa = (From r In X32郵遞區號鄉鎮 _
                 Where r.縣市 & r.鄉鎮 = ss郵遞區號F5 _
                 Select r).FirstOrDefault

            If aa IsNot Nothing Then ss = aa.郵遞區號
        End If

        Return ss
    End Function

    Public Sub Take_系統參數_員工頁面_取回(ByVal dgv As VDataGridView, ByVal ee識別頁面 As EI_識別頁面, ByVal ss預設值 As String)
        Dim aa As DC11.系統參數
        Dim ss員工代號 As String
        Dim ss電腦名稱 As String
        Dim ss參數 As String = ""

        ss員工代號 = VFunction.IsNull(TOP_使用者C.人事代號, "")
        ss電腦名稱 = VFunction.IsNull(My.Computer.Name, "")

        ' Pages 111 to 185 are stored with an empty employee code, so every user on the same
        ' computer shares one layout for those pages.
        If ee識別頁面 >= 111 AndAlso ee識別頁面 <= 185 Then
            ss員工代號 = ""
        End If

        aa = (From r In Me.系統參數 _
                  Where r.員工代號 = ss員工代號 _
                        AndAlso r.電腦名稱 = ss電腦名稱 _
                        AndAlso r.識別頁面 = ee識別頁面 _
                  Select r).FirstOrDefault
        ' A missing row is created with the caller's default and saved at once. The next load then
        ' finds it, and a later save updates it.
        If aa Is Nothing Then
            aa = New DC11.系統參數
            aa.員工代號 = ss員工代號
            aa.電腦名稱 = ss電腦名稱
            aa.識別頁面 = ee識別頁面
            aa.參數 = ss預設值
            系統參數.InsertOnSubmit(aa)
            SubmitChanges()
        End If

        ss參數 = VFunction.IsNull(aa.參數, "")

        Dim mltOrg As Boolean = dgv.MultiSelect
        dgv.AllowUserToOrderColumns = True
        dgv.MultiSelect = True

        Dim ii欄數 As Integer = dgv.ColumnCount

        ' Every column first gets width 120. Columns not named in the stored text keep that width
        ' and their current position.
        For i As Integer = 0 To ii欄數 - 1
            dgv.Columns(i).Width = 120
        Next

        ' The stored text is comma pairs separated by '='. For example, 名稱,150=數量,80 puts 名稱 at
        ' display position 0 with width 150 and 數量 at position 1 with width 80.
        If Not String.IsNullOrEmpty(ss參數) Then
            Dim ssa As New List(Of String)
            ssa.AddRange(ss參數.Split("="c))

            For i2 As Integer = 0 To ssa.Count - 1

                Dim ss欄位名稱 As String = ssa(i2).Split(","c)(0)
                Dim ly欄寬 As Integer = Val(ssa(i2).Split(","c)(1))
                ' Only failures inside this block are skipped, such as a name the grid lacks. An
                ' entry without a comma fails at the split above, outside the block.
                Try
                    With dgv.Columns(ss欄位名稱)
                        .DisplayIndex = i2
                        .Width = ly欄寬
                    End With
                Catch ex As Exception

                End Try
            Next
        End If

        dgv.MultiSelect = mltOrg

    End Sub
    Public Sub Take_系統參數_員工頁面_存檔(ByVal dgv As VDataGridView, ByVal ee識別頁面 As EI_識別頁面)
        Dim aa As DC11.系統參數
        Dim ss識別 As String = ""

        Dim ssa識別 As New List(Of String)
        For i As Integer = 0 To dgv.ColumnCount - 1
            ' The three-digit display index plus a comma forms a four-character prefix, so a plain
            ' string sort orders the entries by position for indexes below 1000. Substring(4) then
            ' strips that prefix.
            Dim ii順序 As String = dgv.Columns(i).DisplayIndex.ToString("000")
            Dim ss欄位 As String = dgv.Columns(i).Name
            Dim ii欄寬 As String = dgv.Columns(i).Width.ToString

            ' Hidden columns are left out, so on restore they keep the reset width and are not
            ' repositioned.
            If dgv.Columns(i).Visible Then
                ssa識別.Add(ii順序 & "," & ss欄位 & "," & ii欄寬)
            End If
        Next
        ssa識別.Sort()

        For i As Integer = 0 To ssa識別.Count - 1
            Dim ssTemp As String = ssa識別(i).Substring(4)

            If i = 0 Then
                ss識別 = ssTemp
            Else
                ' This produces the same name,width=name,width format that the load routine
                ' parses. Column names containing ',' or '=' would not split back correctly.
                ss識別 = ss識別 & "=" & ssTemp
            End If
        Next


        Dim ss員工代號 As String
        Dim ss電腦名稱 As String

        ss員工代號 = VFunction.IsNull(TOP_使用者C.人事代號, "")
        ss電腦名稱 = VFunction.IsNull(My.Computer.Name, "")

        ' Uses the same row key as the load routine, including the shared row for pages 111 to
        ' 185, so a save overwrites the layout that was loaded.
        If ee識別頁面 >= 111 AndAlso ee識別頁面 <= 185 Then
            ss員工代號 = ""
        End If


        aa = (From r In 系統參數 _
              Where r.員工代號 = ss員工代號 _
                    AndAlso r.電腦名稱 = ss電腦名稱 _
                    AndAlso r.識別頁面 = ee識別頁面 _
              Select r).FirstOrDefault
        If aa Is Nothing Then
            aa = New DC11.系統參數
            aa.員工代號 = ss員工代號
            aa.電腦名稱 = ss電腦名稱
            aa.識別頁面 = ee識別頁面
            系統參數.InsertOnSubmit(aa)
        End If

        aa.參數 = ss識別
        SubmitChanges()

    End Sub

End Class
