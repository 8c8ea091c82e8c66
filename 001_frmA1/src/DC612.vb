' A LINQ to SQL DataContext that exposes the database's tables and views as typed Table
' properties, maps two stored procedures and one SQL function, and adds helper methods that read
' or update single rows of X42產品配件, X42產品配方 and LX43產品異動統計. Most helpers query by 序號 or 產品編號, call
' Refresh with OverwriteCurrentValues so the value comes from the database rather than this
' context's identity cache, and return a fixed default when no row matches. Take_目前存量(String)
' first turns a 產品編號 into a 序號 through Take_X42序號. Take_寫入_X42交易日期 is the only helper that calls
' SubmitChanges.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports frm.A1.DC612

<Database(Name:="pelvino")> _
Public Class DC612產品配方DataContext
    Inherits DataContext

    ''' <summary>
    ''' Built once from the mapping attributes and shared by every instance; constructors that take
    ''' no mapping source use this one.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    Public Sub New()
        ' Reads the connection string from the application settings.
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' This overload's parameter shadows the shared field, so a caller can supply a different
    ''' mapping source.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each table property returns GetTable for its entity type; queries built on it run against
    ''' the database only when enumerated.
    ''' </summary>
    Public ReadOnly Property X43產品異動() As Table(Of X43產品異動)
        Get
            Return Me.GetTable(Of X43產品異動)()
        End Get
    End Property

    Public ReadOnly Property LX43產品異動統計() As Table(Of LX43產品異動統計)
        Get
            Return Me.GetTable(Of LX43產品異動統計)()
        End Get
    End Property

    Public ReadOnly Property LSX42配件() As Table(Of LSX42配件)
        Get
            Return Me.GetTable(Of LSX42配件)()
        End Get
    End Property

    Public ReadOnly Property LX43庫存配件統計() As Table(Of LX43庫存配件統計)
        Get
            Return Me.GetTable(Of LX43庫存配件統計)()
        End Get
    End Property

    Public ReadOnly Property LX43產品異動明細() As Table(Of LX43產品異動明細)
        Get
            Return Me.GetTable(Of LX43產品異動明細)()
        End Get
    End Property

    Public ReadOnly Property LSX42產品() As Table(Of LSX42產品)
        Get
            Return Me.GetTable(Of LSX42產品)()
        End Get
    End Property

    Public ReadOnly Property LX43庫存產品統計() As Table(Of LX43庫存產品統計)
        Get
            Return Me.GetTable(Of LX43庫存產品統計)()
        End Get
    End Property

    Public ReadOnly Property X42產品配方() As Table(Of X42產品配方)
        Get
            Return Me.GetTable(Of X42產品配方)()
        End Get
    End Property

    Public ReadOnly Property X42產品配件() As Table(Of X42產品配件)
        Get
            Return Me.GetTable(Of X42產品配件)()
        End Get
    End Property

    Public ReadOnly Property LX42配方V() As Table(Of LX42配方V)
        Get
            Return Me.GetTable(Of LX42配方V)()
        End Get
    End Property

    Public ReadOnly Property LX42配件V() As Table(Of LX42配件V)
        Get
            Return Me.GetTable(Of LX42配件V)()
        End Get
    End Property

    Public ReadOnly Property LX42產品V() As Table(Of LX42產品V)
        Get
            Return Me.GetTable(Of LX42產品V)()
        End Get
    End Property

    <FunctionAttribute(Name:="dbo.Lsp_Select統計產品配件異動")> _
    Public Function Lsp_Select統計產品配件異動(<Parameter(DbType:="VarChar(20)")> ByVal 截止日期 As String) As ISingleResult(Of Lsp_Select統計產品配件異動結果)
        ' ExecuteMethodCall reads the FunctionAttribute and Parameter attributes of this method to
        ' build the procedure call, passing the arguments in signature order.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 截止日期)
        Return (CType(result.ReturnValue, ISingleResult(Of Lsp_Select統計產品配件異動結果)))
    End Function

    <FunctionAttribute(Name:="East.Lsp_調整X42產品")> _
    Public Function Lsp_調整X42產品(<Parameter(DbType:="Int")> ByVal nnX42序號 As Global.System.Nullable(Of Integer)) As Integer
        ' The result is the procedure's integer return value.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnX42序號)
        Return (CType(result.ReturnValue, Integer))
    End Function

    ''' <summary>
    ''' IsComposable marks this as a SQL function, so it can also appear inside LINQ queries; called
    ''' directly it runs as a single scalar query.
    ''' </summary>
    <FunctionAttribute(Name:="East.Lfn_GetX42印刷顏色", IsComposable:=True)> _
    Public Function Lfn_GetX42印刷顏色(<Parameter(DbType:="Int")> ByVal nnX42 As Global.System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(2)")> ByVal ss面別 As String) As String
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnX42, ss面別).ReturnValue, String)
    End Function

#Region "func for C馬頭產品印刷"

    ''' <summary>
    ''' Makes one procedure call per element, in array order, each a separate round trip; an empty
    ''' array makes no calls.
    ''' </summary>
    Public Sub Take_寫入_調整產品(ByVal aaX42序號() As Integer)
        Dim zzX42序號 As Integer = 0
        For xxX = 0 To aaX42序號.Length - 1
            zzX42序號 = aaX42序號(xxX)
            Lsp_調整X42產品(zzX42序號)
        Next
    End Sub

    Public Sub Take_寫入_調整產品(ByVal nnX42序號 As Integer)
        Lsp_調整X42產品(nnX42序號)
    End Sub

    Public Function Take_目前存量(nnX42 As Integer) As Integer
        '取出庫存統計表的庫存量
        Take_目前存量 = 0
        ' FirstOrDefault accepts several matching rows, while the String overload uses
        ' SingleOrDefault and throws InvalidOperationException when more than one row matches.
        Dim zzX43產品異動統計 = (From r In LX43產品異動統計 Where r.X42序號 = nnX42).FirstOrDefault
        If zzX43產品異動統計 IsNot Nothing Then
            ' Without Refresh, a row loaded earlier by this context would return its cached 庫存量
            ' even after Lsp_調整X42產品 or another user changed it.
            Refresh(RefreshMode.OverwriteCurrentValues, zzX43產品異動統計)
            ' A null 庫存量 leaves the result at 0, the same as when no row exists.
            If zzX43產品異動統計.庫存量.HasValue Then : Take_目前存量 = zzX43產品異動統計.庫存量 : End If
        End If
    End Function
    Public Function Take_目前存量(ssITEM As String) As Integer
        '取出庫存統計表的庫存量
        Take_目前存量 = 0
        Dim zzX43產品異動統計 As LX43產品異動統計 = Nothing
        ' An unknown 產品編號 yields 0 here, so the lookup then searches for 序號 0.
        Dim zzX42序號 As Integer = Take_X42序號(ssITEM)
        zzX43產品異動統計 = (From r In LX43產品異動統計 Where r.X42序號 = zzX42序號).SingleOrDefault
        If zzX43產品異動統計 IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, zzX43產品異動統計)
            If zzX43產品異動統計.庫存量.HasValue Then : Take_目前存量 = zzX43產品異動統計.庫存量 : End If
        End If
    End Function

    Public Function Take_X42出貨(ByVal nnX42 As Integer) As Boolean
        Take_X42出貨 = False
        ' SingleOrDefault throws if more than one row shares this 序號.
        Dim rrX42產品配件 = (From r In X42產品配件 Where r.序號 = nnX42).SingleOrDefault
        If rrX42產品配件 IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, rrX42產品配件)
            Take_X42出貨 = rrX42產品配件.出貨
        End If
    End Function

    Public Function Take_X42跨區(ByVal nnX42 As Integer) As Boolean
        Take_X42跨區 = False
        Dim rrX42產品配件 = (From r In X42產品配件 Where r.序號 = nnX42).SingleOrDefault
        If rrX42產品配件 IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, rrX42產品配件)
            Take_X42跨區 = rrX42產品配件.跨區
        End If
    End Function

    Public Function Take_X42印刷顏色Arr(ByVal nnX42 As Integer, ByVal ss面別 As String) As String()
        ' The function may return NULL, which arrives as Nothing.
        Dim aaX42 As String = Lfn_GetX42印刷顏色(nnX42, ss面別)
        Dim aaX = New String() {}
        If Not String.IsNullOrEmpty(aaX42) Then
            aaX42 = Vic.VFunction.IsNull(aaX42, "")
            ' For example, "A,B" gives {"A","B"}; a null or empty result gives an empty array,
            ' never Nothing.
            aaX = aaX42.Split(","c)
        End If
        Return aaX
    End Function

    Public Sub Take_寫入_X42交易日期(nnX42 As Integer, dd日期 As Date)
        Dim rr = (From r In X42產品配件 Where r.序號 = nnX42).SingleOrDefault
        If rr IsNot Nothing Then
            ' Only the date part is stored, so the time of day is dropped.
            rr.交易日期 = dd日期.Date
            ' SubmitChanges sends every pending change this context tracks, not only this row;
            ' when no row matches, nothing is submitted.
            SubmitChanges()
        End If
    End Sub

    ''' <summary>依產品編號取回序號</summary>
    Public Function Take_X42序號(ssITEM As String) As Integer
        Dim nnX42序號 As Integer = 0
        ' Returns 0 when no row has this 產品編號; without Refresh, a row already loaded is read from
        ' the context cache.
        Dim rr = (From r In X42產品配件 Where r.產品編號 = ssITEM).FirstOrDefault
        If rr IsNot Nothing Then nnX42序號 = rr.序號
        Return nnX42序號
    End Function

    Public Function Take_X42產品編號(nnX42 As Integer) As String
        Take_X42產品編號 = ""
        Dim rr = (From r In X42產品配件 Where r.序號 = nnX42).FirstOrDefault
        If rr IsNot Nothing Then Take_X42產品編號 = rr.產品編號
    End Function

    ''' <summary>檢查產品編號是否已使用</summary>
    Public Function Take_IsExist產品編號(ssITEM As String) As Boolean
        Take_IsExist產品編號 = False
        ' SingleOrDefault throws InvalidOperationException when more than one row uses the code,
        ' instead of returning True.
        Dim rr = (From r In X42產品配件 Where r.產品編號 = ssITEM).SingleOrDefault
        Take_IsExist產品編號 = rr IsNot Nothing
    End Function

    Public Function Take_X42配方_對應數量(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As String
        Dim rr = (From r In X42產品配方 Where r.X42序號A = nnX42A AndAlso r.X42序號B = nnX42B).FirstOrDefault
        ' The result defaults to "1" when no formula row exists.
        Take_X42配方_對應數量 = "1"
        If rr IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, rr)
            Take_X42配方_對應數量 = Vic.VFunction.IsNull(rr.對應數量, "")
            ' Val of an empty or non-numeric value such as "abc" is 0, so it also becomes "1";
            ' "2.5" is kept as "2.5".
            If Val(Take_X42配方_對應數量) = 0 Then Take_X42配方_對應數量 = "1"
        End If
    End Function
    Public Function Take_X42配方_客戶料號(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As String
        ' When the A–B pair has no formula row, the 客戶料號 of product A's own X42產品配件 row is used
        ' instead, and "" when that row is missing as well.
        Dim rr = (From r In X42產品配方 Where r.X42序號A = nnX42A AndAlso r.X42序號B = nnX42B).FirstOrDefault
        Take_X42配方_客戶料號 = ""
        If rr IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, rr)
            Take_X42配方_客戶料號 = Vic.VFunction.IsNull(rr.客戶料號, "")
        Else
            Dim rr件 = (From r In X42產品配件 Where r.序號 = nnX42A).SingleOrDefault
            If rr件 IsNot Nothing Then
                Refresh(RefreshMode.OverwriteCurrentValues, rr件)
                Take_X42配方_客戶料號 = Vic.VFunction.IsNull(rr件.客戶料號, "")
            End If
        End If
    End Function
    Public Function Take_X42配方_出貨(ByVal nnX42A As Integer, ByVal nnX42B As Integer) As Boolean
        ' Uses the same fallback as the 客戶料號 lookup: the pair's formula row first, then product
        ' A's own 出貨 flag, and False when neither row exists.
        Dim rr = (From r In X42產品配方 Where r.X42序號A = nnX42A AndAlso r.X42序號B = nnX42B).FirstOrDefault
        Take_X42配方_出貨 = False
        If rr IsNot Nothing Then
            Refresh(RefreshMode.OverwriteCurrentValues, rr)
            Take_X42配方_出貨 = rr.出貨
        Else
            Dim rr件 = (From r In X42產品配件 Where r.序號 = nnX42A).SingleOrDefault
            If rr件 IsNot Nothing Then
                Refresh(RefreshMode.OverwriteCurrentValues, rr件)
                Take_X42配方_出貨 = rr件.出貨
            End If
        End If
    End Function

    Public Function Take_X42配方_ForD12_ArrX42序號(ByVal nnX42A As Integer) As Integer()
        Dim zzArrX42序號 As New List(Of Integer)
        ' Takes the B side of A's formula rows that have 出貨 True and are not A itself, ordered by
        ' 順序; the local variable shadows the table property, hence Me. For example, A=5 with rows
        ' B=7 (順序 2), B=3 (順序 1) and B=5 gives {3,7}.
        Dim X42產品配方 = (From r In Me.X42產品配方 Where r.X42序號A = nnX42A AndAlso r.X42序號B <> nnX42A AndAlso r.出貨 = True Order By r.順序).Select(Function(r) r.X42序號B).ToArray
        ' A always comes first, so the example above returns {5,3,7}, and a product with no such
        ' rows returns {5}.
        zzArrX42序號.Add(nnX42A)
        zzArrX42序號.AddRange(X42產品配方)
        Return zzArrX42序號.ToArray
    End Function

#End Region

End Class
