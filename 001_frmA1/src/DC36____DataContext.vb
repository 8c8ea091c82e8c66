' Wraps a LINQ to SQL data context over the payroll and time-card database and adds lookup,
' calculation and form-filling helpers for the payroll screens. The table properties expose the
' employee, leave, shift, card, punch and salary-setting tables. Most helpers key on the employee
' sequence number (X01序號) and return 0, Nothing, False or an empty string when that number is not
' positive or no row matches. Annual-leave logic is layered: Take_取得年資算法 picks the seniority
' method, Take_特休年資 turns the hire date into seniority, and Take_特休日數, Take_特休開始 and Take_特休結束
' build on both. Pay-period dates come from Take_月份_起訖日期, which Take_月份_各個日期 and Take_員工到職日數
' reuse, and several helpers read shared SYS settings, so their results follow those settings.
Imports System.Data.Linq
Imports Vic

''' <summary>
''' The Database attribute names the database this context maps to; entity classes come from the
''' DC36 namespace.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="建明薪資")> _
Public Class DC36薪資刷卡DataContext
	Inherits System.Data.Linq.DataContext
	
	''' <summary>
	''' One attribute-based mapping source is shared by every instance, so the mapping metadata is
	''' built once rather than per context.
	''' </summary>
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()

  ''' <summary>
  ''' Parameterless form reads the connection string from application settings; the other overloads
  ''' let callers supply their own connection or mapping.
  ''' </summary>
  Public Sub New()
    MyBase.New(My.MySettings.Default.建明薪資ConnectionString1, mappingSource)
  End Sub

  Public Sub New(ByVal connection As String)
    MyBase.New(connection, mappingSource)
  End Sub

  Public Sub New(ByVal connection As System.Data.IDbConnection)
    MyBase.New(connection, mappingSource)
  End Sub

  Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
  End Sub

  Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
  End Sub

  ''' <summary>
  ''' Each table property returns the context's Table(Of T) for a DC36 entity; queries over it run
  ''' against the database only when enumerated or materialised (ToArray, ToList, Count,
  ''' FirstOrDefault and so on).
  ''' </summary>
  Public ReadOnly Property W12請假明細() As Table(Of DC36.W12請假明細)
    Get
      Return Me.GetTable(Of DC36.W12請假明細)()
    End Get
  End Property

  Public ReadOnly Property W03請假別() As Table(Of DC36.W03請假別)
    Get
      Return Me.GetTable(Of DC36.W03請假別)()
    End Get
  End Property

  Public ReadOnly Property W06特休年度() As Table(Of DC36.W06特休年度)
    Get
      Return Me.GetTable(Of DC36.W06特休年度)()
    End Get
  End Property

  Public ReadOnly Property W12請假明細V() As Table(Of DC36.W12請假明細V)
    Get
      Return Me.GetTable(Of DC36.W12請假明細V)()
    End Get
  End Property

  Public ReadOnly Property Tot薪資_月結部門() As Table(Of DC36.Tot薪資_月結部門)
    Get
      Return Me.GetTable(Of DC36.Tot薪資_月結部門)()
    End Get
  End Property

  Public ReadOnly Property Tot薪資_月結() As Table(Of DC36.Tot薪資_月結)
    Get
      Return Me.GetTable(Of DC36.Tot薪資_月結)()
    End Get
  End Property

  Public ReadOnly Property X01人事資料() As Table(Of DC36.X01人事資料)
    Get
      Return Me.GetTable(Of DC36.X01人事資料)()
    End Get
  End Property

  Public ReadOnly Property Tot薪資_年結() As Table(Of DC36.Tot薪資_年結)
    Get
      Return Me.GetTable(Of DC36.Tot薪資_年結)()
    End Get
  End Property

  Public ReadOnly Property Tot薪資_年度() As Table(Of DC36.Tot薪資_年度)
    Get
      Return Me.GetTable(Of DC36.Tot薪資_年度)()
    End Get
  End Property

  Public ReadOnly Property W04班別() As Table(Of DC36.W04班別)
    Get
      Return Me.GetTable(Of DC36.W04班別)()
    End Get
  End Property

  Public ReadOnly Property W08指定上班() As Table(Of DC36.W08指定上班)
    Get
      Return Me.GetTable(Of DC36.W08指定上班)()
    End Get
  End Property

  Public ReadOnly Property W04班別週() As Table(Of DC36.W04班別週)
    Get
      Return Me.GetTable(Of DC36.W04班別週)()
    End Get
  End Property

  Public ReadOnly Property WXX月份日期() As Table(Of DC36.WXX月份日期)
    Get
      Return Me.GetTable(Of DC36.WXX月份日期)()
    End Get
  End Property

  Public ReadOnly Property W07發卡() As Table(Of DC36.W07發卡)
    Get
      Return Me.GetTable(Of DC36.W07發卡)()
    End Get
  End Property

  Public ReadOnly Property W07發卡V() As Table(Of DC36.W07發卡V)
    Get
      Return Me.GetTable(Of DC36.W07發卡V)()
    End Get
  End Property

  Public ReadOnly Property Tot請假_月份() As Table(Of DC36.Tot請假_月份)
    Get
      Return Me.GetTable(Of DC36.Tot請假_月份)()
    End Get
  End Property

  Public ReadOnly Property Tot請假_年度() As Table(Of DC36.Tot請假_年度)
    Get
      Return Me.GetTable(Of DC36.Tot請假_年度)()
    End Get
  End Property

  Public ReadOnly Property W01薪資設定() As Table(Of DC36.W01薪資設定)
    Get
      Return Me.GetTable(Of DC36.W01薪資設定)()
    End Get
  End Property

  Public ReadOnly Property W09其他項目() As Table(Of DC36.W09其他項目)
    Get
      Return Me.GetTable(Of DC36.W09其他項目)()
    End Get
  End Property

  Public ReadOnly Property W11薪資明細() As Table(Of DC36.W11薪資明細)
    Get
      Return Me.GetTable(Of DC36.W11薪資明細)()
    End Get
  End Property

  Public ReadOnly Property W02調薪記錄() As Table(Of DC36.W02調薪記錄)
    Get
      Return Me.GetTable(Of DC36.W02調薪記錄)()
    End Get
  End Property

  Public ReadOnly Property W05特休假() As Table(Of DC36.W05特休假)
    Get
      Return Me.GetTable(Of DC36.W05特休假)()
    End Get
  End Property

  Public ReadOnly Property Tot特休_年度() As Table(Of DC36.Tot特休_年度)
    Get
      Return Me.GetTable(Of DC36.Tot特休_年度)()
    End Get
  End Property

  Public ReadOnly Property X01員工L() As Table(Of DC36.X01員工L)
    Get
      Return Me.GetTable(Of DC36.X01員工L)()
    End Get
  End Property

  Public ReadOnly Property W02眷屬資料() As Table(Of DC36.W02眷屬資料)
    Get
      Return Me.GetTable(Of DC36.W02眷屬資料)()
    End Get
  End Property

  Public ReadOnly Property W13刷卡明細() As Table(Of DC36.W13刷卡明細)
    Get
      Return Me.GetTable(Of DC36.W13刷卡明細)()
    End Get
  End Property

  Public ReadOnly Property W14調班明細() As Table(Of DC36.W14調班明細)
    Get
      Return Me.GetTable(Of DC36.W14調班明細)()
    End Get
  End Property

  Public ReadOnly Property W14調班明細V() As Table(Of DC36.W14調班明細V)
    Get
      Return Me.GetTable(Of DC36.W14調班明細V)()
    End Get
  End Property

  Public ReadOnly Property W08指定上班V() As Table(Of DC36.W08指定上班V)
    Get
      Return Me.GetTable(Of DC36.W08指定上班V)()
    End Get
  End Property

  Public ReadOnly Property W08指定上班週V() As Table(Of DC36.W08指定上班週V)
    Get
      Return Me.GetTable(Of DC36.W08指定上班週V)()
    End Get
  End Property

  Public ReadOnly Property W13刷卡明細V() As Table(Of DC36.W13刷卡明細V)
    Get
      Return Me.GetTable(Of DC36.W13刷卡明細V)()
    End Get
  End Property

  Public ReadOnly Property W13刷卡明細週V() As Table(Of DC36.W13刷卡明細週V)
    Get
      Return Me.GetTable(Of DC36.W13刷卡明細週V)()
    End Get
  End Property
	
  #Region "程式寫的 Function... Sub...."
  ''' <summary>
  ''' Returns the hire date for an employee, or Nothing for a non-positive number or an unknown
  ''' employee. SingleOrDefault throws if more than one X01員工L row shares the same 序.
  ''' </summary>
  Public Function Take_到職日期(ByVal nnX01序號 As Integer) As Date?
    Take_到職日期 = Nothing
    If nnX01序號 <= 0 Then Return Nothing
    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return Nothing
    Return c.到職日期

  End Function

  ''' <summary>
  ''' Looks up the leave-entitlement row for the employee's seniority: rows are sorted by 滿年
  ''' descending and the first one not above the seniority wins. For example, with seniority 3.2 and
  ''' 滿年 rows 1, 2, 3 and 5, the row for 3 supplies 日數.
  ''' </summary>
  Public Function Take_特休日數(ByVal nnYYYY As Integer, ByVal nnX01序號 As Integer) As Integer
    Take_特休日數 = 0
    If nnX01序號 <= 0 Then Return 0
    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return 0
    Dim nn年資 = Take_特休年資(nnYYYY, nnX01序號)
    ' Seniority under half a year earns no entitlement, whatever W05特休假 holds.
    If Convert.ToDouble(nn年資) < 0.5 Then Return 0
    Dim d1 = (From r In W05特休假 Where r.滿年 <= nn年資 Order By r.滿年 Descending Select r).ToArray
    If d1.Count > 0 Then
      Take_特休日數 = d1(0).日數
    End If
    
  End Function

  ''' <summary>
  ''' Totals the minutes of 特休假 leave records that lie wholly inside the range: a record counts only
  ''' if its start date is on or after ddDate1 and its end date on or before ddDate2, with times of
  ''' day ignored.
  ''' </summary>
  Public Function Take_特休已休日數(ByVal nnX01序號 As Integer, ByVal ddDate1 As Date, ByVal ddDate2 As Date) As Decimal
    Take_特休已休日數 = 0
    If nnX01序號 <= 0 Then Return 0
    Dim s請假別 As String = "特休假"
    Dim n1 = (From r In W12請假明細 Where r.X01序號 = nnX01序號 AndAlso r.請假別 = s請假別 AndAlso
             r.起始日期時間.Date >= ddDate1.Date AndAlso r.終止日期時間.Date <= ddDate2.Date
             Select r.分鐘數).ToArray
    For ii = 0 To n1.Count - 1
      Take_特休已休日數 += n1(ii)
    Next
    ' The minute total is passed to VFunction.Slash with 480 (8 × 60) minutes, -3 and 0, and that
    ' result becomes the returned value.
    Take_特休已休日數 = VFunction.Slash(Take_特休已休日數, 8 * 60, -3, 0)

  End Function

  ''' <summary>
  ''' Computes seniority as of a reference date in year nnYYYY. The date is built by adding today's
  ''' day-of-year to 1 January of nnYYYY, so if today is day 40 the reference date is 10 February of
  ''' nnYYYY. The method chosen by Take_取得年資算法 decides the formula, and any method other than 0 or 1
  ''' leaves the result at 0.
  ''' </summary>
  Public Function Take_特休年資(ByVal nnYYYY As Integer, ByVal nnX01序號 As Integer) As Decimal
    Take_特休年資 = 0D
    If nnX01序號 <= 0 Then Return 0
    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return 0

    Dim nn到職日期 As Date = c.到職日期
    Dim NowDate = Mai_現在時間()
    Dim NowYearDays As Integer = NowDate.DayOfYear
    Dim ddDate As New Date(nnYYYY, 1, 1)
    Dim d2 As Date = ddDate.AddDays(NowYearDays)

    Dim nn取得年資算法 As Integer = Take_取得年資算法(nnX01序號)
    Select Case nn取得年資算法
      ' Method 0 gives fractional years since hire, but only after more than 182 days. Hire
      ' 2011-01-01 with reference 2011-10-01 is 273 days, so the result is 273 / 365 ≈ 0.748.
      Case 0
        If d2.Date.Subtract(nn到職日期).TotalDays > 182D Then
          Take_特休年資 = d2.Subtract(nn到職日期).TotalDays / 365D
        End If

        Exit Select

      ' Method 1 counts whole years from 1 January of the year after the hire year. Hire
      ' 2009-02-15 gives 2010-01-01; a reference of 2012-03-01 is 790 days later, and Int(790 /
      ' 365) = 2. Up to 365 days leaves 0.
      Case 1
        Dim d1 As Date = nn到職日期.AddYears(1)
        Dim nn第一年的第一天 As New Date(d1.Year, 1, 1)
        If d2.Date.Subtract(nn第一年的第一天).TotalDays > 365D Then
          Take_特休年資 = Int(d2.Subtract(nn第一年的第一天).TotalDays / 365D)
        End If
        Exit Select

    End Select

  End Function

  ''' <summary>
  ''' Maps a date to its leave year. When pay months start on a day after the 1st, a January date
  ''' before that day still belongs to the previous year. With a start day of 25, 2011-01-10 maps to
  ''' 2010 and 2011-01-25 maps to 2011; other months are never shifted.
  ''' </summary>
  Public Function Take_特休年度(ByVal ddDate As Date) As Integer
    Take_特休年度 = ddDate.Year

    ' 表示 薪資 是以 每月 指定某一號 做結算的
    ' 例如 25號 ... 26 ~ 25號 之間 算一個月
    If SYS.薪資_每月_第1天日期 > 1 Then
      If ddDate.Month = 1 AndAlso ddDate.Day < SYS.薪資_每月_第1天日期 Then
        Take_特休年度 -= 1
      End If
    End If

  End Function

  ''' <summary>
  ''' Finds the start of the current anniversary-based leave year. Today's month/day is compared
  ''' with the hire month/day, both placed in 2000, a leap year, so 29 February can be built. If
  ''' today is past the anniversary, the anniversary in nnYYYY is returned; otherwise the one in
  ''' nnYYYY - 1. Returns Nothing when no hire date is given.
  ''' </summary>
  Private Function subpp標準_特休假_開始的那一天(ByVal nnYYYY As Integer, ByVal dd到職日期 As Date?) As Date?
    subpp標準_特休假_開始的那一天 = Nothing

    If Not dd到職日期 Is Nothing Then
      Dim dd1 As New Date(2000, Mai_現在時間.Date.Month, Mai_現在時間.Date.Day)
      Dim dd2 As New Date(2000, dd到職日期.Value.Month, dd到職日期.Value.Day)

      If dd1 > dd2 Then
        Dim Date6 = New Date(nnYYYY, dd到職日期.Value.Month, dd到職日期.Value.Day)
        subpp標準_特休假_開始的那一天 = Date6
      Else
        Dim Date6 = New Date(nnYYYY - 1, dd到職日期.Value.Month, dd到職日期.Value.Day)
        subpp標準_特休假_開始的那一天 = Date6
      End If

    End If
  End Function

  ''' <summary>
  ''' Mirror of the start-day helper: returns the day before the next anniversary. With hire
  ''' month/day 12/25, today 06/01 and nnYYYY 2007, the start is 2006-12-25 and this returns
  ''' 2007-12-24, so the pair spans one year.
  ''' </summary>
  Private Function subpp標準_特休假_結束的那一天(ByVal nnYYYY As Integer, ByVal dd到職日期 As Date?) As Date?

    subpp標準_特休假_結束的那一天 = Nothing

    If Not dd到職日期 Is Nothing Then
      Dim dd1 As New Date(2000, Mai_現在時間.Date.Month, Mai_現在時間.Date.Day)
      Dim dd2 As New Date(2000, dd到職日期.Value.Month, dd到職日期.Value.Day)

      If dd1 > dd2 Then
        Dim Date6 = New Date(nnYYYY + 1, dd到職日期.Value.Month, dd到職日期.Value.Day)
        Dim Date1 As Date = Date6
        Date1 = Date1.AddDays(-1)
        subpp標準_特休假_結束的那一天 = Date1
      Else
        Dim Date2 = New Date(nnYYYY, dd到職日期.Value.Month, dd到職日期.Value.Day)
        Dim Date6 As Date = Date2
        Date6 = Date6.AddDays(-1)
        subpp標準_特休假_結束的那一天 = Date6
      End If

    End If
  End Function

  ''' <summary>
  ''' Resolves the seniority method. A global setting of 0 or 1 applies to everyone. A setting of 2
  ''' defers to the employee's own W01薪資設定.年資算法. Any other setting, or a 2 with no W01 row, yields
  ''' 0.
  ''' </summary>
  Public Function Take_取得年資算法(ByVal nnX01序號 As Integer) As Integer
    Take_取得年資算法 = 0
    Select Case SYS.薪資_特休_年資算法
      Case 0, 1
        '		0="標準_特休假(到職日期為 2009/02/15 , 則 計算年資的 日期會是 2010/02/15...  2011/02/15 ... 年資的 滿一年就算是 年資; 每一次的計算 年資 是以 第一年的第一天為 0.05 年)"
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        Return SYS.薪資_特休_年資算法

      Case 2
        '		0="標準_特休假(到職日期為 2009/02/15 , 則 計算年資的 日期會是 2010/02/15...  2011/02/15 ... 年資的 滿一年就算是 年資; 每一次的計算 年資 是以 第一年的第一天為 0.05 年)"
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        Dim c = (From r In W01薪資設定 Where r.X01序號 = nnX01序號).SingleOrDefault
        If Not c Is Nothing Then
          Return c.年資算法
        End If

    End Select

  End Function

  ''' <summary>
  ''' Start date of the employee's leave period in nnYYYY, or Nothing when the employee is unknown,
  ''' has no hire date, or has too little seniority. It reuses Take_特休年資 and Take_取得年資算法, so it
  ''' follows the same reference date and method.
  ''' </summary>
  Public Function Take_特休開始(ByVal nnYYYY As Integer, ByVal nnX01序號 As Integer) As Date?
    Take_特休開始 = Nothing
    If nnX01序號 <= 0 Then Return Nothing

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return Nothing

    Dim nn到職日期 As Date? = Take_到職日期(nnX01序號)
    Dim nn年資 As Decimal = Take_特休年資(nnYYYY, nnX01序號)
    Dim nn取得年資算法 As Integer = Take_取得年資算法(nnX01序號)

    If nn到職日期 Is Nothing Then Exit Function

    Select Case nn取得年資算法
      Case 0
        '		0="標準_特休假(到職日期為 2009/02/15 , 則 計算年資的 日期會是 2010/02/15...  2011/02/15 ... 年資的 滿一年就算是 年資; 每一次的計算 年資 是以 第一年的第一天為 0.05 年)"
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        If nn年資 > 1 Then
          '代表是 到職每月為 12/25 ，前一年為 95年12月25日 ，今年為 96年12月25日 ==> 特休開始日
          Take_特休開始 = subpp標準_特休假_開始的那一天(nnYYYY, nn到職日期)
        ElseIf Convert.ToDouble(nn年資) > 0.5 Then
          ' Between half a year and one year of seniority, the period starts 184 days after the
          ' anniversary-based start day.
          Take_特休開始 = subpp標準_特休假_開始的那一天(nnYYYY, nn到職日期).Value.Date.AddDays(184)
        Else
          ' 包括 0 ~ 0.49 歲 ，未計算
        End If

        Exit Select

      ' Method 1 measures from today, not from nnYYYY. The period only opens once today is more
      ' than 365 days past 1 January of the year after the hire year.
      Case 1
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        Dim d1 As Date = nn到職日期.Value.AddYears(1)
        Dim nn第一年的第一天 As New Date(d1.Year, 1, 1)
        Dim nn現在時間 = Mai_現在時間()
        Dim nn間隔日期 As TimeSpan = nn現在時間.Date.Subtract(nn第一年的第一天) ' 到職一年後，才開始計算第一年(從第一年開始算)
        If nn間隔日期.TotalDays > 365D Then
          ' Values below 2 mean calendar months, so the leave year starts on 1 January. Otherwise
          ' it starts on the pay-month start day in January of nnYYYY; for nnYYYY 2011 and day 25
          ' that is 2011-01-25, paired with an end date of 2012-01-24 from Take_特休結束.
          If SYS.薪資_每月_第1天日期 < 2 Then
            ' 直接 1/1 開始, 12/31 結束
            Dim dd = New Date(nnYYYY, 1, 1)
            Take_特休開始 = dd
          Else
            ' 非 1/1 , 例如 25號開始算, 算到隔年 24號 ! (任何一個 年度 計算...... 均是 從 上一個年度的 25號... -> 這一個 年度的 24號為 1年  !!)
            '如 2011/1年為 2010/01/25 ~ 2011/01/24 為 2011年的 第1年 !
            Take_特休開始 = New Date(nnYYYY, 1, SYS.薪資_每月_第1天日期)
          End If
        Else
          ' 包括 0 ~ 0.99 歲
        End If

        Exit Select

    End Select

  End Function

  ''' <summary>
  ''' End date matching Take_特休開始 for the same year and employee, with the same guards and the same
  ''' seniority thresholds per method.
  ''' </summary>
  Public Function Take_特休結束(ByVal nnYYYY As Integer, ByVal nnX01序號 As Integer) As Date?
    Take_特休結束 = Nothing
    If nnX01序號 <= 0 Then Return Nothing

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return Nothing

    Dim nn到職日期 As Date? = Take_到職日期(nnX01序號)
    Dim nn年資 As Decimal = Take_特休年資(nnYYYY, nnX01序號)
    Dim nn取得年資算法 As Integer = Take_取得年資算法(nnX01序號)

    If nn到職日期 Is Nothing Then Exit Function

    Select Case nn取得年資算法
      Case 0
        '		0="標準_特休假(到職日期為 2009/02/15 , 則 計算年資的 日期會是 2010/02/15...  2011/02/15 ... 年資的 滿一年就算是 年資; 每一次的計算 年資 是以 第一年的第一天為 0.05 年)"
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        'CASE 標準_特休假
        If nn年資 > 1 Then
          Take_特休結束 = subpp標準_特休假_結束的那一天(nnYYYY, nn到職日期)
        ElseIf Convert.ToDouble(nn年資) > 0.5 Then
          ' In the first year (seniority above 0.5 but not above 1), the period ends the day
          ' before the first hire anniversary; hire 2010-03-10 gives 2011-03-09.
          Take_特休結束 = nn到職日期.Value.Date.AddYears(1).AddDays(-1)
        Else
          ' 包括 0 ~ 0.49 歲 ，未計算
        End If

        Exit Select

      Case 1
        '    ,1="每年的最後一天計算_特休假(台灣 .... 一律採用 1/1 ~  12/31 來 計算 年資) ... 計算年資處理 ; (這種處理, 無 99年 就不可能有 100 年......可能直接跳 110年的 !)"
        Dim d1 As Date = nn到職日期.Value.AddYears(1)
        Dim nn第一年的第一天 As New Date(d1.Year, 1, 1)
        Dim nn現在時間 = Mai_現在時間()
        Dim nn間隔日期 As TimeSpan = nn現在時間.Date.Subtract(nn第一年的第一天) ' 到職一年後，才開始計算第一年
        If nn間隔日期.TotalDays > 365D Then
          ' Values below 2 end the period on 31 December of nnYYYY. Otherwise it ends the day
          ' before the start day in January of the next year; day 25 with nnYYYY 2011 gives
          ' 2012-01-24.
          If SYS.薪資_每月_第1天日期 < 2 Then
            ' 直接 1/1 開始, 12/31 結束
            Dim dd = New Date(nnYYYY, 12, 31)
            Take_特休結束 = dd
          Else
            ' 非 1/1 , 例如 25號開始算, 算到隔年 24號 ! (任何一個 年度 計算...... 均是 從 上一個年度的 25號... -> 這一個 年度的 24號為 1年  !!)
            '如 2011/1年為 2010/01/25 ~ 2011/01/24 為 2011年的 第1年 !
            Take_特休結束 = New Date(nnYYYY + 1, 1, SYS.薪資_每月_第1天日期 - 1)
          End If
        Else
          ' 包括 0 ~ 0.49 歲
        End If

        Exit Select

    End Select

  End Function

  ''' <summary>
  ''' When the global method is 2 (per employee) but no W01薪資設定 row asks for a method above 0, it
  ''' falls back to method 0. The change is made both in memory and in the stored setting through
  ''' SYS.SetValue.
  ''' </summary>
  Public Sub Take_特休調整年資算法()
    If SYS.薪資_特休_年資算法 <> 2 Then Exit Sub
    Dim c = (From r In W01薪資設定 Where r.年資算法 > 0).FirstOrDefault
    If c Is Nothing Then
      SYS.薪資_特休_年資算法 = 0
      SYS.SetValue(2316, SYS.薪資_特休_年資算法, Nothing)
    End If

  End Sub

  ''' <summary>
  ''' Proposes the next employee code after the highest existing one, optionally within a prefix
  ''' group. Codes are compared as text, so "A9" sorts above "A10". For example, with group "A" and
  ''' highest "A0099-2", the prefix is stripped to "0099-2", cut at the dash to "0099", incremented
  ''' to 100, padded to "0100" and returned as "A0100". Returns an empty string when no code matches
  ''' or the remainder is not numeric.
  ''' </summary>
  Public Function GetNew員工代號(ByVal ssGroup As String) As String
    Dim rr As DC36.X01人事資料 = Nothing

    If String.IsNullOrEmpty(ssGroup) Then
      rr = (From r In X01人事資料 Order By r.代號 Descending Select r).FirstOrDefault
    Else
      rr = (From r In X01人事資料 Where r.代號.StartsWith(ssGroup) Order By r.代號 Descending Select r).FirstOrDefault
    End If

    If rr Is Nothing Then
      Return String.Empty
    End If
    GetNew員工代號 = rr.代號
    If Not String.IsNullOrEmpty(ssGroup) Then
      ' The prefix is removed only when the code is longer than it; a code equal to the prefix is
      ' kept whole.
      If GetNew員工代號.Length > ssGroup.Length Then
        GetNew員工代號 = GetNew員工代號.Substring(ssGroup.Length)
      End If
    End If

    If GetNew員工代號.Contains("-") Then
      ' Only the part before the first dash is incremented, unless that part is empty.
      If Not String.IsNullOrEmpty(GetNew員工代號.Split("-")(0)) Then
        GetNew員工代號 = GetNew員工代號.Split("-")(0)
      End If
    End If

    If Not IsNumeric(GetNew員工代號) Then Return String.Empty
    Dim n1 As Double = Val(GetNew員工代號) + 1
    ' Zero-padding keeps the original width; a result wider than the old part, such as 999
    ' becoming 1000, simply grows longer.
    GetNew員工代號 = n1.ToString.PadLeft(GetNew員工代號.Length, "0")

    GetNew員工代號 = ssGroup & GetNew員工代號
  End Function

  ''' <summary>
  ''' Returns the first and last day of a pay month as "yyyy-MM-dd" strings. The input must hold the
  ''' year in characters 0-3 and the month in characters 5-6, as in "2011-03". A start-day setting
  ''' outside 2..31 means calendar months.
  ''' </summary>
  Public Function Take_月份_起訖日期(ByVal ssYYYY_MM As String) As String()

    Dim ss As String() = New String() {"", ""}
    If SYS.薪資_每月_第1天日期 < 2 OrElse SYS.薪資_每月_第1天日期 > 31 Then
      '以 1號 至 本月 最後一天
      Dim dd1 As New Date(CInt(ssYYYY_MM.Substring(0, 4)), CInt(ssYYYY_MM.Substring(5, 2)), 1)
      Dim dd2 As Date = Data_本月最後一天日期(dd1)
      ss(0) = dd1.ToString("yyyy-MM-dd")
      ss(1) = dd2.ToString("yyyy-MM-dd")
    Else
      '以 某一號 至 下一個月 的 某一號
      Dim dd1 As Date = New Date(CInt(ssYYYY_MM.Substring(0, 4)), CInt(ssYYYY_MM.Substring(5, 2)), 1)
      ' Custom pay months run from the start day in the previous month to the day before it in the
      ' named month: "2011-03" with day 26 gives 2011-02-26 to 2011-03-25. AddMonths(-1) carries
      ' January back into December of the previous year.
      Dim dd2 As New Date(dd1.AddMonths(-1).Year, dd1.AddMonths(-1).Month, SYS.薪資_每月_第1天日期)
      Dim dd3 As New Date(CInt(ssYYYY_MM.Substring(0, 4)), CInt(ssYYYY_MM.Substring(5, 2)), SYS.薪資_每月_第1天日期 - 1)
      ss(0) = dd2.ToString("yyyy-MM-dd")
      ss(1) = dd3.ToString("yyyy-MM-dd")
    End If
    Return ss
  End Function

  ''' <summary>
  ''' Parses the two boundary strings back into dates and lists every day from the first to the last
  ''' inclusive. The "2011-03" / day-26 period yields 28 dates: 3 in February and 25 in March.
  ''' </summary>
  Public Function Take_月份_各個日期(ByVal ssYYYY_MM As String) As Date()
    Dim nn(-1) As Date

    Dim list As New List(Of Date)
    Dim ArrayD() = Take_月份_起訖日期(ssYYYY_MM)
    Dim d1 As New Date(CInt(ArrayD(0).Substring(0, 4)), CInt(ArrayD(0).Substring(5, 2)), CInt(ArrayD(0).Substring(8, 2)))
    Dim d4 As New Date(CInt(ArrayD(1).Substring(0, 4)), CInt(ArrayD(1).Substring(5, 2)), CInt(ArrayD(1).Substring(8, 2)))

    Dim ii As Integer = 0
    Do
      Dim d3 As Date = d1.AddDays(ii)
      If d3 > d4 Then Exit Do
      list.Add(d3)
      ii += 1
    Loop

    nn = list.ToArray
    Return nn

  End Function

  ''' <summary>
  ''' Fills a ListBox with one entry per day of the pay month. Each label is the day number, the
  ''' weekday abbreviation with "星期" removed, the punch-record count and the holiday text from a
  ''' separate DC11系統設定DataContext. The bound value is the date, and the first day is selected.
  ''' </summary>
  Public Sub Take_月份_各個日期_ListBox(ByVal ssYYYYMM As String, ByVal Lst As ListBox)
    System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
    Dim DC11 As New DC11系統設定DataContext(VFunction.ConnString)

    Dim ArrayD() = Take_月份_各個日期(ssYYYYMM)
    Dim list As New List(Of DC36.WXX月份日期)

    For ii = 0 To ArrayD.Count - 1
      Dim rr As New DC36.WXX月份日期
      rr.日期 = ArrayD(ii)
      With rr
        ' For each day this runs one count query and one holiday lookup, so the number of database
        ' round trips grows with the number of days in the period.
        .標示 = .日期.ToString("dd") & .日期.ToString("(ddd) ").Replace("星期", "") & subp刷卡資料筆數(rr.日期) & " " & DC11.Take_例假定義(rr.日期)
      End With

      list.Add(rr)
    Next

    With Lst
      .DataSource = list
      .DisplayMember = "標示"
      .ValueMember = "日期"
      .SelectedIndex = 0
    End With

    DC11 = Nothing
    System.Windows.Forms.Cursor.Current = Cursors.Default

  End Sub

  ''' <summary>
  ''' Counts punch records for one day, using the daily view or the weekly-shift view according to
  ''' SYS.薪資_刷卡_取用上班別. The views' 日期 is compared with a "yyyy-MM-dd" string, and a single space is
  ''' returned when there are none, which keeps the list label spacing.
  ''' </summary>
  Private Function subp刷卡資料筆數(ByVal ddDate As Date) As String
    subp刷卡資料筆數 = " "
    Dim ssDate As String = ddDate.ToString("yyyy-MM-dd")

    If SYS.薪資_刷卡_取用上班別 = 0 Then
      Dim q = From r In W13刷卡明細V Where r.日期 = ssDate Select r
      If q.Count > 0 Then
        subp刷卡資料筆數 = q.Count.ToString
      End If
    Else
      '二: 週班將以其指定之上班/下班時間之眛行一次累加。
      Dim q = From r In W13刷卡明細週V Where r.日期 = ssDate Select r
      If q.Count > 0 Then
        subp刷卡資料筆數 = q.Count.ToString
      End If
    End If

    Return subp刷卡資料筆數
  End Function

  ''' <summary>
  ''' True only when the employee has a W01薪資設定 row; SingleOrDefault throws if there are several.
  ''' </summary>
  Public Function Take_W01參數(ByVal nnX01序號 As Integer) As Boolean
    Take_W01參數 = False
    If nnX01序號 <= 0 Then Return False

    Dim c = (From r In W01薪資設定 Where r.X01序號 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return False

    Take_W01參數 = True

  End Function

  ''' <summary>
  ''' Daily deduction rate. A positive stored 扣薪每日 wins. Otherwise the rate depends on 計薪別: monthly
  ''' is (salary + allowances 1-4) / 30; monthly-plus-hourly is salary plus allowances / 30; hourly
  ''' is salary × 8 plus allowances / 30. Any other 計薪別 gives 0.
  ''' </summary>
  Public Function Take_W01參數_扣薪每日(ByVal nnX01序號 As Integer) As Integer

    Take_W01參數_扣薪每日 = 0

    If nnX01序號 <= 0 Then Return 0

    Dim c = (From r In W01薪資設定 Where r.X01序號 = nnX01序號).SingleOrDefault

    If c Is Nothing Then Return 0

    Dim nn扣薪每日 = c.扣薪每日
    Dim nn薪資金 = c.薪資金
    Dim ny計薪別 = c.計薪別
    Dim nn津貼1 = c.津貼1
    Dim nn津貼2 = c.津貼2
    Dim nn津貼3 = c.津貼3
    Dim nn津貼4 = c.津貼4

    If nn扣薪每日 > 0 Then
      Return Convert.ToInt32(nn扣薪每日)
    End If

    Select Case ny計薪別
      Case 0 '月薪制
        ' 薪資金 ＋ (津貼 加總)
        Return CInt((nn薪資金 + nn津貼1 + nn津貼2 + nn津貼3 + nn津貼4) / 30)

      Case 1 '月薪加時薪制 ====
        Return nn薪資金 + CInt((nn津貼1 + nn津貼2 + nn津貼3 + nn津貼4) / 30)

      Case 2 '時薪制
        ' 薪資金 x 8 + (津貼)
        Return (nn薪資金 * 8) + CInt((nn津貼1 + nn津貼2 + nn津貼3 + nn津貼4) / 30)

    End Select

  End Function

  ''' <summary>
  ''' Matches the item name against the employee's configurable captions, deductions 5-8 first and
  ''' then allowances 5-8, and returns the amount next to the first caption that equals it. Returns
  ''' 0 when nothing matches or no W01 row exists.
  ''' </summary>
  Public Function Take_W01參數_津貼扣繳(ByVal nnX01序號 As Integer, ByVal ss項目名稱 As String) As Integer

    Take_W01參數_津貼扣繳 = 0

    If nnX01序號 <= 0 Then Return 0

    Dim c = (From r In W01薪資設定 Where r.X01序號 = nnX01序號).SingleOrDefault

    If c Is Nothing Then Return 0

    Select Case ss項目名稱
      Case c.扣繳5C : Return c.扣繳5
      Case c.扣繳6C : Return c.扣繳6
      Case c.扣繳7C : Return c.扣繳7
      Case c.扣繳8C : Return c.扣繳8

      Case c.津貼5C : Return c.津貼5
      Case c.津貼6C : Return c.津貼6
      Case c.津貼7C : Return c.津貼7
      Case c.津貼8C : Return c.津貼8
    End Select

  End Function

  ''' <summary>
  ''' Latest raise date for the employee; Nothing if there are no raise records.
  ''' </summary>
  Public Function Take_W02調薪記錄_調薪日期(ByVal nnX01序號 As Integer) As Date?
    Take_W02調薪記錄_調薪日期 = Nothing
    If nnX01序號 <= 0 Then Return Nothing

    Dim c1 = (From r In W02調薪記錄 Where r.X01序號 = nnX01序號
                 Order By r.調薪日期 Descending Take 1).ToList

    If c1.Count = 1 Then
      Return c1(0).調薪日期
    End If
  End Function

  ''' <summary>
  ''' Resolves an employee number by name first, then by code, taking the first match. Returns 0 for
  ''' empty input or when neither matches.
  ''' </summary>
  Public Function Take_員工序號(ByVal ss姓名或代號 As String) As Integer

    Dim nnX01序號 As Integer = 0
    If String.IsNullOrEmpty(ss姓名或代號) Then
      Return 0
    End If

    Dim c = (From r In X01員工L Where r.姓名 = ss姓名或代號).FirstOrDefault

    If c Is Nothing Then
      c = (From r In X01員工L Where r.代號 = ss姓名或代號).FirstOrDefault

      If c Is Nothing Then
        Return 0
      Else
        nnX01序號 = c.序
      End If
    Else
      nnX01序號 = c.序
    End If

    Return nnX01序號

  End Function

  Public Function Take_員工代號(ByVal nnX01序號 As Integer) As String
    Take_員工代號 = String.Empty
    If nnX01序號 <= 0 Then Return String.Empty

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault

    If c Is Nothing Then Return String.Empty

    Return c.代號
  End Function

  ''' <summary>
  ''' Numeric input is treated as a card number and resolved only through a card that has not been
  ''' returned (回收日期 empty). If no such card exists it returns empty without trying the name. Other
  ''' input is matched by name, where SingleOrDefault throws on duplicate names.
  ''' </summary>
  Public Function Take_員工代號(ByVal ss姓名或卡號 As String) As String
    Take_員工代號 = String.Empty
    If String.IsNullOrEmpty(ss姓名或卡號) Then
      Return Take_員工代號
    End If

    If IsNumeric(ss姓名或卡號) Then
      '解釋：卡號 與 刷卡記錄 之間 有關系，不能單就卡號就代表其 員工代號。
      ' 例：有張卡號，換過MM員工，卻仍有之前員工之刷卡記錄，而員工代號
      ' 會以卡號相同為員工代號來作檢查；而 MM 員工卻寫錯了 員工代號，
      ' 卻不被知，別的員工再使用相同卡號時，因為員工代號卻以 之前員工
      ' 代號來作認證，造成產生二次員工之刷卡記錄！造成二人員工同時員工時
      ' 以二人員工論時間，已非一人之員工，將被二人同時扣錢，使得薪資無誤！
      '
      ' 解決方法：一但離職（回收） 或 換卡號時，即 FORCE 換員工代號時，換後卻
      ' 取另一新卡號，而非相同卡號，如此已舊即以舊記錄，新即新員工，而不更改
      ' 舊員工記錄。
      Dim d = (From r In W07發卡V
                 Where r.卡片號碼 = ss姓名或卡號 AndAlso Not r.回收日期.HasValue).FirstOrDefault
      If d Is Nothing Then
        Return String.Empty
      Else
        Return d.代號
      End If
    End If

    Dim c = (From r In X01員工L Where r.姓名 = ss姓名或卡號).SingleOrDefault
    If c Is Nothing Then
      Return String.Empty
    Else
      Return c.代號
    End If

  End Function

  Public Function Take_員工姓名(ByVal nnX01序號 As Integer) As String

    Take_員工姓名 = String.Empty
    If nnX01序號 <= 0 Then Return String.Empty

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault

    If c Is Nothing Then Return String.Empty

    Return c.姓名
  End Function

  Public Function Take_員工部門(ByVal nnX01序號 As Integer) As String
    Take_員工部門 = String.Empty
    If nnX01序號 <= 0 Then Return String.Empty

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault

    If c Is Nothing Then Return String.Empty

    Return c.部門
  End Function

  ''' <summary>
  ''' True when the employee holds at least one card with no 回收日期, meaning a card not yet returned.
  ''' </summary>
  Public Function Take_W07發卡(ByVal nnX01序號 As Integer) As Boolean
    Take_W07發卡 = False
    If nnX01序號 <= 0 Then Return False

    Dim c = (From r In W07發卡 Where r.X01序號 = nnX01序號 AndAlso Not r.回收日期.HasValue).FirstOrDefault
    If c Is Nothing Then Return False
    Return True

  End Function

  ''' <summary>
  ''' Sequence number of the employee's first unreturned card, or 0.
  ''' </summary>
  Public Function Take_W07序號(ByVal nnX01序號 As Integer) As Integer
    Take_W07序號 = 0
    If nnX01序號 <= 0 Then Return 0

    Dim c = (From r In W07發卡 Where r.X01序號 = nnX01序號 AndAlso Not r.回收日期.HasValue).FirstOrDefault
    If c Is Nothing Then Return 0
    Return c.序

  End Function

  ''' <summary>
  ''' True when any shift assignment exists for the employee, whatever its dates.
  ''' </summary>
  Public Function Take_W08班別(ByVal nnX01序號 As Integer) As Boolean
    Take_W08班別 = False
    If nnX01序號 <= 0 Then Return False

    Dim c = (From r In W08指定上班 Where r.X01序號 = nnX01序號).FirstOrDefault
    If c Is Nothing Then Return False
    Return True
  End Function

  ''' <summary>
  ''' Days employed up to the pay-month end date, counting both ends. Hire 2011-03-10 with a period
  ''' ending 2011-03-25 gives 15 + 1 = 16. A hire date on or after the end date, like an unknown
  ''' employee, gives the default 31.
  ''' </summary>
  Public Function Take_員工到職日數(ByVal nnX01序號 As Integer, ByVal ssYYYY_MM As String) As Integer
    Take_員工到職日數 = 31

    If nnX01序號 <= 0 Then Return 31

    Dim c = (From r In X01員工L Where r.序 = nnX01序號).SingleOrDefault
    If c Is Nothing Then Return 31
    Dim ssArray() = Take_月份_起訖日期(ssYYYY_MM)
    Dim ssDDay() As String = ssArray(1).Split("-")
    Dim dd1 As New Date(CInt(ssDDay(0)), CInt(ssDDay(1)), CInt(ssDDay(2)))
    Dim dd2 As Date = c.到職日期

    If dd2 < dd1 Then Return CInt(dd1.Subtract(dd2).Days + 1)

  End Function

  ''' <summary>
  ''' Maps a card record's sequence number to its employee, but only while that card is still
  ''' unreturned.
  ''' </summary>
  Public Function Take_X01序號(ByVal nnW07序號 As Integer) As Integer
    Take_X01序號 = 0
    If nnW07序號 <= 0 Then Return 0

    Dim c = (From r In W07發卡 Where r.序 = nnW07序號 AndAlso Not r.回收日期.HasValue).FirstOrDefault
    If c Is Nothing Then Return 0
    Return c.X01序號

  End Function

  ''' <summary>
  ''' Maps a card number to the employee holding it now; returned cards are ignored, so a reissued
  ''' card number resolves to its current holder.
  ''' </summary>
  Public Function Take_X01序號(ByVal ss卡片號碼 As String) As Integer
    Take_X01序號 = 0
    If String.IsNullOrEmpty(ss卡片號碼) Then Return 0

    Dim c = (From r In W07發卡 Where r.卡片號碼 = ss卡片號碼 AndAlso Not r.回收日期.HasValue).FirstOrDefault
    If c Is Nothing Then Return 0
    Return c.X01序號

  End Function

  ''' <summary>
  ''' Returns the name of the pay type as the E36_計薪別 enum member. When one character is requested
  ''' and the type is not 2, only the first character is returned; type 2 always comes back as the
  ''' full name. Empty when the employee has no W01 row.
  ''' </summary>
  Public Function Take_員工計薪別S(ByVal nnX01 As Integer, Optional ByVal nn字數 As Integer = 2) As String
    Take_員工計薪別S = ""

    If nnX01 <= 0 Then Return ""

    Dim c = (From r In W01薪資設定 Where r.X01序號 = nnX01).FirstOrDefault
    If Not c Is Nothing Then
      If nn字數 = 1 AndAlso c.計薪別 <> 2 Then
        Take_員工計薪別S = CType(c.計薪別, E36_計薪別).ToString.Substring(0, 1)   ' 在計算時是時薪制，顯示時，仍要顯示為月薪制，為預防計薪別未更改之 BUG 會有。
      Else
        Take_員工計薪別S = CType(c.計薪別, E36_計薪別).ToString
      End If
    End If
  End Function

  ''' <summary>
  ''' Shift name in force for an employee on a date. Under the single-shift setting it uses the
  ''' latest assignment; if none is found, or its name is empty, it uses the shift with the earliest
  ''' 上班時間. Under the weekly setting there is no fallback, so the result can be empty.
  ''' </summary>
  Public Function Take_員工班別(ByVal nnX01 As Integer, ByVal d1 As Date) As String
    Take_員工班別 = ""

    If SYS.薪資_刷卡_取用上班別 = 0 Then
      ' 一： 單班為: 指定上班 之 上班及下班時間為 標準上下班時間。
      Dim c = Take_W08指定上班V(nnX01, d1)
      If Not c Is Nothing Then
        Take_員工班別 = c.班別
      End If
      If String.IsNullOrEmpty(Take_員工班別) Then
        Dim c1 = (From r In W04班別 Order By r.上班時間 Select r).Take(1).ToArray
        If c1.Count = 1 Then
          Take_員工班別 = c1(0).班別
        End If
      End If

    Else
      ' 二： 週班將以其指定之上班/下班時間之眛
      Dim c = Take_W08指定上班週V(nnX01, d1)
      If Not c Is Nothing Then
        Take_員工班別 = c.週班別
      End If
    End If

  End Function

  ''' <summary>
  ''' Most recent assignment that has a shift (W04序號 &gt; 0) and started on or before the date,
  ''' ignoring times of day. Later-dated assignments replace earlier ones from their start date.
  ''' </summary>
  Public Function Take_W08指定上班V(ByVal nnX01序號 As Integer, ByVal ddDate As Date) As DC36.W08指定上班V
    Take_W08指定上班V = Nothing

    Dim c = (From r In W08指定上班V Where r.X01序號 = nnX01序號 AndAlso r.W04序號 > 0 AndAlso
              r.起始日期.Date <= ddDate.Date Order By r.起始日期 Descending Select r).ToList
    If c.Count > 0 Then
      Return c(0)
    End If
    Return Nothing
  End Function

  ''' <summary>
  ''' Weekly-shift counterpart of Take_W08指定上班V, keyed on W04序號週 instead.
  ''' </summary>
  Public Function Take_W08指定上班週V(ByVal nnX01序號 As Integer, ByVal ddDate As Date) As DC36.W08指定上班週V
    Take_W08指定上班週V = Nothing
    Dim c = (From r In W08指定上班週V Where r.X01序號 = nnX01序號 AndAlso r.W04序號週 > 0 AndAlso
             r.起始日期.Date <= ddDate.Date Order By r.起始日期 Descending Select r).ToList
    If c.Count > 0 Then
      Return c(0)
    End If
    Return Nothing
  End Function

  ''' <summary>
  ''' True only for dates strictly after the recorded leaving date. On the leaving date itself, with
  ''' no leaving date, or for an unknown employee, it returns False.
  ''' </summary>
  Public Function Take_該日是否已離職(ByVal nnX01序號 As Integer, ByVal ddDate As Date) As Boolean
    Take_該日是否已離職 = False

    Dim q1 = (From r In X01人事資料 Where r.序 = nnX01序號).SingleOrDefault
    If q1 Is Nothing Then Return False
    If q1.離職日期 Is Nothing Then Return False
    If ddDate.Date > q1.離職日期.Value.Date Then Return True

  End Function

  Public Sub Take_請假別_ComBox(ByVal cbo As VicCombo)

    ' An empty leave-type table gets a blank placeholder with 序 0, so the combo still has an item
    ' to bind. SelectedIndex -1 then leaves the box unselected.
    Dim c1 = (From r In W03請假別 Order By r.順序 Select r).ToList
    If c1.Count = 0 Then
      c1.Insert(0, New DC36.W03請假別 With {.請假別 = "", .序 = 0})

    End If

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .vvBackColor = Color.Gold
      .MaxDropDownItems = 20

      ' DisplayMember and ValueMember are set before DataSource, so the control binds once with
      ' the right columns.
      .DisplayMember = "請假別"
      .ValueMember = "序"
      .DataSource = c1
      .SelectedIndex = -1
    End With

  End Sub

  Public Sub Take_班別_ComBox(ByVal cbo As VicCombo)
    ' Only shifts not marked 停用 are offered, ordered by start time, and the first one is
    ' preselected when any exist.
    Dim c1 = (From r In W04班別 Where r.停用 = False Order By r.上班時間 Select r).ToList

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .vvBackColor = Color.Gold
      .MaxDropDownItems = 20

      .DisplayMember = "班別"
      .ValueMember = "序"
      .DataSource = c1
    End With

    If cbo.Items.Count > 0 Then
      cbo.SelectedIndex = 0
    End If
  End Sub

  Public Sub Take_班別週_ComBox(ByVal cbo As VicCombo)
    ' Weekly shifts not marked 停用, ordered by name, with the first preselected when present.
    Dim c1 = (From r In W04班別週 Where r.停用 = False Order By r.週班別 Select r).ToList

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .vvBackColor = Color.Gold
      .MaxDropDownItems = 20

      .DisplayMember = "週班別"
      .ValueMember = "序"
      .DataSource = c1
    End With

    If cbo.Items.Count > 0 Then
      cbo.SelectedIndex = 0
    End If
  End Sub

  ''' <summary>
  ''' Inserts a new employee only when neither the code nor the name is already in use. Login fields
  ''' are seeded: 帳號 is set to the code, the password is blank and 權限 is 0. Birth and leaving dates
  ''' are stored without their time part. Returns True only after SubmitChanges succeeds; an
  ''' exception is logged and the method returns False.
  ''' </summary>
  Public Function Take_員工_新增一筆(ByVal s01分機號碼 As String,
                                     ByVal s02代號 As String,
                                     ByVal d03出生日期 As Date?,
                                     ByVal s04行動電話 As String,
                                     ByVal s05住家電話 As String,
                                     ByVal s06身分證號 As String,
                                     ByVal d07到職日期 As Date,
                                     ByVal s08姓名 As String,
                                     ByVal b09性別 As Boolean,
                                     ByVal b10相片 As Data.Linq.Binary,
                                     ByVal s11通訊地址 As String,
                                     ByVal s12連絡人 As String,
                                     ByVal s13連絡人電話 As String,
                                     ByVal s14連絡人關係 As String,
                                     ByVal s15部門 As String,
                                     ByVal s16備註 As String,
                                     ByVal s17郵遞區號 As String,
                                     ByVal s18電子信箱 As String,
                                     ByVal s19縣市鄉鎮 As String,
                                     ByVal s20職稱 As String,
                                     ByVal d21離職日期 As Date?,
                                     ByVal IssShow As Boolean) As Boolean

    Take_員工_新增一筆 = False

    Try
      System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

      Dim ss姓名 As String = s08姓名
      Dim ss員工代號 As String = s02代號
      Dim rrEXIST1 = (From r In X01人事資料 Where r.代號 = ss員工代號).FirstOrDefault
      Dim rrEXIST2 = (From r In X01人事資料 Where r.姓名 = ss姓名).FirstOrDefault
      If rrEXIST1 Is Nothing AndAlso rrEXIST2 Is Nothing Then
        Dim rr = New DC36.X01人事資料
        With rr
          .分機號碼 = s01分機號碼
          .代號 = ss員工代號
          If d03出生日期 Is Nothing Then
            .出生日期 = Nothing
          Else
            .出生日期 = d03出生日期.Value.Date
          End If
          .行動電話 = s04行動電話
          .住家電話 = s05住家電話
          .身分證號 = s06身分證號
          .到職日期 = d07到職日期
          .姓名 = ss姓名
          .性別 = b09性別
          .相片 = b10相片
          .通訊地址 = s11通訊地址
          .連絡人 = s12連絡人
          .連絡人電話 = s13連絡人電話
          .連絡人關係 = s14連絡人關係
          .部門 = s15部門
          .備註 = s16備註
          .郵遞區號 = s17郵遞區號
          .電子信箱 = s18電子信箱
          .縣市鄉鎮 = s19縣市鄉鎮
          .職稱 = s20職稱
          If d21離職日期 Is Nothing Then
            .離職日期 = Nothing
          Else
            .離職日期 = d21離職日期.Value.Date
          End If

          .帳號 = .代號
          .密碼 = ""
          .權限 = 0
        End With
        X01人事資料.InsertOnSubmit(rr)

        SubmitChanges()
        Take_員工_新增一筆 = True
      Else
        ' With IssShow set, each kind of clash shows its own message, so a clash on both code and
        ' name shows two messages.
        If IssShow Then
          If Not rrEXIST1 Is Nothing Then
            MsgBox("薪資系統 新增員工失敗 < 代號 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
          End If
          If Not rrEXIST2 Is Nothing Then
            MsgBox("薪資系統 新增員工失敗 < 姓名 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
          End If
        End If
      End If
    Catch ex As Exception
      ' Errors are logged rather than rethrown, and Finally restores the cursor in every case.
      App錯誤訊息.Write_錯誤訊息(ex)
    Finally
      System.Windows.Forms.Cursor.Current = Cursors.Default
    End Try

  End Function

  ''' <summary>
  ''' Updates the employee found by code; the code itself cannot change here. Every other field, the
  ''' photo included, is overwritten with the supplied values. The new name is not checked against
  ''' other employees. Returns False when the code is unknown or saving fails.
  ''' </summary>
  Public Function Take_員工_修改資料(ByVal s01分機號碼 As String,
                                     ByVal s02代號 As String,
                                     ByVal d03出生日期 As Date?,
                                     ByVal s04行動電話 As String,
                                     ByVal s05住家電話 As String,
                                     ByVal s06身分證號 As String,
                                     ByVal d07到職日期 As Date,
                                     ByVal s08姓名 As String,
                                     ByVal b09性別 As Boolean,
                                     ByVal b10相片 As Data.Linq.Binary,
                                     ByVal s11通訊地址 As String,
                                     ByVal s12連絡人 As String,
                                     ByVal s13連絡人電話 As String,
                                     ByVal s14連絡人關係 As String,
                                     ByVal s15部門 As String,
                                     ByVal s16備註 As String,
                                     ByVal s17郵遞區號 As String,
                                     ByVal s18電子信箱 As String,
                                     ByVal s19縣市鄉鎮 As String,
                                     ByVal s20職稱 As String,
                                     ByVal d21離職日期 As Date?) As Boolean

    Take_員工_修改資料 = False

    Try
      System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

      Dim ss員工代號 As String = s02代號
      Dim rr = (From r In X01人事資料 Where r.代號 = ss員工代號).FirstOrDefault
      If Not rr Is Nothing Then
        With rr
          .分機號碼 = s01分機號碼
          If d03出生日期 Is Nothing Then
            .出生日期 = Nothing
          Else
            .出生日期 = d03出生日期.Value.Date
          End If
          .行動電話 = s04行動電話
          .住家電話 = s05住家電話
          .身分證號 = s06身分證號
          .到職日期 = d07到職日期
          .姓名 = s08姓名
          .性別 = b09性別
          .相片 = b10相片
          .通訊地址 = s11通訊地址
          .連絡人 = s12連絡人
          .連絡人電話 = s13連絡人電話
          .連絡人關係 = s14連絡人關係
          .部門 = s15部門
          .備註 = s16備註
          .郵遞區號 = s17郵遞區號
          .電子信箱 = s18電子信箱
          .縣市鄉鎮 = s19縣市鄉鎮
          .職稱 = s20職稱
          If d21離職日期.HasValue Then
            .離職日期 = d21離職日期.Value.Date
          Else
            .離職日期 = Nothing
          End If
        End With

        SubmitChanges()
        Take_員工_修改資料 = True
      End If
    Catch ex As Exception
      App錯誤訊息.Write_錯誤訊息(ex)
    Finally
      System.Windows.Forms.Cursor.Current = Cursors.Default
    End Try

  End Function

  ''' <summary>
  ''' Reloads the combo with the add-items or deduct-items chosen by Iss加項, ordered by 順序, while
  ''' keeping any text the user had typed. The default DropDown style lets a name outside the list
  ''' be typed.
  ''' </summary>
  Public Sub Take_其他項目_ComBox(ByVal cbo As VicCombo, ByVal Iss加項 As Boolean, Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown)
    Dim s As String = cbo.Text
    Dim d = VFunction.ToDataTable((From r In W09其他項目 Where r.加項 = Iss加項 Select r Order By r.順序))
    With cbo
      .Items.Clear()
      .DropDownStyle = mode
      .MaxDropDownItems = 20

      For Each rr As DataRow In d.Rows
        .Items.Add(rr("項目名稱"))
      Next

      If Not String.IsNullOrEmpty(s) Then
        .Text = s
      End If
    End With

  End Sub

  ''' <summary>
  ''' Unit price of the first item with this name; 0 when none.
  ''' </summary>
  Public Function Take_其他項目_其他單價(ByVal ss項目名稱 As String) As Integer

    Take_其他項目_其他單價 = 0
    Dim c = (From r In W09其他項目 Where r.項目名稱 = ss項目名稱).FirstOrDefault
    If Not c Is Nothing Then
      Return c.項目單價
    End If
  End Function

  ''' <summary>
  ''' Policy value of the first item with this name; 0 when none.
  ''' </summary>
  Public Function Take_其他項目_項目政策(ByVal ss項目名稱 As String) As Integer
    Take_其他項目_項目政策 = 0
    Dim c = (From r In W09其他項目 Where r.項目名稱 = ss項目名稱).FirstOrDefault
    If Not c Is Nothing Then
      Return c.項目政策
    End If
  End Function

  ''' <summary>
  ''' Whether the named item is an addition; False when no item matches.
  ''' </summary>
  Public Function Take_其他項目_是否加項(ByVal ss項目名稱 As String) As Boolean
    Take_其他項目_是否加項 = False
    Dim c = (From r In W09其他項目 Where r.項目名稱 = ss項目名稱).FirstOrDefault
    If Not c Is Nothing Then
      Return c.加項
    End If
  End Function

#End Region

End Class
