Option Strict Off
Option Explicit On

Imports System.Data.Linq.Mapping
Imports System.Reflection

<System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC63東莞訂單DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
	#Region "可延伸性方法定義"
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property D11訂單() As System.Data.Linq.Table(Of DC63.D11訂單)
		Get
			Return Me.GetTable(Of DC63.D11訂單)
		End Get
	End Property
	
	Public ReadOnly Property D14另計() As System.Data.Linq.Table(Of DC63.D14另計)
		Get
			Return Me.GetTable(Of DC63.D14另計)
		End Get
	End Property
	
	Public ReadOnly Property D15地址() As System.Data.Linq.Table(Of DC63.D15地址)
		Get
			Return Me.GetTable(Of DC63.D15地址)
		End Get
	End Property
	
	Public ReadOnly Property D15地址V() As System.Data.Linq.Table(Of DC63.D15地址V)
		Get
			Return Me.GetTable(Of DC63.D15地址V)
		End Get
	End Property
	
	Public ReadOnly Property D21工單選單V() As System.Data.Linq.Table(Of DC63.D21工單選單V)
		Get
			Return Me.GetTable(Of DC63.D21工單選單V)
		End Get
	End Property
	
	Public ReadOnly Property D12應出() As System.Data.Linq.Table(Of DC63.D12應出)
		Get
			Return Me.GetTable(Of DC63.D12應出)
		End Get
	End Property
	
	Public ReadOnly Property D41出貨單號() As System.Data.Linq.Table(Of DC63.D41出貨單號)
		Get
			Return Me.GetTable(Of DC63.D41出貨單號)
		End Get
	End Property
	
	Public ReadOnly Property D12應出V() As System.Data.Linq.Table(Of DC63.D12應出V)
		Get
			Return Me.GetTable(Of DC63.D12應出V)
		End Get
	End Property
	
	Public ReadOnly Property D41出貨單號V() As System.Data.Linq.Table(Of DC63.D41出貨單號V)
		Get
			Return Me.GetTable(Of DC63.D41出貨單號V)
		End Get
	End Property
	
	Public ReadOnly Property D42出貨明細() As System.Data.Linq.Table(Of DC63.D42出貨明細)
		Get
			Return Me.GetTable(Of DC63.D42出貨明細)
		End Get
	End Property
	
	Public ReadOnly Property Td01待出訂單() As System.Data.Linq.Table(Of DC63.Td01待出訂單)
		Get
			Return Me.GetTable(Of DC63.Td01待出訂單)
		End Get
	End Property
	
	Public ReadOnly Property D42出貨明細V() As System.Data.Linq.Table(Of DC63.D42出貨明細V)
		Get
			Return Me.GetTable(Of DC63.D42出貨明細V)
		End Get
	End Property
	
	Public ReadOnly Property D13配方() As System.Data.Linq.Table(Of DC63.D13配方)
		Get
			Return Me.GetTable(Of DC63.D13配方)
		End Get
	End Property
	
	Public ReadOnly Property D13配方V() As System.Data.Linq.Table(Of DC63.D13配方V)
		Get
			Return Me.GetTable(Of DC63.D13配方V)
		End Get
	End Property
	
	Public ReadOnly Property D11訂單V() As System.Data.Linq.Table(Of DC63.D11訂單V)
		Get
			Return Me.GetTable(Of DC63.D11訂單V)
		End Get
	End Property
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D11訂圖")>  _
	Public Function Lsp_調整D11訂圖(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal ss代號 As String, <System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(30)")> ByVal ss訂單 As String, <System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bb訂圖 As System.Nullable(Of Boolean)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), ss代號, ss訂單, bb訂圖)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D41出貨")>  _
	Public Function Lsp_調整D41出貨(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn出貨單號 As System.Nullable(Of Integer)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nn出貨單號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D13生產")>  _
	Public Function Lsp_調整D13生產(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD13序號 As System.Nullable(Of Integer)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnD13序號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_UpdateD13持分單價")>  _
	Public Function Lsp_UpdateD13持分單價(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD11序號 As System.Nullable(Of Integer)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnD11序號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D11訂單")>  _
	Public Function Lsp_調整D11訂單(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD11序號 As System.Nullable(Of Integer)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnD11序號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D12應出")>  _
	Public Function Lsp_調整D12應出(<System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD12序號 As System.Nullable(Of Integer)) As Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nnD12序號)
		Return CType(result.ReturnValue,Integer)
	End Function
End Class
