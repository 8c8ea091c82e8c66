' Shared helper functions for forms and reports, covering several areas. They read and store
' delivery distances, turn amounts into Chinese numeral text, validate 8-digit tax IDs, compute
' print labour minutes and cost ratios, convert sheet and ream counts, and do date, currency and
' encoding formatting. Each database helper opens its own DataContext on VFunction.ConnString and
' disposes it before returning. The address-based distance overloads first find a delivery
' location's 序 and then pass it to the key-based overloads. Many results depend on the global SYS
' parameters and the Mai_ values for operator, clock and software code.
Imports System.IO
Imports System.Text

Imports System.Windows.Forms
Imports Microsoft.International.Formatters
Imports System.Globalization
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports Vic

Public Module Data_Module
    ''' <summary>
    ''' Returns the stored kilometres for one delivery-location key, or 0 when no row exists. Any
    ''' exception is swallowed and also gives 0, including SingleOrDefault finding duplicate keys.
    ''' </summary>
    Public Function Data_X12公里數_取得(ByVal nnX12 As Integer) As Integer
        Dim i公里數 As Integer = 0
        Try
            Using DB = New DC12客戶資料DataContext(VFunction.ConnString)
                Dim row = (From r In DB.X12公里數 Where r.X12序號 = nnX12).SingleOrDefault
                If row IsNot Nothing Then
                    i公里數 = row.公里數
                End If
            End Using
        Catch ex As Exception
        End Try
        Return i公里數
    End Function
    ''' <summary>
    ''' Resolves a delivery location by customer, district and address, then delegates to the key
    ''' overload above. A missing argument, no matching location or any exception all yield 0.
    ''' </summary>
    Public Function Data_X12公里數_取得(ByVal ss客戶代號 As String, ByVal ss縣市鄉鎮 As String, ByVal ss送貨地址 As String) As Integer
        Dim inX12 As Integer = 0
        If String.IsNullOrEmpty(ss客戶代號) Then Return inX12
        If String.IsNullOrEmpty(ss縣市鄉鎮) Then Return inX12
        If String.IsNullOrEmpty(ss送貨地址) Then Return inX12
        Dim row As DC12.X12送貨地點
        Try
            Using DB = New DC12客戶資料DataContext(VFunction.ConnString)
                row = (From r In DB.X12送貨地點
                           Where r.客戶代號 = ss客戶代號 AndAlso r.縣市鄉鎮 = ss縣市鄉鎮 AndAlso r.送貨地址 = ss送貨地址
                           ).FirstOrDefault
                ' FirstOrDefault is used here, so when several locations share the same customer,
                ' district and address, only the first one's distance is read.
                If row IsNot Nothing Then
                    inX12 = Data_X12公里數_取得(row.序)
                End If
            End Using
        Catch ex As Exception
        End Try

        Return inX12
    End Function
    ''' <summary>
    ''' Upserts the kilometres for a location key: it inserts a new row when none exists, otherwise
    ''' it updates the existing one. Keys of zero or below are ignored, and failures are silently
    ''' swallowed.
    ''' </summary>
    Public Sub Data_X12公里數_寫入(ByVal nnX12 As Integer, ByVal nn公里數 As Integer)
        If nnX12 <= 0 Then Return
        Try
            Using DB = New DC12客戶資料DataContext(VFunction.ConnString)
                Dim row = (From r In DB.X12公里數 Where r.X12序號 = nnX12).SingleOrDefault
                If row Is Nothing Then
                    row = New DC12.X12公里數
                    row.X12序號 = nnX12
                    row.公里數 = nn公里數
                    DB.X12公里數.InsertOnSubmit(row)
                    DB.SubmitChanges()
                Else
                    ' Reloads the row from the database before assigning the new value, so the
                    ' update is applied to current data rather than a stale cached copy.
                    DB.Refresh(RefreshMode.OverwriteCurrentValues, row)
                    row.公里數 = nn公里數
                    DB.SubmitChanges()
                End If
            End Using
        Catch ex As Exception
        End Try
        Return
    End Sub
    ''' <summary>
    ''' Unlike the read overload, this one also requires the recipient 稱呼 to match before writing.
    ''' All four strings must be non-empty, otherwise nothing is written.
    ''' </summary>
    Public Sub Data_X12公里數_寫入(ByVal ss客戶代號 As String, ByVal ss收件人 As String, ByVal ss縣市鄉鎮 As String, ByVal ss送貨地址 As String, ByVal nn公里數 As Integer)
        Dim inX12 As Integer = 0
        If String.IsNullOrEmpty(ss客戶代號) Then Return
        If String.IsNullOrEmpty(ss收件人) Then Return
        If String.IsNullOrEmpty(ss縣市鄉鎮) Then Return
        If String.IsNullOrEmpty(ss送貨地址) Then Return

        Dim row As DC12.X12送貨地點
        Try
            Using Dc = New DC12客戶資料DataContext(VFunction.ConnString)
                row = (From _r In Dc.X12送貨地點
                           Where _r.客戶代號 = ss客戶代號 AndAlso _r.稱呼 = ss收件人 AndAlso _r.縣市鄉鎮 = ss縣市鄉鎮 AndAlso _r.送貨地址 = ss送貨地址).FirstOrDefault
                If row IsNot Nothing Then
                    Dc.Refresh(RefreshMode.OverwriteCurrentValues, row)
                    inX12 = row.序
                End If
            End Using
        Catch ex As Exception

        End Try


        ' The write happens after the first DataContext is disposed. The key overload opens its
        ' own context, so the two contexts never overlap.
        If inX12 > 0 Then
            Data_X12公里數_寫入(inX12, nn公里數)
        End If

    End Sub

    ''' <summary>
    ''' Concatenates the trimmed postal code (null becomes empty), district and address into one
    ''' string for the full-address overload. It returns 0 without calculating when district or
    ''' address is empty.
    ''' </summary>
    Public Function Data_計算_公里數(ByVal ss郵遞區號 As String, ByVal ss縣市鄉鎮 As String, ByVal ss地址 As String) As Long
        Dim lg As Long = 0
        If String.IsNullOrEmpty(ss縣市鄉鎮) OrElse String.IsNullOrEmpty(ss地址) Then Return lg
        ss郵遞區號 = VFunction.IsNull(ss郵遞區號, "").Trim()
        lg = Data_計算_公里數(ss郵遞區號 & ss縣市鄉鎮 & ss地址)

        Return lg
    End Function
    ''' <summary>
    ''' Normalises the address and asks Ship_Class for the distance from the company coordinates
    ''' held in SYS. Hyphens become underscores, and the first parenthesised segment is cut out only
    ''' when it has at least one character inside. For example, "A(B)C" becomes "AC", while "A()C"
    ''' is left unchanged.
    ''' </summary>
    Public Function Data_計算_公里數(ByVal ss完整地址 As String) As Long
        Dim lg As Long = 0

        ss完整地址 = ss完整地址.Replace("-", "_")
        Dim in左 As Integer = ss完整地址.IndexOf("(")
        Dim in右 As Integer = ss完整地址.IndexOf(")")
        If in左 > -1 AndAlso in右 > -1 AndAlso in右 > in左 + 1 Then
            ss完整地址 = ss完整地址.Substring(0, in左) & ss完整地址.Substring(in右 + 1)
        End If

        Dim cls As New Ship_Class
        cls.A1出發_經度x = SYS.參數_A8公司x經度
        cls.A2出發_緯度y = SYS.參數_A8公司y緯度
        lg = cls.Get_公里數(ss完整地址)
        cls = Nothing

        Return lg

    End Function


    ''' <summary>
    ''' Chooses the heading name for a customer report. With no 其他資料 row it uses the main company
    ''' name. It uses the second name only when the row's 第二名稱 flag is set and SYS has a non-empty
    ''' second name. Exceptions are not caught here.
    ''' </summary>
    Public Function Data_報表客戶_正確公司名稱(ByVal ss客戶代號 As String) As String
        Dim ss As String = ""
        Using DB = New DC12客戶資料DataContext(VFunction.ConnString)
            Dim row = ( _
                       From _r In DB.X15其他資料 _
                        Where _r.客戶代號 = ss客戶代號 _
                        ).SingleOrDefault
            If row Is Nothing Then
                ss = VFunction.IsNull(SYS.參數_A1公司名稱, "")
            Else
                If row.第二名稱 AndAlso String.IsNullOrEmpty(SYS.參數_A1第二名稱) = False Then
                    ss = VFunction.IsNull(SYS.參數_A1第二名稱, "")
                Else
                    ss = VFunction.IsNull(SYS.參數_A1公司名稱, "")
                End If
            End If

        End Using

        Return ss
    End Function
    ''' <summary>
    ''' Same selection rule as the customer version, but it reads the supplier's 其他資料 row from the
    ''' supplier DataContext.
    ''' </summary>
    Public Function Data_報表廠商_正確公司名稱(ByVal ss廠商代號 As String) As String
        Dim ss As String = ""
        Using DB = New DC13廠商資料DataContext(VFunction.ConnString)
            Dim row = ( _
                       From _r In DB.X25其他資料 _
                        Where _r.廠商代號 = ss廠商代號 _
                        ).SingleOrDefault
            If row Is Nothing Then
                ss = VFunction.IsNull(SYS.參數_A1公司名稱, "")
            Else
                If row.第二名稱 AndAlso String.IsNullOrEmpty(SYS.參數_A1第二名稱) = False Then
                    ss = VFunction.IsNull(SYS.參數_A1第二名稱, "")
                Else
                    ss = VFunction.IsNull(SYS.參數_A1公司名稱, "")
                End If
            End If
        End Using
        Return ss
    End Function
    ''' <summary>
    ''' Builds a footer of the form action, operator name and current time, for example "列印: name
    ''' 2-digit-month timestamp" in yyyy/MM/dd HH:mm format.
    ''' </summary>
    Public Function Data_報表頁尾(Optional ByVal ss動作 As String = "列印:") As String
        Dim ss頁尾 As String
        ss頁尾 = ss動作 & " " & Mai_操作姓名 & " " & Mai_現在時間.ToString("yyyy/MM/dd HH:mm")
        Return ss頁尾
    End Function
    ''' <summary>
    ''' 傳入 cm
    ''' </summary>
    ''' <param name="nn寬mm"></param>
    ''' <param name="nn高mm"></param>
    ''' <returns></returns>
    Public Function Data_報表紙張大小_Vic99x99(ByVal nn寬mm As Decimal, ByVal nn高mm As Decimal) As String
        ' Each size is divided by 2.54 and rounded half away from zero to a whole number, then
        ' written with at least two digits after a fixed prefix. For example, 50.8 and 76.2 give
        ' "20x30" after the prefix.
        Dim ss報表紙張位置 As String = ""
        Dim d寬cm = VFunction.RoundTo(nn寬mm / 2.54, E0_截取位數.整數, E0_進位取捨.四捨五入)
        Dim d高cm = VFunction.RoundTo(nn高mm / 2.54, E0_截取位數.整數, E0_進位取捨.四捨五入)
        Dim ssX As String = d寬cm.ToString("00")
        Dim ssY As String = d高cm.ToString("00")

        ss報表紙張位置 = "Vic" & ssX & "x" & ssY

        Return ss報表紙張位置
    End Function

    ''' <summary>
    ''' Renders an amount as Chinese financial numerals with 元, followed by 角 and 分 or 整.
    ''' </summary>
    Public Function Data_金額轉大寫_角分(ByVal nnTotla As Decimal) As String
        Dim in台 As Integer
        Dim nn角分 As Decimal
        Dim ss大寫 As String = ""
        Dim d小數 As Decimal
        ' The integer part comes from the amount after rounding to 2 decimals.
        d小數 = Math.Round(nnTotla, 2, MidpointRounding.AwayFromZero)
        in台 = Int(d小數)
        nn角分 = nnTotla - in台

        ' Formats the integer part with the East Asian "L" numeral format for zh-tw.
        ss大寫 = EastAsiaNumericFormatter.FormatWithCulture("L", in台, Nothing, New CultureInfo("zh-tw")) & "元"
        ' A leading 拾, as in 拾元, gets 壹 prepended.
        If ss大寫.StartsWith("拾") Then ss大寫 = "壹" & ss大寫
        Dim in零 As Integer = ss大寫.IndexOf("零拾")
        ' Only the first 零拾 and the first 佰拾 get 壹 inserted after the first character; later
        ' occurrences are left as they are.
        If in零 > -1 Then ss大寫 = ss大寫.Insert(in零 + 1, "壹")
        Dim in佰 As Integer = ss大寫.IndexOf("佰拾")
        If in佰 > -1 Then ss大寫 = ss大寫.Insert(in佰 + 1, "壹")

        If nn角分 = 0 Then
            ss大寫 = ss大寫 & "整"
        Else
            '' 0.20
            Dim ss角分 As String
            Dim ss壹貳參肆伍陸柒捌玖 As String = "零壹貳參肆伍陸柒捌玖"
            Dim ss角 As String
            Dim ss分 As String
            ' The fraction is rendered as "0.00" and its two decimal digits are taken. For
            ' example, 0.56 gives "56", which becomes 伍角陸分.
            ss角分 = nn角分.ToString("0.00").Substring(2, 2)
            ss角 = ss壹貳參肆伍陸柒捌玖.Substring(ss角分.Substring(0, 1), 1) & "角"
            ss分 = ss壹貳參肆伍陸柒捌玖.Substring(ss角分.Substring(1, 1), 1) & "分"
            ' A zero 角 becomes 零 and a zero 分 becomes 整. So 0.05 gives 零伍分, and 0.50 gives 伍角整.
            If ss角 = "零角" Then ss角 = "零"
            If ss分 = "零分" Then ss分 = "整"
            ss大寫 = ss大寫 & ss角 & ss分
        End If

        ' Finally swaps 萬, 參 and 陸 for the forms 万, 叁 and 陆.
        ss大寫 = ss大寫.Replace("萬", "万").Replace("參", "叁").Replace("陸", "陆")
        Return ss大寫
    End Function

    ''' <summary>
    ''' Integer-only variant: it appends 元整 and applies the same 壹 insertions, but not the final
    ''' character swaps done in the 角分 version.
    ''' </summary>
    Public Function Data_金額轉大寫_元整(ByVal nnTotla As Integer) As String
        Dim ss大寫 As String = ""
        ss大寫 = EastAsiaNumericFormatter.FormatWithCulture("L", nnTotla, Nothing, New CultureInfo("zh-tw")) & "元整"

        If ss大寫.StartsWith("拾") Then ss大寫 = "壹" & ss大寫
        Dim in零 As Integer = ss大寫.IndexOf("零拾")
        If in零 > -1 Then ss大寫 = ss大寫.Insert(in零 + 1, "壹")
        Dim in佰 As Integer = ss大寫.IndexOf("佰拾")
        If in佰 > -1 Then ss大寫 = ss大寫.Insert(in佰 + 1, "壹")

        Return ss大寫
    End Function
    ''' <summary>
    ''' Formats with thousands separators, then converts each ASCII digit to its full-width form.
    ''' Commas and any other characters are kept as they are, and the result is wrapped in ＄ and ＊.
    ''' For example, 1234 becomes ＄１,２３４＊.
    ''' </summary>
    Public Function Data_金額轉大寫_整數_數字(ByVal nnTotla As Integer) As String
        Dim ss小寫 As String = nnTotla.ToString("#,0")
        Dim ss As String
        Dim sw As String
        Dim ss大寫 As String = ""
        For i As Integer = 0 To ss小寫.Length - 1
            ss = ss小寫.Substring(i, 1)
            sw = ""
            Select Case ss
                Case "0" : sw = "０"
                Case "1" : sw = "１"
                Case "2" : sw = "２"
                Case "3" : sw = "３"
                Case "4" : sw = "４"
                Case "5" : sw = "５"
                Case "6" : sw = "６"
                Case "7" : sw = "７"
                Case "8" : sw = "８"
                Case "9" : sw = "９"
            End Select
            If String.IsNullOrEmpty(sw) Then
                ss大寫 = ss大寫 & ss
            Else
                ss大寫 = ss大寫 & sw
            End If
        Next
        ss大寫 = "＄" & ss大寫 & "＊"
        Return ss大寫
    End Function
    ''' <summary>
    ''' Left-pads the number with zeros to the requested width, capped at 10, then maps each digit
    ''' to a numeral character. For example, 305 with width 5 gives 零零参零伍.
    ''' </summary>
    Public Function Data_金額轉大寫_數字(ByVal nnTotla As Integer, ByVal nn位數 As Integer) As String
        Dim in位數 As Integer = IIf(nn位數 > 10, 10, nn位數)
        Dim ss壹貳參肆伍陸柒捌玖 As String = "零壹貳参肆伍陸柒捌玖"
        Dim ssTotal As String = nnTotla.ToString.PadLeft(in位數, "0"c)
        Dim ssTmp As String = ""
        Dim ss大寫 As String = ""

        For i As Integer = 0 To nn位數 - 1
            ssTmp = ssTotal.Substring(i, 1)
            ' Uses the digit character as an index into the numeral string, relying on implicit
            ' string-to-integer conversion.
            ssTmp = ss壹貳參肆伍陸柒捌玖.Substring(ssTmp, 1)
            ss大寫 = ss大寫 & ssTmp
        Next

        Return ss大寫
    End Function

    ''' <summary>
    ''' 讀取純文字檔(unicode、utf-16)
    ''' </summary>
    ''' <param name="ssFileName"></param>
    ''' <returns></returns>
    Public Function Data_讀取文字檔_Unicode_ToString(ByVal ssFileName As String) As String
        ' Reads the whole file as UTF-16 little-endian text and returns it as a single string.
        Dim ssAllText As String = ""
        Dim in行數 As Integer = 0
        Dim ss行 As String = ""
        Dim sr As StreamReader
        sr = New StreamReader(ssFileName, Encoding.Unicode)
        ssAllText = sr.ReadToEnd()
        sr.Close()
        Return ssAllText
    End Function
    ''' <summary>
    ''' 讀取純文字檔(unicode、utf-16)
    ''' </summary>
    ''' <param name="ssFileName"></param>
    ''' <returns></returns>
    Public Function Data_讀取文字檔_Unicode_ToStringArr(ByVal ssFileName As String) As String()
        ' Reads the file as UTF-16 line by line. ReadLine strips the line endings, and an empty
        ' file returns an empty array.
        Dim aryLine As New List(Of String)
        Dim in行數 As Integer = 0
        Dim ss行 As String = ""
        Dim sr As StreamReader
        sr = New StreamReader(ssFileName, Encoding.Unicode)
        Do
            ss行 = sr.ReadLine()
            If ss行 Is Nothing Then Exit Do
            aryLine.Add(ss行)
        Loop
        sr.Close()
        Return aryLine.ToArray()
    End Function

    ''' <summary>
    ''' Same as the Unicode version but decodes with the ASCII encoding.
    ''' </summary>
    Public Function Data_讀取文字檔_ASCII_ToString(ByVal ssFileName As String) As String
        Dim ssAllText As String = ""
        Dim in行數 As Integer = 0
        Dim ss行 As String = ""
        Dim sr As StreamReader
        sr = New StreamReader(ssFileName, Encoding.ASCII)
        ssAllText = sr.ReadToEnd()
        sr.Close()
        Return ssAllText
    End Function
   
    ''' <summary>
    ''' Line-by-line ASCII reader. It stops at the first Nothing returned by ReadLine.
    ''' </summary>
    Public Function Data_讀取文字檔_ASCII_ToStringArr(ByVal ssFileName As String) As String()
        Dim aryLine As New List(Of String)
        Dim in行數 As Integer = 0
        Dim ss行 As String = ""
        Dim sr As StreamReader
        sr = New StreamReader(ssFileName, Encoding.ASCII)
        Do
            ss行 = sr.ReadLine()
            If ss行 Is Nothing Then Exit Do
            aryLine.Add(ss行)
        Loop
        sr.Close()
        Return aryLine.ToArray()
    End Function
 
    ''' <summary>
    ''' 台灣8碼統編驗證，false 驗證失敗、true 驗證通過
    ''' </summary>
    ''' <param name="ss統編"></param>
    ''' <returns></returns>
    Public Function Data_驗證_台灣8碼統編(ByVal ss統編 As String) As Boolean
        ' An empty or null ID counts as valid. Anything other than 8 characters that pass
        ' IsNumeric fails.
        If String.IsNullOrEmpty(ss統編) Then Return True
        If ss統編.Length <> 8 Then Return False
        If IsNumeric(ss統編) = False Then Return False
        Dim aWei As Integer() = New Integer(7) {1, 2, 1, 2, 1, 2, 4, 1}
        Dim aTmp As Integer() = New Integer(7) {}
        aTmp(0) = ss統編.Substring(0, 1)
        aTmp(1) = ss統編.Substring(1, 1)
        aTmp(2) = ss統編.Substring(2, 1)
        aTmp(3) = ss統編.Substring(3, 1)
        aTmp(4) = ss統編.Substring(4, 1)
        aTmp(5) = ss統編.Substring(5, 1)
        aTmp(6) = ss統編.Substring(6, 1)
        aTmp(7) = ss統編.Substring(7, 1)
        Dim in總數 As Integer = 0
        Dim in相乘 As Integer
        For i As Integer = 0 To 7
            in相乘 = aTmp(i) * aWei(i)
            ' Each weighted product is replaced by the sum of its two digits. For example, a 7 at
            ' weight 4 gives 28, which becomes 2+8 = 10.
            in相乘 = Int(in相乘 / 10) + Int(in相乘 Mod 10)
            in總數 += in相乘
        Next
        If in總數 Mod 10 = 0 Then
            Return True
        Else
            ' When the seventh digit is 7, that product is 10. Accepting a total ending in 9 is
            ' equivalent to counting that 10 as 1 instead, so both readings are allowed.
            If aTmp(6) = 7 Then
                If (in總數 Mod 10 = 9) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' 將Bindingsource的 fName 欄位(型別)，存放到 con控制項的Text欄位
    ''' </summary>
    ''' <param name="con"></param>
    ''' <param name="bs"></param>
    ''' <param name="fName"></param>
    ''' <param name="sFormatString">
    ''' 數值格式  金額、數字 "n0" 
    ''' 日期格式   "yyyy/MM/dd"
    ''' </param>
    ''' <remarks></remarks>
    Public Sub Data_BindingText(ByVal con As Control, ByVal bs As BindingSource, ByVal fName As String, Optional ByVal sFormatString As String = "")
        ' Formatting is enabled only when a format string is given; the flag is used for any
        ' format, not just dates.
        Dim Is日期 As Boolean = Not String.IsNullOrEmpty(sFormatString)
        Dim Bind = New System.Windows.Forms.Binding("Text", bs, fName, Is日期)
        If Is日期 Then Bind.FormatString = sFormatString
        ' Existing bindings are cleared first, so the control ends up with exactly this one
        ' binding.
        con.DataBindings.Clear()
        con.DataBindings.Add(Bind)
    End Sub
  
    ''' <summary>
    ''' 資料列複製
    ''' </summary>
    ''' <param name="rowA"></param>
    ''' <param name="rowB"></param>
    ''' <remarks></remarks>
    Public Sub Data_CopyRow(ByVal rowA As DataRow, ByVal rowB As DataRow)
        ' Copies values by column position, so rowB must have at least as many columns as rowA, in
        ' the same order.
        For i As Integer = 0 To rowA.ItemArray.Count - 1
            rowB(i) = rowA(i)
        Next
    End Sub

    ''' <summary>
    ''' 轉換為Row，bs.Current.Row
    ''' </summary>
    ''' <param name="bsCurrent"></param>
    ''' <returns></returns>
    Public Function Data_CurrentToRow(ByVal bsCurrent As Object) As DataRow
        ' Returns the underlying row when given a DataRowView. If that cast fails, it falls back
        ' to treating the object itself as a DataRow. Nothing in gives Nothing out.
        Dim row As DataRow = Nothing
        If bsCurrent IsNot Nothing Then
            Try
                row = CType(bsCurrent, System.Data.DataRowView).Row
            Catch ex As Exception
                row = bsCurrent
            End Try
        End If

        Return row
    End Function
    ''' <summary>
    ''' Joins the two strings with CrLf, skipping any that are null or empty. Both empty gives "",
    ''' and only one present gives that one alone.
    ''' </summary>
    Public Function Data_文字折行串接(ByVal ssStr1 As String, ByVal ssStr2 As String) As String
        Dim ssRe As String = ""
        If Not String.IsNullOrEmpty(ssStr1) Then
            ssRe = IIf(ssRe.Length = 0, ssStr1, ssRe & vbCrLf & ssStr1)
        End If

        If Not String.IsNullOrEmpty(ssStr2) Then
            ssRe = IIf(ssRe.Length = 0, ssStr2, ssRe & vbCrLf & ssStr2)
        End If

        Return ssRe
    End Function

    ''' <summary>
    ''' Scans single characters forwards, or backwards when Iss倒數 is set, and returns the first
    ''' matching index as text, or -1. A ssChar longer than one character never matches.
    ''' </summary>
    Public Function Data_字串字元位置(ByVal ssChar As String, ByVal ssString As String, ByVal Iss倒數 As Boolean) As String

        Dim re As Integer = -1
        Dim len As Integer = ssString.Length
        If Iss倒數 Then
            For i As Integer = len - 1 To 0 Step -1
                If ssString.Substring(i, 1) = ssChar Then
                    re = i
                    Exit For
                End If
            Next
        Else
            For i As Integer = 0 To len - 1
                If ssString.Substring(i, 1) = ssChar Then
                    re = i
                    Exit For
                End If
            Next
        End If
        Return re


    End Function


  

    ''' <summary>
    ''' 回傳 負值=異常狀態，0=未滿1分鐘，其他為正常值
    ''' </summary>
    ''' <param name="dDateS"></param>
    ''' <param name="dDateE"></param>
    ''' <param name="d午休S"></param>
    ''' <param name="d午休E"></param>
    ''' <returns></returns>
    Public Function Data_計算_印刷工時(ByVal dDateS As Date?, ByVal dDateE As Date?, ByVal d午休S As Date, ByVal d午休E As Date) As Integer
        ' Returns the working minutes between start and end, minus the lunch break. The lunch
        ' window is anchored on the start date.
        Dim inRe As Integer = 0
        If dDateS.HasValue AndAlso dDateE.HasValue Then
            If dDateE.Value >= dDateS.Value Then
                inRe = CInt(dDateE.Value.Subtract(dDateS.Value).TotalMinutes)

                Dim dS午休開始 As Date = dDateS.Value.Date.AddHours(d午休S.Hour).AddMinutes(d午休S.Minute)
                Dim dE午休結束 As Date = dDateS.Value.Date.AddHours(d午休E.Hour).AddMinutes(d午休E.Minute)

                ' When the job spans the whole break, the full break length is deducted once per
                ' day. For a 12:00–13:00 break, 08:00 to 17:00 gives 540 − 60 = 480.
                If dDateS.Value < dS午休開始 AndAlso dDateE.Value > dE午休結束 Then '第1種狀況 第1筆
                    Dim incccc三餐總計分鐘 = CInt(dE午休結束.Subtract(dS午休開始).TotalMinutes)
                    Dim inDate = CInt(dDateE.Value.Subtract(dE午休結束).TotalHours)
                    Dim in午天數 As Integer = 1
                    ' Extra days come from the whole hours after the break ends. For example, 50
                    ' hours gives 1 + Int(50/24) = 3 break deductions.
                    If inDate > 24 Then
                        in午天數 = in午天數 + Int(inDate / 24)
                    End If
                   
                    inRe = inRe - (incccc三餐總計分鐘 * in午天數)

                  
                ElseIf dDateS.Value >= dS午休開始 AndAlso dDateS.Value <= dE午休結束 AndAlso dDateE.Value > dE午休結束 Then '第2種狀況
                    ' A start inside the break deducts only the part of the break from the start
                    ' time to the break end.
                    Dim incccc三餐總計分鐘 = CInt(dE午休結束.Subtract(dDateS.Value).TotalMinutes)
                    Dim inDate = CInt(dDateE.Value.Subtract(dE午休結束).TotalHours)
                    Dim in午天數 As Integer = 1
                    If inDate > 24 Then
                        in午天數 = in午天數 + Int(inDate / 24)
                    End If

                    inRe = inRe - (incccc三餐總計分鐘 * in午天數)

                ElseIf dDateS.Value >= dS午休開始 AndAlso dDateE.Value <= dE午休結束 Then '第3種狀況
                    inRe = 0
                End If

             
            Else
                inRe = -1
            End If
        Else
            inRe = -2
        End If

        ' Every non-positive result, including the -1 and -2 status values set above, is returned
        ' as 0.
        If inRe < 1 Then inRe = 0
        Return inRe

    End Function
    ''' <summary>
    ''' Returns the minutes left until the break ends when the time falls strictly inside that day's
    ''' break. For example, 12:20 with a 12:00–13:00 break gives 40. Otherwise it returns 0.
    ''' </summary>
    Public Function Data_計算_印刷午休(ByVal d現在時間 As Date?, ByVal d午休S As Date, ByVal d午休E As Date) As Integer
        Dim re As Integer = 0

        If d現在時間.HasValue Then
            Dim dS午休開始 As Date = d現在時間.Value.Date.AddHours(d午休S.Hour).AddMinutes(d午休S.Minute)
            Dim dE午休結束 As Date = d現在時間.Value.Date.AddHours(d午休E.Hour).AddMinutes(d午休E.Minute)
            If d現在時間.Value > dS午休開始 AndAlso d現在時間.Value < dE午休結束 Then
                re = dE午休結束.Subtract(d現在時間.Value).TotalMinutes
            End If
        End If
        Return re
    End Function

    ''' <summary>
    ''' Returns the share of printing cost assigned to one group, kept between 0 and 1.
    ''' </summary>
    Public Function Data_計算_印工金額比率(ByVal ee印刷方式 As E0_印刷方式, ByVal nn組數 As Integer, ByVal nn前版數 As Integer, ByVal nn後版數 As Integer, ByVal nn完成版數 As Integer, ByVal ss組別 As String) As Decimal
        Dim re As Decimal = 1

        ' With no plate counts at all, the cost is split evenly across the groups; for example, 4
        ' groups give 0.25.
        If nn組數 > 0 AndAlso nn前版數 = 0 AndAlso nn後版數 = 0 Then
            re = 1 / nn組數
        Else
            If ee印刷方式 = E0_印刷方式.單面 Then
                If nn前版數 > 0 AndAlso nn組數 > 0 Then
                    ' Single-sided ratio: completed plates divided by front plates, divided by the
                    ' group count. For example, (2/4)/2 = 0.25.
                    re = (nn完成版數 / nn前版數) / nn組數
                End If
            ElseIf ee印刷方式 = E0_印刷方式.雙面 Then
                Dim nn版數 As Decimal
                Dim ss組名 As String
                If String.IsNullOrEmpty(ss組別) Then
                    nn版數 = nn前版數
                Else
                    ' The first character of the group name picks the side: A, 前 or 正 use the
                    ' front plate count, and any other value uses the back count.
                    ss組名 = ss組別.Substring(0, 1)
                    Select Case ss組名
                        Case "A", "前", "正" : nn版數 = nn前版數
                        Case Else : nn版數 = nn後版數
                    End Select
                End If
                If nn版數 > 0 Then
                    ' For example, 4 front, 4 back, 4 completed, 2 groups and group "A" give
                    ' (4/4)/(2/2)×(4/8) = 0.5.
                    re = (nn完成版數 / nn版數) / (nn組數 / 2) * (nn版數 / (nn前版數 + nn後版數))
                Else
                    re = nn版數
                End If
            Else
                ' Printing methods other than single- and double-sided get a fixed half share.
                re = 0.5
            End If
        End If
        ' Any ratio above 1 or below 0 is reset to 1.
        If re > 1 OrElse re < 0 Then re = 1
        Return re


    End Function
 
    ''' <summary>
    '''優先加入庫存紙張，造成建檔的序號問題
    ''' </summary>
    ''' <param name="ss主題"></param>
    ''' <returns></returns>
    Public Function Data_產生一個序號文字檔(ByVal ss主題 As String) As String
        ' Writes a text file named after the topic and the current second into My Documents, with
        ' its own file name as the content, and returns the full path. Two calls in the same
        ' second overwrite the same file. On failure it logs the error and returns "".
        Dim sstxt As String = ""
        Try
            Dim ss檔案 As String = ss主題 & Mai_現在時間.ToString("_yyyyMMdd_HHmmss") & ".txt"
            Dim ss檔案全名 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & ss檔案
            My.Computer.FileSystem.WriteAllText(ss檔案全名, ss檔案, False)
            sstxt = ss檔案全名
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return sstxt
    End Function
    Public Function Data_產生一個5位數的亂數() As String
        Dim ss亂數 As String = ""

        Dim dNow = Now
        Dim ss亂數來源 As String
        ' Seconds elapsed within the hour (0–3599) followed by the first millisecond digit give at
        ' most 35999. For example, minute 34, second 56 and 789 ms give 20967, padded to 5 digits.
        Dim inResult As Integer = dNow.Minute * 60 + dNow.Second
        ss亂數來源 = inResult.ToString & dNow.Millisecond.ToString("000").Substring(0, 1)
        ss亂數 = CLng(ss亂數來源).ToString("00000")
        Return ss亂數
    End Function
    Public Function Data_稅別稅率(ByVal ee稅別 As E0_營業稅別, ByVal nn稅率 As Decimal) As String
        Dim ss稅別稅率 As String
        ' The first character of the tax-type enum name starts the label.
        Dim ss = ee稅別.ToString.Substring(0, 1)
        ss稅別稅率 = ""
        If ee稅別 = E0_營業稅別.外加 OrElse ee稅別 = E0_營業稅別.內含 Then
            ' Only 外加 and 內含 append the rate, written as a percentage with up to 2 decimals. For
            ' example, 0.05 gives "5%"; a zero rate adds nothing.
            ss稅別稅率 = ss & IIf(nn稅率 > 0, (nn稅率 * 100).ToString("0.##") & "%", "")
        Else
            ss稅別稅率 = ss
        End If

        Return ss稅別稅率
    End Function


    ''' <summary>
    ''' Returns the gross margin as a whole percentage, rounded half away from zero. For example,
    ''' amount 1000 and cost 750 give 25. A zero amount or a non-positive margin gives 0.
    ''' </summary>
    Public Function Data_毛利率(ByVal nn金額 As Decimal, ByVal nn成本 As Decimal) As Integer
        Dim inRe As Integer = 0

        Dim nn毛利 As Decimal = nn金額 - nn成本
        If nn毛利 <= 0 OrElse nn金額 = 0 Then
            inRe = 0
        Else
            inRe = CInt(Math.Round(nn毛利 * 100 / nn金額, 0, MidpointRounding.AwayFromZero))
        End If

        Return inRe
    End Function
    ''' <summary>
    ''' 500張以上才顯示令，張數前補空白至4碼
    ''' </summary>
    ''' <param name="nn張數"></param>
    ''' <returns></returns>
    Public Function Data_紙張張數令張(ByVal nn張數 As Integer) As String
        ' Splits sheets into 500-sheet reams. For example, 1234 gives "2令 234張", with the sheet
        ' count padded to 4 characters. Below 500 only the sheet count is shown.
        Dim inLin As Integer
        Dim inZhan As Integer
        Dim ss結果 As String = ""
        inLin = nn張數 \ 500
        inZhan = nn張數 Mod 500
        If inLin <> 0 Then
            ss結果 = inLin.ToString & "令" & inZhan.ToString.PadLeft(4) & "張"
        Else
            ss結果 = inZhan.ToString & "張"
        End If

        Return ss結果
    End Function

    ''' <summary>
    ''' Combines reams and sheets into a signed sheet total. For example, 1.5 reams and 20 sheets
    ''' give 750 + 20 = 770. If either input is negative, the sum of the absolute values is negated.
    ''' </summary>
    Public Function Data_紙張張數令張(ByVal nn令數 As Decimal, ByVal nn張數 As Integer) As Integer
        Dim re As Integer = 0
        Dim in正負 As Integer
        If nn令數 >= 0 AndAlso nn張數 >= 0 Then
            in正負 = 0
        Else
            in正負 = 1
        End If
        Dim in一 As Integer = IIf(in正負 <> 0, -1, 1)
        ' The Decimal ream count times 500 is converted to Integer using the language's default
        ' rounding.
        Dim i令 As Integer = Math.Abs(nn令數) * 500 '換成張數
        Dim in張 As Integer = Math.Abs(nn張數)

        re = (i令 + in張) * in一

        Return re

    End Function
 
    '傳入 公厘 對角尺寸
    Public Function Data_紙張令重磅(ByVal nn基重 As Decimal, ByVal ss尺寸 As String) As Decimal
        Dim re As Decimal = 0
        ' The size string is parsed in millimetres, and its area is taken in thousands of square
        ' inches.
        Dim nn令 As Decimal = MathV.VSize.Parse(ss尺寸, MathV.LengthUnitType.公厘).Area仟平方英吋
        ' The area is multiplied by the fixed factor and by the basis weight, then rounded to 2
        ' decimals.
        Dim nn重 As Decimal = nn令 * 0.71117 * nn基重
        re = Math.Round(nn重, 2, MidpointRounding.AwayFromZero)

        Return re
    End Function

    ''' <summary>
    ''' 將西元 DateTime 轉 民國
    ''' </summary>
    ''' <param name="dDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Data_西元轉民國(ByVal dDate As Date?) As String
        ' Returns "" for a null date. Otherwise the year is reduced by 1911, so 2020 becomes 109,
        ' and it is joined with the month and day as text.
        Dim ssRe As String = String.Empty
        If dDate.HasValue Then
            Dim ss年 As String
            Dim ss月 As String
            Dim ss日 As String
            Dim dRe As Date = dDate.Value.AddYears(-1911)
            With dRe
                ss年 = .Year.ToString
                ' Month and day come from the original date rather than the shifted one, so a 29
                ' February input keeps day 29 even when the shifted year is not a leap year.
                ss月 = dDate.Value.Month.ToString("00")
                ss日 = dDate.Value.Day.ToString("00")
                ssRe = ss年 & "/" & ss月 & "/" & ss日
            End With
        End If
        Return ssRe
    End Function

    ''' <summary>
    ''' 本月最後一天
    ''' </summary>
    ''' <param name="InDay">如果為1號請改 Date 型態為 Integer </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Data_本月最後一天日期(ByVal InDay As Date) As Date
        ' Builds the first day of the next month at 23:59:59, then steps back one day. The result
        ' is the last day of InDay's month, carrying that time of day.
        Dim NextMonth As Integer = InDay.AddMonths(1).Month
        Dim TmpYear As Integer = InDay.AddMonths(1).Year
        Dim NewDate As New Date(TmpYear, NextMonth, 1, 23, 59, 59) '下個月的第一天
        Return NewDate.AddDays(-1) '當月最後一天
    End Function

    ''' <summary>
    ''' 若EndDay大於29則為，整月
    ''' 否則 則 yyy/MM/dd ～ yyy/MM/dd，由上個月的 EndDay 隔天到本月的 EndDay
    ''' </summary>
    ''' <param name="ssYYMM">4碼年月字串 YYMM (正確字串長度，請自己判斷)</param>
    ''' <param name="nnEndDay">何日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Data_本月日期區間(ByVal ssYYMM As String, ByVal nnEndDay As Integer) As String
        ' Returns "" unless a YYMM string and a positive day are given, and assumes years in the
        ' 2000s.
        Dim dS開始 As Date = Today
        Dim dE結束 As Date = Today
        Dim s顯示 As String = ""

        If String.IsNullOrEmpty(ssYYMM) = False AndAlso nnEndDay > 0 Then
            ' Days above 29 mean the whole month, from the first to the last day.
            If nnEndDay > 29 Then '要取整月的時間
                dS開始 = New Date(CInt("20" & ssYYMM.Substring(0, 2)), CInt(ssYYMM.Substring(2, 2)), 1)
                dE結束 = Data_本月最後一天日期(dS開始)
            Else
                ' Otherwise the range ends on that day of the month and starts the day after the
                ' same day one month earlier. For example, day 25 gives the 26th of the previous
                ' month through the 25th.
                dE結束 = New Date(CInt("20" & ssYYMM.Substring(0, 2)), CInt(ssYYMM.Substring(2, 2)), nnEndDay) '到每個月的?號
                dS開始 = dE結束.AddMonths(-1)
                dS開始 = dS開始.AddDays(1)
            End If
            s顯示 = String.Format("{0:yyy/MM/dd} ～ {1:yyy/MM/dd}", dS開始, dE結束)
        End If
       
        Return s顯示
    End Function
    ''' <summary>
    ''' 0為本月，-1為上個月，1為下個月
    ''' </summary>
    ''' <param name="nn個月"></param>
    ''' <returns></returns>
    Public Function Data_本月第一天日期(ByVal nn個月 As Integer) As Date
        ' Returns the first day of the month shifted by nn個月 from the current program time; 0
        ' means this month.
        Dim dNow As Date = Mai_現在時間()
        Dim i年 As Integer = dNow.AddMonths(nn個月).Year
        Dim dToday As Date = New Date(i年, Mai_現在時間().AddMonths(nn個月).Month, 1)
        Return dToday
    End Function
 
    ''' <summary>
    ''' Maps progress codes to display symbols. Codes 2 and 4 share the same symbol, and unknown
    ''' codes give "".
    ''' </summary>
    Public Function Data_進度(ByVal nn進度 As Integer) As String
        Select Case nn進度
            Case 0 : Return String.Empty
            Case 1 : Return "△"
            Case 2 : Return "◎"
            Case 3 : Return "排"
            Case 4 : Return "◎"
            Case Else : Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Variant of the progress mapping where code 3 shows a different character and code 4 is
    ''' blank.
    ''' </summary>
    Public Function Data_進度東莞(ByVal nn進度 As Integer) As String
        Select Case nn進度
            Case 0 : Return String.Empty
            Case 1 : Return "△"
            Case 2 : Return "◎"
            Case 3 : Return "无"
            Case Else : Return String.Empty
        End Select
    End Function
    ''' <summary>
    ''' 新訂單號碼，YYMM + 4碼
    ''' </summary>
    ''' <returns></returns>
    Public Function Data_新訂單號碼(ByVal mDc As DC27訂單出貨DataContext, ByVal ss客戶 As String) As String
        ' An order number is generated only when the SYS setting is on and a customer is given;
        ' otherwise it returns "".
        Dim ss單號 = ""
        If SYS.預設取用_訂單號碼_今天日期 AndAlso String.IsNullOrEmpty(ss客戶) = False Then
            ss單號 = mDc.Take_新訂單號碼(ss客戶, SYS.預設取用_訂單號碼_日期序號)
        End If

        Return ss單號
    End Function
 
    Public Function Data_金額_小數位數(ByVal ee幣別 As Integer) As Integer
        Dim i位數 As Integer = 0
        ' The software code "I" interprets the currency value with the EI_中心幣別 enum; any other
        ' code uses E0_幣別. Currencies not listed get 0 decimals.
        If Mai_軟體識別 = "I" Then
 
            Select Case CType(ee幣別, EI_中心幣別)
                Case EI_中心幣別.HKD, EI_中心幣別.RMB, EI_中心幣別.USD : i位數 = 3
                Case EI_中心幣別.VND, EI_中心幣別.TWD : i位數 = 0
            End Select
        Else
            Select Case CType(ee幣別, E0_幣別)
                Case E0_幣別.台幣 : i位數 = 0
                Case E0_幣別.美金, E0_幣別.港幣, E0_幣別.人民幣 : i位數 = 3
                Case E0_幣別.日圓 : i位數 = 0
                Case E0_幣別.英鎊, E0_幣別.歐元 : i位數 = 4
            End Select
        End If

        Return i位數
    End Function
 
    Public Function Data_金額_小數點(ByVal ee幣別 As Integer, ByVal nn金額 As Decimal) As Decimal
        Dim i位數 As Integer
        Dim re As Decimal = 0
        ' Rounds half away from zero to the currency's decimal places. For example, a 3-place
        ' currency turns 12.34567 into 12.346.
        i位數 = Data_金額_小數位數(ee幣別)
        re = Math.Round(nn金額, i位數, MidpointRounding.AwayFromZero)

        Return re
    End Function
    Public Function Data_簽核人員日期(ByVal nn簽核人員 As Integer, ByVal dd簽核日期 As Date?) As String
        Dim re As String = ""
        ' Returns "" until a sign-off date exists; otherwise it returns the employee name and the
        ' date and time.
        If dd簽核日期.HasValue Then
            re = TOP_DC常駐.Take_員工_姓名(nn簽核人員) & " " & dd簽核日期.Value.ToString("yyyy/MM/dd HH:mm")
        End If

        Return re
    End Function
 
    Public Function Data_取得字串的_URLencode_UTF8(ByVal ss字串 As String) As String

        Dim byteBig5 As Byte()
        Dim Encoding As UTF8Encoding
        Dim ss轉換以後的字串 As String = ""
        Encoding = New UTF8Encoding()

        ' Works on the UTF-8 bytes of the string. Bytes from space (32) up to 128 are kept as
        ' literal characters, so spaces are not encoded.
        byteBig5 = Encoding.GetBytes(ss字串)
        Dim in空白 As Integer = Asc(" "c)
        Dim in上限 As Integer = 128
        Dim in字碼 As Integer = 0
        For i As Integer = 0 To byteBig5.Length - 1
            in字碼 = byteBig5(i)
            If in字碼 >= in空白 AndAlso in字碼 <= in上限 Then
                ss轉換以後的字串 = ss轉換以後的字串 & Chr(in字碼)
            Else
                ' Other bytes become "%" followed by Hex, which adds no leading zero, so byte 9
                ' gives "%9".
                ss轉換以後的字串 = ss轉換以後的字串 & "%" & Hex(in字碼).ToString
            End If
        Next
        Return ss轉換以後的字串
    End Function

    ''' <summary>
    ''' 用在[UI製程尾筆]的自動變更版數
    ''' </summary>
    ''' <param name="ss字串"></param>
    ''' <returns></returns>
    Public Function Data_取得字串的Unicode字碼或字型(ByVal ss字串 As String, ByVal Iss字碼 As Boolean) As String
        ' Code mode lists each character's code as 5 digits plus a space; for example, "A" gives
        ' "00065".
        Dim ssRe As String = ""
        If Iss字碼 Then
            For i As Integer = 0 To ss字串.Length - 1
                ssRe = ssRe & AscW(ss字串.Substring(i, 1)).ToString("00000") & " "
            Next
        Else
            For i As Integer = 0 To ss字串.Length - 1
                ' Glyph mode pads characters above code 255 with 4 spaces and others with 5. When
                ' wide characters occupy two columns, both kinds line up with the 6-column code
                ' entries.
                If AscW(ss字串.Substring(i, 1)) > 255 Then
                    ssRe = ssRe & ss字串.Substring(i, 1) & "    "
                Else
                    ssRe = ssRe & ss字串.Substring(i, 1) & "     "
                End If
            Next
        End If

        ssRe = ssRe.Trim
        Return ssRe

    End Function
    ''' <summary>
    '''  若有此印刷方式，就傳回 primary key ，否則傳回1
    ''' </summary>
    ''' <param name="ss印刷名稱"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Data_印刷方式_印刷方式(ByVal ss印刷名稱 As String) As Integer
        ' Returns the 印刷序號 of the first method with this exact name, or 1 when none matches.
        Dim i序號ID As Integer = 1
        Using DB = New DC11系統設定DataContext(VFunction.ConnString)
            Dim row = (From r In DB.印刷方式
                       Where r.印刷名稱 = ss印刷名稱
                       ).FirstOrDefault

            If row IsNot Nothing Then
                i序號ID = row.印刷序號
            End If
        End Using

        Return i序號ID
    End Function

    ''' <summary>
    ''' 找到第一個紙張的製程名稱，但是 預設的廠商分類 要是 紙張
    ''' </summary>
    Public Function Data_製程_第一個紙張的_製程名稱() As String
        ' Among process subjects with 計價公式 2, this picks the one with the most paper price rows.
        ' Ties go to the name that sorts last. It returns "" when there are none.
        Dim ss紙張名稱 As String = ""
        Using DB As New DC24製程價目DataContext(VFunction.ConnString)
            Dim List As New List(Of String)
            Dim aryB0A = (From r In DB.B0A製程科目
                          Order By r.製程順序
                          Select r
                           ).ToArray
            For i As Integer = 0 To aryB0A.Count - 1
                If aryB0A(i).計價公式 = 2 Then
                    Dim product = aryB0A(i).製程序號
                    Dim inCount = (From r In DB.B3A紙張牌價 Where r.製程序號 = product).Count
                    ' The count is zero-padded to 7 digits so that sorting the strings gives the
                    ' same order as sorting the counts.
                    List.Add(String.Concat(inCount.ToString("0000000"), ",", aryB0A(i).製程名稱)) '這樣才會排序
                End If
            Next
            If List.Count > 0 Then
                List.Sort()
                ' After the ascending sort, the last entry has the highest count. The text after
                ' the first comma is returned.
                Dim ary = List(List.Count - 1).Split(CChar(","))
                ss紙張名稱 = ary(1)
            End If
        End Using
        Return ss紙張名稱
    End Function

    ''' <summary>
    ''' 找到第一個紙張的廠商分類，但是 預設的廠商分類 要是 紙張
    ''' </summary>
    Public Function Data_製程_第一個紙張的_廠商分類() As String
        ' Same selection as the process-name lookup, but it returns the chosen subject's 廠商分類,
        ' with null treated as "".
        Dim ss廠商分類 As String = ""
        Using DB As New DC24製程價目DataContext(VFunction.ConnString)
            Dim List As New List(Of String)
            Dim aryB0A = (From r In DB.B0A製程科目
                          Order By r.製程順序
                          Select r
                           ).ToArray

            For i As Integer = 0 To aryB0A.Count - 1
                If aryB0A(i).計價公式 = 2 Then
                    Dim product = aryB0A(i).製程序號
                    Dim inCount = (From r In DB.B3A紙張牌價 Where r.製程序號 = product).Count
                    List.Add(String.Concat(inCount.ToString("0000000"), ",", VFunction.IsNull(aryB0A(i).廠商分類, ""))) '這樣才會排序
                End If
            Next
            If List.Count > 0 Then
                List.Sort()
                Dim ary = List(List.Count - 1).Split(CChar(","))
                ' The category text is taken after the first comma of the highest-count entry.
                ss廠商分類 = ary(1)
            End If
        End Using
        Return ss廠商分類
    End Function


End Module
