<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC64東莞工單DataContext
	Inherits Global.System.Data.Linq.DataContext
	
	Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource
	
	Partial Private Sub OnCreated()
	End Sub
	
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
	
	Public ReadOnly Property D22工單製作() As Global.System.Data.Linq.Table(Of DC64.D22工單製作)
		Get
			Return Me.GetTable(Of DC64.D22工單製作)
		End Get
	End Property
	
	Public ReadOnly Property D31一般明細() As Global.System.Data.Linq.Table(Of DC64.D31一般明細)
		Get
			Return Me.GetTable(Of DC64.D31一般明細)
		End Get
	End Property
	
	Public ReadOnly Property D39工單明細() As Global.System.Data.Linq.Table(Of DC64.D39工單明細)
		Get
			Return Me.GetTable(Of DC64.D39工單明細)
		End Get
	End Property
	
	Public ReadOnly Property D32面積明細() As Global.System.Data.Linq.Table(Of DC64.D32面積明細)
		Get
			Return Me.GetTable(Of DC64.D32面積明細)
		End Get
	End Property
	
	Public ReadOnly Property D33紙張明細() As Global.System.Data.Linq.Table(Of DC64.D33紙張明細)
		Get
			Return Me.GetTable(Of DC64.D33紙張明細)
		End Get
	End Property
	
	Public ReadOnly Property D35裝訂明細() As Global.System.Data.Linq.Table(Of DC64.D35裝訂明細)
		Get
			Return Me.GetTable(Of DC64.D35裝訂明細)
		End Get
	End Property
	
	Public ReadOnly Property D34印刷明細() As Global.System.Data.Linq.Table(Of DC64.D34印刷明細)
		Get
			Return Me.GetTable(Of DC64.D34印刷明細)
		End Get
	End Property
	
	Public ReadOnly Property VC02工單組別() As Global.System.Data.Linq.Table(Of DC64.VC02工單組別)
		Get
			Return Me.GetTable(Of DC64.VC02工單組別)
		End Get
	End Property
	
	Public ReadOnly Property D21工單編號() As Global.System.Data.Linq.Table(Of DC64.D21工單編號)
		Get
			Return Me.GetTable(Of DC64.D21工單編號)
		End Get
	End Property
	
	Public ReadOnly Property D21工單編號V() As Global.System.Data.Linq.Table(Of DC64.D21工單編號V)
		Get
			Return Me.GetTable(Of DC64.D21工單編號V)
		End Get
	End Property
	
	Public ReadOnly Property VA31出庫存配件() As Global.System.Data.Linq.Table(Of DC64.VA31出庫存配件)
		Get
			Return Me.GetTable(Of DC64.VA31出庫存配件)
		End Get
	End Property
	
	Public ReadOnly Property VA01待製BOM() As Global.System.Data.Linq.Table(Of DC64.VA01待製BOM)
		Get
			Return Me.GetTable(Of DC64.VA01待製BOM)
		End Get
	End Property
	
	Public ReadOnly Property VA04已製生產() As Global.System.Data.Linq.Table(Of DC64.VA04已製生產)
		Get
			Return Me.GetTable(Of DC64.VA04已製生產)
		End Get
	End Property
	
	Public ReadOnly Property D39順位() As Global.System.Data.Linq.Table(Of DC64.D39順位)
		Get
			Return Me.GetTable(Of DC64.D39順位)
		End Get
	End Property
	
	Public ReadOnly Property D23工單組別進度() As Global.System.Data.Linq.Table(Of DC64.D23工單組別進度)
		Get
			Return Me.GetTable(Of DC64.D23工單組別進度)
		End Get
	End Property
	
	Public ReadOnly Property VA03待製生產() As Global.System.Data.Linq.Table(Of DC64.VA03待製生產)
		Get
			Return Me.GetTable(Of DC64.VA03待製生產)
		End Get
	End Property
	
	Public ReadOnly Property X43產品異動() As Global.System.Data.Linq.Table(Of DC64.X43產品異動)
		Get
			Return Me.GetTable(Of DC64.X43產品異動)
		End Get
	End Property
	
	Public ReadOnly Property D22工單製作V() As Global.System.Data.Linq.Table(Of DC64.D22工單製作V)
		Get
			Return Me.GetTable(Of DC64.D22工單製作V)
		End Get
	End Property
	
	Public ReadOnly Property D39工單金額V() As Global.System.Data.Linq.Table(Of DC64.D39工單金額V)
		Get
			Return Me.GetTable(Of DC64.D39工單金額V)
		End Get
	End Property
	
	Public ReadOnly Property VA11工單紙張() As Global.System.Data.Linq.Table(Of DC64.VA11工單紙張)
		Get
			Return Me.GetTable(Of DC64.VA11工單紙張)
		End Get
	End Property
	
	Public ReadOnly Property VA12工單印刷() As Global.System.Data.Linq.Table(Of DC64.VA12工單印刷)
		Get
			Return Me.GetTable(Of DC64.VA12工單印刷)
		End Get
	End Property
	
	Public ReadOnly Property VA13工單生產() As Global.System.Data.Linq.Table(Of DC64.VA13工單生產)
		Get
			Return Me.GetTable(Of DC64.VA13工單生產)
		End Get
	End Property
	
	Public ReadOnly Property VA14工單流程() As Global.System.Data.Linq.Table(Of DC64.VA14工單流程)
		Get
			Return Me.GetTable(Of DC64.VA14工單流程)
		End Get
	End Property
	
	Public ReadOnly Property VA16工單組裝() As Global.System.Data.Linq.Table(Of DC64.VA16工單組裝)
		Get
			Return Me.GetTable(Of DC64.VA16工單組裝)
		End Get
	End Property
	
	Public ReadOnly Property VA15工單採購() As Global.System.Data.Linq.Table(Of DC64.VA15工單採購)
		Get
			Return Me.GetTable(Of DC64.VA15工單採購)
		End Get
	End Property
	
	Public ReadOnly Property VA17工單其他() As Global.System.Data.Linq.Table(Of DC64.VA17工單其他)
		Get
			Return Me.GetTable(Of DC64.VA17工單其他)
		End Get
	End Property
	
	Public ReadOnly Property D39工單成本V() As Global.System.Data.Linq.Table(Of DC64.D39工單成本V)
		Get
			Return Me.GetTable(Of DC64.D39工單成本V)
		End Get
	End Property
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D21工單")>  _
	Public Function Lsp_調整D21工單(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal ss工單 As String) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D39採購_267")>  _
	Public Function Lsp_調整D39採購_267(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD39 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), nnD39)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lfn_Get工單流程組別模數", IsComposable:=true)>  _
	Public Function Lfn_Get工單流程組別模數(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Decimal)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單, nn組別)
		Return CType(result.ReturnValue,Global.System.Nullable(Of Decimal))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lfn_Get工單流程ID模數", IsComposable:=true)>  _
	Public Function Lfn_Get工單流程ID模數(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(10)")> ByVal ssID項目 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD11序號 As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Decimal)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單, nn組別, ssID項目, nnD11序號)
		Return CType(result.ReturnValue,Global.System.Nullable(Of Decimal))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lfn_Get工單流程類別", IsComposable:=true)>  _
	Public Function Lfn_Get工單流程類別(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn計價公式 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD39序號 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(160)")> ByVal ss摘要 As String) As String
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), nn計價公式, nnD39序號, ss工單, nn組別, ss摘要)
		Return CType(result.ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D39採購_旗標")>  _
	Public Function Lsp_調整D39採購_旗標(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD39 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), nnD39)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D23組別")>  _
	Public Function Lsp_調整D23組別(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單, nn組別)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D39採購_0134")>  _
	Public Function Lsp_調整D39採購_0134(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD39 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), nnD39, ss工單, nn組別)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整D23組別秀出")>  _
	Public Function Lsp_調整D23組別秀出(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnD39 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單, nn組別, nnD39)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lfn_GetD39印刷序號", IsComposable:=true)>  _
	Public Function Lfn_GetD39印刷序號(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal ss工單 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn組別 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(2)")> ByVal ss面別 As String) As Global.System.Nullable(Of Integer)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), ss工單, nn組別, ss面別)
		Return CType(result.ReturnValue,Global.System.Nullable(Of Integer))
	End Function
End Class
