' Reads and writes settings rows through a LINQ to SQL DataContext and converts settings values to
' and from comma-joined strings. Three tables are used: 系統設定 keyed by 序號, 系統設定2 keyed by 序號 plus
' 使用者, and 系統設定相片 for one picture at 序號 2001. Every setter follows one pattern: if the caller
' passes a context, the change is only queued and the caller must call SubmitChanges; if not, the
' setter creates its own context and submits at once. Because dc is ByRef, a Nothing argument
' comes back holding the newly created context.
Imports System.Data.Linq
Imports System.Linq
Imports System
Imports Pridania

Partial Public Class SYS_Class

    ''' <summary>
    ''' The defaults 2,4,4,4,2,4,4 are assigned to the result before parsing. The result and aa are
    ''' the same array, so the loop's overwrites become the returned values. The input needs at
    ''' least seven comma parts, or cc(n) throws. Parts beyond seven are ignored, and each part is
    ''' converted to Integer implicitly.
    ''' </summary>
    Public Function 幣別小數FromString(ByVal ss參數幣別小數位數 As String) As Integer()
        Dim aa(0 To 6) As Integer
        aa(0) = 2
        aa(1) = 4
        aa(2) = 4

        aa(3) = 4
        aa(4) = 2
        aa(5) = 4
        aa(6) = 4
        幣別小數FromString = aa
        Dim cc() As String = ss參數幣別小數位數.Split(",")
        For n As Integer = 0 To aa.Count - 1
            aa(n) = cc(n)
        Next
    End Function
    ''' <summary>
    ''' Reads exactly indices 0 to 6, so the array must hold at least seven items. For example
    ''' {2,4,4,4,2,4,4} gives "2,4,4,4,2,4,4", which 幣別小數FromString turns back into the same array.
    ''' </summary>
    Public Function 幣別小數ToString(ByVal aa參數幣別小數位數() As Integer) As String
        幣別小數ToString = ""
        Dim ss(0 To 12) As String
        ss(0) = aa參數幣別小數位數(0).ToString
        ss(1) = ","
        ss(2) = aa參數幣別小數位數(1).ToString
        ss(3) = ","
        ss(4) = aa參數幣別小數位數(2).ToString
        ss(5) = ","
        ss(6) = aa參數幣別小數位數(3).ToString
        ss(7) = ","
        ss(8) = aa參數幣別小數位數(4).ToString
        ss(9) = ","
        ss(10) = aa參數幣別小數位數(5).ToString
        ss(11) = ","
        ss(12) = aa參數幣別小數位數(6).ToString
        幣別小數ToString = String.Concat(ss)
    End Function
    ''' <summary>
    ''' Writes six unpadded fields in the order year, month, day, hour, minute, second, and drops
    ''' milliseconds. For example month 3, day 2, 5:00:09 gives "…,3,2,5,0,9". DateFromString
    ''' reverses this.
    ''' </summary>
    Public Function DateToString(ByVal ddDate As Date) As String
        Dim ss(0 To 10) As String
        ss(0) = ddDate.Year.ToString
        ss(1) = ","
        ss(2) = ddDate.Month.ToString
        ss(3) = ","
        ss(4) = ddDate.Day.ToString
        ss(5) = ","
        ss(6) = ddDate.Hour.ToString
        ss(7) = ","
        ss(8) = ddDate.Minute.ToString
        ss(9) = ","
        ss(10) = ddDate.Second.ToString
        Return String.Concat(ss)
    End Function
    ''' <summary>
    ''' Any part count other than six returns the value from Mai_現在時間 instead of parsing. The six
    ''' strings are converted to integers implicitly, and out-of-range values make the Date
    ''' constructor throw.
    ''' </summary>
    Public Function DateFromString(ByVal ssDate As String) As Date
        Dim ss() As String
        DateFromString = Mai_現在時間()
        ss = ssDate.Split(",")
        If ss.Length = 6 Then DateFromString = New Date(ss(0), ss(1), ss(2), ss(3), ss(4), ss(5))
    End Function
    ''' <summary>
    ''' Joins with commas and no leading separator: {"a","b"} gives "a,b" and an empty array gives
    ''' "". Commas inside elements are not escaped, so splitting the result later yields more parts.
    ''' </summary>
    Public Function ArrToString(ByVal Arr() As String) As String
        ArrToString = ""
        For n As Integer = 0 To Arr.Length - 1
            If n = 0 Then
                ArrToString = Arr(n)
            Else
                ArrToString &= "," & Arr(n)
            End If
        Next
    End Function

    ''' <summary>
    ''' Refresh with OverwriteCurrentValues reloads row 1502 from the database before the value is
    ''' copied. Any failure is swallowed with a beep, and 東莞_運行_啟用安全模式 keeps its previous value.
    ''' </summary>
    Public Sub Get_東莞_更新安全模式()
        Try
            Using dc As New DC11系統設定DataContext(VFunction.ConnString)
                Dim rr = (From n As DC11.系統設定 In dc.系統設定 Where n.序號 = 1502).SingleOrDefault
                If rr IsNot Nothing Then
                    dc.Refresh(RefreshMode.OverwriteCurrentValues, rr)
                    東莞_運行_啟用安全模式 = rr.資料
                End If
            End Using
        Catch ex As Exception
            Console.Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Same reload pattern for row 1031, but with no Try, so database errors reach the caller.
    ''' </summary>
    Public Sub Get_其他_排班已使用中()
        Using dc As New DC11系統設定DataContext(VFunction.ConnString)
            Dim rr = (From n As DC11.系統設定 In dc.系統設定 Where n.序號 = 1031).SingleOrDefault
            If rr IsNot Nothing Then
                dc.Refresh(RefreshMode.OverwriteCurrentValues, rr)
                其他_排班已使用中 = rr.資料
            End If
        End Using
    End Sub
    ''' <summary>
    ''' 工單_製程聯結_材料 holds entries separated by "=", each written as "製程名稱,廠商代號". Entries that do not
    ''' split into exactly two parts are skipped. For example "A,01=B,02" returns True for
    ''' ("B","02") and False for ("B","01"). An empty setting returns False.
    ''' </summary>
    Public Function Get_是否_製程聯結材料(ss製程名稱 As String, ss廠商代號 As String) As Boolean
        Get_是否_製程聯結材料 = False
        If String.IsNullOrEmpty(SYS.工單_製程聯結_材料) Then Return Get_是否_製程聯結材料
        Dim ss() As String = SYS.工單_製程聯結_材料.Split("=")
        Dim s As String = ""
        For n As Integer = 0 To ss.Count - 1
            s = ss(n)
            Dim aa() As String = s.Split(",")
            If aa.Length <> 2 Then Continue For

            If ss製程名稱 = aa(0) Then
                If ss廠商代號 = aa(1) Then
                    Return True
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns True unless the name is a whole element of the comma list 印工_不記帳的製程. With "X,Y", "Y"
    ''' gives False and "Z" gives True. An empty list means every process name gives True.
    ''' </summary>
    Public Function Get_是否_製程名稱_記帳(ss製程名稱 As String) As Boolean
        Get_是否_製程名稱_記帳 = True
        If String.IsNullOrEmpty(SYS.印工_不記帳的製程) Then Return Get_是否_製程名稱_記帳
        Dim aa() As String = SYS.印工_不記帳的製程.Split(",")
        If aa.Contains(ss製程名稱) Then Return False
    End Function

    ''' <summary>
    ''' Updates the row if it exists and inserts it otherwise. SingleOrDefault throws if more than
    ''' one row shares the 序號.
    ''' </summary>
    Public Sub SetValue(ByVal eeSYE As Integer, ByVal ss資料 As String, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定 In dc.系統設定 Where r.序號 = eeSYE).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定
            rr.序號 = eeSYE
            rr.資料 = ss資料
            dc.系統設定.InsertOnSubmit(rr)
        Else
            rr.資料 = ss資料
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Stores the date through DateToString so that DateFromString can read it back.
    ''' </summary>
    Public Sub SetValue(ByVal eeSYE As Integer, ByVal dd日期 As Date, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定 In dc.系統設定 Where r.序號 = eeSYE).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定
            rr.序號 = eeSYE
            rr.資料 = DateToString(dd日期)
            dc.系統設定.InsertOnSubmit(rr)
        Else
            rr.資料 = DateToString(dd日期)
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Stores the array through ArrToString. The elements must not contain commas if they are to be
    ''' split back apart.
    ''' </summary>
    Public Sub SetValue(ByVal eeSYE As Integer, ByVal ssArr() As String, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定 In dc.系統設定 Where r.序號 = eeSYE).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定
            rr.序號 = eeSYE
            rr.資料 = ArrToString(ssArr)
            dc.系統設定.InsertOnSubmit(rr)
        Else
            rr.資料 = ArrToString(ssArr)
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub

    ''' <summary>
    ''' Per-user version of SetValue. The row is matched on both 序號 and 使用者, so each user keeps a
    ''' separate value under the same 序號.
    ''' </summary>
    Public Sub SetValueX01(ByVal nnX01 As Integer, ByVal eeSYE As Integer, ByVal ss資料 As String, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定2 In dc.系統設定2 Where r.序號 = eeSYE AndAlso r.使用者 = nnX01).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定2
            rr.序號 = eeSYE
            rr.使用者 = nnX01
            rr.資料 = ss資料
            dc.系統設定2.InsertOnSubmit(rr)
        Else
            rr.資料 = ss資料
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Per-user date overload, stored in the DateToString format.
    ''' </summary>
    Public Sub SetValueX01(ByVal nnX01 As Integer, ByVal eeSYE As Integer, ByVal dd日期 As Date, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定2 In dc.系統設定2 Where r.序號 = eeSYE AndAlso r.使用者 = nnX01).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定2
            rr.序號 = eeSYE
            rr.使用者 = nnX01
            rr.資料 = DateToString(dd日期)
            dc.系統設定2.InsertOnSubmit(rr)
        Else
            rr.資料 = DateToString(dd日期)
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Per-user array overload, stored in the ArrToString format.
    ''' </summary>
    Public Sub SetValueX01(ByVal nnX01 As Integer, ByVal eeSYE As Integer, ByVal ssArr() As String, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定2 In dc.系統設定2 Where r.序號 = eeSYE AndAlso r.使用者 = nnX01).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定2
            rr.序號 = eeSYE
            rr.使用者 = nnX01
            rr.資料 = ArrToString(ssArr)
            dc.系統設定2.InsertOnSubmit(rr)
        Else
            rr.資料 = ArrToString(ssArr)
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Returns String.Empty when there is no row or 資料 is null or empty, so callers cannot tell
    ''' those cases apart. There is no Refresh here, so a reused context may return its cached copy
    ''' of the row instead of the current database value.
    ''' </summary>
    Public Function GetValueX01(ByVal nnX01 As Integer, ByVal eeSYE As Integer, Optional ByRef dc As DC11系統設定DataContext = Nothing) As String
        GetValueX01 = String.Empty
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定2 In dc.系統設定2 Where r.序號 = eeSYE AndAlso r.使用者 = nnX01).SingleOrDefault
        If rr IsNot Nothing AndAlso Not String.IsNullOrEmpty(rr.資料) Then
            GetValueX01 = rr.資料
        End If
    End Function

    ''' <summary>
    ''' Row 2001 is created on first use. Passing Nothing clears 相片 but keeps the row, and any other
    ''' image is first converted to bytes by Gra_BinaryFrImage.
    ''' </summary>
    Public Sub SetImage2001(ByVal ooImage As Image, Optional ByRef dc As DC11系統設定DataContext = Nothing)
        Dim bb自行存檔 As Boolean = False
        If dc Is Nothing Then
            bb自行存檔 = True
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定相片 In dc.系統設定相片 Where r.序號 = 2001).SingleOrDefault
        If rr Is Nothing Then
            rr = New DC11.系統設定相片
            rr.序號 = 2001
            dc.系統設定相片.InsertOnSubmit(rr)
        End If
        If ooImage Is Nothing Then
            rr.相片 = Nothing
        Else
            rr.相片 = GRA_Module.Gra_BinaryFrImage(ooImage)
        End If
        If bb自行存檔 Then
            dc.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Returns Nothing when row 2001 is missing or 相片 is null. Otherwise the stored Binary is
    ''' copied to a byte array and rebuilt into an Image by Gra_BinaryToImage.
    ''' </summary>
    Public Function GetImage2001(Optional ByRef dc As DC11系統設定DataContext = Nothing) As Image
        GetImage2001 = Nothing
        If dc Is Nothing Then
            dc = New DC11系統設定DataContext(VFunction.ConnString)
        End If
        Dim rr = (From r As DC11.系統設定相片 In dc.系統設定相片 Where r.序號 = 2001).SingleOrDefault
        If rr IsNot Nothing AndAlso rr.相片 IsNot Nothing Then
            GetImage2001 = GRA_Module.Gra_BinaryToImage(rr.相片.ToArray())
        End If
    End Function
End Class
