' DataContext of the system tables (company, departments, staff, delivery methods and marks, change log),
' used by 公司DataTier and 人事Row but held by no file; written as the O/R designer writes one, with the
' entity classes of namespace A00系統.
<System.Data.Linq.Mapping.DatabaseAttribute(Name:="華山彩印")>  _
Partial Public Class DC系統DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' One AttributeMappingSource is shared by every instance, so the table and column mapping read
    ''' from the attributes on the A00系統 entity classes is built once and reused by each new
    ''' context.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        ' The parameterless constructor reads the ConnString application setting each time a
        ' context is created, so a changed setting applies to contexts made afterwards.
        MyBase.New(Global.OK.My.MySettings.Default.ConnString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' This overload runs on a connection the caller already holds, for example to share it with
    ''' other data access code.
    ''' </summary>
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each table property asks GetTable for its entity type. A context returns the same Table
    ''' object for a type on every call, so queries and tracked changes go through this context's
    ''' change tracking and are sent by its SubmitChanges.
    ''' </summary>
    Public ReadOnly Property X01人事() As System.Data.Linq.Table(Of A00系統.X01人事)
        Get
            Return Me.GetTable(Of A00系統.X01人事)()
        End Get
    End Property

    Public ReadOnly Property X91公司() As System.Data.Linq.Table(Of A00系統.X91公司)
        Get
            Return Me.GetTable(Of A00系統.X91公司)()
        End Get
    End Property

    Public ReadOnly Property X92部門() As System.Data.Linq.Table(Of A00系統.X92部門)
        Get
            Return Me.GetTable(Of A00系統.X92部門)()
        End Get
    End Property

    Public ReadOnly Property SS送貨方式() As System.Data.Linq.Table(Of A00系統.SS送貨方式)
        Get
            Return Me.GetTable(Of A00系統.SS送貨方式)()
        End Get
    End Property

    Public ReadOnly Property ST出貨標示() As System.Data.Linq.Table(Of A00系統.ST出貨標示)
        Get
            Return Me.GetTable(Of A00系統.ST出貨標示)()
        End Get
    End Property

    Public ReadOnly Property 操作紀錄() As System.Data.Linq.Table(Of A00系統.操作紀錄)
        Get
            Return Me.GetTable(Of A00系統.操作紀錄)()
        End Get
    End Property

    ''' <summary>
    ''' V異動明細C and V異動明細I are exposed in the same way as the other tables; their shape comes only
    ''' from the mapping attributes on their entity classes.
    ''' </summary>
    Public ReadOnly Property V異動明細C() As System.Data.Linq.Table(Of A00系統.V異動明細C)
        Get
            Return Me.GetTable(Of A00系統.V異動明細C)()
        End Get
    End Property

    Public ReadOnly Property V異動明細I() As System.Data.Linq.Table(Of A00系統.V異動明細I)
        Get
            Return Me.GetTable(Of A00系統.V異動明細I)()
        End Get
    End Property

    Public ReadOnly Property X31縣市() As System.Data.Linq.Table(Of A00系統.X31縣市)
        Get
            Return Me.GetTable(Of A00系統.X31縣市)()
        End Get
    End Property
End Class
