' Looks up a monthly exchange rate for a customer or vendor from the XL3貨幣匯率 table, in a partial
' class over the LINQ to SQL DataContext. Each lookup picks one rate row by 月份 and the 銷進 flag.
' Customer and shipping lookups use 銷進 = False, and vendor lookups use True. The party's currency,
' read through TOP_DC常駐, then picks which currency column of that row is returned. When no rate
' applies, every Get method returns 1, so multiplying by the result leaves amounts unchanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Returns Nothing when the month is null or empty or no row matches. SingleOrDefault throws if
    ''' more than one row shares the same 月份 and 銷進 pair.
    ''' </summary>
    Public Function FillBy匯率Row(ByVal ss月份 As String, ByVal Is進項 As Boolean) As DC21.XL3貨幣匯率
        Dim R3 As DC21.XL3貨幣匯率 = Nothing
        If String.IsNullOrEmpty(ss月份) = False Then
            R3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = ss月份 AndAlso r.銷進 = Is進項)
        End If
        Return R3
    End Function

    Public Function Get匯率出貨(ByVal ss客戶代號 As String, ByVal ss月份 As String) As Decimal
        Dim RR3 As DC21.XL3貨幣匯率
        Dim rcA As Decimal = 1
        ' The result stays 1 if the CAN_Z1_幣別 switch is off, the code is empty, no row is found,
        ' or the currency matches none of the seven cases.
        If CAN_Z1_幣別 = False Then Return rcA
        If String.IsNullOrEmpty(ss客戶代號) Then Return rcA

        ' The row for the exact month is tried first. The "0000" row serves as the fallback for
        ' any month that has no row of its own.
        RR3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = ss月份 AndAlso r.銷進 = False)
        If RR3 Is Nothing Then
            RR3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = "0000" AndAlso r.銷進 = False)
        End If
        If RR3 IsNot Nothing Then
            ' A currency value outside the listed cases leaves rcA at 1.
            Select Case TOP_DC常駐.Take_客戶_幣別E(ss客戶代號)
                Case E0_幣別.人民幣 : rcA = RR3.人民幣
                Case E0_幣別.日圓 : rcA = RR3.日圓
                Case E0_幣別.台幣 : rcA = RR3.台幣
                Case E0_幣別.美金 : rcA = RR3.美金
                Case E0_幣別.英鎊 : rcA = RR3.英鎊
                Case E0_幣別.港幣 : rcA = RR3.港幣
                Case E0_幣別.歐元 : rcA = RR3.歐元
            End Select
        End If
        Return rcA
    End Function


    Public Function Get匯率客戶(ByVal ss客戶代號 As String, ByVal ss工單 As String) As Decimal
        Dim R3 As DC21.XL3貨幣匯率
        Dim rcA As Decimal = 1
        Dim ss月份 As String
        ss月份 = ""
        If CAN_Z1_幣別 = False Then Return rcA
        If String.IsNullOrEmpty(ss客戶代號) Then Return rcA
        ' The month is the first four characters of the work order, so "AB12345" gives "AB12". A
        ' null order or one under four characters leaves the month as "", which in most cases
        ' falls through to the "0000" row.
        If String.IsNullOrEmpty(ss工單) OrElse ss工單.Length < 4 Then
        Else
            ss月份 = ss工單.Substring(0, 4)
        End If

        R3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = ss月份 AndAlso r.銷進 = False)
        If R3 Is Nothing Then
            R3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = "0000" AndAlso r.銷進 = False)
        End If
        If R3 IsNot Nothing Then
            Select Case TOP_DC常駐.Take_客戶_幣別E(ss客戶代號)
                Case E0_幣別.人民幣 : rcA = R3.人民幣
                Case E0_幣別.日圓 : rcA = R3.日圓
                Case E0_幣別.台幣 : rcA = R3.台幣
                Case E0_幣別.美金 : rcA = R3.美金
                Case E0_幣別.英鎊 : rcA = R3.英鎊
                Case E0_幣別.港幣 : rcA = R3.港幣
                Case E0_幣別.歐元 : rcA = R3.歐元
            End Select
        End If
        Return rcA
    End Function


    Public Function Get匯率客戶(ByVal ss客戶代號 As String) As Decimal
        Dim R3 As DC21.XL3貨幣匯率
        Dim rcA As Decimal = 1
        Dim ss月份 As String
        ss月份 = ""
        If CAN_Z1_幣別 = False Then Return rcA
        If String.IsNullOrEmpty(ss客戶代號) Then Return rcA

        ' With no month given, the query sorts by 月份 in descending string order and takes the top
        ' row. A "0000" row is used only if no sales row has a greater 月份.
        Dim qq3 = From r In Me.XL3貨幣匯率 _
                  Where r.銷進 = False _
                  Order By r.月份 Descending _
                  Select r Take 1
        Dim aR3() = qq3.ToArray
        ' An empty table gives a zero-length array, so the result stays 1.
        If aR3.Length = 1 Then
            R3 = aR3(0)
            Select Case TOP_DC常駐.Take_客戶_幣別E(ss客戶代號)
                Case E0_幣別.人民幣 : rcA = R3.人民幣
                Case E0_幣別.日圓 : rcA = R3.日圓
                Case E0_幣別.台幣 : rcA = R3.台幣
                Case E0_幣別.美金 : rcA = R3.美金
                Case E0_幣別.英鎊 : rcA = R3.英鎊
                Case E0_幣別.港幣 : rcA = R3.港幣
                Case E0_幣別.歐元 : rcA = R3.歐元
            End Select
        End If
        Return rcA
    End Function

    Public Function Get匯率廠商(ByVal ss廠商代號 As String, Optional ByVal ss月份 As String = "") As Decimal
        Dim RR3 As DC21.XL3貨幣匯率
        Dim rcA As Decimal = 1
        If CAN_Z1_幣別 = False Then Return rcA
        If String.IsNullOrEmpty(ss廠商代號) Then Return rcA
        If String.IsNullOrEmpty(ss月份) Then ss月份 = ""
        RR3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = ss月份 AndAlso r.銷進 = True)
        If RR3 Is Nothing Then
            RR3 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = "0000" AndAlso r.銷進 = True)
        End If
        If RR3 IsNot Nothing Then
            ' The vendor path uses Take_廠商_幣別 and rows with 銷進 = True, not the customer lookup.
            Select Case TOP_DC常駐.Take_廠商_幣別(ss廠商代號)
                Case E0_幣別.人民幣 : rcA = RR3.人民幣
                Case E0_幣別.日圓 : rcA = RR3.日圓
                Case E0_幣別.台幣 : rcA = RR3.台幣
                Case E0_幣別.美金 : rcA = RR3.美金
                Case E0_幣別.英鎊 : rcA = RR3.英鎊
                Case E0_幣別.港幣 : rcA = RR3.港幣
                Case E0_幣別.歐元 : rcA = RR3.歐元
            End Select
        End If
        Return rcA
    End Function

End Class
