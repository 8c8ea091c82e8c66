' Gathers shared helpers for the 東莞 data. The currency helpers convert amounts into the central
' currency using rates held on SYS, or read the latest actual rate from payment and receipt
' history. Validation helpers check that a customer's or supplier's billing letter (X, T, E, N)
' fits the chosen currency, tax mode and paired supplier. They return False, and show a message
' box only when their Iss秀/IssShow flag is True. Recalculation subs cascade from a shipment to its
' orders and work orders. Status checks decide whether a work order may be un-approved, and text
' helpers parse comma-separated progress, colour and ratio strings into quantities. Nearly every
' database helper opens its own DataContext on ConnString inside a Using block and disposes it
' before returning, so the only state shared between calls is the SYS settings and the TOP_DC常駐
' lookups.
Imports Vic
Imports Vic.VFunction
Imports frm.A1.DC11
Imports frm.A1.DC12
Imports frm.A1.DC13
Imports frm.A1.DC62
Imports frm.A1.DC63
Imports frm.A1.DC64
Imports frm.A1.DC65
Imports frm.A1.DC66
Imports frm.A1.DC67
Imports frm.A1.DC24
Imports frm.A1.DC612
Imports System.Data.Linq.SqlClient


''' <summary>
''' HideModuleName lets callers use these functions without the Data_東莞 module prefix.
''' </summary>
<HideModuleName()> _
Public Module Data_東莞

#Region "匯率轉換_中心幣別"
    ''' <summary>
    ''' Returns the tax-exclusive amount in the central currency. Missing arguments are defaulted
    ''' first: the tax mode becomes the enum member with value 1, the tax rate becomes 0 and the
    ''' currency becomes RMB. Only the 稅內含 mode strips tax; any other mode converts the amount as
    ''' given.
    ''' </summary>
    Public Function Data_東莞_匯率_未稅金額(ByVal nn金額 As Decimal, ByVal nn稅別 As Vic.E0_營業稅別?, ByVal nn稅率 As Decimal?, ByVal ee幣別 As EI_中心幣別?) As Decimal
        Dim mm_return As Decimal = 0@
        If Not nn稅別.HasValue Then nn稅別 = 1
        If Not nn稅率.HasValue Then nn稅率 = 0
        If Not ee幣別.HasValue Then ee幣別 = EI_中心幣別.RMB
        '-----

        ' 外幣未稅金額
        If nn稅別 = Vic.E0_營業稅別.稅內含 Then
            ' The rate is a fraction, not a percentage, because 1 is added to it. For example, 113
            ' at a rate of 0.13 gives 113 / 1.13 = 100, and with a central USD rate of 7 the
            ' result is 700.
            nn金額 = nn金額 / (nn稅率.Value + 1)
        End If
        ' 中心幣別未稅金額
        mm_return = nn金額 * Data_東莞_匯率_中心匯率(ee幣別)
        ' 傳回資料
        Return mm_return
    End Function

    ''' <summary>
    ''' Converts the full amount with no tax handling. A missing currency is turned into RMB inside
    ''' Data_東莞_匯率_中心匯率.
    ''' </summary>
    Public Function Data_東莞_匯率_金額總額(ByVal nn金額 As Decimal, ByVal ee幣別 As EI_中心幣別?) As Decimal
        Dim mm_return As Decimal = nn金額 * Data_東莞_匯率_中心匯率(ee幣別)
        ' 傳回資料
        Return mm_return
    End Function

    ''' <summary>
    ''' Maps each central currency to its rate field on SYS. An enum value without a Case keeps the
    ''' starting rate of 1, so such an amount converts unchanged.
    ''' </summary>
    Public Function Data_東莞_匯率_中心匯率(ByVal ee幣別 As EI_中心幣別?) As Decimal
        Dim mm_return As Decimal = 1
        If Not ee幣別.HasValue Then ee幣別 = EI_中心幣別.RMB
        Select Case ee幣別.Value
            Case EI_中心幣別.RMB : mm_return = SYS.東莞_中心匯率0_RMB
            Case EI_中心幣別.USD : mm_return = SYS.東莞_中心匯率1_USD
            Case EI_中心幣別.HKD : mm_return = SYS.東莞_中心匯率2_HKD
            Case EI_中心幣別.TWD : mm_return = SYS.東莞_中心匯率3_TWD
            Case EI_中心幣別.VND : mm_return = SYS.東莞_中心匯率4_VND
        End Select
        ' 傳回資料
        Return mm_return
    End Function

    ''' <summary>
    ''' String form of the rate lookup. A null or empty code is treated as "RMB", and the text is
    ''' compared with the enum member names. Text that matches none of them returns 1.
    ''' </summary>
    Public Function Data_東莞_匯率_中心匯率(ByVal ss幣別 As String) As Decimal
        Dim mm_return As Decimal = 1
        If String.IsNullOrEmpty(ss幣別) Then ss幣別 = "RMB"
        Select Case ss幣別
            Case EI_中心幣別.RMB.ToString : mm_return = SYS.東莞_中心匯率0_RMB
            Case EI_中心幣別.USD.ToString : mm_return = SYS.東莞_中心匯率1_USD
            Case EI_中心幣別.HKD.ToString : mm_return = SYS.東莞_中心匯率2_HKD
            Case EI_中心幣別.TWD.ToString : mm_return = SYS.東莞_中心匯率3_TWD
            Case EI_中心幣別.VND.ToString : mm_return = SYS.東莞_中心匯率4_VND
        End Select
        ' 傳回資料
        Return mm_return
    End Function

#End Region

#Region "匯率交換_货币别 付款 收款"

    ''' <summary>
    ''' Returns the actual rate of the most recent payment line that converted ss幣別1 into ss幣別2 with
    ''' a positive actual amount. Recency is judged by the highest 付款序號. When the two currencies are
    ''' equal, the query is skipped and the result is 1. It is also 1 when no line matches. The rate
    ''' is returned as Single, so it keeps fewer significant digits than the Decimal rates above.
    ''' </summary>
    Public Function Data_東莞_匯率_付款匯率(ByVal ss幣別1 As String, ByVal ss幣別2 As String) As Single
        Dim mm_return As Single = 1
        If ss幣別1 <> ss幣別2 Then
            Using DC68 As New DC68東莞帳款DataContext(ConnString)
                Dim Table As System.Data.Linq.Table(Of frm.A1.DC68.VG41付款明細) = DC68.VG41付款明細
                ' Every matching row is loaded by ToArray, but only the first one after the
                ' descending sort on 付款序號 is used.
                Dim RsArr = Table.Where(Function(r) r.币別 = ss幣別1 AndAlso r.实际币别 = ss幣別2 AndAlso r.实际金额 > 0).Select(Function(r) r).OrderByDescending(Function(r) r.付款序號).Select(Function(r) r).ToArray
                If RsArr.Count > 0 Then
                    mm_return = RsArr(0).实际汇率
                End If
            End Using
        End If
        '-----
        Return mm_return
    End Function

    ''' <summary>
    ''' Same as the payment lookup, but over receipt lines ordered by 收款序號 descending. It falls back
    ''' to 1 for equal currencies or when there is no history.
    ''' </summary>
    Public Function Data_東莞_匯率_收款匯率(ByVal ss幣別1 As String, ByVal ss幣別2 As String) As Single
        Dim mm_return As Single = 1
        If ss幣別1 <> ss幣別2 Then
            Using DC68 As New DC68東莞帳款DataContext(ConnString)
                Dim Table As System.Data.Linq.Table(Of frm.A1.DC68.VF41收款明細) = DC68.VF41收款明細
                Dim RsArr = Table.Where(Function(r) r.币別 = ss幣別1 AndAlso r.实际币别 = ss幣別2 AndAlso r.实际金额 > 0).Select(Function(r) r).OrderByDescending(Function(r) r.收款序號).Select(Function(r) r).ToArray
                If RsArr.Count > 0 Then
                    mm_return = RsArr(0).实际汇率
                End If
            End Using
        End If
        '-----
        Return mm_return
    End Function

#End Region

#Region "客戶 ----- Data_東莞_客戶代號_X , Data_東莞_客戶簡稱_X , Data_東莞_客戶分帳_X , Data_東莞_客戶審核分帳幣別"

    ''' <summary>
    ''' Builds the displayed customer code. Null or empty input gives "". In safe mode the bare code
    ''' is returned. Otherwise the first letter of the customer's billing category is appended, so
    ''' "C001" with X稅票 becomes "C001-X".
    ''' </summary>
    Public Function Data_東莞_客戶代號_X(ByVal ss代號 As String) As String
        Dim mm_00 As String = ""
        Dim mm_return As String = ""
        ' 防呆
        If Not String.IsNullOrEmpty(ss代號) Then
            ' 安全模式
            If SYS.東莞_運行_啟用安全模式 Then
                mm_return = ss代號
            Else
                mm_00 = ss代號
                ' Despite its Bo prefix this holds a string: the one-letter billing code from
                ' Data_東莞_客戶分帳_X.
                Dim Bo稅列成本 As String = Data_東莞_客戶分帳_X(ss代號)
                ' 临时处理 Covert
                If Not String.IsNullOrEmpty(mm_00) Then
                    mm_return = mm_00 & "-" & Bo稅列成本
                End If
            End If
        End If
        Return mm_return
    End Function

    ''' <summary>
    ''' Looks up the customer's short name in the TOP_DC常駐 cache. The choice between name, code and
    ''' prefix is left to the two-argument overload.
    ''' </summary>
    Public Function Data_東莞_客戶簡稱_X(ByVal ss代號 As String) As String
        Dim mm_00 As String = ""
        Dim mm_return As String = ""
        '------
        mm_00 = TOP_DC常駐.Take_客戶_簡稱(ss代號)
        ' Data_東莞_客戶簡稱_X
        mm_return = Data_東莞_客戶簡稱_X(ss代號, mm_00)
        ' 傳回資料
        Return mm_return
    End Function

    ''' <summary>
    ''' Picks the display text from two flags. Short-name mode with safe mode gives the name alone.
    ''' Safe mode without short names gives the bare code. Short names without safe mode give the
    ''' billing letter, a dash and the name, for example "X-ABC". With neither flag it falls to
    ''' Data_東莞_客戶代號_X, which gives "C001-X".
    ''' </summary>
    Public Function Data_東莞_客戶簡稱_X(ByVal ss代號 As String, ByVal ss簡稱 As String) As String
        Dim mm_return As String = ""
        '------
        If Mai_Module.Mai_是否客戶简称 AndAlso SYS.東莞_運行_啟用安全模式 Then
            mm_return = ss簡稱
        ElseIf Not Mai_Module.Mai_是否客戶简称 AndAlso SYS.東莞_運行_啟用安全模式 Then
            mm_return = ss代號
        ElseIf Mai_Module.Mai_是否客戶简称 AndAlso Not SYS.東莞_運行_啟用安全模式 Then
            mm_return = Data_東莞_客戶分帳_X(ss代號) & "-" & ss簡稱
        Else
            mm_return = Data_東莞_客戶代號_X(ss代號)
        End If
        '-----
        Return mm_return
    End Function

    ''' <summary>
    ''' Takes the first character of the billing enum's name, so X稅票 gives "X", T轉廠 gives "T" and
    ''' N三不 gives "N". An empty member name would make Substring throw.
    ''' </summary>
    Public Function Data_東莞_客戶分帳_X(ByVal ss代號 As String) As String
        Dim ee訂單分帳 As EI_訂單分帳 = TOP_DC常駐.Take_客戶_東莞_帳單分帳E(ss代號)
        Dim mm_return As String = ""
        '-----
        mm_return = ee訂單分帳.ToString.Substring(0, 1)
        Return mm_return
    End Function

    Public Function Data_東莞_客戶分帳_X(ByVal ee訂單分帳 As Vic.EI_訂單分帳) As String
        Dim mm_return As String = ""
        mm_return = ee訂單分帳.ToString.Substring(0, 1)
        Return mm_return
    End Function
    ''' <summary>
    ''' The integer is cast to the enum without a range check. A value with no member gets ToString
    ''' of its digits, so the result is the first digit.
    ''' </summary>
    Public Function Data_東莞_客戶分帳_X(ByVal ee訂單分帳 As Integer) As String
        Dim mm_return As String = ""
        mm_return = CType(ee訂單分帳, Vic.EI_訂單分帳).ToString.Substring(0, 1)
        Return mm_return
    End Function


    ''' <summary>
    ''' Applies three rules in order, and stops after the first failure so at most one message box
    ''' appears. T轉廠 customers may not use RMB. X稅票 customers must use RMB and must use 稅內含.
    ''' Customers in any other category always pass.
    ''' </summary>
    Public Function Data_東莞_客戶審核分帳幣別(ByVal ee訂單分帳 As EI_訂單分帳, ByVal ee幣別 As EI_中心幣別, ByVal ee稅別 As Vic.E0_營業稅別, ByVal Iss秀 As Boolean) As Boolean
        Dim Bo_Return As Boolean = True
        '-----
        If Bo_Return AndAlso ee訂單分帳 = EI_訂單分帳.T轉廠 AndAlso ee幣別 = EI_中心幣別.RMB Then
            If Iss秀 Then MsgBox(" < T轉廠 客戶 > 請勿使用 人民幣 ...", vbOKOnly Or vbCritical, "禁止操作:")
            Bo_Return = False
        End If
        '-----
        If Bo_Return AndAlso ee訂單分帳 = EI_訂單分帳.X稅票 AndAlso ee幣別 <> EI_中心幣別.RMB Then
            If Iss秀 Then MsgBox(" < X稅票 客戶 > 請使用 人民幣 ...", vbOKOnly Or vbCritical, "禁止操作:")
            Bo_Return = False
        End If
        '-----
        If Bo_Return AndAlso ee訂單分帳 = EI_訂單分帳.X稅票 AndAlso ee稅別 <> Vic.E0_營業稅別.稅內含 Then
            If Iss秀 Then MsgBox(" < X稅票 客戶 > 請使用 稅內含 ...", vbOKOnly Or vbCritical, "禁止操作:")
            Bo_Return = False
        End If
        '-----
        Return Bo_Return
    End Function

    ''' <summary>
    ''' Opens a DC12 context only for the duration of the Take_東莞其他_是否簽核 call. The False default is
    ''' replaced by whatever that call returns.
    ''' </summary>
    Public Function Data_東莞_客戶是否簽核(ByVal ss代號 As String) As Boolean
        Dim mm_return As Boolean = False
        Using DC12 As New DC12客戶資料DataContext(ConnString)
            mm_return = DC12.Take_東莞其他_是否簽核(ss代號)
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_客戶結帳政策(ByVal ss代號 As String) As EI_結帳政策
        ' The 月結 default is always overwritten by the value Take_東莞其他_結帳政策 returns.
        Dim mm_return As EI_結帳政策 = EI_結帳政策.月結
        Using DC12 As New DC12客戶資料DataContext(ConnString)
            mm_return = DC12.Take_東莞其他_結帳政策(ss代號)
        End Using
        Return mm_return
    End Function
    ''' <summary>
    ''' Reads the combined short name through DC12 in a context that lives only for this call.
    ''' </summary>
    Public Function Data_東莞_客戶簡稱合(ByVal ss代號 As String) As String
        Dim mm_return As String = ""
        Using DC12 As New DC12客戶資料DataContext(ConnString)
            mm_return = DC12.Take_東莞其他_簡稱合_取出(ss代號)
        End Using
        Return mm_return
    End Function

#End Region

#Region "廠商 ----- Data_東莞_廠商代號_X , Data_東莞_廠商簡稱_X , Data_東莞_廠商分帳_X , Data_東莞_廠商審核分帳幣別 , Data_東莞_是否訂單同帳"

    ''' <summary>
    ''' Supplier counterpart of the customer code. The suffix is the purchase billing string taken
    ''' directly from TOP_DC常駐.Take_廠商_採購分帳S rather than an enum letter. Null or empty input gives
    ''' "", and safe mode returns the bare code.
    ''' </summary>
    Public Function Data_東莞_廠商代號_X(ByVal ss代號 As String) As String
        Dim mm_00 As String = ""
        Dim mm_return As String = ""
        ' 防呆
        If Not String.IsNullOrEmpty(ss代號) Then
            ' 安全模式
            If SYS.東莞_運行_啟用安全模式 Then
                mm_return = ss代號
            Else
                mm_00 = ss代號
                Dim Bo稅列成本 As String = TOP_DC常駐.Take_廠商_採購分帳S(ss代號)
                ' 临时处理 Covert
                If Not String.IsNullOrEmpty(mm_00) Then
                    mm_return = mm_00 & "-" & Bo稅列成本
                End If
            End If
        End If
        Return mm_return
    End Function

    ''' <summary>
    ''' Returns the cached supplier short name, or "" when no code is given so that no lookup runs.
    ''' </summary>
    Public Function Data_東莞_廠商簡稱_X(ByVal ss代號 As String) As String
        Dim mm_return As String = ""
        ' 防呆
        If Not String.IsNullOrEmpty(ss代號) Then mm_return = TOP_DC常駐.Take_廠商_簡稱(ss代號)
        Return mm_return
    End Function
    ''' <summary>
    ''' No lookup is made. The supplied name is passed through only when both the code and the name
    ''' are non-empty, and "" is returned otherwise.
    ''' </summary>
    Public Function Data_東莞_廠商簡稱_X(ByVal ss代號 As String, ByVal ss簡稱 As String) As String
        Dim mm_return As String = ""
        ' 防呆
        If Not String.IsNullOrEmpty(ss代號) AndAlso Not String.IsNullOrEmpty(ss簡稱) Then mm_return = ss簡稱
        Return mm_return
    End Function

    Public Function Data_東莞_廠商分帳_X(ByVal ss代號 As String) As String
        Dim mm_return As String = TOP_DC常駐.Take_廠商_採購分帳S(ss代號)
        Return mm_return
    End Function
    ''' <summary>
    ''' Maps the supplier flag to its billing letter. True gives "N" and False gives "X", which is
    ''' the letter the order-matching checks below compare against.
    ''' </summary>
    Public Function Data_東莞_廠商分帳_X(ByVal Bo稅列成本 As Boolean) As String
        If Bo稅列成本 Then Return "N" Else Return "X"
    End Function

    ''' <summary>
    ''' Only suppliers whose flag is False (the "X" suppliers) are restricted: they must use RMB and
    ''' then 稅內含. The rules stop at the first failure, and "N" suppliers always pass.
    ''' </summary>
    Public Function Data_東莞_廠商審核分帳幣別(ByVal Bo稅列成本 As Boolean, ByVal ee幣別 As EI_中心幣別, ByVal ee稅別 As Vic.E0_營業稅別, ByVal Iss秀 As Boolean) As Boolean
        Dim Bo_Return As Boolean = True
        '-----
        If Bo_Return AndAlso Not Bo稅列成本 AndAlso ee幣別 <> EI_中心幣別.RMB Then
            If Iss秀 Then MsgBox(" < X税票 供应商 > 请使用 人民币 ...", vbOKOnly Or vbCritical, "禁止操作:")
            Bo_Return = False
        End If
        '-----
        If Bo_Return AndAlso Not Bo稅列成本 AndAlso ee稅別 <> Vic.E0_營業稅別.稅內含 Then
            If Iss秀 Then MsgBox(" < X税票 供应商 > 请使用 稅內含 ...", vbOKOnly Or vbCritical, "禁止操作:")
            Bo_Return = False
        End If
        '-----
        Return Bo_Return
    End Function

    ''' <summary>
    ''' A supplier counts as signed off only when its X25東莞其他 row exists and 簽核日期 has a value. A
    ''' missing row gives False.
    ''' </summary>
    Public Function Data_東莞_廠商是否簽核(ByVal ss代號 As String) As Boolean
        Dim mm_return As Boolean = False
        Using DC13 As New DC13廠商資料DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC13.X25東莞其他) = DC13.X25東莞其他
            Dim X25東莞其他 As frm.A1.DC13.X25東莞其他 = Table.Where(Function(r) r.廠商代號 = ss代號).FirstOrDefault
            If Not X25東莞其他 Is Nothing Then
                mm_return = X25東莞其他.簽核日期.HasValue
            End If
        End Using
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_是否訂單同帳(ByVal ss客戶代號 As String, ByVal ss廠商代號1 As String, ByVal ss廠商代號2 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Dim EIA訂單分帳 As EI_訂單分帳 = TOP_DC常駐.Take_客戶_東莞_帳單分帳E(ss客戶代號)
        mm_return = Data_東莞_是否訂單同帳(EIA訂單分帳, ss廠商代號1, ss廠商代號2, Iss秀)
        Return mm_return
    End Function

    ''' <summary>
    ''' Single-supplier variant: resolves the customer's billing category and defers to the enum
    ''' overload.
    ''' </summary>
    Public Function Data_東莞_是否訂單同帳(ByVal ss客戶代號 As String, ByVal ss廠商代號1 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Dim EIA訂單分帳 As EI_訂單分帳 = TOP_DC常駐.Take_客戶_東莞_帳單分帳E(ss客戶代號)
        mm_return = Data_東莞_是否訂單同帳(EIA訂單分帳, ss廠商代號1, Iss秀)
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_是否訂單同帳(ByVal nn分帳 As Integer, ByVal ss廠商代號1 As String, ByVal ss廠商代號2 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Dim EIA訂單分帳 As EI_訂單分帳 = CType(nn分帳, EI_訂單分帳)
        mm_return = Data_東莞_是否訂單同帳(EIA訂單分帳, ss廠商代號1, ss廠商代號2, Iss秀)
        Return mm_return
    End Function

    Public Function Data_東莞_是否訂單同帳(ByVal nn分帳 As Integer, ByVal ss廠商代號1 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Dim EIA訂單分帳 As EI_訂單分帳 = CType(nn分帳, EI_訂單分帳)
        mm_return = Data_東莞_是否訂單同帳(EIA訂單分帳, ss廠商代號1, Iss秀)
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_是否訂單同帳(ByVal ee分帳a As EI_訂單分帳, ByVal ss廠商代號1 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        '-----
        Dim st廠商1 As String = ""
        If String.IsNullOrEmpty(ss廠商代號1) Then
            If ee分帳a = EI_訂單分帳.X稅票 OrElse ee分帳a = EI_訂單分帳.T轉廠 OrElse ee分帳a = EI_訂單分帳.E貿易 Then
                st廠商1 = "X"
            Else
                st廠商1 = "N"
            End If
        Else
            st廠商1 = TOP_DC常駐.Take_廠商_採購分帳S(ss廠商代號1)
        End If
        '-----
        If (ee分帳a = EI_訂單分帳.X稅票 AndAlso st廠商1 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.T轉廠 AndAlso st廠商1 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.E貿易 AndAlso st廠商1 = "X") Then
            mm_return = True
        ElseIf ee分帳a = EI_訂單分帳.N三不 AndAlso st廠商1 = "N" Then
            mm_return = True
        Else
            If Iss秀 Then
                If ee分帳a = EI_訂單分帳.X稅票 OrElse ee分帳a = EI_訂單分帳.T轉廠 OrElse ee分帳a = EI_訂單分帳.E貿易 Then
                    MsgBox("請使用 < X > 供应商 ...", vbOKOnly Or vbCritical, "禁止操作:")
                Else
                    MsgBox("請使用 < N > 供应商 ...", vbOKOnly Or vbCritical, "禁止操作:")
                End If
            End If
            mm_return = False
        End If
        '-----
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_是否訂單同帳(ByVal ee分帳a As EI_訂單分帳, ByVal ss廠商代號1 As String, ByVal ss廠商代號2 As String, ByVal Iss秀 As Boolean) As Boolean
        Dim mm_return As Boolean = False
        '-----
        Dim st廠商1 As String = ""
        Dim st廠商2 As String = ""
        ' 廠商1
        If String.IsNullOrEmpty(ss廠商代號1) Then
            If ee分帳a = EI_訂單分帳.X稅票 OrElse ee分帳a = EI_訂單分帳.T轉廠 OrElse ee分帳a = EI_訂單分帳.E貿易 Then
                st廠商1 = "X"
            Else
                st廠商1 = "N"
            End If
        Else
            st廠商1 = TOP_DC常駐.Take_廠商_採購分帳S(ss廠商代號1)
        End If
        ' 廠商2
        If String.IsNullOrEmpty(ss廠商代號2) Then
            If ee分帳a = EI_訂單分帳.X稅票 OrElse ee分帳a = EI_訂單分帳.T轉廠 OrElse ee分帳a = EI_訂單分帳.E貿易 Then
                st廠商2 = "X"
            Else
                st廠商2 = "N"
            End If
        Else
            st廠商2 = TOP_DC常駐.Take_廠商_採購分帳S(ss廠商代號2)
        End If
        '-----
        If (ee分帳a = EI_訂單分帳.X稅票 AndAlso st廠商1 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.T轉廠 AndAlso st廠商1 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.E貿易 AndAlso st廠商1 = "X") Then
            mm_return = True
        ElseIf (ee分帳a = EI_訂單分帳.X稅票 AndAlso st廠商2 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.T轉廠 AndAlso st廠商2 = "X") _
            OrElse (ee分帳a = EI_訂單分帳.E貿易 AndAlso st廠商2 = "X") Then
            mm_return = True
        ElseIf ee分帳a = EI_訂單分帳.N三不 AndAlso st廠商1 = "N" Then
            mm_return = True
        ElseIf ee分帳a = EI_訂單分帳.N三不 AndAlso st廠商2 = "N" Then
            mm_return = True
        Else
            If Iss秀 Then
                If ee分帳a = EI_訂單分帳.X稅票 OrElse ee分帳a = EI_訂單分帳.T轉廠 OrElse ee分帳a = EI_訂單分帳.E貿易 Then
                    MsgBox("請使用 < X > 供应商 ...", vbOKOnly Or vbCritical, "禁止操作:")
                Else
                    MsgBox("請使用 < N > 供应商 ...", vbOKOnly Or vbCritical, "禁止操作:")
                End If
            End If
            mm_return = False
        End If
        '-----
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_配件廠商代號(ByVal ss客戶代號 As String, ByVal ss廠商代號1 As String, ByVal ss廠商代號2 As String) As String
        Dim mm_return As String = String.Empty
        '-----
        Dim E分帳 As Vic.EI_訂單分帳 = TOP_DC常駐.Take_客戶_東莞_帳單分帳E(ss客戶代號)
        Dim st廠商1 As String = TOP_DC常駐.Take_廠商_採購分帳S(ss廠商代號1)
        Dim st廠商2 As String = TOP_DC常駐.Take_廠商_採購分帳S(ss廠商代號2)
        '-----
        If (E分帳 = EI_訂單分帳.X稅票 AndAlso st廠商1 = "X") _
            OrElse (E分帳 = EI_訂單分帳.T轉廠 AndAlso st廠商1 = "X") _
            OrElse (E分帳 = EI_訂單分帳.E貿易 AndAlso st廠商1 = "X") Then
            mm_return = ss廠商代號1
        ElseIf (E分帳 = EI_訂單分帳.X稅票 AndAlso st廠商2 = "X") _
            OrElse (E分帳 = EI_訂單分帳.T轉廠 AndAlso st廠商2 = "X") _
            OrElse (E分帳 = EI_訂單分帳.E貿易 AndAlso st廠商2 = "X") Then
            mm_return = ss廠商代號2
        ElseIf E分帳 = EI_訂單分帳.N三不 AndAlso st廠商1 = "N" Then
            mm_return = ss廠商代號1
        ElseIf E分帳 = EI_訂單分帳.N三不 AndAlso st廠商2 = "N" Then
            mm_return = ss廠商代號2
        Else
            mm_return = String.Empty
        End If
        '-----
        Return mm_return
    End Function

#End Region

#Region "訂單資料異動 ==== . Data_東莞_調整D11訂單 , Data_東莞_調整D12應出 , Data_東莞_調整D41出貨 "

#Region "調整D11訂單 與 調整D12應出 云"
    ''' <summary>
    ''' Recalculates each order in the array one at a time. Each call opens its own contexts.
    ''' </summary>
    Public Sub Data_東莞_調整D11訂單(ByVal Arr() As Integer)
        Dim nnD11序號 As Integer = 0
        For Ix As Integer = 0 To Arr.Count - 1
            nnD11序號 = Arr(Ix)
            Data_東莞_調整D11訂單(nnD11序號)
        Next
    End Sub
    ''' <summary>
    ''' Recalculates one order in three steps. First the D12 rows linked to this D11 are adjusted,
    ''' then the D11 row itself, both in one DC63 context. Then every work order that D22 links to
    ''' this D11 is adjusted in a separate DC64 context, which is opened only after the DC63 context
    ''' is disposed.
    ''' </summary>
    Public Sub Data_東莞_調整D11訂單(ByVal nnD11序號 As Integer)

        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC63.D12應出) = DC63.D12應出
            '-----
            Dim D12應出序號() As Integer = _
                (From r In Table _
                 Where r.D11序號 = nnD11序號 _
                 Select r.序).ToArray
            DC63.Take_寫入_調整D12應出(D12應出序號)
            DC63.Take_寫入_調整D11訂單(nnD11序號)
        End Using
        '------
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC64.D22工單製作) = DC64.D22工單製作
            '-----
            Dim 工單編號Arr() As String = _
                (From r In Table _
                 Where r.D11序號 = nnD11序號 _
                 Select r.工單編號).ToArray
            DC64.Take_寫入_調整D21工單(工單編號Arr)
        End Using

    End Sub

    ''' <summary>
    ''' Batch and single forms both delegate to DC63.Take_寫入_調整D12應出 in a context that lives for the
    ''' call.
    ''' </summary>
    Public Sub Data_東莞_調整D12應出(ByVal ArrD12序號() As Integer)
        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            DC63.Take_寫入_調整D12應出(ArrD12序號)
        End Using
    End Sub

    Public Sub Data_東莞_調整D12應出(ByVal nnD12序號 As Integer)
        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            DC63.Take_寫入_調整D12應出(nnD12序號)
        End Using
    End Sub

#End Region

#Region "調整D41出貨 調整D11訂單 與 調整D21工單 云"
    ''' <summary>
    ''' Applies the shipment recalculation to each shipment number in turn.
    ''' </summary>
    Public Sub Data_東莞_調整D41出貨(ByVal Arr() As Integer)
        Dim mm出貨單號 As Integer = 0
        For Ix As Integer = 0 To Arr.Count - 1
            mm出貨單號 = Arr(Ix)
            Data_東莞_調整D41出貨(mm出貨單號)
        Next
    End Sub
    '-----
    Public Sub Data_東莞_調整D41出貨(ByVal nn出貨單號 As Integer)
        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            Using DC64 As New DC64東莞工單DataContext(ConnString)
                ' 调整D41出货
                DC63.Take_寫入_調整D41出貨(nn出貨單號)
                '-----
                Dim D42出貨明細Table As System.Data.Linq.Table(Of frm.A1.DC63.D42出貨明細) = DC63.D42出貨明細
                Dim mm_D11序號Arr() As Integer = (From r In D42出貨明細Table _
                                                 Where r.出貨單號 = nn出貨單號 _
                                                 Select r.D11序號).Distinct.ToArray
                If mm_D11序號Arr.Count > 0 Then
                    Dim D22工單製作Table As System.Data.Linq.Table(Of frm.A1.DC64.D22工單製作) = DC64.D22工單製作
                    Dim mm_D11序號 As Integer = 0
                    Dim mm_工單編號Arr() As String
                    ' 调整D11订单
                    DC63.Take_寫入_調整D11訂單(mm_D11序號Arr)
                    ' 调整D21工单
                    mm_D11序號 = 0
                    For Ix As Integer = 0 To mm_D11序號Arr.Count - 1
                        mm_D11序號 = mm_D11序號Arr(Ix)
                        '-----
                        mm_工單編號Arr = (From r In D22工單製作Table _
                                                 Where r.D11序號 = mm_D11序號 _
                                                 Select r.工單編號).Distinct.ToArray
                        ' Orders with no work order skip the D21 call instead of passing an empty
                        ' array.
                        If mm_工單編號Arr.Count > 0 Then
                            DC64.Take_寫入_調整D21工單(mm_工單編號Arr)
                        End If
                    Next
                End If
                '-----
            End Using
        End Using
    End Sub

#End Region

#Region "調整D21工單"
    ''' <summary>
    ''' Delegates to DC64.Take_寫入_調整D21工單 for an array of work orders or a single one.
    ''' </summary>
    Public Sub Data_東莞_調整D21工單(ByVal Arr() As String)
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            DC64.Take_寫入_調整D21工單(Arr)
        End Using
    End Sub
    Public Sub Data_東莞_調整D21工單(ByVal ss工單 As String)
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            DC64.Take_寫入_調整D21工單(ss工單)
        End Using
    End Sub
#End Region

#End Region

#Region "狀況檢查 ==== . Data_東莞_工單_採購單_是否已開立 , Data_東莞_工單_製程_是否已排入 , Data_東莞_工單_是否已出貨 , Data_東莞_工單_是否可退审"
    ' 【依製作序號】  2/4 【依工單編號】
#Region "工單有相關資料不可退审 三寶"

    ''' <summary>
    ''' The returned entity outlives its disposed DataContext. Under LINQ to SQL, only values
    ''' already loaded should be read from it, not lazy associations.
    ''' </summary>
    Public Function Data_東莞_價目_B0A製程科目_取出(ByVal ss製程名稱 As String) As frm.A1.DC24.B0A製程科目
        Dim mm_return As frm.A1.DC24.B0A製程科目 = Nothing
        Using DC24 As New DC24製程價目DataContext(ConnString)
            mm_return = DC24.Take_B0A製程科目(ss製程名稱)
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Reports whether the order already has any work order by taking the first D22 row for the
    ''' D11. When one exists, its values are reloaded from the database and the work-order number is
    ''' shown in the warning if IssShow is set.
    ''' </summary>
    Public Function Data_東莞_訂單_是否已開工單(ByVal nnD11序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC64.D22工單製作) = DC64.D22工單製作
            '-----
            Dim D22工單製作 As frm.A1.DC64.D22工單製作 = (From r In Table _
                                                   Where r.D11序號 = nnD11序號 _
                                                   Select r).FirstOrDefault
            If Not D22工單製作 Is Nothing Then
                DC64.Refresh(System.Data.Linq.RefreshMode.OverwriteCurrentValues, D22工單製作)
                If IssShow Then MsgBox("已开立 工单编号 < " & D22工單製作.工單編號 & " > 请勿 < " & ss動作 & " > ...", vbOKOnly, "警告:")
                mm_return = True
            End If
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Walks the purchase detail rows of the work order. For each D39 sequence it checks, in order,
    ''' whether a purchase is opened, whether the process is scheduled and whether a D49 completion
    ''' exists. Each check runs only if the previous one was False, and the loop ends at the first
    ''' True. Any message comes from the called check, because IssShow is passed down. A work order
    ''' with no rows gives False.
    ''' </summary>
    Public Function Data_東莞_工單_採購單_是否已開立(ByVal ss工單 As String, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC65 As New DC65東莞採購DataContext(ConnString)

            Dim Table As System.Data.Linq.Table(Of frm.A1.DC65.D27採購明細V) = DC65.D27採購明細V
            Dim D27採購明細s的D39序號Arr() As frm.A1.DC65.D27採購明細V _
                = (From r In Table _
                   Where r.工單編號 = ss工單 _
                   Select r).ToArray
            Dim mm_D39序號 As Integer = 0
            For Ix As Integer = 0 To D27採購明細s的D39序號Arr.Count - 1
                mm_D39序號 = D27採購明細s的D39序號Arr(Ix).D39序號
                '--
                mm_return = DC65.Take_採購_是否已開立(100000000 + mm_D39序號, ss動作, IssShow)
                If mm_return = False Then mm_return = Data_東莞_工單_製程_是否已排入(mm_D39序號, ss動作, IssShow)
                If mm_return = False Then mm_return = Data_東莞_製程_是否有D49完工(mm_D39序號, ss動作, IssShow)
                If mm_return Then Exit For
            Next
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Same three-step check for one D39 sequence. The DC65 context is disposed before the schedule
    ''' and completion checks open their own contexts.
    ''' </summary>
    Public Function Data_東莞_工單_採購單_是否已開立(ByVal nnD39序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC65 As New DC65東莞採購DataContext(ConnString)
            mm_return = DC65.Take_採購_是否已開立(100000000 + nnD39序號, ss動作, IssShow)
        End Using
        If mm_return = False Then mm_return = Data_東莞_工單_製程_是否已排入(nnD39序號, ss動作, IssShow)
        If mm_return = False Then mm_return = Data_東莞_製程_是否有D49完工(nnD39序號, ss動作, IssShow)
        Return mm_return
    End Function

    ''' <summary>
    ''' A purchase order counts as received when any of its barcodes has a D46 receipt row. D46 is
    ''' queried once per barcode, and the loop stops at the first hit. A purchase order without
    ''' barcodes gives False.
    ''' </summary>
    Public Function Data_東莞_工單_採購單_是否已來料(ByVal ss採購單號 As String) As Boolean
        Dim mm_return As Boolean = False
        Using DC65 As New DC65東莞採購DataContext(ConnString)
            Using DC66 As New DC66東莞配統DataContext(ConnString)
                Dim D27採購條碼Table As System.Data.Linq.Table(Of frm.A1.DC65.D27採購條碼) = DC65.D27採購條碼
                Dim D46來料入庫Table As System.Data.Linq.Table(Of frm.A1.DC66.D46來料入庫) = DC66.D46來料入庫
                Dim mm_條碼號Arr() As Integer = (From r In D27採購條碼Table Where r.採購單號 = ss採購單號 Select r.條碼號).ToArray
                Dim mm_條碼號 As Integer = 0
                For Ix As Integer = 0 To mm_條碼號Arr.Count - 1
                    mm_條碼號 = mm_條碼號Arr(Ix)
                    If D46來料入庫Table.Where(Function(r) r.條碼號 = mm_條碼號).FirstOrDefault IsNot Nothing Then
                        mm_return = True
                        Exit For
                    End If
                Next
            End Using
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Reports whether this one barcode has any D46 receipt row.
    ''' </summary>
    Public Function Data_東莞_工單_採購單_是否已來料(ByVal nn條碼號 As Integer) As Boolean
        Dim mm_return As Boolean = False
        Using DC66 As New DC66東莞配統DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC66.D46來料入庫) = DC66.D46來料入庫
            '-----
            Dim D46來料入庫 As frm.A1.DC66.D46來料入庫 = (From r In Table _
                                                   Where r.條碼號 = nn條碼號 _
                                                   Select r).FirstOrDefault
            mm_return = Not D46來料入庫 Is Nothing
        End Using
        Return mm_return
    End Function

    '-----
    Public Function Data_東莞_工單_製程_是否已排入(ByVal ss工單 As String, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC64.D39工單明細) = DC64.D39工單明細
            Dim D39工單明細Arr() As frm.A1.DC64.D39工單明細 _
                                                = (From r In Table _
                                               Where r.工單編號 = ss工單 _
                                               Select r).ToArray
            Dim mm_D39序號 As Integer = 0
            For Ix As Integer = 0 To D39工單明細Arr.Count - 1
                mm_D39序號 = D39工單明細Arr(Ix).序號
                '--
                mm_return = DC64.Take_製程_是否已排入(mm_D39序號, ss動作, IssShow)
                If mm_return Then Exit For
            Next
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_工單_製程_是否已排入(ByVal nnD39序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            mm_return = DC64.Take_製程_是否已排入(nnD39序號, ss動作, IssShow)
        End Using
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_製程_是否有D49完工(ByVal ss工單 As String, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            Using DC67 As New DC67東莞現場DataContext(ConnString)
                Dim Table64 As System.Data.Linq.Table(Of frm.A1.DC64.D39工單明細) = DC64.D39工單明細
                Dim mm_D39序號Arr() As Integer = (From r In Table64 _
                                                   Where r.工單編號 = ss工單 _
                AndAlso CInt(r.計價公式) < 5 _
                                                   Select r.序號).ToArray
                Dim mm_D39序號 As Integer = 0
                For Ix As Integer = 0 To mm_D39序號Arr.Count - 1
                    mm_D39序號 = mm_D39序號Arr(Ix)
                    mm_return = DC67.Take_製程_是否有D49完工(mm_D39序號, ss動作, IssShow)
                    If mm_return Then Exit For
                Next
            End Using
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_製程_是否有D49完工(ByVal nnD39序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_製程_是否有D49完工(nnD39序號, ss動作, IssShow)
        End Using
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_工單_是否已出貨(ByVal ss工單 As String, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC64 As New DC64東莞工單DataContext(ConnString)
            Using DC63 As New DC63東莞訂單DataContext(ConnString)
                Dim Table As System.Data.Linq.Table(Of frm.A1.DC64.D22工單製作) = DC64.D22工單製作
                Dim mm_D11序號Arr() As Integer = (From r In Table _
                                                   Where r.工單編號 = ss工單 _
                                                   Select r.D11序號).Distinct.ToArray
                Dim mm_D11序號 As Integer = 0
                For Ix As Integer = 0 To mm_D11序號Arr.Count - 1
                    mm_D11序號 = mm_D11序號Arr(Ix)
                    mm_return = DC63.Take_訂單_是否已出貨(mm_D11序號, ss動作, IssShow)
                    If mm_return Then Exit For
                Next
            End Using
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' This overload takes an order sequence (D11) rather than a work-order number and asks DC63
    ''' about that order directly.
    ''' </summary>
    Public Function Data_東莞_工單_是否已出貨(ByVal nnD11序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            mm_return = DC63.Take_訂單_是否已出貨(nnD11序號, ss動作, IssShow)
        End Using
        Return mm_return
    End Function
    '-----
    Public Function Data_東莞_工單_是否可退审(ByVal ss工單 As String, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Dim mm_return As Boolean = False
        If Data_東莞_工單_採購單_是否已開立(ss工單, ss動作, IssShow) = False _
            AndAlso Data_東莞_工單_製程_是否已排入(ss工單, ss動作, IssShow) = False _
            AndAlso Data_東莞_工單_是否已出貨(ss工單, ss動作, IssShow) = False Then mm_return = True
        Return mm_return
    End Function

#End Region

#End Region

#Region "首工單編號"

    ''' <summary>
    ''' Finds a work-order number for the shipment. The distinct D11 orders on its D42 lines are
    ''' scanned, and the first one that has any D22 row supplies the number. The SQL has no Order
    ''' By, so the database decides which order comes first. If no order has a work order, the
    ''' result is "".
    ''' </summary>
    Public Function Data_東莞_首工單編號(ByVal nn出貨單號 As Integer) As String
        Dim mm_return As String = ""
        Using DC63 As New DC63東莞訂單DataContext(ConnString)
            Using DC64 As New DC64東莞工單DataContext(ConnString)
                Dim D42出貨明細Table As System.Data.Linq.Table(Of frm.A1.DC63.D42出貨明細) = DC63.D42出貨明細
                Dim mm_D11序號Arr() As Integer _
                    = (From r In D42出貨明細Table _
                       Where r.出貨單號 = nn出貨單號 _
                       Select r.D11序號).Distinct.ToArray
                If mm_D11序號Arr.Count > 0 Then
                    Dim mm_D11序號 As Integer = 0
                    Dim D22工單製作Table As System.Data.Linq.Table(Of frm.A1.DC64.D22工單製作) = DC64.D22工單製作
                    Dim D22工單製作 As frm.A1.DC64.D22工單製作 = Nothing
                    For Ix As Integer = 0 To mm_D11序號Arr.Count - 1
                        mm_D11序號 = mm_D11序號Arr(Ix)
                        D22工單製作 = D22工單製作Table.Where(Function(r) r.D11序號 = mm_D11序號).FirstOrDefault
                        If Not D22工單製作 Is Nothing Then
                            mm_return = D22工單製作.工單編號
                            Exit For
                        End If
                    Next
                End If
            End Using
        End Using
        Return mm_return
    End Function

#End Region

#Region "進度 印刷顏式 與 呈現秀出顏色"
    ''' <summary>
    ''' Turns a 14-slot comma list into a "+"-joined list of the non-empty slots. For example,
    ''' "C,M,,K" padded to 14 slots gives "C+M+K". Input with a different number of slots skips the
    ''' join.
    ''' </summary>
    Public Function Data_東莞_印刷顏色(ByVal ss印刷顏色 As String) As String
        Dim mm_Arr() As String = Nothing
        Dim mm_return As String = String.Empty
        '-----
        mm_Arr = ss印刷顏色.Split(",")
        If mm_Arr.Length = 14 Then
            For Ix As Integer = 0 To mm_Arr.Count - 1
                If Not String.IsNullOrEmpty(mm_Arr(Ix)) Then
                    If String.IsNullOrEmpty(mm_return) Then
                        mm_return = mm_Arr(Ix)
                    Else
                        mm_return &= "+" & mm_Arr(Ix)
                    End If
                End If
            Next
        End If
        '-----
        If mm_return = String.Empty AndAlso VFunction.IsNull(ss印刷顏色, "") <> ",,,,,,,,,,,,," Then mm_return = VFunction.IsNull(ss印刷顏色, "")
        Return mm_return
    End Function

    ''' <summary>
    ''' Counts plates as the number of "+" parts after normalising the comma form, so "C+M+K" gives
    ''' 3. String.Split returns one element for an empty string, so "" (or an all-empty slot list)
    ''' counts as 1.
    ''' </summary>
    Public Function Data_東莞_印刷顏色_版數(ByVal ss印刷顏色 As String) As Integer
        Dim mm_Arr() As String = Nothing
        Dim mm_return As Integer = 0
        '-----
        If ss印刷顏色.Contains(",") Then ss印刷顏色 = Data_東莞_印刷顏色(ss印刷顏色)
        '-----
        mm_Arr = ss印刷顏色.Split("+")
        '-----
        mm_return = mm_Arr.Count
        '----
        Return mm_return
    End Function

    ''' <summary>
    ''' Prices each "+" part. A part found inside "CMYK" costs 1 and any other part costs 1.5, so
    ''' "C+M+金" gives 1 + 1 + 1.5 = 3.5. Contains is a substring test, so "CM" or an empty part also
    ''' costs 1.
    ''' </summary>
    Public Function Data_東莞_印刷顏色_計價色數(ByVal ss印刷顏色 As String) As Decimal
        Dim mm_Arr() As String = Nothing
        Dim mm_S As String = ""
        Dim mm_CMYK As String = ""
        Dim mm_return As Decimal = 0
        '-----
        If ss印刷顏色.Contains(",") Then ss印刷顏色 = Data_東莞_印刷顏色(ss印刷顏色)
        '-----
        mm_Arr = ss印刷顏色.Split("+")
        mm_S = ""
        mm_CMYK = "CMYK"
        For Ix As Integer = 0 To mm_Arr.Count - 1
            mm_S = mm_Arr(Ix)
            If mm_CMYK.Contains(mm_S) = True Then
                mm_return += 1
            Else
                mm_return += 1.5
            End If
        Next
        Return mm_return
    End Function

    ''' <summary>
    ''' Not-on-account jobs return "" before the print direction is considered. Otherwise the
    ''' reverse flag chooses between the two fixed labels.
    ''' </summary>
    Public Function Data_東莞_印_看(ByVal nn紙張厚薄 As Integer, ByVal Iss反印 As Boolean, ByVal Iss不列帳 As Boolean) As String
        Dim mm_return As String = String.Empty
        '-----
        If Iss不列帳 Then Return ""
        If Iss反印 Then
            Return "反印正看"
        Else
            Return "正印正看"
        End If
    End Function

    ''' <summary>
    ''' Concatenates the set marks in a fixed order: full-width Ｒ, full-width Ｐ, 急, 特, 代. With all
    ''' five flags set the result is "ＲＰ急特代", and with none it is "".
    ''' </summary>
    Public Function Data_東莞_特征(ByVal Iss特徵重做 As Boolean, ByVal Iss特徵打樣 As Boolean, ByVal Iss特徵急件 As Boolean, ByVal Iss特徵特采 As Boolean, ByVal Iss特徵代工 As Boolean) As String
        Dim mm_return As String = String.Empty
        '-----
        mm_return = If(Iss特徵重做, "Ｒ", "") & If(Iss特徵打樣, "Ｐ", "") & If(Iss特徵急件, "急", "") & If(Iss特徵特采, "特", "") & If(Iss特徵代工, "代", "")
        Return mm_return
    End Function

    ''' <summary>
    ''' The progress strings are comma lists laid out as [0] process name, [1] work type, [2]
    ''' progress, [3] sequence, [4] completed, [5] UV, [6] quantity. Each getter returns "" or 0 for
    ''' null or empty input, and needs at least as many fields as the index it reads.
    ''' </summary>
    Public Function Data_東莞_進度工單_製程名稱(ByVal ss秀出 As String) As String
        If String.IsNullOrEmpty(ss秀出) Then Return String.Empty
        Return ss秀出.Split(",")(0)
    End Function

    Public Function Data_東莞_進度工單_工作類別(ByVal ss秀出 As String) As String
        If String.IsNullOrEmpty(ss秀出) Then Return String.Empty
        Return ss秀出.Split(",")(1)
    End Function

    Public Function Data_東莞_進度工單_進度S(ByVal ss秀出 As String) As String
        If String.IsNullOrEmpty(ss秀出) Then Return String.Empty
        ' Converts the numeric progress field and maps it to display text through
        ' Data_Module.Data_進度東莞.
        Return Data_Module.Data_進度東莞(CInt(ss秀出.Split(",")(2)))
    End Function

    Public Function Data_東莞_進度工單_進度(ByVal ss秀出 As String) As Integer
        If String.IsNullOrEmpty(ss秀出) Then Return 0
        ' CInt throws for non-numeric text in this field. Only the quantity getter goes through
        ' Val, which turns bad text into 0 instead of throwing.
        Return CInt(ss秀出.Split(",")(2))
    End Function

    Public Function Data_東莞_進度工單_序號(ByVal ss秀出 As String) As Integer
        If String.IsNullOrEmpty(ss秀出) Then Return 0
        Return CInt(ss秀出.Split(",")(3))
    End Function

    Public Function Data_東莞_進度工單_完量(ByVal ss秀出 As String) As Integer
        If String.IsNullOrEmpty(ss秀出) Then Return 0
        Return CInt((ss秀出.Split(",")(4)))
    End Function

    Public Function Data_東莞_進度工單_UV(ByVal ss秀出 As String) As Integer
        If String.IsNullOrEmpty(ss秀出) Then Return 0
        Return CInt((ss秀出.Split(",")(5)))
    End Function

    Public Function Data_東莞_進度工單_數量(ByVal ss秀出 As String) As Integer
        If String.IsNullOrEmpty(ss秀出) Then Return 0
        ' Val reads the leading number and stops at the first non-numeric character, and CInt then
        ' rounds it. So "120pcs" gives 120.
        Return CInt(Val(ss秀出.Split(",")(6)))
    End Function

    ''' <summary>
    ''' Builds a two-line caption: the process name, a line feed, and then either the work type or
    ''' the completed quantity. Fields 2, 3, 4 and 6 must parse, because they are converted even
    ''' though only the completed quantity reaches the text.
    ''' </summary>
    Public Function Data_東莞_進度工單_Text(ByVal ss秀出 As String) As String
        If String.IsNullOrEmpty(ss秀出) Then Return ""
        Dim mm_Name1 As String = ss秀出.Split(",")(0)
        Dim mm_Name2 As String = ss秀出.Split(",")(1)
        Dim mm_進度 As Integer = CInt(ss秀出.Split(",")(2))
        Dim mm_序號 As Integer = CInt(ss秀出.Split(",")(3))
        Dim mm_完量 As Integer = CInt(ss秀出.Split(",")(4))
        Dim mm_數量 As Integer = CInt(Val(ss秀出.Split(",")(6)))
        '-----
        If mm_Name1 = "刀模" OrElse mm_Name1 = "製版" OrElse mm_Name1 = "製版" OrElse mm_完量 = 0 OrElse mm_Name2 = "( 外发 )" OrElse mm_Name2 = "( 客供 )" Then
            mm_Name1 &= vbLf & mm_Name2
        Else
            mm_Name1 &= vbLf & mm_完量.ToString
        End If
        '-----
        Return mm_Name1
    End Function

    ''' <summary>
    ''' Styles a progress label from the comma list in its Tag, not its Text. A label with empty
    ''' Text is just hidden. The Tag must be non-null with at least seven fields, and fields 2 and 4
    ''' must be integers.
    ''' </summary>
    Public Sub Data_東莞_進度工單_Lable(ByVal vvLable As Label)
        Dim mm_進度 As Integer = 0
        Dim mm_完量 As Integer = 0
        Dim mm_數量 As Integer = 0
        Dim mm_Tag As String = ""
        '-----
        If vvLable Is Nothing Then Exit Sub
        If String.IsNullOrEmpty(vvLable.Text) Then vvLable.Visible = False : Exit Sub
        '[0]製程名稱  , [1]工作類別  , [2]進度線 , [3]序號 ,  [4]完量 , [5]UV , [6]數量 , [-1]Tag 。
        mm_Tag = vvLable.Tag.ToString
        mm_進度 = CInt(mm_Tag.Split(",")(2))
        mm_完量 = CInt(mm_Tag.Split(",")(4))
        mm_數量 = CInt(Val(mm_Tag.Split(",")(6)))
        '-----
        With vvLable
            .Visible = True
            .FlatStyle = System.Windows.Forms.FlatStyle.Standard
            .TextAlign = ContentAlignment.MiddleCenter
            .Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
            .Size = New System.Drawing.Size(166, 46)
            .Font = New Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
            ' Red with yellow text marks a started step whose quantity still exceeds what is
            ' completed. For example, 完量 80 with 數量 100 is red, while 完量 0 falls to the progress
            ' colours.
            If mm_完量 > 0 AndAlso mm_數量 > mm_完量 Then
                .BackColor = Color.Red
                .ForeColor = Color.Yellow
            Else
                ' Only progress values 0 to 3 set a colour. Any other value keeps the label's
                ' current BackColor.
                Select Case mm_進度
                    Case 0 : .BackColor = Color.LightSkyBlue
                    Case 1 : .BackColor = Color.Turquoise
                    Case 2 : .BackColor = Color.LightGreen
                    Case 3 : .BackColor = Color.LightPink
                End Select
                .ForeColor = Color.Black
            End If
        End With
    End Sub

#End Region

#Region " 現場身分 登入確認 "

#Region "D45 電腦身分"
    ''' <summary>
    ''' These D45 helpers each open a DC67 context for one Take call and return its result
    ''' unchanged.
    ''' </summary>
    Public Function Data_東莞_現場_D45電腦_取出() As frm.A1.DC67.D45現場電腦
        Dim mm_return As frm.A1.DC67.D45現場電腦 = Nothing
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_D45現場_取出()
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_現場_D45電腦_是否本機() As Boolean
        Dim mm_return As Boolean = False
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_D45現場_是否本機()
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_現場_D45電腦_寫入(ByVal ss制程 As String, ByVal ss廠代 As String) As Boolean
        Dim mm_return As Boolean = False
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_D45現場_寫入(ss制程, ss廠代)
        End Using
        Return mm_return
    End Function

#End Region

#Region "D44 姓名身分"

    ''' <summary>
    ''' The array is assigned only by DC67.Take_D44姓名_取出. Its contents and its null behaviour are
    ''' whatever that call returns.
    ''' </summary>
    Public Function Data_東莞_現場_D44姓名_取出(ByVal ss制程 As String) As String()
        Dim mm_return() As String
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_D44姓名_取出(ss制程)
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Writes the name list for the process through DC67 and returns that call's success flag.
    ''' </summary>
    Public Function Data_東莞_現場_D44姓名_寫入(ByVal ss制程 As String, ByVal ssArr() As String) As Boolean
        Dim mm_return As Boolean = False
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            mm_return = DC67.Take_D44姓名_寫入(ss制程, ssArr)
        End Using
        Return mm_return
    End Function
#End Region

    ''' <summary>
    ''' Fills the combo with the process's machine-lead names through DC67, using a context that
    ''' lives only for the call.
    ''' </summary>
    Public Sub Data_東莞_現場_班別_ComBox(ByVal ss制程 As String, ByVal cbo As VicCombo)
        Using DC67 As New DC67東莞現場DataContext(ConnString)
            DC67.Take_D44姓名_機長_ComBox(ss制程, cbo)
        End Using
    End Sub

    ''' <summary>
    ''' Fills the combo with the shift names from SYS.東莞_需排程_班別. When that setting is empty, it is
    ''' first seeded with "白班,晚班" and saved through SYS.SetValue, which receives a DC11 that is
    ''' still Nothing.
    ''' </summary>
    Public Sub Data_東莞_現場_班別_ComBox(ByVal cbo As VicCombo, ByVal IssAdd空白 As Boolean)
        Dim mm_SArr() As String
        Dim DC11 As DC11系統設定DataContext = Nothing
        '-----
        If String.IsNullOrEmpty(SYS.東莞_需排程_班別) Then
            SYS.東莞_需排程_班別 = "白班,晚班"
            SYS.SetValue(1505, SYS.東莞_需排程_班別, DC11)
        End If
        mm_SArr = SYS.東莞_需排程_班別.Split(",")
        '-----
        With cbo
            ' 防止事件異動 D12/D13 類別 與 價格 , 以及 更新 價格.Text 用 .items.clear , 必須使用
            .Items.Clear()
            '-----
            If IssAdd空白 Then .Items.Add("")
            .Items.AddRange(mm_SArr)
            '-----
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            If .Items.Count > 0 Then
                .SelectedIndex = 0
            End If
        End With

    End Sub

#End Region

#Region "員工選擇顯示資料行 ==== Data_東莞_系統頁面_取回 , Data_東莞_系統頁面_存檔"
    ''' <summary>
    ''' Restores or saves the grid's column layout for the given page through DC11. On restore,
    ''' ss預設值 is passed along for DC11 to use.
    ''' </summary>
    Public Sub Data_東莞_系統頁面_取回(ByVal dgv As Vic.VDataGridView, ByVal ee識別頁面 As EI_識別頁面, ByVal ss預設值 As String)
        Using DC11 As New DC11系統設定DataContext(ConnString)
            DC11.Take_系統參數_員工頁面_取回(dgv, ee識別頁面, ss預設值)
        End Using
    End Sub

    Public Sub Data_東莞_系統頁面_存檔(ByVal dgv As Vic.VDataGridView, ByVal ee識別頁面 As EI_識別頁面)
        Using DC11 As New DC11系統設定DataContext(ConnString)
            DC11.Take_系統參數_員工頁面_存檔(dgv, ee識別頁面)
        End Using
    End Sub
#End Region

#Region "品號配方 ----- Data_東莞_配方_ForD12_ArrX42序號 Data_東莞_配方_出貨  , Data_東莞_配方_客戶料號  , Data_東莞_配方_對應數量"

    ' 【依製作序號】  2/4 【依工單編號】

    Public Function Data_東莞_配方_ForD12_ArrX42序號(ByVal nnX42A As Integer) As Integer()
        ' Returns nnX42A itself first, followed by its component rows marked 出貨 and sorted by 順序
        ' then X42序號B. The self row (B = A) is excluded from the components, so it is not listed
        ' twice. For example, A = 10 with shipped components 12 (順序 1) and 11 (順序 2) gives {10,
        ' 12, 11}. The result always has at least one element.
        Dim mm_return As New List(Of Integer)
        Using DC612 As New DC612產品配方DataContext(ConnString)
            Dim Table As System.Data.Linq.Table(Of frm.A1.DC612.X42產品配方) = DC612.X42產品配方
            '-----
            Dim nnX42B() As Integer = (From r In Table _
                                       Where r.X42序號A = nnX42A _
                 AndAlso r.X42序號B <> nnX42A _
                 AndAlso r.出貨 = True _
                                       Order By r.順序, r.X42序號B _
                                       Select r.X42序號B).ToArray
            ' 結果集合
            mm_return.Add(nnX42A)
            mm_return.AddRange(nnX42B)
        End Using
        Return mm_return.ToArray
    End Function


    ''' <summary>
    ''' These three getters each read one column of the A→B formula row through DC612, in a context
    ''' that lives for the call.
    ''' </summary>
    Public Function Data_東莞_配方_出貨(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As Boolean
        Dim mm_return As Boolean = False
        Using DC612 As New DC612產品配方DataContext(ConnString)
            mm_return = DC612.Take_X42配方_出貨(nnX42A, nnX42B)
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_配方_客戶料號(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As String
        Dim mm_return As String = String.Empty
        Using DC612 As New DC612產品配方DataContext(ConnString)
            mm_return = DC612.Take_X42配方_客戶料號(nnX42A, nnX42B)
        End Using
        Return mm_return
    End Function

    Public Function Data_東莞_配方_對應數量(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As String
        Dim mm_return As String = String.Empty
        Using DC612 As New DC612產品配方DataContext(ConnString)
            mm_return = DC612.Take_X42配方_對應數量(nnX42A, nnX42B)
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Multiplies the order quantity by the ratio in ss對應數量, which may be "a/b" or a plain number,
    ''' and rounds the product through VFunction.RoundTo. For example, "1/4" with 100 gives 25.
    ''' Parse errors are swallowed, leaving the ratio at 1.
    ''' </summary>
    Public Function Data_東莞_配方_配比量(ByVal nn訂單數量 As Integer, ByVal ss對應數量 As String) As Integer
        Dim mm_相除 As Decimal = 1@
        Dim mm_return As Integer
        '----
        Try
            If Not String.IsNullOrEmpty(ss對應數量) Then
                Dim mm_Ix As Integer = ss對應數量.IndexOf("/")
                If mm_Ix > 0 Then
                    Dim mm_A As Decimal = CInt(ss對應數量.Substring(0, mm_Ix))
                    Dim mm_B As Decimal = CInt(ss對應數量.Substring(mm_Ix + 1))
                    If mm_A > 0 AndAlso mm_B > 0 Then
                        ' The fraction is used only when both parts are positive. "0/5" keeps the
                        ' ratio at 1.
                        mm_相除 = Math.Round(mm_A / mm_B, 8, MidpointRounding.AwayFromZero)
                    End If
                Else
                    ' Unlike Data_東莞_配方_對應數量N, a plain number is rounded to a whole ratio here.
                    ' CInt uses banker's rounding, so "1.5" becomes 2 and "2.5" becomes 2. A value
                    ' of "0" or text starting with "/" gives a ratio of 0 and a result of 0.
                    mm_相除 = CInt(Val(ss對應數量))
                End If
            End If
        Catch ex As Exception
        End Try
        ' The product is rounded to 0 digits using rounding mode 1 of Vic.E0_進位取捨. The exact
        ' rounding rule is defined by VFunction.RoundTo.
        mm_return = CInt(VFunction.RoundTo(mm_相除 * nn訂單數量, CType(0, Vic.E0_截取位數), CType(1, Vic.E0_進位取捨)))
        Return mm_return
    End Function

    ''' <summary>
    ''' Decimal ratio parser. "a/b" with both parts positive gives a / b rounded to 8 places, so
    ''' "1/3" gives 0.33333333. A plain number keeps its fraction through Val, so "1.5" stays 1.5.
    ''' Empty input, or a result of 0, becomes 1.
    ''' </summary>
    Public Function Data_東莞_配方_對應數量N(ByVal ss對應數量 As String) As Decimal
        Dim mm_return As Decimal = 1@
        '----
        Try
            ' Any exception, such as non-integer text on either side of "/", is swallowed. In that
            ' case the ratio stays at 1.
            If Not String.IsNullOrEmpty(ss對應數量) Then
                Dim mm_Ix As Integer = ss對應數量.IndexOf("/")
                If mm_Ix > 0 Then
                    Dim mm_A As Decimal = CInt(ss對應數量.Substring(0, mm_Ix))
                    Dim mm_B As Decimal = CInt(ss對應數量.Substring(mm_Ix + 1))
                    If mm_A > 0 AndAlso mm_B > 0 Then
                        mm_return = Math.Round(mm_A / mm_B, 8, MidpointRounding.AwayFromZero)
                    End If
                Else
                    mm_return = Val(ss對應數量)
                End If
                ' 避免 0 X 0 = 0  ====> 預設換成 1
                If mm_return = 0 Then mm_return = 1
            End If
        Catch ex As Exception
        End Try
        Return mm_return
    End Function

    ''' <summary>
    ''' Parses a loss ratio the same way but defaults to 0, so empty input means no loss. A plain
    ''' number is taken as the ratio itself, so "5" means five times, not 5%, while "3/100" gives
    ''' 0.03. There is no Try block here, so non-integer text around "/" throws to the caller.
    ''' </summary>
    Public Function Data_東莞_配方_損耗比率N(ByVal ss損耗比率 As String) As Decimal
        Dim mm_相除 As Decimal = 0@
        '----
        If Not String.IsNullOrEmpty(ss損耗比率) Then
            Dim mm_Ix As Integer = ss損耗比率.IndexOf("/")
            If mm_Ix > 0 Then
                Dim mm_A As Decimal = CInt(ss損耗比率.Substring(0, mm_Ix))
                Dim mm_B As Decimal = CInt(ss損耗比率.Substring(mm_Ix + 1))
                If mm_A > 0 AndAlso mm_B > 0 Then
                    mm_相除 = Math.Round(mm_A / mm_B, 8, MidpointRounding.AwayFromZero)
                End If
            Else
                mm_相除 = Val(ss損耗比率)
            End If
        End If
        Return mm_相除
    End Function

    ' 計算 D11訂單
    Public Function Data_東莞_訂單_損耗量(ByVal nnX42 As Integer, ByVal nn訂單數量 As Integer) As Integer
        Dim mm_return As Integer = nn訂單數量
        If nnX42 > 0 AndAlso nn訂單數量 > 0 Then
            Using DC612 As New DC612產品配方DataContext(ConnString)
                Dim Table As System.Data.Linq.Table(Of frm.A1.DC612.X42產品配方) = DC612.X42產品配方
                '-----
                Dim X42產品配方 As frm.A1.DC612.X42產品配方 = (From r In Table _
                                                       Where r.X42序號A = nnX42 _
                 AndAlso r.X42序號B = nnX42 _
                                                       Select r).FirstOrDefault
                ' The row's 損耗大於 column is passed as the upper limit (nn損耗至多).
                If Not X42產品配方 Is Nothing Then mm_return = Data_東莞_訂單_損耗量(nn訂單數量, X42產品配方.損耗比率, X42產品配方.損耗至少, X42產品配方.損耗大於)
            End Using
        End If
        Return mm_return
    End Function


    ''' <summary>
    ''' Loss is the ratio times the quantity, rounded, then clamped. The minimum is applied first
    ''' and the maximum second, so a maximum below the minimum wins, and a maximum of 0 forces the
    ''' loss to 0. For example, 0.03 × 1000 gives 30. A minimum of 50 raises it to 50, and a maximum
    ''' of 40 then lowers it to 40.
    ''' </summary>
    Public Function Data_東莞_訂單_損耗量(ByVal nn訂單數量 As Integer, _
                                          ByVal ss損耗比率 As String, _
                                          ByVal nn損耗至少 As Integer, _
                                          ByVal nn損耗至多 As Integer) As Integer
        Dim mm_相除 As Decimal = Data_東莞_配方_損耗比率N(ss損耗比率)
        Dim mm_return As Integer = CInt(VFunction.RoundTo(mm_相除 * nn訂單數量, CType(0, Vic.E0_截取位數), CType(1, Vic.E0_進位取捨)))
        '-----
        mm_return = If(mm_return < nn損耗至少, nn損耗至少, mm_return)
        mm_return = If(mm_return > nn損耗至多, nn損耗至多, mm_return)
        Return mm_return
    End Function

    ''' <summary>
    ''' Reads the A→B ratio text from DC612 and scales the quantity with the Decimal parser. A
    ''' missing or zero ratio therefore leaves the quantity unchanged, apart from rounding.
    ''' </summary>
    Public Function Data_東莞_訂單_配比量(ByVal nnX42A As Integer, ByVal nnX42B As Integer, ByVal nn訂單數量 As Integer) As Integer
        Dim mm_相除 As Decimal
        Dim mm_return As Integer = nn訂單數量
        Using DC612 As New DC612產品配方DataContext(ConnString)
            Dim ss對應數量 As String = DC612.Take_X42配方_對應數量(nnX42A, nnX42B)
            mm_相除 = Data_東莞_配方_對應數量N(ss對應數量)
            mm_return = CInt(VFunction.RoundTo(mm_相除 * nn訂單數量, CType(0, Vic.E0_截取位數), CType(1, Vic.E0_進位取捨)))
        End Using
        Return mm_return
    End Function

    ''' <summary>
    ''' Same scaling for ratio text the caller already holds. Empty or zero ratios count as 1.
    ''' </summary>
    Public Function Data_東莞_訂單_配比量(ByVal nn訂單數量 As Integer, ByVal ss對應數量 As String) As Integer
        Dim mm_相除 As Decimal = Data_東莞_配方_對應數量N(ss對應數量)
        Dim mm_return As Integer = CInt(VFunction.RoundTo(mm_相除 * nn訂單數量, CType(0, Vic.E0_截取位數), CType(1, Vic.E0_進位取捨)))
        Return mm_return
    End Function

    ''' <summary>
    ''' Computes quantity plus loss for an item. If the item has a self-paired formula row, that
    ''' row's ratio and loss settings are used. Otherwise the non-self components are checked in 順序,
    ''' X42序號B order, and the first one whose X42產品配件 record has 配件型別 0 supplies them. With no
    ''' usable row, or with non-positive inputs, the order quantity is returned unchanged.
    ''' </summary>
    Public Function Data_東莞_訂單_對應加損耗(ByVal nnX42 As Integer, ByVal nn訂單數量 As Integer) As Integer
        Dim mm_return As Integer = nn訂單數量
        '----
        If nnX42 > 0 AndAlso nn訂單數量 > 0 Then
            Using DC612 As New DC612產品配方DataContext(ConnString)
                Dim Table As System.Data.Linq.Table(Of frm.A1.DC612.X42產品配方) = DC612.X42產品配方
                '-----
                Dim X42產品配方 As frm.A1.DC612.X42產品配方 = (From r In Table _
                                                        Where r.X42序號A = nnX42 _
                               AndAlso r.X42序號B = nnX42 _
                                                        Select r).FirstOrDefault
                If X42產品配方 Is Nothing Then
                    Dim mm_X42序號B As Integer = 0
                    Dim mm_X42序號BArr() As frm.A1.DC612.X42產品配方 = (From r In Table _
                                                             Where r.X42序號A = nnX42 _
                              AndAlso r.X42序號B <> nnX42 _
                                                             Order By r.順序, r.X42序號B Select r).ToArray
                    Dim X42產品配件Table = DC612.X42產品配件
                    Dim X42產品配件 As frm.A1.DC612.X42產品配件 = Nothing
                    If mm_X42序號BArr.Count > 0 Then
                        '-----
                        For Ix As Integer = 0 To mm_X42序號BArr.Count - 1
                            mm_X42序號B = mm_X42序號BArr(Ix).X42序號B
                            ' SingleOrDefault throws if more than one X42產品配件 row shares this 序號.
                            ' It returns Nothing when there is none, and that component is then
                            ' skipped.
                            X42產品配件 = X42產品配件Table.SingleOrDefault(Function(r) r.序號 = mm_X42序號B)
                            If Not X42產品配件 Is Nothing AndAlso X42產品配件.配件型別 = 0 Then
                                mm_return = Data_東莞_訂單_對應加損耗(nn訂單數量, mm_X42序號BArr(Ix).對應數量, _
                                                                       mm_X42序號BArr(Ix).損耗比率, mm_X42序號BArr(Ix).損耗至少, mm_X42序號BArr(Ix).損耗大於)
                                Exit For
                            End If
                        Next
                    End If
                Else
                    mm_return = Data_東莞_訂單_對應加損耗(nn訂單數量, X42產品配方.對應數量, X42產品配方.損耗比率, X42產品配方.損耗至少, X42產品配方.損耗大於)
                End If
            End Using
        End If
        Return mm_return
    End Function

    ''' <summary>
    ''' Scales the order quantity by the ratio first, then computes the loss on the scaled quantity,
    ''' and returns their sum. For example, 100 with "2/1", loss "5/100", minimum 3 and maximum 50
    ''' gives 200 + 10 = 210.
    ''' </summary>
    Public Function Data_東莞_訂單_對應加損耗(ByVal nn訂單數量 As Integer, _
                                              ByVal ss對應數量 As String, _
                                              ByVal ss損耗比率 As String, _
                                              ByVal nn損耗至少 As Integer, _
                                              ByVal nn損耗至多 As Integer) As Integer
        Dim mm_return As Integer = 0
        Dim mm_對應數量 As Integer = Data_東莞_訂單_配比量(nn訂單數量, ss對應數量)
        Dim mm_損耗量 As Integer = Data_東莞_訂單_損耗量(mm_對應數量, ss損耗比率, nn損耗至少, nn損耗至多)
        '-----
        mm_return = mm_對應數量 + mm_損耗量
        Return mm_return
    End Function

#End Region

#Region "輸入 參數 , 第一個自動帶出 -----  紙張01自動帶出, 全檢膠片, 曬版帶正印, 上光正光, 任務頁面 -----  "

    ''' <summary>
    ''' Each 帶出 getter splits one SYS default-value setting on commas. An empty setting gives an
    ''' empty array, never Nothing.
    ''' </summary>
    Public Function Data_東莞_帶出01_紙張() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出01_面紙) Then mm_return = SYS.東莞_帶出01_面紙.Split(",")
        Return mm_return
    End Function

    Public Function Data_東莞_帶出03_全檢() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出03_膠片) Then mm_return = SYS.東莞_帶出03_膠片.Split(",")
        Return mm_return
    End Function

    Public Function Data_東莞_帶出05_印刷() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出05_正印) Then mm_return = SYS.東莞_帶出05_正印.Split(",")
        Return mm_return
    End Function

    ''' <summary>
    ''' Returns two arrays from SYS.東莞_帶出07_正光. The first is field 6 split on "=", and the second is
    ''' every comma field. For example, "a,b,c,d,e,f,x=y" gives {"x","y"} followed by all seven
    ''' fields. A setting with fewer than seven fields throws, which is caught with a beep, and an
    ''' empty list is returned.
    ''' </summary>
    Public Function Data_東莞_帶出07_上光() As List(Of String())
        Dim mm_return As New List(Of String())
        Dim mm_Arr1() As String
        Dim mm_Arr2() As String
        '----
        Try
            If Not String.IsNullOrEmpty(SYS.東莞_帶出07_正光) Then
                mm_Arr1 = SYS.東莞_帶出07_正光.Split(",")(6).Split("=")
                mm_Arr2 = SYS.東莞_帶出07_正光.Split(",")
                '-----
                mm_return.Add(mm_Arr1)
                mm_return.Add(mm_Arr2)
            End If
        Catch ex As Exception
            Console.Beep()
        End Try
        Return mm_return
    End Function

    Public Function Data_東莞_帶出10_軋盒() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出10_軋盒) Then mm_return = SYS.東莞_帶出10_軋盒.Split(",")
        Return mm_return
    End Function

    Public Function Data_東莞_帶出13_燙印() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出13_燙印) Then mm_return = SYS.東莞_帶出13_燙印.Split(",")
        Return mm_return
    End Function

    Public Function Data_東莞_帶出14_擊凸() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出14_擊凸) Then mm_return = SYS.東莞_帶出14_擊凸.Split(",")
        Return mm_return
    End Function

    ''' <summary>
    ''' Reads the SYS.東莞_帶出06_背印 setting.
    ''' </summary>
    Public Function Data_東莞_帶出06_運費() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出06_背印) Then mm_return = SYS.東莞_帶出06_背印.Split(",")
        Return mm_return
    End Function

    ''' <summary>
    ''' Reads the SYS.東莞_帶出08_背光 setting.
    ''' </summary>
    Public Function Data_東莞_帶出08_雜費() As String()
        Dim mm_return() As String = New String() {}
        If Not String.IsNullOrEmpty(SYS.東莞_帶出08_背光) Then mm_return = SYS.東莞_帶出08_背光.Split(",")
        Return mm_return
    End Function

#End Region

End Module
