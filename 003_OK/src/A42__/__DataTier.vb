' Builds and maintains a print-machine schedule over a typed DataSet. Fill待排 reads unfinished
' print orders from a LINQ to SQL view, and Create組別 and AddP2Row expand each order into one P1待排
' row per group label. The AddTo排班 overloads write PW1排程 records through the data context, then
' append the saved rows to P2排程 through ta排班. The move methods only edit 順序 in memory and set
' m_isMove; Update順序 writes those edits through ta排班 and runs at the start of most public
' operations and on every bs排班 ListChanged. The BindingSources form a P0機台 → P3簡表 → P2排程
' master-detail chain, and an optional SqlDependency raises 排班DataChanged when the loaded rows
' change on the server.
Imports System.Data.SqlClient
Imports Vic
Imports OK.Ds排班

Namespace A42排班
Public Class 排班DataTier : Inherits DataTierBase

#Region "Dataset and Components"
    Friend WithEvents ds排班 As Ds排班
    Friend m_dc As Dc排班DataContext
    Friend m_dt As Ds排班.P1待排DataTable
    Friend WithEvents ta排班 As Ds排班TableAdapters.ta排程
    Friend WithEvents ta排班Q As Ds排班TableAdapters.ta排程Q

    Friend WithEvents bs待排 As BindingSource
    Friend WithEvents bs排班 As BindingSource
    Friend WithEvents bs簡表 As BindingSource
    Friend WithEvents bs明細 As BindingSource
    Friend WithEvents bs機台 As BindingSource

#End Region

    ''' <summary>
    ''' True while 順序 edits made by the move methods are held in P2排程 but not yet written; Update順序
    ''' writes them only when this is set.
    ''' </summary>
    Private m_isMove As Boolean
    Public Event 排班DataChanged()
    ''' <summary>
    ''' Machine list cached once by the connection-string constructor; AddP2Row looks machine names
    ''' up here instead of querying for each row.
    ''' </summary>
    Private m_p02List As List(Of P02機台)
    ''' <summary>
    ''' Formats p + i with "#;;", so a positive sum prints its digits and zero prints an empty
    ''' string: vFormat(3, 1) gives "4", vFormat(0, 0) gives "".
    ''' </summary>
    Private vFormat As Func(Of Integer, Integer, String) = Function(p, i) (p + i).ToString("#;;")

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Creates the data context before anything else because the machine cache on the next lines is
    ''' read through it.
    ''' </summary>
    Public Sub New(ByVal connb As DataV.VConnStringBuilder)
        MyClass.New()

        m_dc = New Dc排班DataContext(connb.ConnectionString)
        ConnectionBuilder = connb
        m_p02List = (From t As P02機台 In m_dc.P02機台).ToList
    End Sub


#Region "Implemented DataSet and Components"
    Public ReadOnly Property DataSet() As Ds排班
        Get
            Return ds排班
        End Get
    End Property
    ''' <summary>
    ''' Points both table adapters and the data context at the current VFunction.ConnString so they
    ''' all use the same database.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        ta排班.Connection.ConnectionString = VFunction.ConnString
        ta排班Q.Connection.ConnectionString = VFunction.ConnString
        m_dc.Connection.ConnectionString = VFunction.ConnString
    End Sub

    ''' <summary>
    ''' Creates the dataset and both adapters and hands the dataset back to the base class; the
    ''' BindingSources are created later, on first use.
    ''' </summary>
    Protected Overrides Function Initialize() As System.Data.DataSet

        ds排班 = New Ds排班
        ds排班.DataSetName = "ds排班"
        ta排班 = New Ds排班TableAdapters.ta排程
        ta排班Q = New Ds排班TableAdapters.ta排程Q

        Return ds排班
    End Function

    Public Overrides Function FillAll() As Integer
    End Function


#End Region

#Region "待排"
    ''' <summary>
    ''' Each call replaces m_dc with a new context, so later queries and SubmitChanges in this class
    ''' run on that context. Returns the number of group rows added, not the number of orders read.
    ''' </summary>
    Public Overloads Function Fill待排(ByVal cust As String, ByVal name As String, ByVal no As Integer) As Integer
        m_dc = New Dc排班DataContext(VFunction.ConnString)
        Dim query = From r In m_dc.VCP工單付印 _
                    Where Not r.抽離
        ' An empty string or a no of 0 or less means no filter on that field; Set待排客戶 puts an
        ' empty first item in its list for this reason.
        If cust <> "" Then
            query = query.Where(Function(r) r.客戶 = cust)
        End If
        If name <> "" Then
            query = query.Where(Function(r) r.工務姓名 = name)
        End If
        If no > 0 Then
            query = query.Where(Function(r) r.機台序號 = no)
        End If

        Dim dt = ds排班.P1待排
        dt.Clear()
        For Each dr In query
            Create組別(dr)
        Next

        ' Marks the rebuilt rows as unchanged, so the 進度 edits made later by scheduling are the
        ' only pending changes.
        dt.AcceptChanges()
        Return dt.Count
    End Function
    ''' <summary>
    ''' Loads either the withdrawn orders or the active ones, depending on is抽離, with no other
    ''' filter.
    ''' </summary>
    Public Overloads Function Fill待排(ByVal is抽離 As Boolean) As Integer
        m_dc = New Dc排班DataContext(VFunction.ConnString)
        Dim query = From r In m_dc.VCP工單付印 _
                    Where r.抽離 = is抽離 _
                    Select r

        Dim dt = ds排班.P1待排
        dt.Clear()
        For Each dr In query
            Create組別(dr)
        Next

        dt.AcceptChanges()
        Return dt.Count

    End Function
    Public Sub Clear待排()
        ds排班.P1待排.Clear()
    End Sub
    ''' <summary>
    ''' Created on first access. Later code reads bs待排 directly, so this property must have been
    ''' read before that code runs.
    ''' </summary>
    Public ReadOnly Property BindingSource待排() As BindingSource
        Get
            If bs待排 Is Nothing Then
                bs待排 = New BindingSource(ds排班, ds排班.P1待排.ToString)
            End If
            Return bs待排
        End Get
    End Property
    ''' <summary>
    ''' Reads BindingSource待排 rather than the field so the source exists before Current is used;
    ''' returns Nothing when the list is empty.
    ''' </summary>
    Public ReadOnly Property Current待排Row() As 待排Row
        Get
            If BindingSource待排.Count = 0 Then Return Nothing
            Return 待排Row.GetRow(bs待排.Current)
        End Get
    End Property
    ''' <summary>
    ''' Fills the combo box with every distinct customer from the view, sorted, through the current
    ''' m_dc.
    ''' </summary>
    Public Sub Set待排客戶(ByVal cbo As ComboBox)
        With cbo
            With .Items
                .Clear()
                ' The blank first item lets the user choose no customer filter in Fill待排.
                .Add("")

                Dim array = (From dt In Me.m_dc.VCP工單付印 Select dt.客戶 Distinct Order By 客戶).ToArray
                .AddRange(array)
            End With

            .MaxDropDownItems = 30
            .BackColor = Color.PowderBlue
        End With

    End Sub

#Region "組別"
    ''' <summary>
    ''' Turns one order into group labels, following its print method. Example, 對印 with 台號編台 "1-2,5"
    ''' and 模數 false: labels 1A, 1B, 2A, 2B, 5A, 5B.
    ''' </summary>
    Private Sub Create組別(ByVal drow As VCP工單付印)
        Dim 台號, 起號, 迄號 As Integer
        Dim 台號左邊, s前, s後 As String
        With drow
            ' 單印 makes 組數 labels starting at the number in 台號編台, each with 前版數.
            Select Case Vic.Func.EnumParse(Of Vic.E0_印刷方式)(.印刷方式)
                Case E0_印刷方式.單印
                    台號 = Val(.台號編台)
                    ' When 模數 is set, labels take the form 第n組; otherwise the number is joined to
                    ' 印刷名稱. With 台號 3 and 組數 2 this gives 第3組 and 第4組.
                    If .模數 Then
                        For i = 0 To .組數 - 1
                            AddP2Row(drow, String.Format("第{0}組", 台號 + i), .前版數)
                        Next
                    Else
                        For i = 0 To .組數 - 1
                            AddP2Row(drow, vFormat(台號, i) & .印刷名稱, .前版數)
                        Next
                    End If
                ' 對印 makes each label as a front/back pair: the front uses 前版數 and the back uses
                ' 後版數.
                Case E0_印刷方式.對印
                    Dim arr = .台號編台.Split(",")
                    台號 = Val(arr(0))
                    ' The pair suffixes are 前/後 when 模數 is set and A/B otherwise.
                    s前 = IIf(.模數, "前", "A")
                    s後 = IIf(.模數, "後", "B")

                    ' A single plain number counts up from itself for 組數/2 steps. With "3" and 組數
                    ' 4, the labels are 3A, 3B, 4A, 4B.
                    If arr.Length = 1 AndAlso arr(0).Contains("-") = False Then
                        台號 = arr(0)
                        For j As Integer = 0 To (.組數 / 2) - 1
                            台號左邊 = vFormat(台號, j)
                            AddP2Row(drow, 台號左邊 & s前, .前版數)
                            AddP2Row(drow, 台號左邊 & s後, .後版數)
                        Next
                    Else
                        ' Otherwise each comma part is either one number or an inclusive range
                        ' "a-b", and every number in it gets a pair.
                        For Each 台號左邊 In arr
                            If 台號左邊.Contains("-") Then
                                起號 = 台號左邊.Split("-")(0)
                                迄號 = 台號左邊.Split("-")(1)
                            Else
                                起號 = 台號左邊
                                迄號 = 起號
                            End If
                            For i = 起號 To 迄號
                                台號左邊 = vFormat(i, 0)
                                AddP2Row(drow, 台號左邊 & s前, .前版數)
                                AddP2Row(drow, 台號左邊 & s後, .後版數)
                            Next

                        Next
                    End If
                ' Every other print method makes 組數 numbers, each joined to 印刷名稱 and then to both
                ' A and B, and both rows use 前版數.
                Case Else
                    台號 = Val(.台號編台)
                    For j = 0 To .組數 - 1
                        台號左邊 = vFormat(台號, j) & .印刷名稱
                        AddP2Row(drow, 台號左邊 & "A", .前版數)
                        AddP2Row(drow, 台號左邊 & "B", .前版數)
                    Next

            End Select
        End With
    End Sub
    ''' <summary>
    ''' Adds one pending row for order drow and group label s, with m plates. It skips the label
    ''' when PW3印刷組別 already has a finished record for it.
    ''' </summary>
    Private Sub AddP2Row(ByVal drow As VCP工單付印, ByVal s As String, ByVal m As Integer)

        With drow
            Dim key序號 = .序號
            If Not m_dc.PW3印刷組別.Any(Function(dr) dr.印刷序號 = key序號 AndAlso dr.組別 = s AndAlso dr.完工) Then

                ' Counts how many times this order and label have already been scheduled; the
                ' count is stored in the row as a byte.
                Dim cnt = m_dc.PW1排程.Count(Function(dr) dr.印刷序號 = key序號 AndAlso dr.組別 = s)
                Dim str紙 = String.Format("{0} {1}", .磅數, .紙名)
                Dim str機台 = ""
                ' A null machine number is treated as 0. When no cached machine matches, the
                ' machine name stays empty.
                Dim t機台序號 = Vic.VFunction.IsNull(drow.機台序號, 0)
                Dim dr機台 = m_p02List.SingleOrDefault(Function(r) r.序 = t機台序號)
                If dr機台 IsNot Nothing Then str機台 = dr機台.名稱

                ds排班.P1待排.AddP1待排Row(.工單編號, .客戶, .品名, .業務姓名, .工務姓名, _
                                           str機台, .印刷摘要, .付印時間, CInt(.版到), .紙到, _
                                           s, m, .付印數量, str紙, .機台序號, .序號, CByte(cnt))
            End If
        End With
    End Sub

#End Region

#End Region

#Region "排班"

    ''' <summary>
    ''' Drops the handler from the previous dependency only if it has not fired (a fired one was
    ''' already unhooked in OnDependencyChanged), then attaches a new dependency to cmd.
    ''' </summary>
    Protected Sub InitDependency(ByVal cmd As SqlCommand)
        If dep IsNot Nothing AndAlso dep.HasChanges = False Then
            RemoveHandler dep.OnChange, AddressOf OnDependencyChanged
        End If

        ' Clears any notification request still on the reused command so the new SqlDependency can
        ' attach its own.
        cmd.Notification = Nothing
        dep = New SqlDependency(cmd)
        AddHandler dep.OnChange, AddressOf OnDependencyChanged
    End Sub

    ''' <summary>
    ''' A SqlDependency fires only once, so the handler unhooks itself. The next Fill排班 call with
    ''' autoRefresh must register again. Notifications other than Change are ignored.
    ''' </summary>
    Protected Sub OnDependencyChanged(ByVal sender As Object, ByVal e As SqlNotificationEventArgs)
        If e.Type = SqlNotificationType.Change Then
            Dim dp = DirectCast(sender, SqlDependency)
            RemoveHandler dp.OnChange, AddressOf OnDependencyChanged
            RaiseEvent 排班DataChanged()
        End If

    End Sub
    ''' <summary>
    ''' The dependency now subscribed; InitDependency replaces it on each auto-refresh fill.
    ''' </summary>
    Friend dep As SqlDependency


    ''' <summary>
    ''' Loads the machines once and the day's schedule, then recalculates each machine's start time.
    ''' With autoRefresh, it first runs the dependency-bound select so the server registers the
    ''' subscription before the normal fill.
    ''' </summary>
    Public Overloads Function Fill排班(ByVal ddate As Date, Optional ByVal autoRefresh As Boolean = False) As Integer
        Try

            ds排班.P3簡表.Clear()

            Dim icnt As Integer
            ' Machines are loaded only while the table is empty, using ta排班's connection, so later
            ' fills reuse them.
            If ds排班.P0機台.Count = 0 Then
                Using ta機台 As New Ds排班TableAdapters.ta機台
                    ta機台.Connection = ta排班.Connection
                    ta機台.Fill(ds排班.P0機台)
                End Using
            End If

            If autoRefresh Then
                InitDependency(ta排班.vSelectCommand(1))
                ta排班.DepBy日期(ds排班.P2排程, ddate.Date)
            End If

            ' Only the date part is passed, so any time of day in ddate does not matter.
            icnt = ta排班.Fill(ds排班.P2排程, ddate.Date)

            ' Must come after the fill because it reads each machine's first P2排程 row.
            Me.vmCheckTime()

            Return icnt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same as the date overload, but for one machine and with a different dependency command. P3簡表
    ''' is not cleared here.
    ''' </summary>
    Public Overloads Function Fill排班(ByVal ddate As Date, ByVal pno As Integer, Optional ByVal autoRefresh As Boolean = False) As Integer
        Try
            Dim icnt As Integer
            If ds排班.P0機台.Count = 0 Then
                Using ta機台 As New Ds排班TableAdapters.ta機台
                    ta機台.Connection = ta排班.Connection
                    ta機台.Fill(ds排班.P0機台)
                End Using
            End If

            If autoRefresh Then
                InitDependency(ta排班.vSelectCommand(2))
                ta排班.DepBy機台(ds排班.P2排程, ddate.Date, pno)
            End If

            icnt = ta排班.FillBy機台(ds排班.P2排程, ddate.Date, pno)

            Me.vmCheckTime()
            Return icnt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Sets each machine's start time to 08:00 on the server's current date, unless the machine's
    ''' first row by 順序 carries its own 開工時間.
    ''' </summary>
    Private Sub vmCheckTime()
        Dim d開工 = VFunction.SQLGetDate()
        Dim d日 = d開工.Date
        Dim dr As P2排程Row
        For Each drM In ds排班.P0機台
            drM.開工時間 = d日.AddHours(8)
            If drM.筆數 > 0 Then
                dr = (From r In drM.GetP2排程Rows Order By r.順序 Select r).First
                If dr.Is開工時間Null = False Then
                    drM.開工時間 = dr.開工時間
                End If
            End If
            drM.EndEdit()
        Next
        ' Accepts the whole dataset, so the computed start times, and any other unsaved edits, are
        ' no longer pending.
        ds排班.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Rebuilds the summary table: one P3簡表 row for each run of consecutive rows with the same
    ''' customer on a machine. Customers A, A, B, A give three summary rows.
    ''' </summary>
    Public Sub Create簡表(ByVal d午休S As Date, ByVal d午休E As Date)
        Update順序()
        ds排班.P3簡表.Clear()

        Dim ddt = From dr In ds排班.P0機台 Order By dr.順序 Select dr

        Dim t機台序號 As Integer
        Dim str客戶 As String
        Dim cust As P2排程Row
        Dim dt開工 As DateTime
        Dim dr開工 As P3簡表Row
        Dim cid簡表 As Integer
        For Each d In ddt
            t機台序號 = d.序

            ' Rows must be walked in 順序 because a summary row starts only when the customer
            ' differs from the row just before it.
            Dim q2 = From r In ds排班.P2排程 Where r.機台序號 = t機台序號 Order By r.順序 Select r
            str客戶 = ""
            cid簡表 = 0
            For Each dr In q2
                cust = dr
                ' The start time of a run comes from its first row: the stored 開工時間 if present,
                ' otherwise the value computed from the work times of the earlier rows.
                If cust.客戶 <> str客戶 Then
                    str客戶 = cust.客戶
                    If cust.Is開工時間Null Then
                        dt開工 = Get開工時間(t機台序號, cust.順序, d午休S, d午休E)
                    Else
                        dt開工 = cust.開工時間
                    End If
                    dr開工 = ds排班.P3簡表.AddP3簡表Row(d, str客戶, dt開工)
                    dr開工.EndEdit()
                    cid簡表 = dr開工.序
                End If
                ' Links the schedule row to its summary row; the P3_P2 relation used by bs明細
                ' relies on this value.
                cust.簡表序號 = cid簡表
                ' A 看印 value made only of blanks is stored as null.
                If cust.Is看印Null = False AndAlso String.IsNullOrEmpty(cust.看印.Trim) Then cust.Set看印Null()
                cust.EndEdit()
            Next
        Next

        ' Accepts the links and summary rows so they are not sent as edits by the next
        ' ta排班.Update.
        ds排班.AcceptChanges()
    End Sub
    Public ReadOnly Property BindingSource排班() As BindingSource
        Get
            If bs排班 Is Nothing Then
                bs排班 = New BindingSource(ds排班, ds排班.P2排程.ToString)
                bs排班.Sort = 印刷排班.順序.ToString()
            End If
            Return bs排班
        End Get
    End Property
    Public ReadOnly Property BindingSource機台() As BindingSource
        Get
            If bs機台 Is Nothing Then
                bs機台 = New BindingSource(ds排班, ds排班.P0機台.ToString)
                bs機台.Sort = "順序"
            End If
            Return bs機台
        End Get
    End Property
    ''' <summary>
    ''' Follows the P0_P3 relation, so the list shows only the summaries of the machine selected in
    ''' BindingSource機台.
    ''' </summary>
    Public ReadOnly Property BindingSource簡表() As BindingSource
        Get
            If bs簡表 Is Nothing Then
                bs簡表 = New BindingSource(BindingSource機台, "P0_P3")
            End If
            Return bs簡表
        End Get
    End Property
    ''' <summary>
    ''' Follows the P3_P2 relation, so the list shows the schedule rows of the selected summary.
    ''' </summary>
    Public ReadOnly Property BindingSource明細() As BindingSource
        Get
            If bs明細 Is Nothing Then
                bs明細 = New BindingSource(BindingSource簡表, "P3_P2")
            End If
            Return bs明細
        End Get
    End Property
    Public ReadOnly Property Current已排Row() As 已排Row
        Get
            If BindingSource排班.Count = 0 Then Return Nothing
            Return 已排Row.GetRow(bs排班.Current)
        End Get
    End Property


    ''' <summary>
    ''' Binds to bs排班 directly, so BindingSource排班 must have been read first. The column is looked
    ''' up by the enum member's name.
    ''' </summary>
    Public Sub BindingTo已排(ByVal control As Control, ByVal field As 印刷排班, Optional ByVal prop As String = "")
        Dim col = ds排班.P2排程.Columns(field.ToString)

        BindingToControl(control, bs排班, col, prop)

    End Sub
    Public Sub BindingTo明細(ByVal control As Control, ByVal field As 印刷排班)
        Dim col = ds排班.P2排程.Columns(field.ToString)

        BindingToControl(control, bs明細, col)
    End Sub
    ''' <summary>
    ''' Returns a deferred query on m_dc with date, machine name and progress for every scheduling
    ''' of one order group; it runs when enumerated.
    ''' </summary>
    Public Function Get排班資料(ByVal pno As Integer, ByVal gname As String) As Object
        Dim q = From r In m_dc.PW1排程 Where r.印刷序號 = pno AndAlso r.組別 = gname _
                Select New With {.日期 = r.日期, .機台 = r.P02機台.名稱, .完工 = r.進度}
        Return q

    End Function
    Public Function Count筆數(ByVal no As Integer) As Integer
        Return ds排班.P2排程.LongCount(Function(r) r.機台序號 = no)

    End Function
    ''' <summary>
    ''' Updates the current row; a worktime or cnt of 0 or less leaves that field as it is. The
    ''' change is saved by 序 at once and then accepted so Update順序 does not send it again.
    ''' </summary>
    Public Sub Change工時(ByVal worktime As Integer, ByVal cnt As Integer)
        Dim dr As P2排程Row = GetRow(Of P2排程Row)(bs排班.Current)
        If worktime > 0 Then dr.工時 = worktime
        If cnt > 0 Then dr.付印版數 = cnt
        dr.EndEdit()
        bs排班.EndEdit()
        Try
            ta排班.Update工時(dr.工時, dr.付印版數, dr.序)
            ds排班.AcceptChanges()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets the same work time on every selected grid row and saves each row at once. A worktime of
    ''' 0 or less, or an empty selection, does nothing.
    ''' </summary>
    Public Sub Change工時(ByVal worktime As Integer, ByVal selected As DataGridViewSelectedRowCollection)
        If worktime <= 0 Then Return
        If selected.Count = 0 Then Return

        Try
            Me.Update順序()

            Dim dr As P2排程Row
            For Each row As DataGridViewRow In selected
                dr = TryCast(row.DataBoundItem, DataRowView).Row
                dr.工時 = worktime
                dr.EndEdit()
                bs排班.EndEdit()
                ta排班.Update工時(dr.工時, dr.付印版數, dr.序)
            Next
            ds排班.AcceptChanges()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Makes the current row start at new開工時間 by lengthening or shortening the work time of the row
    ''' just above it. The day is counted from 08:00, and lunch is removed when the target falls
    ''' after lunch starts.
    ''' </summary>
    Public Function Change開工(ByVal new開工時間 As Date, ByVal d午休S As Date, ByVal d午休E As Date) As Boolean
        Dim pp = bs排班.Position
        ' The first row has no row above it to adjust.
        If pp = 0 Then Return False

        Update順序()

        ' Minutes from 08:00 to lunch start, lunch length, and minutes from 08:00 to the target.
        ' Lunch 12:00–13:00 with target 14:00 gives 240, 60 and 360; since 360 > 240, the target
        ' becomes 300 working minutes.
        Dim ck開工 As Integer = d午休S.AddHours(-8).TimeOfDay.TotalMinutes
        Dim ck午休 As Integer = d午休E.Subtract(d午休S).TotalMinutes
        Dim ck開工排定 As Integer = new開工時間.AddHours(-8).TimeOfDay.TotalMinutes

        If ck開工排定 > ck開工 Then ck開工排定 -= ck午休
        With Me.Current已排Row
            Dim t機台 = .機台序號
            Dim t順序 = .順序
            ' Sum of the work times before this row on the same machine. If it is 280, ck排定 is 20
            ' and the row above gains 20 minutes.
            Dim tInt = (From r In ds排班.P2排程 Where r.機台序號 = t機台 AndAlso r.順序 < t順序 Select r.工時).Sum
            Dim ck排定 = ck開工排定 - tInt

            Dim dr As P2排程Row = Vic.DataTierBase.GetRow(bs排班(pp - 1))
            ' Returns False without saving if the row above would end with no positive work time.
            If dr.工時 + ck排定 <= 0 Then Return False ' 避免工時為負值的可能
            dr.工時 += ck排定

            dr.EndEdit()
            bs排班.EndEdit()
            Try
                ta排班.Update工時(dr.工時, dr.付印版數, dr.序)
                ds排班.AcceptChanges()
                Return True
            Catch ex As Exception
                Throw ex
            End Try
        End With
    End Function

    ''' <summary>
    ''' Uses the row's stored start time when it has one; otherwise the time is computed from its
    ''' machine and 順序.
    ''' </summary>
    Public Function Get開工時間(ByVal ooRow已排 As 已排Row, ByVal d午休S As Date, ByVal d午休E As Date) As Date
        Dim d開工 As Date = Today.Date.AddHours(8)
        With ooRow已排
            If .開工時間.HasValue Then
                d開工 = ooRow已排.開工時間
            Else
                d開工 = Get開工時間(.機台序號, .順序, d午休S, d午休E)
            End If
            Return d開工
        End With
    End Function
    ''' <summary>
    ''' The start is the machine's 開工時間, or today at 08:00, plus the work times of all earlier rows
    ''' on that machine.
    ''' </summary>
    Public Function Get開工時間(ByVal pno As Integer, ByVal order As Integer, ByVal d午休S As Date, ByVal d午休E As Date) As Date
        Dim d開工 As Date = Today.Date.AddHours(8)
        Dim dr = (From r In ds排班.P0機台 Where r.序 = pno).SingleOrDefault
        If dr IsNot Nothing AndAlso (dr.Is開工時間Null = False) Then
            d開工 = dr.開工時間
        End If

        ' Minutes from the start to lunch start, and lunch length. With a start at 08:00 and lunch
        ' 12:00–13:00, these are 240 and 60.
        Dim 午休開始到sidx As Integer = d午休S.TimeOfDay.Subtract(d開工.TimeOfDay).TotalMinutes
        Dim 午休時間 As Integer = d午休E.Subtract(d午休S).TotalMinutes

        Dim 工時差 As Integer = (From r In ds排班.P2排程 Where r.機台序號 = pno AndAlso r.順序 < order Select r.工時).Sum
        Dim 扣減 As Integer = (From r In ds排班.P2排程 Where r.機台序號 = pno AndAlso r.順序 < order Select r.扣午休).Sum
        ' When earlier rows carry 扣午休 minutes, their sum replaces the lunch length.
        If 扣減 > 0 Then 午休時間 = 扣減

        ' Lunch is added only when the start is before noon and the earlier work reaches lunch
        ' start. With 300 earlier minutes: 300 ≥ 240, so the total is 360 and the start is 14:00.
        If d開工.Hour < 12 AndAlso 工時差 >= 午休開始到sidx Then 工時差 += 午休時間

        d開工 = d開工.AddMinutes(工時差)

        Return d開工

    End Function


    ''' <summary>
    ''' Schedules the current pending row on machine pno for sdate. It writes the PW1排程 record,
    ''' raises the pending row's 進度, and appends the saved row to P2排程.
    ''' </summary>
    Public Sub AddTo排班(ByVal sdate As Date, ByVal pno As Integer, ByVal worktime As Integer, ByVal ino As Integer)
        Update順序()
        ' A static local, so this context is created once and reused by later calls on the same
        ' object; it is separate from m_dc.
        Static m_dcTrans As New Dc排班DataContext(VFunction.ConnString)
        Dim drNew As PW1排程

        Dim dr待排 As 待排Row = 待排Row.GetRow(bs待排.Current)

        Dim lastOrder As Integer? = GetLastRowValue(bs排班, 3)

        '  新增時，資料內容需由 Row 內資料取出
        drNew = New PW1排程
        With drNew
            .印刷序號 = dr待排.印刷序號
            .機台序號 = pno
            .日期 = sdate.Date
            .工時 = worktime
            .組別 = dr待排.組別
            ' The new row goes 2 after the last 順序 in bs排班, or gets 2 when the list is empty.
            .順序 = IIf(lastOrder.HasValue, lastOrder + 2, 2)
            ' An ino of 0 or less, or above the plate count, falls back to the plate count. With
            ' 版數 8: ino 0 gives 8, 5 gives 5, 10 gives 8.
            .付印版數 = IIf(ino <= 0 OrElse ino > dr待排.版數, dr待排.版數, ino)
        End With

        ' 進度 counts how many times this pending group has been scheduled; Remove排班 lowers it
        ' again.
        dr待排.進度 += 1
        bs待排.EndEdit()
        Try
            m_dcTrans.PW1排程.InsertOnSubmit(drNew)
            m_dcTrans.SubmitChanges()

            With ta排班
                ' Turning ClearBeforeFill off appends the one saved row, found by the 序 assigned
                ' on submit, without reloading the table.
                .ClearBeforeFill = False
                .FillBy序(ds排班.P2排程, drNew.序)
                .ClearBeforeFill = True
            End With

            ds排班.AcceptChanges()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Schedules every selected pending row on one machine and date, in grid order. Each new row
    ''' gets the next 順序 in steps of 2.
    ''' </summary>
    Public Sub AddTo排班(ByVal sdate As Date, ByVal pno As Integer, ByVal worktime As Integer, ByVal selected As DataGridViewSelectedRowCollection)

        Dim drNew As PW1排程
        Dim dr待排 As 待排Row

        Me.Update順序()

        Dim lastOrder As Integer? = GetLastRowValue(bs排班, 3)
        ' An empty schedule starts from 0. With a last 順序 of 10, three selected rows get 12, 14
        ' and 16.
        If lastOrder Is Nothing Then lastOrder = 0
        For Each dgr As DataGridViewRow In vOrderByRows(selected, False)
            lastOrder += 2
            dr待排 = 待排Row.GetRow(dgr.DataBoundItem)

            '  新增時，資料內容需由 Row 內資料取出
            drNew = New PW1排程
            With drNew
                .印刷序號 = dr待排.印刷序號
                .機台序號 = pno
                .日期 = sdate.Date
                .工時 = worktime
                .組別 = dr待排.組別
                .順序 = lastOrder
                .付印版數 = dr待排.版數
            End With
            m_dc.PW1排程.InsertOnSubmit(drNew)
            dr待排.進度 += 1
        Next

        bs待排.EndEdit()

        Try
            m_dc.SubmitChanges()

            ' Binding is paused while the machine's rows are merged in again, then resumed after
            ' they are accepted.
            bs排班.SuspendBinding()
            With ta排班
                .ClearBeforeFill = False
                .FillBy機台(ds排班.P2排程, sdate.Date, pno)
                .ClearBeforeFill = True
            End With
            ds排班.AcceptChanges()
            bs排班.ResumeBinding()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Withdraws the current schedule row unless it has progress. It deletes the record, lowers the
    ''' pending row's 進度, and removes the row from the view.
    ''' </summary>
    Public Sub Remove排班()
        Me.Update順序()

        With Me.Current已排Row
            Dim key序 = .序
            Dim key印刷序號 = .印刷序號
            Dim key組別 = .組別
            ' A row that has been started or finished (進度 > 0) is refused with a message and
            ' nothing changes.
            If .進度 > 0 Then
                MsgBox("已開工或完工班表不能抽出", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
                Return
            End If
            Try
                Dim dr1 As PW1排程 = (From r In m_dc.PW1排程 _
                                      Where r.序 = key序).SingleOrDefault
                If dr1 IsNot Nothing Then m_dc.PW1排程.DeleteOnSubmit(dr1)
                m_dc.SubmitChanges()
            Catch ex As Exception

            End Try

            ' The matching pending row, if it is loaded, gets its 進度 lowered, never below 0.
            Dim dr待排 = (From r In ds排班.P1待排 _
                          Where r.印刷序號 = key印刷序號 AndAlso r.組別 = key組別).SingleOrDefault
            If dr待排 IsNot Nothing AndAlso dr待排.進度 > 0 Then dr待排.進度 -= 1
            bs排班.RemoveCurrent()
            ' Accepts the removal so the row is not sent again as a delete by ta排班.Update.
            ds排班.AcceptChanges()


        End With

    End Sub

    ''' <summary>
    ''' Withdraws the selected rows whose 進度 is 0; the others are counted and reported in one
    ''' message. All deletes are submitted together after the loop.
    ''' </summary>
    Public Sub Remove排班(ByVal selected As DataGridViewSelectedRowCollection)
        Me.Update順序()


        Dim tCount = 0
        Dim dr已排 As 已排Row
        For i = 0 To selected.Count - 1
            Dim idx = selected(i).Index
            dr已排 = 已排Row.GetRow(bs排班(idx))
            ' A row with progress adds to the count and is skipped.
            If dr已排.進度 > 0 Then tCount += 1 : Continue For
            With dr已排
                Dim key序 = .序
                Dim key印刷序號 = .印刷序號
                Dim key組別 = .組別
                Try
                    Dim dr1 As PW1排程 = (From r In m_dc.PW1排程 _
                                          Where r.序 = key序).SingleOrDefault
                    If dr1 IsNot Nothing Then m_dc.PW1排程.DeleteOnSubmit(dr1)
                    Dim dr待排 = (From r In ds排班.P1待排 _
                          Where r.印刷序號 = key印刷序號 AndAlso r.組別 = key組別).SingleOrDefault
                    If dr待排 IsNot Nothing AndAlso dr待排.進度 > 0 Then dr待排.進度 -= 1
                    bs排班.RemoveAt(idx)
                Catch ex As Exception
                End Try
            End With
        Next
        m_dc.SubmitChanges()
        ds排班.AcceptChanges()


        If tCount > 0 Then
            MsgBox(String.Format("有{0}筆 已開工或完工班表不能抽出", tCount), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)

        End If

    End Sub

    ''' <summary>
    ''' Moves the current row up one place by swapping its 順序 with the row above. With 4 above and 6
    ''' current, they become 6 and 4. With equal values of 4, the upper row becomes 5.
    ''' </summary>
    Public Function MoveUp排班() As Boolean
        Dim pp = bs排班.Position
        If pp <= 0 Then Return False


        Dim drightup As P2排程Row
        Dim dright As P2排程Row
        Dim t As Integer
        ' The flag stays off while editing so the ListChanged raised by these edits does not save
        ' a half-done swap. It is set afterwards so the next Update順序 saves the swap.
        m_isMove = False
        drightup = Me.GetRow(bs排班(pp - 1))
        dright = Me.GetRow(bs排班(pp))
        t = dright.順序
        If drightup.順序 = t Then
            t += 1
        Else
            dright.順序 = drightup.順序
            dright.EndEdit()
        End If
        drightup.順序 = t
        drightup.EndEdit()
        bs排班.EndEdit()
        m_isMove = True
        Return True
    End Function
    Public Function MoveUp排班(ByVal selected As DataGridViewSelectedRowCollection) As Boolean
        If selected.Count = 0 Then Return False


        Dim drightup As P2排程Row
        Dim dright As P2排程Row
        Dim t As Integer
        Dim idx As Integer

        ' Handled in ascending grid order, so a selection that includes the top row returns False
        ' before any row changes. Grid indexes are assumed to match bs排班 positions.
        For Each rowsedit As DataGridViewRow In vOrderByRows(selected)
            idx = rowsedit.Index
            If idx = 0 Then Return False

            m_isMove = False
            drightup = Me.GetRow(bs排班(idx - 1))
            dright = Me.GetRow(bs排班(idx))
            t = dright.順序
            If drightup.順序 = t Then
                t += 1
            Else
                dright.順序 = drightup.順序
                dright.EndEdit()
            End If
            drightup.順序 = t
            drightup.EndEdit()
        Next

        m_isMove = True
        Return True
    End Function

    ''' <summary>
    ''' Mirror of MoveUp排班: swaps 順序 with the row below, and when both are equal the current row
    ''' gets the value plus 1.
    ''' </summary>
    Public Function MoveDown排班() As Boolean
        Dim pp = bs排班.Position
        If pp = bs排班.Count - 1 Then Return False

        Dim drightup As P2排程Row
        Dim dright As P2排程Row
        Dim t As Integer
        m_isMove = False
        dright = Me.GetRow(bs排班(pp))
        drightup = Me.GetRow(bs排班(pp + 1))
        t = drightup.順序
        If dright.順序 = t Then
            t += 1
        Else
            drightup.順序 = dright.順序
            drightup.EndEdit()
        End If
        dright.順序 = t
        dright.EndEdit()

        m_isMove = True

        Return True
    End Function
    Public Function MoveDown排班(ByVal selected As DataGridViewSelectedRowCollection) As Boolean
        If selected.Count = 0 Then Return False

        Dim drightup As P2排程Row
        Dim dright As P2排程Row
        Dim t As Integer
        Dim idx As Integer

        ' Handled in descending grid order, so a selection that includes the last row returns
        ' False before any row changes.
        For Each rowsedit As DataGridViewRow In vOrderByRows(selected, True)
            idx = rowsedit.Index
            If idx = bs排班.Count - 1 Then Return False

            m_isMove = False
            dright = Me.GetRow(bs排班(idx))
            drightup = Me.GetRow(bs排班(idx + 1))
            t = drightup.順序
            If dright.順序 = t Then
                t += 1
            Else
                drightup.順序 = dright.順序
                drightup.EndEdit()
            End If
            dright.順序 = t
            dright.EndEdit()

        Next

        m_isMove = True

        Return True
    End Function

    ''' <summary>
    ''' Saves pending 順序 edits in P2排程 through ta排班 and clears the flag; when no move is pending it
    ''' does nothing.
    ''' </summary>
    Public Sub Update順序()
        If Me.m_isMove = False Then Return

        Try
            ta排班.Update(ds排班.P2排程)
            m_isMove = False
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Moves the selected rows to pdate on the current row's machine, after the highest 順序 already
    ''' stored there. Returns how many were skipped because they have progress.
    ''' </summary>
    Public Function Change排班日期(ByVal pdate As Date, ByVal selected As DataGridViewSelectedRowCollection) As Integer
        If selected.Count = 0 Then Return 0

        Update順序()

        Dim drM = Current已排Row
        Dim pno As Integer = drM.機台序號
        ' Read from a separate context, so it reflects stored data. With a top of 8, the moved
        ' rows get 10, 12, and so on.
        Dim ttop As Integer = Me.subp日期機號最大順序(pdate, pno)

        Dim rowsedit = vOrderByRows(selected)
        Dim 有完工的 As Integer = 0
        For Each dr As DataGridViewRow In rowsedit
            ttop += 2
            Dim key序 As Integer = 已排Row.GetRow(dr.DataBoundItem).序
            Dim dr1 As PW1排程 = (From r In m_dc.PW1排程 _
                                  Where r.序 = key序).SingleOrDefault
            If dr1 IsNot Nothing Then
                ' Only rows with no progress are changed and removed from the view; the others are
                ' counted.
                If dr1.進度 = 0 Then
                    dr1.日期 = pdate.Date
                    dr1.順序 = ttop
                    bs排班.RemoveAt(dr.Index)
                Else
                    有完工的 += 1
                End If

            End If
        Next

        m_dc.SubmitChanges()
        ' Accepts the removals so they are not sent as deletes; the date change itself is saved
        ' through m_dc.
        ds排班.P2排程.AcceptChanges()

        Return 有完工的
    End Function
    ''' <summary>
    ''' Moves the selected rows to machine pno on the current row's date, after the highest 順序
    ''' stored there. Returns how many were not changed in the database because they have progress.
    ''' </summary>
    Public Function Change排班機台(ByVal pno As Integer, ByVal selected As DataGridViewSelectedRowCollection) As Integer
        If selected.Count = 0 Then Return 0

        Update順序()

        Dim drM = Current已排Row
        Dim pdate = drM.日期
        Dim ttop As Integer = Me.subp日期機號最大順序(CType(pdate, Date), pno)

        Dim rowsedit = vOrderByRows(selected)
        Dim 有完工的 As Integer = 0
        For Each dgr As DataGridViewRow In rowsedit
            ttop += 2
            Dim dr已排 As P2排程Row = Vic.DataTierBase.GetRow(dgr.DataBoundItem)
            Dim key序 As Integer = dr已排.序
            dr已排.機台序號 = pno
            dr已排.順序 = ttop
            dr已排.EndEdit()

            Dim dr1 As PW1排程 = (From r In m_dc.PW1排程 _
                                  Where r.序 = key序).SingleOrDefault
            If dr1 IsNot Nothing Then
                If dr1.進度 = 0 Then
                    dr1.機台序號 = pno
                    dr1.順序 = ttop
                Else
                    有完工的 += 1
                End If
            End If
        Next

        m_dc.SubmitChanges()
        ds排班.P2排程.AcceptChanges()

        Return 有完工的
    End Function
    ''' <summary>
    ''' Returns the highest 順序 stored for that date and machine, or 0 when there is none.
    ''' </summary>
    Private Function subp日期機號最大順序(ByVal pdate As Date, ByVal pno As Integer) As Integer
        Dim Result As PW1排程, ttop As Integer = 0
        ' A short-lived context reads stored rows only, not the pending changes held in m_dc.
        Using dc As New Dc排班DataContext(Me.ConnectionBuilder.ConnectionString)
            Result = (From r In dc.PW1排程 _
                     Where r.日期.Date = pdate.Date AndAlso r.機台序號 = pno _
                     Order By r.順序 Descending).Select(Function(r) r).FirstOrDefault
            If Result IsNot Nothing Then ttop = Result.順序
        End Using

        Return ttop
    End Function
    ''' <summary>
    ''' Returns the selected rows sorted by grid index as a deferred query, because the selection
    ''' collection is not kept in grid order.
    ''' </summary>
    Private Function vOrderByRows(ByVal selected As DataGridViewSelectedRowCollection, Optional ByVal Descending As Boolean = False) As Object
        Dim selrows(selected.Count - 1) As DataGridViewRow
        selected.CopyTo(selrows, 0)
        If Descending Then
            Return From r In selrows Order By r.Index Descending
        Else
            Return From r In selrows Order By r.Index
        End If
    End Function


    ''' <summary>
    ''' Deletes every schedule record dated before start's date, submitted as one batch on its own
    ''' context.
    ''' </summary>
    Public Shared Sub Delete班表(ByVal start As Date)
        Try
            Using dc As New Dc排班DataContext(VFunction.ConnString)
                dc.PW1排程.DeleteAllOnSubmit((From r In dc.PW1排程 Where r.日期 < start.Date))
                dc.SubmitChanges()
            End Using
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Every list change on the schedule saves pending moves first. During a swap m_isMove is off,
    ''' so this call does nothing then.
    ''' </summary>
    Private Sub bs排班_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bs排班.ListChanged

        Update順序()
    End Sub

End Class
End Namespace
