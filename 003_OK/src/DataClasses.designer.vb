#Region "Visual Basic Option Declarations"
Option Strict Off
#End Region

Option Explicit On

Imports System.Data.Linq
Imports System.Reflection

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="承興印刷")>  _
Partial Public Class DC工單DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.承興印刷ConnectionString, mappingSource)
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
	
	Public ReadOnly Property B0C工單編號() As System.Data.Linq.Table(Of A4工單.B0C工單編號)
		Get
			Return Me.GetTable(Of A4工單.B0C工單編號)
		End Get
	End Property
	
	Public ReadOnly Property B1C工單一般明細() As System.Data.Linq.Table(Of A4工單.B1C工單一般明細)
		Get
			Return Me.GetTable(Of A4工單.B1C工單一般明細)
		End Get
	End Property
	
	Public ReadOnly Property B9C工單明細() As System.Data.Linq.Table(Of A4工單.B9C工單明細)
		Get
			Return Me.GetTable(Of A4工單.B9C工單明細)
		End Get
	End Property
	
	Public ReadOnly Property B2C工單面積明細() As System.Data.Linq.Table(Of A4工單.B2C工單面積明細)
		Get
			Return Me.GetTable(Of A4工單.B2C工單面積明細)
		End Get
	End Property
	
	Public ReadOnly Property B3C工單紙張明細() As System.Data.Linq.Table(Of A4工單.B3C工單紙張明細)
		Get
			Return Me.GetTable(Of A4工單.B3C工單紙張明細)
		End Get
	End Property
	
	Public ReadOnly Property B4C工單印刷明細() As System.Data.Linq.Table(Of A4工單.B4C工單印刷明細)
		Get
			Return Me.GetTable(Of A4工單.B4C工單印刷明細)
		End Get
	End Property
	
	Public ReadOnly Property B5C工單裝訂明細() As System.Data.Linq.Table(Of A4工單.B5C工單裝訂明細)
		Get
			Return Me.GetTable(Of A4工單.B5C工單裝訂明細)
		End Get
	End Property
	
	Public ReadOnly Property OW訂單製作() As System.Data.Linq.Table(Of A4工單.OW訂單製作)
		Get
			Return Me.GetTable(Of A4工單.OW訂單製作)
		End Get
	End Property
	
	Public ReadOnly Property VC1工單狀態() As System.Data.Linq.Table(Of A4工單.VC1工單狀態)
		Get
			Return Me.GetTable(Of A4工單.VC1工單狀態)
		End Get
	End Property
	
	Public ReadOnly Property V9C工單明細() As System.Data.Linq.Table(Of A4工單.V9C工單明細)
		Get
			Return Me.GetTable(Of A4工單.V9C工單明細)
		End Get
	End Property
	
	Public ReadOnly Property V4C工單印刷明細() As System.Data.Linq.Table(Of A4工單.V4C工單印刷明細)
		Get
			Return Me.GetTable(Of A4工單.V4C工單印刷明細)
		End Get
	End Property
	
	Public ReadOnly Property VWA工單製作金額() As System.Data.Linq.Table(Of A4工單.VWA工單製作金額)
		Get
			Return Me.GetTable(Of A4工單.VWA工單製作金額)
		End Get
	End Property
	
	Public ReadOnly Property LX43產品庫存() As System.Data.Linq.Table(Of A4工單.LX43產品庫存)
		Get
			Return Me.GetTable(Of A4工單.LX43產品庫存)
		End Get
	End Property
	
	Public ReadOnly Property X43產品異動() As System.Data.Linq.Table(Of A4工單.X43產品異動)
		Get
			Return Me.GetTable(Of A4工單.X43產品異動)
		End Get
	End Property
	
	Public ReadOnly Property X42產品資料() As System.Data.Linq.Table(Of A4工單.X42產品資料)
		Get
			Return Me.GetTable(Of A4工單.X42產品資料)
		End Get
	End Property
	
	Public ReadOnly Property O3B另計費用() As System.Data.Linq.Table(Of A4工單.O3B另計費用)
		Get
			Return Me.GetTable(Of A4工單.O3B另計費用)
		End Get
	End Property
	
	Public ReadOnly Property VCA工單完成率() As System.Data.Linq.Table(Of A4工單.VCA工單完成率)
		Get
			Return Me.GetTable(Of A4工單.VCA工單完成率)
		End Get
	End Property
	
	Public ReadOnly Property VCB工單入庫率() As System.Data.Linq.Table(Of A4工單.VCB工單入庫率)
		Get
			Return Me.GetTable(Of A4工單.VCB工單入庫率)
		End Get
	End Property
	
	Public ReadOnly Property VXP廠商機台() As System.Data.Linq.Table(Of A4工單.VXP廠商機台)
		Get
			Return Me.GetTable(Of A4工單.VXP廠商機台)
		End Get
	End Property
	
	Public ReadOnly Property V3C工單紙張明細() As System.Data.Linq.Table(Of A4工單.V3C工單紙張明細)
		Get
			Return Me.GetTable(Of A4工單.V3C工單紙張明細)
		End Get
	End Property
	
	Public ReadOnly Property VCC工單現況() As System.Data.Linq.Table(Of A4工單.VCC工單現況)
		Get
			Return Me.GetTable(Of A4工單.VCC工單現況)
		End Get
	End Property
	
	Public ReadOnly Property VOW工單製作明細選() As System.Data.Linq.Table(Of A4工單.VOW工單製作明細選)
		Get
			Return Me.GetTable(Of A4工單.VOW工單製作明細選)
		End Get
	End Property
	
	Public ReadOnly Property VOW工單製作明細() As System.Data.Linq.Table(Of A4工單.VOW工單製作明細)
		Get
			Return Me.GetTable(Of A4工單.VOW工單製作明細)
		End Get
	End Property
	
	Public ReadOnly Property VOW工單製作來源() As System.Data.Linq.Table(Of A4工單.VOW工單製作來源)
		Get
			Return Me.GetTable(Of A4工單.VOW工單製作來源)
		End Get
	End Property
	
	Public ReadOnly Property VCO工單訂單簡表() As System.Data.Linq.Table(Of A4工單.VCO工單訂單簡表)
		Get
			Return Me.GetTable(Of A4工單.VCO工單訂單簡表)
		End Get
	End Property
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Insert工單Item入庫")>  _
	Friend Function vsp_Insert工單Item入庫(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="X42序號", DbType:="Int")> ByVal x42序號 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 數量 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal o2序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal 工編 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef 序 As System.Nullable(Of Integer)) As Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), x42序號, 數量, o2序, 工編, 序)
		序 = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="PWork.vsp_Update印刷進度")>  _
	Friend Function vsp_Update印刷進度(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序號 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> ByVal 完成日期 As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 完成數量 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(4)")> ByVal 應付月份 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal 進度 As System.Nullable(Of Byte)) As Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 序號, 完成日期, 完成數量, 應付月份, 進度)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vfn_Get匯兌倍率",IsComposable:=true)>  _
	Protected Friend Function vfn_Get匯兌倍率(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(4)")> ByVal 月份 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal 銷進 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal 幣別 As System.Nullable(Of Byte)) As System.Nullable(Of Decimal)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 月份, 銷進, 幣別).ReturnValue,System.Nullable(Of Decimal))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="PWork.vsp_Select轉發明細")>  _
	Public Function Select轉發明細(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Date")> ByVal 日期 As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of A4工單.vsp_Select轉發明細結果)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 日期)
		Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of A4工單.vsp_Select轉發明細結果))
	End Function
End Class
