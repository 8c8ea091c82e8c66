' A LINQ to SQL DataContext for the database named valdetec. It exposes Table properties for the
' mapped row and view types in DC27, wraps four stored procedures, and adds helper functions that
' query those tables through the same connection. One helper builds the next unused order number
' for a customer by trying sequential suffixes against O1訂單. Others sum 計價數量, ask the user about
' duplicate rows, and total untaxed amount and cost.
Imports Vic

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="valdetec")>  _
Public Class DC27訂單出貨DataContext
	Inherits Global.System.Data.Linq.DataContext
	
	''' <summary>
	''' Shared by every instance built without an explicit mapping source, so the attribute mapping
	''' metadata is read once per application domain.
	''' </summary>
	Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource
	
	Public Sub New()
		' The parameterless constructor takes its connection string from the application settings.
		' The other constructors accept a connection string or an open IDbConnection.
		MyBase.New(Global.frm.A1.My.MySettings.Default.旭利印刷ConnectionString1, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As Global.System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As Global.System.Data.IDbConnection, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	''' <summary>
	''' Each table property returns GetTable for its mapped type. No SQL runs until a query over the
	''' table is enumerated.
	''' </summary>
	Public ReadOnly Property O1訂單() As Global.System.Data.Linq.Table(Of DC27.O1訂單)
		Get
			Return Me.GetTable(Of DC27.O1訂單)
		End Get
	End Property
	
	Public ReadOnly Property O2訂單明細() As Global.System.Data.Linq.Table(Of DC27.O2訂單明細)
		Get
			Return Me.GetTable(Of DC27.O2訂單明細)
		End Get
	End Property
	
	Public ReadOnly Property O3A送貨地址() As Global.System.Data.Linq.Table(Of DC27.O3A送貨地址)
		Get
			Return Me.GetTable(Of DC27.O3A送貨地址)
		End Get
	End Property
	
	Public ReadOnly Property O3B另計費用() As Global.System.Data.Linq.Table(Of DC27.O3B另計費用)
		Get
			Return Me.GetTable(Of DC27.O3B另計費用)
		End Get
	End Property
	
	Public ReadOnly Property O3C備註說明() As Global.System.Data.Linq.Table(Of DC27.O3C備註說明)
		Get
			Return Me.GetTable(Of DC27.O3C備註說明)
		End Get
	End Property
	
	Public ReadOnly Property OT傳檔() As Global.System.Data.Linq.Table(Of DC27.OT傳檔)
		Get
			Return Me.GetTable(Of DC27.OT傳檔)
		End Get
	End Property
	
	Public ReadOnly Property OW訂單製作() As Global.System.Data.Linq.Table(Of DC27.OW訂單製作)
		Get
			Return Me.GetTable(Of DC27.OW訂單製作)
		End Get
	End Property
	
	Public ReadOnly Property S1出貨單() As Global.System.Data.Linq.Table(Of DC27.S1出貨單)
		Get
			Return Me.GetTable(Of DC27.S1出貨單)
		End Get
	End Property
	
	Public ReadOnly Property LO2訂單審複() As Global.System.Data.Linq.Table(Of DC27.LO2訂單審複)
		Get
			Return Me.GetTable(Of DC27.LO2訂單審複)
		End Get
	End Property
	
	Public ReadOnly Property LO2訂單明細() As Global.System.Data.Linq.Table(Of DC27.LO2訂單明細)
		Get
			Return Me.GetTable(Of DC27.LO2訂單明細)
		End Get
	End Property
	
	Public ReadOnly Property LO1訂單總表預交() As Global.System.Data.Linq.Table(Of DC27.LO1訂單總表預交)
		Get
			Return Me.GetTable(Of DC27.LO1訂單總表預交)
		End Get
	End Property
	
	Public ReadOnly Property LO1訂單總表() As Global.System.Data.Linq.Table(Of DC27.LO1訂單總表)
		Get
			Return Me.GetTable(Of DC27.LO1訂單總表)
		End Get
	End Property
	
	Public ReadOnly Property VO送貨地址() As Global.System.Data.Linq.Table(Of DC27.VO送貨地址)
		Get
			Return Me.GetTable(Of DC27.VO送貨地址)
		End Get
	End Property
	
	Public ReadOnly Property S2出貨明細() As Global.System.Data.Linq.Table(Of DC27.S2出貨明細)
		Get
			Return Me.GetTable(Of DC27.S2出貨明細)
		End Get
	End Property
	
	Public ReadOnly Property VS2出貨ITEM() As Global.System.Data.Linq.Table(Of DC27.VS2出貨ITEM)
		Get
			Return Me.GetTable(Of DC27.VS2出貨ITEM)
		End Get
	End Property
	
	Public ReadOnly Property VO訂單明細() As Global.System.Data.Linq.Table(Of DC27.VO訂單明細)
		Get
			Return Me.GetTable(Of DC27.VO訂單明細)
		End Get
	End Property
	
	Public ReadOnly Property VTS2出貨成本明細() As Global.System.Data.Linq.Table(Of DC27.VTS2出貨成本明細)
		Get
			Return Me.GetTable(Of DC27.VTS2出貨成本明細)
		End Get
	End Property
	
	''' <summary>
	''' ExecuteMethodCall reads the FunctionAttribute and ParameterAttribute on the current method
	''' to call the named procedure. Passing Nothing sends NULL for O2序號. The Integer result is the
	''' procedure's return value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="POrder.vsp_UpdateO2進度出貨L")>  _
	Public Function vsp_UpdateO2進度出貨L(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="O2序號", DbType:="Int")> ByVal o2序號 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), o2序號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="POrder.vsp_UpdateO2進度製作L")>  _
	Public Function vsp_UpdateO2進度製作L(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="O2序號", DbType:="Int")> ByVal o2序號 As Global.System.Nullable(Of Integer)) As Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), o2序號)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lsp_訂單統計_客戶")>  _
	Public Function Lsp_訂單統計_客戶(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateS", DbType:="Date")> ByVal dateS As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateD", DbType:="Date")> ByVal dateD As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 業務 As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of DC27.Lsp_訂單統計_客戶結果)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), dateS, dateD, 業務)
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of DC27.Lsp_訂單統計_客戶結果))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lsp_訂單統計_業務")>  _
	Public Function Lsp_訂單統計_業務(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateS", DbType:="Date")> ByVal dateS As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DateD", DbType:="Date")> ByVal dateD As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of DC27.Lsp_訂單統計_業務結果)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo), dateS, dateD)
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of DC27.Lsp_訂單統計_業務結果))
	End Function
	
	''' <summary>
	''' nn日期序號 chooses the number format. Any value other than 0 to 4 leaves the result as the empty
	''' string set on the next line.
	''' </summary>
	Function Take_新訂單號碼(ByVal ss客代 As String, ByVal nn日期序號 As Integer) As String
		Take_新訂單號碼 = ""

		Dim ss日期1 As String = Mai_現在時間.ToString("yyyyMMdd")
		Dim M1 As String, M2 As String, M3 As String, M4 As String
		Dim nn1 As Integer, nn2 As Integer
		Select Case nn日期序號
			Case 0, 1
				ss日期1 = Mai_現在時間.ToString("yyyyMMdd")
				' Suffixes run from 0001 upward, and the first one not used by this customer is
				' kept. If 0001 and 0002 exist, the result is the yyyyMMdd date followed by 0003.
				For nn1 = 1 To 9999
					Take_新訂單號碼 = ss日期1 & nn1.ToString("0000")
					' The existence check is scoped to one customer, so the same number may
					' already exist under another 客戶代號. SingleOrDefault throws if more than one
					' row matches.
					Dim Data1 = (From 資料 In Me.O1訂單 Where 資料.客戶代號 = ss客代 AndAlso 資料.訂單號碼 = Take_新訂單號碼).SingleOrDefault
					If Data1 Is Nothing Then Exit For
				Next
			Case 2
				' Worked example: if Year minus 1911 is 113, M3 is "113", M1 is "11" and M2 is
				' "3". The Case below turns M1 into "B", giving "B3.MM.dd." followed by 001 to
				' 999.
				nn2 = Mai_現在時間.Year - 1911
				M4 = Mai_現在時間.ToString(".MM.dd")
				M3 = nn2.ToString("000")
				M1 = M3.Substring(0, 2)
				M2 = M3.Substring(2, 1)
				' A two-digit prefix with no matching Case is kept as its digits.
				Select Case M1
					Case "10"
						M1 = "A"
					Case "11"
						M1 = "B"
					Case "12"
						M1 = "C"
					Case "13"
						M1 = "D"
					Case "14"
						M1 = "E"
					Case "15"
						M1 = "F"
					Case "16"
						M1 = "G"
					Case "17"
						M1 = "H"
					Case "19"
						M1 = "I"
					Case "20"
						M1 = "J"
				End Select
				ss日期1 = M1 & M2 & M4 & "."
				For nn1 = 1 To 999
					Take_新訂單號碼 = ss日期1 & nn1.ToString("000")
					Dim Data1 = (From 資料 In Me.O1訂單 Where 資料.客戶代號 = ss客代 AndAlso 資料.訂單號碼 = Take_新訂單號碼).SingleOrDefault
					If Data1 Is Nothing Then Exit For
				Next
			Case 3
				' This format uses the full year with dots, for example yyyy.MM.dd.001, and probes
				' suffixes 001 to 999 the same way.
				ss日期1 = Mai_現在時間.ToString("yyyy.MM.dd.")
				For nn1 = 1 To 999
					Take_新訂單號碼 = ss日期1 & nn1.ToString("000")
					Dim Data1 = (From 資料 In Me.O1訂單 Where 資料.客戶代號 = ss客代 AndAlso 資料.訂單號碼 = Take_新訂單號碼).SingleOrDefault
					If Data1 Is Nothing Then Exit For
				Next
			Case 4
				' No existence check is made here. Every call on the same day returns the same
				' string.
				Take_新訂單號碼 = Mai_現在時間.ToString("yyyy.MM.dd")
		End Select
	End Function
	Function Take_出貨_已請數量(ByVal nnO2 As Integer) As Integer
		' The values are pulled into an array and summed on the client. With no matching S2出貨明細
		' rows, the result stays 0.
		Dim Data = (From 資料 In Me.S2出貨明細 Where 資料.O2序號 = nnO2 Select 資料.計價數量).ToArray :Take_出貨_已請數量 = 0
		For nn1 As Integer = 0 To Data.Count - 1
			Take_出貨_已請數量 += Data(nn1)
		Next
	End Function
	''' <summary>
	''' Returns False when no LO2訂單審複 row has the same customer, order number and ITEM. On a match,
	''' a modal Yes/No prompt appears. True, meaning a duplicate the user did not accept, is
	''' returned unless the user answers Yes.
	''' </summary>
	Function Sub_是否重複_ITEM(ByVal ss客戶代號 As String, ByVal ss訂單號碼 As String, ByVal ssITEM As String) As Boolean
		Dim M1 As String
		Dim M2 As String()
		Dim Data = (From 資料 In Me.LO2訂單審複 Where 資料.客戶代號 = ss客戶代號 AndAlso 資料.訂單號碼 = ss訂單號碼 AndAlso 資料.ITEM = ssITEM).FirstOrDefault
		Sub_是否重複_ITEM = True
		If Data Is Nothing Then
			Sub_是否重複_ITEM = False
		Else
			M2 = {"< ", ss客戶代號, " , ", ss訂單號碼, " , ", ssITEM, " > 已重複!! , 是否儲存 ? "}
			M1 = String.Concat(M2)
			Sub_是否重複_ITEM = MsgBox(M1, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "提示:") <> MsgBoxResult.Yes
		End If
	End Function
	Public Function Sub_是否重複_料號(ByVal ss客戶代號 As String, ByVal ss訂單號碼 As String,
							  ByVal nnM1序號 As Integer, ByVal ss料號 As String) As Boolean
		'同客戶 , 同訂單號碼 , 同料號
		Dim M1 As String, M2 As String()
		Sub_是否重複_料號 = True
		' The match is on CM1序號. ss料號 is used only in the prompt text.
		Dim Data = (From 資料 In Me.VO訂單明細
				   Where 資料.客戶代號 = ss客戶代號 AndAlso 資料.訂單號碼 = ss訂單號碼 AndAlso 資料.CM1序號 = nnM1序號).FirstOrDefault
		If Data Is Nothing Then
			Sub_是否重複_料號 = False '未重複
		Else
			M2 = {"< ", ss客戶代號, " , ", ss訂單號碼, " , ", ss料號, " > 已重複!! , 是否儲存 ? "}
			M1 = String.Concat(M2)
			' As in the ITEM check, answering Yes returns False and the caller treats the row as
			' savable.
			Sub_是否重複_料號 = MsgBox(M1, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "提示:") <> MsgBoxResult.Yes
		End If
	End Function
	Function Take_出貨_攤提金額與成本_O2(ByVal nnO2序號 As Integer) As Decimal()
		Dim Data() As DC27.VTS2出貨成本明細, 金額 As Decimal = 0, 成本 As Decimal = 0
		Dim nnI As Integer
		' The array is assigned as the result before it is filled. Because arrays are reference
		' types, the writes to K1 below appear in the returned value.
		Dim K1() As Decimal = {0, 0} : Take_出貨_攤提金額與成本_O2 = K1
		' Every VTS2出貨成本明細 row for the O2序號 is added. Rows (100, 60) and (50, 30) give {150, 90}.
		' No rows gives {0, 0}.
		Data = (From 資料 In Me.VTS2出貨成本明細 Where 資料.O2序號 = nnO2序號 Select 資料B = 資料).ToArray
		For nnI = 0 To Data.Count - 1
			金額 += Data(nnI).未稅金額
			成本 += Data(nnI).未稅成本
		Next
		K1(0) = 金額
		K1(1) = 成本
	End Function
	Function Take_出貨_攤提金額與成本_S2(ByVal nnS2序號 As Integer) As Decimal()
		Dim Data As DC27.VTS2出貨成本明細, 金額 As Decimal = 0, 成本 As Decimal = 0
		Dim K1() As Decimal = {0, 0} : Take_出貨_攤提金額與成本_S2 = K1
		' Only the first row with this S2序號 counts, unlike the O2 version, which adds every
		' matching row.
		Data = (From 資料 In Me.VTS2出貨成本明細 Where 資料.S2序號 = nnS2序號).FirstOrDefault
		If Data IsNot Nothing Then
			金額 += Data.未稅金額
			成本 += Data.未稅成本
		End If
		' Element 0 is the untaxed amount and element 1 is the untaxed cost. Callers index the
		' array this way in both versions.
		K1(0) = 金額
		K1(1) = 成本
	End Function
End Class
