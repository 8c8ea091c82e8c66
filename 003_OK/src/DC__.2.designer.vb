Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="garvovex")>  _
Partial Public Class DC統計DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
   
  #End Region
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.和康印刷ConnectionString, mappingSource)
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
	
	Public ReadOnly Property X11客戶資料() As System.Data.Linq.Table(Of A8統計.X11客戶資料)
		Get
			Return Me.GetTable(Of A8統計.X11客戶資料)
		End Get
	End Property
	
	Public ReadOnly Property XL1客戶等級() As System.Data.Linq.Table(Of A8統計.XL1客戶等級)
		Get
			Return Me.GetTable(Of A8統計.XL1客戶等級)
		End Get
	End Property
	
	Public ReadOnly Property SS銷售統計() As System.Data.Linq.Table(Of A8統計.SS銷售統計)
		Get
			Return Me.GetTable(Of A8統計.SS銷售統計)
		End Get
	End Property
	
	Public ReadOnly Property VSS銷售統計() As System.Data.Linq.Table(Of A8統計.VSS銷售統計)
		Get
			Return Me.GetTable(Of A8統計.VSS銷售統計)
		End Get
	End Property
	
	Public ReadOnly Property VX2客戶未收款() As System.Data.Linq.Table(Of A8統計.VX2客戶未收款)
		Get
			Return Me.GetTable(Of A8統計.VX2客戶未收款)
		End Get
	End Property
	
	Public ReadOnly Property VX交易現況() As System.Data.Linq.Table(Of A8統計.VX交易現況)
		Get
			Return Me.GetTable(Of A8統計.VX交易現況)
		End Get
	End Property
	
	Public ReadOnly Property VX1客戶沖銷餘額() As System.Data.Linq.Table(Of A8統計.VX1客戶沖銷餘額)
		Get
			Return Me.GetTable(Of A8統計.VX1客戶沖銷餘額)
		End Get
	End Property
	
	Public ReadOnly Property VXO客戶交易狀況() As System.Data.Linq.Table(Of A8統計.VXO客戶交易狀況)
		Get
			Return Me.GetTable(Of A8統計.VXO客戶交易狀況)
		End Get
	End Property
	
	Public ReadOnly Property VTB製程統計() As System.Data.Linq.Table(Of A8統計.VTB製程統計)
		Get
			Return Me.GetTable(Of A8統計.VTB製程統計)
		End Get
	End Property
	
	Public ReadOnly Property VTC1一般類別明細() As System.Data.Linq.Table(Of A8統計.VTC1一般類別明細)
		Get
			Return Me.GetTable(Of A8統計.VTC1一般類別明細)
		End Get
	End Property
	
	Public ReadOnly Property VTD5裝訂類別統計() As System.Data.Linq.Table(Of A8統計.VTD5裝訂類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD5裝訂類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VTC2面積類別明細() As System.Data.Linq.Table(Of A8統計.VTC2面積類別明細)
		Get
			Return Me.GetTable(Of A8統計.VTC2面積類別明細)
		End Get
	End Property
	
	Public ReadOnly Property VTC3紙張類別明細() As System.Data.Linq.Table(Of A8統計.VTC3紙張類別明細)
		Get
			Return Me.GetTable(Of A8統計.VTC3紙張類別明細)
		End Get
	End Property
	
	Public ReadOnly Property VTC5裝訂類別明細() As System.Data.Linq.Table(Of A8統計.VTC5裝訂類別明細)
		Get
			Return Me.GetTable(Of A8統計.VTC5裝訂類別明細)
		End Get
	End Property
	
	Public ReadOnly Property VTD2面積類別統計() As System.Data.Linq.Table(Of A8統計.VTD2面積類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD2面積類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VTD3紙張類別統計() As System.Data.Linq.Table(Of A8統計.VTD3紙張類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD3紙張類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VTD4印刷類別統計() As System.Data.Linq.Table(Of A8統計.VTD4印刷類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD4印刷類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VTD類別統計() As System.Data.Linq.Table(Of A8統計.VTD類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VTD1一般類別統計() As System.Data.Linq.Table(Of A8統計.VTD1一般類別統計)
		Get
			Return Me.GetTable(Of A8統計.VTD1一般類別統計)
		End Get
	End Property
	
	Public ReadOnly Property VXP1客戶毛利明細() As System.Data.Linq.Table(Of A8統計.VXP1客戶毛利明細)
		Get
			Return Me.GetTable(Of A8統計.VXP1客戶毛利明細)
		End Get
	End Property
	
	Public ReadOnly Property VXP2客戶毛利統計() As System.Data.Linq.Table(Of A8統計.VXP2客戶毛利統計)
		Get
			Return Me.GetTable(Of A8統計.VXP2客戶毛利統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX1一般廠商統計() As System.Data.Linq.Table(Of A8統計.VTX1一般廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX1一般廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX5裝訂廠商統計() As System.Data.Linq.Table(Of A8統計.VTX5裝訂廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX5裝訂廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX2面積廠商統計() As System.Data.Linq.Table(Of A8統計.VTX2面積廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX2面積廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX3紙張廠商統計() As System.Data.Linq.Table(Of A8統計.VTX3紙張廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX3紙張廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX4印刷廠商統計() As System.Data.Linq.Table(Of A8統計.VTX4印刷廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX4印刷廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTX廠商統計() As System.Data.Linq.Table(Of A8統計.VTX廠商統計)
		Get
			Return Me.GetTable(Of A8統計.VTX廠商統計)
		End Get
	End Property
	
	Public ReadOnly Property VTF1業務業績統計() As System.Data.Linq.Table(Of A8統計.VTF1業務業績統計)
		Get
			Return Me.GetTable(Of A8統計.VTF1業務業績統計)
		End Get
	End Property
	
	Public ReadOnly Property VTF2組別業績統計() As System.Data.Linq.Table(Of A8統計.VTF2組別業績統計)
		Get
			Return Me.GetTable(Of A8統計.VTF2組別業績統計)
		End Get
	End Property
	
	Public ReadOnly Property VTC4印刷類別明細() As System.Data.Linq.Table(Of A8統計.VTC4印刷類別明細)
		Get
			Return Me.GetTable(Of A8統計.VTC4印刷類別明細)
		End Get
	End Property
	
	Public ReadOnly Property VTA製程業績明細() As System.Data.Linq.Table(Of A8統計.VTA製程業績明細)
		Get
			Return Me.GetTable(Of A8統計.VTA製程業績明細)
		End Get
	End Property
	
	Public ReadOnly Property VTF3工務業績統計() As System.Data.Linq.Table(Of A8統計.VTF3工務業績統計)
		Get
			Return Me.GetTable(Of A8統計.VTF3工務業績統計)
		End Get
	End Property
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="POrder.vsp_Compute銷售統計")>  _
	Public Function Compute銷售統計(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Date")> ByVal dateFrom As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Date")> ByVal dateTo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of A8統計.VSS銷售統計)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dateFrom, dateTo)
		Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of A8統計.VSS銷售統計))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Account.vfn_Get月結未收", IsComposable:=true)>  _
	Public Function Get月結未收(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 客代 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(4)")> ByVal 帳款年月 As String) As System.Nullable(Of Decimal)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 帳款年月)
		Dim returnValue As System.Nullable(Of Decimal) = CType(result.ReturnValue,System.Nullable(Of Decimal))
		Return returnValue
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Account.vfn_Get目前餘額", IsComposable:=true)>  _
	Public Function Get目前餘額(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 客代 As String) As System.Nullable(Of Decimal)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代)
		Dim returnValue As System.Nullable(Of Decimal) = CType(result.ReturnValue,System.Nullable(Of Decimal))
		Return returnValue
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Account.vfn_Get現金未收", IsComposable:=true)>  _
	Public Function Get現金未收(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 客代 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Date")> ByVal 出貨日期 As System.Nullable(Of Date)) As System.Nullable(Of Decimal)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 出貨日期)
		Dim returnValue As System.Nullable(Of Decimal) = CType(result.ReturnValue,System.Nullable(Of Decimal))
		Return returnValue
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lsp_VTX廠商統計")>  _
	Public Function Lsp_VTX廠商統計(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 製程名稱 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 計價公式 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateS", DbType:="Date")> ByVal dateS As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateD", DbType:="Date")> ByVal dateD As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of A8統計.Lsp_VTX廠商統計結果)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 製程名稱, 計價公式, dateS, dateD)
		Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of A8統計.Lsp_VTX廠商統計結果))
	End Function
End Class
