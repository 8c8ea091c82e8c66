Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

<DatabaseAttribute(Name:="calrafen")> _
Partial Public Class DC15產品資料DataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    Public Sub New()
        MyBase.New(My.MySettings.Default.承興印刷ConnectionString, mappingSource)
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

    Public ReadOnly Property X42產品資料() As System.Data.Linq.Table(Of DC15.X42產品資料)
        Get
            Return Me.GetTable(Of DC15.X42產品資料)()
        End Get
    End Property

    Public ReadOnly Property X43產品異動() As System.Data.Linq.Table(Of DC15.X43產品異動)
        Get
            Return Me.GetTable(Of DC15.X43產品異動)()
        End Get
    End Property

    Public ReadOnly Property LX42產品選單() As System.Data.Linq.Table(Of DC15.LX42產品選單)
        Get
            Return Me.GetTable(Of DC15.LX42產品選單)()
        End Get
    End Property

    Public ReadOnly Property LX43產品庫存() As System.Data.Linq.Table(Of DC15.LX43產品庫存)
        Get
            Return Me.GetTable(Of DC15.LX43產品庫存)()
        End Get
    End Property

    Public ReadOnly Property LX43產品異動明細() As System.Data.Linq.Table(Of DC15.LX43產品異動明細)
        Get
            Return Me.GetTable(Of DC15.LX43產品異動明細)()
        End Get
    End Property

    Public ReadOnly Property X41產品分類() As System.Data.Linq.Table(Of DC15.X41產品分類)
        Get
            Return Me.GetTable(Of DC15.X41產品分類)()
        End Get
    End Property

    Public ReadOnly Property LX42產品存量() As System.Data.Linq.Table(Of DC15.LX42產品存量)
        Get
            Return Me.GetTable(Of DC15.LX42產品存量)()
        End Get
    End Property

    Public ReadOnly Property X442面紙厚度() As System.Data.Linq.Table(Of DC15.X442面紙厚度)
        Get
            Return Me.GetTable(Of DC15.X442面紙厚度)()
        End Get
    End Property

    Public ReadOnly Property X443浪紙厚度() As System.Data.Linq.Table(Of DC15.X443浪紙厚度)
        Get
            Return Me.GetTable(Of DC15.X443浪紙厚度)()
        End Get
    End Property

    Public ReadOnly Property X441產品材積() As System.Data.Linq.Table(Of DC15.X441產品材積)
        Get
            Return Me.GetTable(Of DC15.X441產品材積)()
        End Get
    End Property

    Public ReadOnly Property LX441產品材積() As System.Data.Linq.Table(Of DC15.LX441產品材積)
        Get
            Return Me.GetTable(Of DC15.LX441產品材積)()
        End Get
    End Property

    Public ReadOnly Property X451預設工單() As System.Data.Linq.Table(Of DC15.X451預設工單)
        Get
            Return Me.GetTable(Of DC15.X451預設工單)()
        End Get
    End Property

    Public ReadOnly Property X452預設製程() As System.Data.Linq.Table(Of DC15.X452預設製程)
        Get
            Return Me.GetTable(Of DC15.X452預設製程)()
        End Get
    End Property

    Public ReadOnly Property LX452預設製程() As System.Data.Linq.Table(Of DC15.LX452預設製程)
        Get
            Return Me.GetTable(Of DC15.LX452預設製程)()
        End Get
    End Property

    Public ReadOnly Property LX451預設工單() As System.Data.Linq.Table(Of DC15.LX451預設工單)
        Get
            Return Me.GetTable(Of DC15.LX451預設工單)()
        End Get
    End Property

    Public ReadOnly Property LX42產品資料() As System.Data.Linq.Table(Of DC15.LX42產品資料)
        Get
            Return Me.GetTable(Of DC15.LX42產品資料)()
        End Get
    End Property

    <FunctionAttribute(Name:="dbo.Lsp_SelectPA9轉發成本")> _
    Public Function Lsp_SelectPA9轉發成本(<ParameterAttribute(Name:="PP序號", DbType:="Int")> ByVal pP序號 As System.Nullable(Of Integer), <ParameterAttribute(DbType:="Decimal")> ByVal 數量 As System.Nullable(Of Decimal), <ParameterAttribute(DbType:="Int")> ByVal 件數 As System.Nullable(Of Integer), <ParameterAttribute(DbType:="Int")> ByVal 放數 As System.Nullable(Of Integer)) As ISingleResult(Of DC15.Lsp_SelectPA9轉發成本結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pP序號, 數量, 件數, 放數)
        Return CType(result.ReturnValue, ISingleResult(Of DC15.Lsp_SelectPA9轉發成本結果))
    End Function

    <FunctionAttribute(Name:="dbo.Lsp_Select產品異動統計")> _
    Public Function Lsp_Select產品異動統計(<ParameterAttribute(DbType:="VarChar(20)")> ByVal 截止日期 As String) As ISingleResult(Of DC15.Lsp_Select產品異動統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 截止日期)
        Return CType(result.ReturnValue, ISingleResult(Of DC15.Lsp_Select產品異動統計結果))
    End Function

    <FunctionAttribute(Name:="dbo.Lsp_Select產品異動編號")> _
    Public Function Lsp_Select產品異動編號(<ParameterAttribute(DbType:="NVarChar(100)")> ByVal 產品編號 As String, <ParameterAttribute(DbType:="VarChar(20)")> ByVal 截止日期 As String) As ISingleResult(Of DC15.Lsp_Select產品異動編號結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 產品編號, 截止日期)
        Return CType(result.ReturnValue, ISingleResult(Of DC15.Lsp_Select產品異動編號結果))
    End Function

End Class
