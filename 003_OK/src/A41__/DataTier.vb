' Loads, edits and saves print-shop shift data through one typed dataset and the table adapters
' created in Initialize, and hands that data to forms through lazily created binding sources.
' Work-order views come from FillBy印刷組別 and FillBy完工狀況. Each fills the print rows for one order
' and expands every print row into group rows according to its print method. It then merges in
' stored rows and fills in any 台號 still zero. The completion view also reads the schedule to
' estimate when each unfinished group starts. Saves go through a binding source's EndEdit and then
' the table's adapter Update.
Imports A41 = OK.Ds印工TableAdapters
Imports Vic
Imports Vic.Res

Namespace A41印工
Public Class 印工DataTier : Inherits Vic.DataTierBase
    Sub New()

    End Sub

    Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        Me.New()
        ConnectionBuilder = connb
    End Sub

    Public ReadOnly Property DataSet() As Ds印工
        Get
            Return ds印工
        End Get
    End Property

    ''' <summary>
    ''' Repoints every adapter built in Initialize at the current connection string; the
    ''' completion-flow adapter in Fill完工流程 is not listed here and sets its own string on each call.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        ta印工.Connection.ConnectionString = VFunction.ConnString
        ta明細.Connection.ConnectionString = VFunction.ConnString
        ta印刷.Connection.ConnectionString = VFunction.ConnString
        ta組別.Connection.ConnectionString = VFunction.ConnString
        ta狀態.Connection.ConnectionString = VFunction.ConnString
        ta班別統計.Connection.ConnectionString = VFunction.ConnString
    End Sub

    Friend WithEvents ds印工 As Ds印工

    Friend WithEvents ta印工 As A41.ta印工班別
    Friend WithEvents ta明細 As A41.ta印工明細
    Friend WithEvents ta印刷 As A41.ta印刷
    Friend WithEvents ta組別 As A41.ta組別
    Friend WithEvents ta狀態 As A41.ta狀態
    Friend WithEvents ta班別統計 As A41.taVD統計

    ''' <summary>
    ''' ClearBeforeFill is turned off on four adapters so a Fill adds to what the table already
    ''' holds. FillBy印刷組別 depends on this, because Create組別 adds rows before ta組別.Fill runs and
    ''' clearing would discard them.
    ''' </summary>
    Protected Overrides Function Initialize() As DataSet
        ds印工 = New Ds印工
        ds印工.DataSetName = "ds印工"

        ta印工 = New A41.ta印工班別
        ta明細 = New A41.ta印工明細
        ta印刷 = New A41.ta印刷
        ta組別 = New A41.ta組別
        ta狀態 = New A41.ta狀態
        ta班別統計 = New A41.taVD統計

        ta印工.ClearBeforeFill = False
        ta明細.ClearBeforeFill = False
        ta組別.ClearBeforeFill = False
        ta狀態.ClearBeforeFill = False

        Return ds印工
    End Function

    ''' <summary>
    ''' Shifts are filled before the detail rows that hang under them through the W3_W2 relation;
    ''' only the shift count is returned.
    ''' </summary>
    Public Overrides Function FillAll() As Integer
        Try
            Dim n = ta印工.Fill(ds印工.W2印工班別)
            ta明細.Fill(ds印工.W3印工明細)
            Return n
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' With isClear False, results of several filters accumulate, since the adapters no longer
    ''' clear before filling; both adapters get the same filter so details match the loaded shifts.
    ''' </summary>
    Function FillBy班別(ByVal filter As String, Optional ByVal isClear As Boolean = True) As Integer
        If isClear Then ClearAll()
        ta印工.Filter = filter
        ta明細.Filter = filter
        Return FillAll()
    End Function

    ''' <summary>
    ''' Any time of day becomes a half-open range from that midnight to the next, so the whole day
    ''' matches; mno 3 and cno 2 add "(機台序號 = 3) AND (班別序號 = 2)".
    ''' </summary>
    Function FillBy班別(ByVal pdate As Date, ByVal mno As Integer, ByVal cno As Integer) As Integer
        Const filterFmt = "(上班時間 >= '{0:yyyyMMdd}') AND (上班時間 < '{1:yyyyMMdd}') AND (機台序號 = {2}) AND (班別序號 = {3})"
        Return FillBy班別(String.Format(filterFmt, pdate.Date, pdate.Date.AddDays(1), mno, cno))
    End Function

    ''' <summary>
    ''' Same day range without the shift number, so every shift of that machine on the day is
    ''' loaded.
    ''' </summary>
    Function FillBy班別(ByVal pdate As Date, ByVal mno As Integer) As Integer
        Const filterFmt = "(上班時間 >= '{0:yyyyMMdd}') AND (上班時間 < '{1:yyyyMMdd}') AND (機台序號 = {2})"
        Return FillBy班別(String.Format(filterFmt, pdate.Date, pdate.Date.AddDays(1), mno))
    End Function

    ''' <summary>
    ''' The group table is cleared, then the expected groups are generated from the print rows, then
    ''' stored groups are filled on top; the count returned covers generated and loaded rows
    ''' together.
    ''' </summary>
    Public Function FillBy印刷組別(ByVal no As String) As Integer
        Try
            ds印工.B4C組別.Clear()
            ta印刷.Fill(ds印工.B4C印刷, no)
            Create組別()
            If ta組別.Fill(ds印工.B4C組別, no) > 0 Then
                Refresh台號()
            End If
            Return ds印工.B4C組別.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Unlike the group path, stored status rows are filled first and Create狀態 only adds the
    ''' missing groups; schedule estimates run last so they see the complete set.
    ''' </summary>
    Public Function FillBy完工狀況(ByVal ss工單號碼 As String, ByVal d午休S As Date, ByVal d午休E As Date) As Integer
        Try
            ds印工.B4C狀態.Clear()
            ta印刷.Fill(ds印工.B4C印刷, ss工單號碼)
            ta狀態.Fill(ds印工.B4C狀態, ss工單號碼)
            Create狀態()
            Refresh狀態()

            Check排班狀況(d午休S, d午休E)
            Return ds印工.B4C狀態.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Expands each print row into group rows; 台號編台 is read with Val, so "12" gives 12 and text
    ''' with no leading digits gives 0.
    ''' </summary>
    Private Sub Create組別()
        Dim pNo As Integer, st型態, sb, sr As String
        Dim psn2, pmN2 As Integer

        Dim sTable = ds印工.B4C組別
        For Each dr佈置 As Ds印工.B4C印刷Row In ds印工.B4C印刷
            Select Case EnumParse(Of E0_印刷方式)(dr佈置.印刷方式)
                Case E0_印刷方式.數位
                    pNo = Val(dr佈置.台號編台)
                    ' With 模數 set, groups are named by number only: 台號編台 "5" and 組數 3 give 第5組,
                    ' 第6組, 第7組 with 台號 5, 6, 7.
                    If dr佈置.模數 Then
                        For i = 0 To dr佈置.組數 - 1
                            sTable.AddB4C組別Row(dr佈置, String.Format("第{0}組", pNo + i), dr佈置.前版數, 0, 0, pNo + i)
                        Next
                    Else
                        For n = 0 To dr佈置.組數 - 1
                            sTable.AddB4C組別Row(dr佈置, vFormat(pNo, n) + dr佈置.印刷名稱, dr佈置.前版數, 0, 0, pNo + n)
                        Next
                    End If
                Case E0_印刷方式.B4C
                    Dim s台號() = dr佈置.台號編台.Split(",")
                    pNo = Val(s台號(0))
                    sb = IIf(dr佈置.模數, "前", "A")
                    sr = IIf(dr佈置.模數, "後", "B")
                    ' A single plain number makes front/back pairs, half as many as 組數: "3" with
                    ' 組數 4 runs i from 0 to 1, giving 3A, 3B, 4A, 4B, or 前/後 instead of A/B when
                    ' 模數 is set. CInt rounds halves to even, so 組數 5 gives 1.5, which rounds to 2,
                    ' and makes three pairs.
                    If s台號.Length = 1 AndAlso Not s台號(0).Contains("-") Then
                        pNo = s台號(0)
                        For i = 0 To CInt(dr佈置.組數 / 2 - 1)
                            st型態 = vFormat(pNo, i)
                            sTable.AddB4C組別Row(dr佈置, st型態 + sb, dr佈置.前版數, 0, 0, pNo + i)
                            sTable.AddB4C組別Row(dr佈置, st型態 + sr, dr佈置.後版數, 0, 0, pNo + i)
                        Next
                    Else
                        ' A list such as "1-3,7" is walked item by item, and a range expands
                        ' inclusively to 1, 2, 3, then 7; each number gets a front and a back row.
                        For Each pNo_ In s台號
                            st型態 = pNo_
                            If st型態.Contains("-") Then
                                psn2 = st型態.Split("-")(0)
                                pmN2 = st型態.Split("-")(1)
                            Else
                                psn2 = st型態
                                pmN2 = psn2
                            End If
                            For n = psn2 To pmN2
                                st型態 = vFormat(n, 0)
                                sTable.AddB4C組別Row(dr佈置, st型態 + sb, dr佈置.前版數, 0, 0, n)
                                sTable.AddB4C組別Row(dr佈置, st型態 + sr, dr佈置.後版數, 0, 0, n)
                            Next
                        Next
                    End If
                ' Other methods get an A and a B row per group, both using the front plate count.
                Case Else
                    pNo = Val(dr佈置.台號編台)
                    For i = 0 To dr佈置.組數 - 1
                        st型態 = vFormat(pNo, i) + dr佈置.印刷名稱
                        sTable.AddB4C組別Row(dr佈置, st型態 + "A", dr佈置.前版數, 0, 0, pNo + i)
                        sTable.AddB4C組別Row(dr佈置, st型態 + "B", dr佈置.前版數, 0, 0, pNo + i)
                    Next
            End Select
        Next
        ' Accepting changes leaves generated rows Unchanged, so a later adapter Update does not
        ' try to insert them.
        sTable.AcceptChanges()
        sTable = Nothing
    End Sub

    ''' <summary>
    ''' Builds the same group names as Create組別, but AddB4CRow skips any name already present, so
    ''' stored status rows loaded just before are kept.
    ''' </summary>
    Private Sub Create狀態()
        Dim no, pNo As Integer, st型態, sb, sr As String
        Dim psn2, pmN2 As Integer

        Dim s狀態 = ds印工.B4C狀態
        For Each dr佈置 As Ds印工.B4C印刷Row In ds印工.B4C印刷
            no = dr佈置.印刷序號
            Select Case EnumParse(Of E0_印刷方式)(dr佈置.印刷方式)
                Case E0_印刷方式.數位
                    pNo = Val(dr佈置.台號編台)
                    If dr佈置.模數 Then
                        For i = 0 To dr佈置.組數 - 1
                            st型態 = String.Format("第{0}組", pNo + i)
                            AddB4CRow(dr佈置, st型態, pNo + i)
                        Next
                    Else
                        For n = 0 To dr佈置.組數 - 1
                            st型態 = vFormat(pNo, n) + dr佈置.印刷名稱
                            AddB4CRow(dr佈置, st型態, pNo + n)
                        Next
                    End If
                Case E0_印刷方式.B4C
                    Dim s台號() = dr佈置.台號編台.Split(",")
                    pNo = Val(s台號(0))
                    sb = IIf(dr佈置.模數, "前", "A")
                    sr = IIf(dr佈置.模數, "後", "B")
                    If s台號.Length = 1 AndAlso Not s台號(0).Contains("-") Then
                        pNo = s台號(0)
                        For i = 0 To CInt(dr佈置.組數 / 2 - 1)
                            st型態 = vFormat(pNo, i)
                            AddB4CRow(dr佈置, st型態 + sb, pNo + i)
                            AddB4CRow(dr佈置, st型態 + sr, pNo + i)
                        Next
                    Else
                        For Each pNo_ In s台號
                            st型態 = pNo_
                            If st型態.Contains("-") Then
                                psn2 = st型態.Split("-")(0)
                                pmN2 = st型態.Split("-")(1)

                            Else
                                psn2 = st型態
                                pmN2 = psn2
                            End If
                            For n = psn2 To pmN2
                                st型態 = vFormat(n, 0)
                                AddB4CRow(dr佈置, st型態 + sb, n)
                                AddB4CRow(dr佈置, st型態 + sr, n)
                            Next
                        Next
                    End If
                Case Else
                    pNo = Val(dr佈置.台號編台)
                    For i = 0 To dr佈置.組數 - 1
                        st型態 = vFormat(pNo, i) + dr佈置.印刷名稱
                        AddB4CRow(dr佈置, st型態 + "A", pNo + i)
                        AddB4CRow(dr佈置, st型態 + "B", pNo + i)
                    Next
            End Select

        Next
        s狀態.AcceptChanges()
        s狀態 = Nothing
    End Sub
    ''' <summary>
    ''' Adds a status row only when no row with the same print number and group name exists; the new
    ''' row starts with zero and empty values and carries pi as its group number.
    ''' </summary>
    Private Sub AddB4CRow(ByVal drow As Ds印工.B4C印刷Row, ByVal s As String, ByVal pi As Integer)
        Dim no = drow.印刷序號
        With ds印工.B4C狀態
            If Not .Any(Function(dr) dr.印刷序號 = no AndAlso dr.組別 = s) Then
                .AddB4C狀態Row(drow, s, 0, "", "", "", 0, False, pi, Nothing, 0, Nothing, 0)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Rows whose 台號 is still zero take it from the leading digits of the group name: "12A" gives
    ''' 12, while "第5組" gives 0 because Val stops at the first non-digit. B4C groups ending in A or
    ''' 前 take the front plate count and others the back count.
    ''' </summary>
    Private Sub Refresh台號()
        With ds印工.B4C組別
            Dim drs As Ds印工.B4C組別Row() = .Select("台號 = 0")
            For Each dr組別 As Ds印工.B4C組別Row In drs
                With dr組別
                    .台號 = Val(.組別)
                    Select Case EnumParse(Of E0_印刷方式)(.B4C印刷Row.印刷方式)
                        Case E0_印刷方式.B4C
                            If .組別.EndsWith("A") OrElse .組別.EndsWith("前") Then
                                .版數 = .B4C印刷Row.前版數
                            Else
                                .版數 = .B4C印刷Row.後版數
                            End If
                        Case Else '數位/其他
                            .版數 = .B4C印刷Row.前版數
                    End Select
                End With
            Next
            .AcceptChanges()
        End With
    End Sub

    ''' <summary>
    ''' Same 台號 fix-up as Refresh台號, without touching plate counts.
    ''' </summary>
    Private Sub Refresh狀態()
        With ds印工.B4C狀態
            Dim drs As Ds印工.B4C狀態Row() = .Select("台號 = 0")
            For Each dr組別 As Ds印工.B4C狀態Row In drs
                dr組別.台號 = Val(dr組別.組別)
            Next
            .AcceptChanges()
        End With
    End Sub

    ''' <summary>
    ''' The "#;;" format leaves the negative and zero sections empty, so p 3 and i 1 give "4" while
    ''' a zero or negative sum gives "".
    ''' </summary>
    Private Function vFormat(ByVal p As Integer, ByVal i As Integer) As String
        Return (p + i).ToString("#;;")
    End Function

    ''' <summary>
    ''' Estimates each unfinished group's start as 08:00 plus the work queued before it on the same
    ''' machine and day. A lunch start of 12:00 shifted back 8 hours leaves 04:00, so 240 morning
    ''' minutes; lunch to 13:00 adds 60. With 300 queued minutes, 300 ≥ 240 makes 360, so the start
    ''' is 14:00.
    ''' </summary>
    Private Sub Check排班狀況(ByVal d午休S As Date, ByVal d午休E As Date)
        Dim _上午休息分 As Integer = d午休S.AddHours(-8).TimeOfDay.TotalMinutes
        Dim _午休分 As Integer = d午休E.Subtract(d午休S).TotalMinutes

        Using dc = New A42排班.Dc排班DataContext(VFunction.ConnString)
            Dim p0序號 As Integer, s組別 As String, d日期 As Date, i順序, i機台 As Integer
            Dim drs As Ds印工.B4C狀態Row() = ds印工.B4C狀態.Select("完工 = 0")
            For Each dr In drs
                p0序號 = dr.印刷序號
                s組別 = dr.組別
                ' Takes the group's earliest scheduled entry, by date and then by order within the
                ' day.
                Dim gb日 = (From dt In dc.PW1排程
                            Where dt.印刷序號 = p0序號 AndAlso dt.組別 = s組別
                            Order By dt.日期, dt.順序
                            Select dt.日期, dt.P02機台.名稱, dt.機台序號, dt.順序).FirstOrDefault
                ' Groups that are not scheduled keep their current 排班日期 and 機台.
                If gb日 Is Nothing Then Continue For
                d日期 = gb日.日期
                i順序 = gb日.順序
                i機台 = gb日.機台序號
                Dim _預估工時 As Integer
                Try
                    _預估工時 = Aggregate w In dc.PW1排程 _
                                Where w.日期 = d日期 AndAlso w.機台序號 = i機台 AndAlso w.順序 < i順序 _
                                Into Sum(w.工時)
                    ' When the sum fails, the estimate falls back to 0 and the group starts at
                    ' 08:00.
                    If _預估工時 >= _上午休息分 Then _預估工時 += _午休分
                Catch ex As Exception
                    _預估工時 = 0
                End Try
                dr.排班日期 = d日期.Date.AddHours(8).AddMinutes(_預估工時)
                dr.機台 = gb日.名稱
            Next
        End Using

        ' Estimates are accepted so they do not count as pending edits.
        ds印工.B4C狀態.AcceptChanges()
    End Sub
#Region "BindingSource"
    Function Fill班別統計(ByVal sdate As Date) As Integer
        Try
            ' Covers one whole day from midnight to the next midnight.
            Return ta班別統計.Fill(ds印工.VD班別統計, sdate.Date, sdate.AddDays(1).Date)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Function Fill完工流程(ByVal sDate As Date, ByVal eDate As Date) As Integer
        Try
            ' The Static adapter is built once per instance and reused; its connection string is
            ' refreshed on every call.
            Static fd印刷完工 As New A41.ta印刷完工
            fd印刷完工.Connection.ConnectionString = VFunction.ConnString

            Return fd印刷完工.Fill(ds印工.PF印刷完工, sDate, eDate)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Friend WithEvents bs班別 As BindingSource
    Public ReadOnly Property BindingSource班別() As BindingSource
        Get
            If bs班別 Is Nothing Then
                bs班別 = New BindingSource(ds印工, ds印工.W2印工班別.TableName)
            End If
            Return bs班別
        End Get
    End Property

    Friend WithEvents bs明細 As BindingSource
    Public ReadOnly Property BindingSource明細() As BindingSource
        Get
            If bs明細 Is Nothing Then
                ' Bound to the shift source through the W3_W2 relation, so it lists only details
                ' of the current shift; reading this property also creates the shift source.
                bs明細 = New BindingSource(BindingSource班別, "W3_W2")
            End If
            Return bs明細
        End Get
    End Property

    Friend WithEvents bs印工明細 As BindingSource
    Public ReadOnly Property BindingSource印工明細() As BindingSource
        Get
            If bs印工明細 Is Nothing Then
                bs印工明細 = New BindingSource(ds印工, ds印工.W3印工明細.TableName)
            End If
            Return bs印工明細
        End Get
    End Property

    Friend WithEvents bs組別 As BindingSource
    Public ReadOnly Property BindingSource組別() As BindingSource
        Get
            If bs組別 Is Nothing Then
                bs組別 = New BindingSource(ds印工, ds印工.B4C組別.TableName)
                ' Groups are listed in 台號 order.
                bs組別.Sort = "台號"
            End If
            Return bs組別
        End Get
    End Property

#Region "完工狀況"
    Friend WithEvents bs狀態 As BindingSource
    Public ReadOnly Property BindingSource完工狀況() As BindingSource
        Get
            If bs狀態 Is Nothing Then
                bs狀態 = New BindingSource(ds印工, ds印工.B4C狀態.TableName)
                bs狀態.Sort = "台號"
            End If
            Return bs狀態
        End Get
    End Property
#End Region
#Region "班別統計"
    Friend WithEvents bs班別統計 As BindingSource
    Public ReadOnly Property BindingSource班別統計() As BindingSource
        Get
            If bs班別統計 Is Nothing Then
                bs班別統計 = New BindingSource(ds印工, ds印工.VD班別統計.TableName)
            End If
            Return bs班別統計
        End Get
    End Property
#End Region
#Region "印刷完工"
    Friend WithEvents bs完工流程 As BindingSource
    Public ReadOnly Property BindingSource完工流程() As BindingSource
        Get
            If bs完工流程 Is Nothing Then
                bs完工流程 = New BindingSource(ds印工, ds印工.PF印刷完工.TableName)
            End If
            Return bs完工流程
        End Get
    End Property
#End Region
#End Region

    ''' <summary>
    ''' The column is found by the enum member's name, so names must match column names. The bs班別
    ''' field is used directly, so BindingSource班別 must have been read first.
    ''' </summary>
    Public Sub BindingTo班別(ByVal control As Control, ByVal field As 印工班別)
        Dim col = ds印工.W2印工班別.Columns(field.ToString)
        BindingToControl(control, bs班別, col)
    End Sub
    ''' <summary>
    ''' Uses the bs明細 field directly, so BindingSource明細 must have been read first.
    ''' </summary>
    Public Sub BindingTo明細(ByVal control As Control, ByVal field As 印工明細)
        Dim col = ds印工.W3印工明細.Columns(field.ToString)
        If TypeOf control Is Label Then
            Select Case field
                Case 印工明細.留版狀態
                    control.Tag = GetType(E1_留版狀態)
            End Select
        End If
        BindingToControl(control, bs明細, col)
    End Sub

    ''' <summary>
    ''' The new row stays detached until it is passed to Update班別.
    ''' </summary>
    Function AddNew班別() As 班別Row
        Dim drow = ds印工.W2印工班別.NewW2印工班別Row()
        Return New 班別Row(drow)
    End Function
    ''' <summary>
    ''' EndEdit commits the current row's pending edits before the adapter writes every change in
    ''' the shift table.
    ''' </summary>
    Sub Update班別()
        BindingSource班別.EndEdit()
        ta印工.Update(ds印工.W2印工班別)
    End Sub
    ''' <summary>
    ''' A detached row is added to the table first; Update then writes all pending shift changes,
    ''' not just this row.
    ''' </summary>
    Sub Update班別(ByVal drow As 班別Row)
        With drow.DataRow
            If .RowState = DataRowState.Detached Then
                ds印工.W2印工班別.AddW2印工班別Row(drow.DataRow)
            End If
            .EndEdit()
        End With

        ta印工.Update(ds印工.W2印工班別)
    End Sub
    ''' <summary>
    ''' Removes the current shift and saves at once.
    ''' </summary>
    Sub Delete班別()
        BindingSource班別.RemoveCurrent()
        Update班別()
    End Sub

    ''' <summary>
    ''' The new detail is parented to the current shift, so a shift must be current.
    ''' </summary>
    Function AddNew明細() As 印工明細Row
        Dim drow = ds印工.W3印工明細.NewW3印工明細Row()

        drow.SetParentRow(GetRow(BindingSource班別.Current))
        Return New 印工明細Row(drow)
    End Function
    Sub Update明細()
        BindingSource明細.EndEdit()
        ta明細.Update(ds印工.W3印工明細)
    End Sub
    Sub Update明細(ByVal drow As 印工明細Row)
        With drow.DataRow

            If .RowState = DataRowState.Detached Then
                ds印工.W3印工明細.AddW3印工明細Row(drow.DataRow)
            End If
            .EndEdit()
        End With

        ta明細.Update(ds印工.W3印工明細)
    End Sub
    Sub Delete明細()
        BindingSource明細.RemoveCurrent()
        Update明細()
    End Sub


    Public Function isExist班別(ByVal pdate As Date, ByVal mno As Integer, ByVal cno As Integer) As Boolean
        Try
            ' True when any shift exists for that machine and shift number within the given day.
            Return ta印工.Query班別(mno, cno, pdate.Date, pdate.Date.AddDays(1)) > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function isExist明細(ByVal wno As Integer, ByVal pno As Integer, ByVal item As String) As Boolean
        Try
            Return ta明細.Query明細(wno, pno, item) > 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads progress from the groups already in B4C組別, so FillBy印刷組別 for the same number must run
    ''' first. With no groups it returns Nothing, the enum's zero value. If the order is scheduled
    ''' and every group is at 0, it returns 部份完工. If all groups share one value, that value is
    ''' returned; mixed values such as 0 and 2 give 進行中.
    ''' </summary>
    Function Get印刷進度(ByVal no As Integer) As E1_工單進度
        Using dc = New A42排班.Dc排班DataContext(VFunction.ConnString)
            Dim hasPrint = dc.PW1排程.Any(Function(r) r.印刷序號 = no)
            Dim pG = (From dr In ds印工.B4C組別
                                  Where dr.印刷序號 = no
                      Select dr.進度).Distinct

            If pG.Count = 0 Then Return Nothing
            Dim min0 = pG.Min
            Dim max0 = pG.Max

            If hasPrint AndAlso max0 = 0 Then Return E1_工單進度.部份完工
            If min0 = max0 Then Return EnumParse(Of E1_工單進度)(min0)
            Return E1_工單進度.進行中
        End Using
    End Function
End Class
End Namespace
