' Gives LINQ to SQL access to the 東莞利羽 database through four table properties and two methods that
' edit shop-floor schedule rows. Take_D47現場_滾班一筆 finds or creates a D48 shift row, moves one D47
' schedule row onto that shift, and then links the D39 work-order row to it, submitting after each
' stage. Take_D47現場_已排_重編序號 reads the scheduled rows for one date, process, vendor and shift from
' Tb29, then renumbers their D47 順序 values in steps of ten. Both methods save through the same
' context, so any pending changes on it are submitted too.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports System.ComponentModel

<Database(Name:="東莞利羽")>  _
Public Class DC677東莞滾班DataContext
    Inherits System.Data.Linq.DataContext
    
    ''' <summary>
    ''' One attribute-based mapping source is shared by every instance, so the column attributes on
    ''' the entity classes are read once instead of per context.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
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
    
    Public ReadOnly Property D39工單明細() As System.Data.Linq.Table(Of DC677.D39工單明細)
        Get
            Return Me.GetTable(Of DC677.D39工單明細)
        End Get
    End Property
    
    Public ReadOnly Property D47現場排程() As System.Data.Linq.Table(Of DC677.D47現場排程)
        Get
            Return Me.GetTable(Of DC677.D47現場排程)
        End Get
    End Property
    
    Public ReadOnly Property D48現場班別() As System.Data.Linq.Table(Of DC677.D48現場班別)
        Get
            Return Me.GetTable(Of DC677.D48現場班別)
        End Get
    End Property
    
    Public ReadOnly Property Tb29已排未完滾班() As System.Data.Linq.Table(Of DC677.Tb29已排未完滾班)
        Get
            Return Me.GetTable(Of DC677.Tb29已排未完滾班)
        End Get
    End Property
    
    Public Sub Take_D47現場_滾班一筆(ByVal nnD39 As Integer, ByVal nnD47 As Integer, ByVal ss制程 As String, ByVal ss廠代 As String, ByVal dd日期B As Date, ByVal ss班別B As String, ByVal nn順序 As Integer)
        ' Only the date part of 上班時間 is compared, so a shift starting at any hour of dd日期B
        ' matches. If duplicates exist, FirstOrDefault simply takes one.
        Dim vD48 = (From r In Me.D48現場班別 Where r.製程名稱 = ss制程 AndAlso r.廠商代號 = ss廠代 AndAlso r.班別 = ss班別B AndAlso r.上班時間.Date = dd日期B).FirstOrDefault
        If vD48 Is Nothing Then
            vD48 = New DC677.D48現場班別
            With vD48
                .製程名稱 = ss制程
                .班別 = ss班別B
                .廠商代號 = ss廠代
                ' The passed date is stored as-is, including any time part it carries.
                .上班時間 = dd日期B
            End With
            Me.D48現場班別.InsertOnSubmit(vD48)
            ' The new shift is saved at once, before the schedule row is touched, even if no D47
            ' row is found afterwards.
            Me.SubmitChanges()
        End If
        ' SingleOrDefault throws if more than one schedule row has this 序. When none is found,
        ' nothing below runs, so the D39 row is left unchanged.
        Dim r47 = (From r In Me.D47現場排程 Where r.序 = nnD47).SingleOrDefault
        If r47 IsNot Nothing Then
            With r47
                ' The time part is dropped, so the schedule date is the shift's calendar day
                ' whether the shift was found or newly made.
                .日期 = vD48.上班時間.Date
                .班別 = ss班別B
                .廠商代號 = ss廠代
                .順序 = nn順序
                .目前 = 0
            End With
            Me.SubmitChanges()
            Dim r39 = (From r In Me.D39工單明細 Where r.序號 = nnD39).SingleOrDefault
            If r39 IsNot Nothing Then
                ' OverwriteCurrentValues reloads the work-order row from the database, so the
                ' edits below start from its stored state, not from a cached copy.
                Me.Refresh(RefreshMode.OverwriteCurrentValues, r39)
                With r39
                    .D47序號 = nnD47
                    .廠商代號 = ss廠代
                    ' A status of 2 is kept; any other status becomes 3. For example, 0 becomes 3,
                    ' and 3 stays 3.
                    If .進度 <> 2 Then
                        .進度 = 3
                    End If
                End With
                Me.SubmitChanges()
            End If
        End If
    End Sub
    
    Public Sub Take_D47現場_已排_重編序號(ByVal dd日期 As Date, ByVal ss制程 As String, ByVal ss廠代 As String, ByVal ss班別 As String)
        Dim qry47 = From r In Me.Tb29已排未完滾班 Where r.日期 = dd日期 AndAlso r.製程名稱 = ss制程 AndAlso r.廠商代號 = ss廠代 AndAlso r.班別 = ss班別 Select r
        ' ToArray runs the Tb29 query once, so the sort and loop below work in memory.
        Dim a4 = ( _
            From r In qry47 _
            Select r).ToArray
        Dim r4 = From r In a4 _
            Select r _
            Order By r.順序
        Dim nnD47, nn順序 As Integer
        nnD47 = 0
        ' Positions in ascending old order get (index + 1) * 10. For example, old orders 7, 2, 15
        ' become 20, 10, 30. A row whose D47 record is missing still uses up its number.
        For nn順序 = 0 To r4.Count - 1
            nnD47 = r4(nn順序).D47序號
            Dim r47 = (From r In Me.D47現場排程 Where r.序 = nnD47).SingleOrDefault
            If r47 IsNot Nothing Then
                r47.順序 = (nn順序 + 1) * 10
            End If
        Next
        ' All new order values are saved together in a single submit.
        Me.SubmitChanges()
    End Sub
End Class
