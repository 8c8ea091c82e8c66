' A LINQ to SQL DataContext over seven attribute-mapped entity tables in OK.A12客戶. Each table
' property returns GetTable for one entity type, and queries run against the connection the
' constructor received. The constructors differ only in where the connection comes from (a string,
' an IDbConnection, or the parameterless settings default) and in whether the shared mapping
' source or one supplied by the caller is used. 客戶Row builds it with the string overload.
Imports Vic.Func
Imports System.Data.Linq.Mapping
<Database(Name:="建明印刷")> _
Public Class DC客戶DataContext

	Inherits System.Data.Linq.DataContext

	''' <summary>
	''' Shared, so the attribute mapping is read once and reused by every instance made with the
	''' shorter constructors.
	''' </summary>
	Private Shared mappingSource As MappingSource = New AttributeMappingSource

    Public ReadOnly Property X12送貨地點() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X12送貨地點)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X12送貨地點)()
        End Get
    End Property
    Public ReadOnly Property X11客戶資料() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X11客戶資料)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X11客戶資料)()
        End Get
    End Property
    Public ReadOnly Property XL1客戶等級() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.XL1客戶等級)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.XL1客戶等級)()
        End Get
    End Property
    Public ReadOnly Property X01人事資料() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X01人事資料)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X01人事資料)()
        End Get
    End Property
    Public ReadOnly Property X91公司() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X91公司)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X91公司)()
        End Get
    End Property
    Public ReadOnly Property X92部門() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X92部門)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X92部門)()
        End Get
    End Property
    Public ReadOnly Property X03業務分組() As Global.System.Data.Linq.Table(Of Global.OK.A12客戶.X03業務分組)
        Get
            Return Me.GetTable(Of Global.OK.A12客戶.X03業務分組)()
        End Get
    End Property

	''' <summary>
	''' Reads its connection string from the application settings, whereas 客戶Row passes
	''' VFunction.ConnString explicitly.
	''' </summary>
	Public Sub New()
		MyBase.New(My.MySettings.Default.ConnString, mappingSource)
	End Sub

	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub

	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub

	''' <summary>
	''' In these two overloads the mappingSource parameter hides the shared field, so the caller's
	''' mapping is the one used.
	''' </summary>
	Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub

	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub

End Class
