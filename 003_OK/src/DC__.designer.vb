Option Strict On
Option Explicit On


Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="garvovex")>  _
Partial Public Class DC訂單DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
  #Region "可擴充方法定義"
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(Global.OK.My.MySettings.Default.和康印刷ConnectionString, mappingSource)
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
	
  Public ReadOnly Property X12送貨地點() As System.Data.Linq.Table(Of A3訂單.X12送貨地點)
    Get
      Return Me.GetTable(Of A3訂單.X12送貨地點)
    End Get
  End Property
  
  Public ReadOnly Property X11客戶資料() As System.Data.Linq.Table(Of A3訂單.X11客戶資料)
    Get
      Return Me.GetTable(Of A3訂單.X11客戶資料)
    End Get
  End Property
  
  Public ReadOnly Property XL1客戶等級() As System.Data.Linq.Table(Of A3訂單.XL1客戶等級)
    Get
      Return Me.GetTable(Of A3訂單.XL1客戶等級)
    End Get
  End Property
  
  Public ReadOnly Property X01人事資料() As System.Data.Linq.Table(Of A3訂單.X01人事資料)
    Get
      Return Me.GetTable(Of A3訂單.X01人事資料)
    End Get
  End Property
  
  Public ReadOnly Property X91公司() As System.Data.Linq.Table(Of A3訂單.X91公司)
    Get
      Return Me.GetTable(Of A3訂單.X91公司)
    End Get
  End Property
  
  Public ReadOnly Property X92部門() As System.Data.Linq.Table(Of A3訂單.X92部門)
    Get
      Return Me.GetTable(Of A3訂單.X92部門)
    End Get
  End Property
  
  Public ReadOnly Property O1訂單() As System.Data.Linq.Table(Of A3訂單.O1訂單)
    Get
      Return Me.GetTable(Of A3訂單.O1訂單)
    End Get
  End Property
  
  Public ReadOnly Property O2訂單明細() As System.Data.Linq.Table(Of A3訂單.O2訂單明細)
    Get
      Return Me.GetTable(Of A3訂單.O2訂單明細)
    End Get
  End Property
  
  Public ReadOnly Property O3C備註說明() As System.Data.Linq.Table(Of A3訂單.O3C備註說明)
    Get
      Return Me.GetTable(Of A3訂單.O3C備註說明)
    End Get
  End Property
  
  Public ReadOnly Property OT傳檔() As System.Data.Linq.Table(Of A3訂單.OT傳檔)
    Get
      Return Me.GetTable(Of A3訂單.OT傳檔)
    End Get
  End Property
  
  Public ReadOnly Property SS送貨方式() As System.Data.Linq.Table(Of A3訂單.SS送貨方式)
    Get
      Return Me.GetTable(Of A3訂單.SS送貨方式)
    End Get
  End Property
  
  Public ReadOnly Property VO送貨地址() As System.Data.Linq.Table(Of A3訂單.VO送貨地址)
    Get
      Return Me.GetTable(Of A3訂單.VO送貨地址)
    End Get
  End Property
  
  Public ReadOnly Property PB2一般計價() As System.Data.Linq.Table(Of A3訂單.PB2一般計價)
    Get
      Return Me.GetTable(Of A3訂單.PB2一般計價)
    End Get
  End Property
  
  Public ReadOnly Property PB3規格計價() As System.Data.Linq.Table(Of A3訂單.PB3規格計價)
    Get
      Return Me.GetTable(Of A3訂單.PB3規格計價)
    End Get
  End Property
  
  Public ReadOnly Property O3A送貨地址() As System.Data.Linq.Table(Of A3訂單.O3A送貨地址)
    Get
      Return Me.GetTable(Of A3訂單.O3A送貨地址)
    End Get
  End Property
  
  Public ReadOnly Property PB1加工群組() As System.Data.Linq.Table(Of A3訂單.PB1加工群組)
    Get
      Return Me.GetTable(Of A3訂單.PB1加工群組)
    End Get
  End Property
  
  Public ReadOnly Property S1出貨單() As System.Data.Linq.Table(Of A3訂單.S1出貨單)
    Get
      Return Me.GetTable(Of A3訂單.S1出貨單)
    End Get
  End Property
  
  Public ReadOnly Property O3B另計費用() As System.Data.Linq.Table(Of A3訂單.O3B另計費用)
    Get
      Return Me.GetTable(Of A3訂單.O3B另計費用)
    End Get
  End Property
  
  Public ReadOnly Property VS1出貨單() As System.Data.Linq.Table(Of A3訂單.VS1出貨單)
    Get
      Return Me.GetTable(Of A3訂單.VS1出貨單)
    End Get
  End Property
  
  Public ReadOnly Property VO訂單明細() As System.Data.Linq.Table(Of A3訂單.VO訂單明細)
    Get
      Return Me.GetTable(Of A3訂單.VO訂單明細)
    End Get
  End Property
  
  Public ReadOnly Property VSS出貨單結帳() As System.Data.Linq.Table(Of A3訂單.VSS出貨單結帳)
    Get
      Return Me.GetTable(Of A3訂單.VSS出貨單結帳)
    End Get
  End Property
  
  Public ReadOnly Property 收款明細() As System.Data.Linq.Table(Of A3訂單.收款明細)
    Get
      Return Me.GetTable(Of A3訂單.收款明細)
    End Get
  End Property
  
  Public ReadOnly Property VSD出貨日結() As System.Data.Linq.Table(Of A3訂單.VSD出貨日結)
    Get
      Return Me.GetTable(Of A3訂單.VSD出貨日結)
    End Get
  End Property
  
  Public ReadOnly Property X14客戶折扣() As System.Data.Linq.Table(Of A3訂單.X14客戶折扣)
    Get
      Return Me.GetTable(Of A3訂單.X14客戶折扣)
    End Get
  End Property
  
  Public ReadOnly Property PO1折扣群組() As System.Data.Linq.Table(Of A3訂單.PO1折扣群組)
    Get
      Return Me.GetTable(Of A3訂單.PO1折扣群組)
    End Get
  End Property
  
  Public ReadOnly Property PO2折扣內容() As System.Data.Linq.Table(Of A3訂單.PO2折扣內容)
    Get
      Return Me.GetTable(Of A3訂單.PO2折扣內容)
    End Get
  End Property
  
  Public ReadOnly Property VPP階層() As System.Data.Linq.Table(Of A3訂單.VPP階層)
    Get
      Return Me.GetTable(Of A3訂單.VPP階層)
    End Get
  End Property
  
  Public ReadOnly Property VPP合版明細() As System.Data.Linq.Table(Of A3訂單.VPP合版明細)
    Get
      Return Me.GetTable(Of A3訂單.VPP合版明細)
    End Get
  End Property
  
  Public ReadOnly Property C1大圖工單() As System.Data.Linq.Table(Of A3訂單.C1大圖工單)
    Get
      Return Me.GetTable(Of A3訂單.C1大圖工單)
    End Get
  End Property
  
  Public ReadOnly Property C2大圖製程() As System.Data.Linq.Table(Of A3訂單.C2大圖製程)
    Get
      Return Me.GetTable(Of A3訂單.C2大圖製程)
    End Get
  End Property
  
  Public ReadOnly Property CA大圖機型() As System.Data.Linq.Table(Of A3訂單.CA大圖機型)
    Get
      Return Me.GetTable(Of A3訂單.CA大圖機型)
    End Get
  End Property
  
  Public ReadOnly Property X21廠商資料() As System.Data.Linq.Table(Of A3訂單.X21廠商資料)
    Get
      Return Me.GetTable(Of A3訂單.X21廠商資料)
    End Get
  End Property
  
  Public ReadOnly Property VC1配件施工() As System.Data.Linq.Table(Of A3訂單.VC1配件施工)
    Get
      Return Me.GetTable(Of A3訂單.VC1配件施工)
    End Get
  End Property
  
  Public ReadOnly Property VC2大圖製程() As System.Data.Linq.Table(Of A3訂單.VC2大圖製程)
    Get
      Return Me.GetTable(Of A3訂單.VC2大圖製程)
    End Get
  End Property
  
  Public ReadOnly Property VPW施工() As System.Data.Linq.Table(Of A3訂單.VPW施工)
    Get
      Return Me.GetTable(Of A3訂單.VPW施工)
    End Get
  End Property
  
  Public ReadOnly Property CB製程科目() As System.Data.Linq.Table(Of A3訂單.CB製程科目)
    Get
      Return Me.GetTable(Of A3訂單.CB製程科目)
    End Get
  End Property
  
  Public ReadOnly Property PAM製程對應() As System.Data.Linq.Table(Of A3訂單.PAM製程對應)
    Get
      Return Me.GetTable(Of A3訂單.PAM製程對應)
    End Get
  End Property
  
  Public ReadOnly Property VM1大圖配件() As System.Data.Linq.Table(Of A3訂單.VM1大圖配件)
    Get
      Return Me.GetTable(Of A3訂單.VM1大圖配件)
    End Get
  End Property
  
  Public ReadOnly Property VM1材料基本價() As System.Data.Linq.Table(Of A3訂單.VM1材料基本價)
    Get
      Return Me.GetTable(Of A3訂單.VM1材料基本價)
    End Get
  End Property
  
  Public ReadOnly Property VM1材料單價() As System.Data.Linq.Table(Of A3訂單.VM1材料單價)
    Get
      Return Me.GetTable(Of A3訂單.VM1材料單價)
    End Get
  End Property
  
  Public ReadOnly Property M3材料組件() As System.Data.Linq.Table(Of A3訂單.M3材料組件)
    Get
      Return Me.GetTable(Of A3訂單.M3材料組件)
    End Get
  End Property
  
  Public ReadOnly Property MPW配件加工() As System.Data.Linq.Table(Of A3訂單.MPW配件加工)
    Get
      Return Me.GetTable(Of A3訂單.MPW配件加工)
    End Get
  End Property
  
  Public ReadOnly Property 應收沖帳() As System.Data.Linq.Table(Of A3訂單.應收沖帳)
    Get
      Return Me.GetTable(Of A3訂單.應收沖帳)
    End Get
  End Property
  
  Public ReadOnly Property VC1大圖工單() As System.Data.Linq.Table(Of A3訂單.VC1大圖工單)
    Get
      Return Me.GetTable(Of A3訂單.VC1大圖工單)
    End Get
  End Property
  
  Public ReadOnly Property VA現金沖帳() As System.Data.Linq.Table(Of A3訂單.VA現金沖帳)
    Get
      Return Me.GetTable(Of A3訂單.VA現金沖帳)
    End Get
  End Property
  
  Public ReadOnly Property VAS月結沖帳() As System.Data.Linq.Table(Of A3訂單.VAS月結沖帳)
    Get
      Return Me.GetTable(Of A3訂單.VAS月結沖帳)
    End Get
  End Property
  
  Public ReadOnly Property X13客戶帳務() As System.Data.Linq.Table(Of A3訂單.X13客戶帳務)
    Get
      Return Me.GetTable(Of A3訂單.X13客戶帳務)
    End Get
  End Property
  
  Public ReadOnly Property X42產品資料() As System.Data.Linq.Table(Of A3訂單.X42產品資料)
    Get
      Return Me.GetTable(Of A3訂單.X42產品資料)
    End Get
  End Property
  
  Public ReadOnly Property X43產品異動() As System.Data.Linq.Table(Of A3訂單.X43產品異動)
    Get
      Return Me.GetTable(Of A3訂單.X43產品異動)
    End Get
  End Property
  
  Public ReadOnly Property OW訂單製作() As System.Data.Linq.Table(Of A3訂單.OW訂單製作)
    Get
      Return Me.GetTable(Of A3訂單.OW訂單製作)
    End Get
  End Property
  
  Public ReadOnly Property VOW訂單製作量() As System.Data.Linq.Table(Of A3訂單.VOW訂單製作量)
    Get
      Return Me.GetTable(Of A3訂單.VOW訂單製作量)
    End Get
  End Property
  
  Public ReadOnly Property B0C工單編號() As System.Data.Linq.Table(Of A3訂單.B0C工單編號)
    Get
      Return Me.GetTable(Of A3訂單.B0C工單編號)
    End Get
  End Property
  
  Public ReadOnly Property VS1日累計() As System.Data.Linq.Table(Of A3訂單.VS1日累計)
    Get
      Return Me.GetTable(Of A3訂單.VS1日累計)
    End Get
  End Property
  
  Public ReadOnly Property VAM收款月結餘額() As System.Data.Linq.Table(Of A3訂單.VAM收款月結餘額)
    Get
      Return Me.GetTable(Of A3訂單.VAM收款月結餘額)
    End Get
  End Property
  
  Public ReadOnly Property VS1到付未收金額() As System.Data.Linq.Table(Of A3訂單.VS1到付未收金額)
    Get
      Return Me.GetTable(Of A3訂單.VS1到付未收金額)
    End Get
  End Property
  
  Public ReadOnly Property VAC收款現金餘額() As System.Data.Linq.Table(Of A3訂單.VAC收款現金餘額)
    Get
      Return Me.GetTable(Of A3訂單.VAC收款現金餘額)
    End Get
  End Property
  
  Public ReadOnly Property X41產品分類() As System.Data.Linq.Table(Of A3訂單.X41產品分類)
    Get
      Return Me.GetTable(Of A3訂單.X41產品分類)
    End Get
  End Property
  
  Public ReadOnly Property VS1月結統計() As System.Data.Linq.Table(Of A3訂單.VS1月結統計)
    Get
      Return Me.GetTable(Of A3訂單.VS1月結統計)
    End Get
  End Property
  
  Public ReadOnly Property VOP待出材料() As System.Data.Linq.Table(Of A3訂單.VOP待出材料)
    Get
      Return Me.GetTable(Of A3訂單.VOP待出材料)
    End Get
  End Property
  
  Public ReadOnly Property LX441產品材積() As System.Data.Linq.Table(Of A3訂單.LX441產品材積)
    Get
      Return Me.GetTable(Of A3訂單.LX441產品材積)
    End Get
  End Property
  
  Public ReadOnly Property VS1出貨工單件數() As System.Data.Linq.Table(Of A3訂單.VS1出貨工單件數)
    Get
      Return Me.GetTable(Of A3訂單.VS1出貨工單件數)
    End Get
  End Property
  
  Public ReadOnly Property VOX產品訂單() As System.Data.Linq.Table(Of A3訂單.VOX產品訂單)
    Get
      Return Me.GetTable(Of A3訂單.VOX產品訂單)
    End Get
  End Property
  
  Public ReadOnly Property VOP待出訂單() As System.Data.Linq.Table(Of A3訂單.VOP待出訂單)
    Get
      Return Me.GetTable(Of A3訂單.VOP待出訂單)
    End Get
  End Property
  
  Public ReadOnly Property VOP待製訂單() As System.Data.Linq.Table(Of A3訂單.VOP待製訂單)
    Get
      Return Me.GetTable(Of A3訂單.VOP待製訂單)
    End Get
  End Property
  
  Public ReadOnly Property VCE工單製作出貨() As System.Data.Linq.Table(Of A3訂單.VCE工單製作出貨)
    Get
      Return Me.GetTable(Of A3訂單.VCE工單製作出貨)
    End Get
  End Property
  
  Public ReadOnly Property S2出貨明細() As System.Data.Linq.Table(Of A3訂單.S2出貨明細)
    Get
      Return Me.GetTable(Of A3訂單.S2出貨明細)
    End Get
  End Property
  
  Public ReadOnly Property VS2出貨另計L() As System.Data.Linq.Table(Of A3訂單.VS2出貨另計L)
    Get
      Return Me.GetTable(Of A3訂單.VS2出貨另計L)
    End Get
  End Property
  
  Public ReadOnly Property VS2出貨另計明細L() As System.Data.Linq.Table(Of A3訂單.VS2出貨另計明細L)
    Get
      Return Me.GetTable(Of A3訂單.VS2出貨另計明細L)
    End Get
  End Property
  
  Public ReadOnly Property VS2出貨明細() As System.Data.Linq.Table(Of A3訂單.VS2出貨明細)
    Get
      Return Me.GetTable(Of A3訂單.VS2出貨明細)
    End Get
  End Property
  
  Private Sub UpdateVO送貨地址(ByVal obj As A3訂單.VO送貨地址)
    Me.vsp_UpdateO3A送貨地址(obj.O2序號, obj.X12序號, obj.數量)
  End Sub
  
  Private Sub DeleteVO送貨地址(ByVal obj As A3訂單.VO送貨地址)
    Me.vsp_DeleteO3A送貨地址(obj.O2序號, obj.X12序號)
  End Sub
  
  Private Sub InsertVPW施工(ByVal obj As A3訂單.VPW施工)
    Dim p1 As System.Nullable(Of Integer) = obj.序號
    Me.vsp_InsertPW施工(obj.分類, obj.項目, obj.CB序號, obj.價格分級, obj.裁切小張, obj.加工類型, obj.計價方式, obj.單位, obj.單價, obj.基本價, obj.備註, obj.單價A, obj.單價B, obj.基本價A, obj.基本價B, obj.前置加工, obj.免費低才數, obj.免費高才數, obj.材料費, obj.耗材費, obj.順序, p1)
    obj.序號 = p1.GetValueOrDefault
  End Sub
  
  Private Sub UpdateVPW施工(ByVal obj As A3訂單.VPW施工)
    Me.vsp_UpdatePW施工(obj.序號, obj.分類, obj.項目, obj.CB序號, obj.價格分級, obj.裁切小張, obj.加工類型, obj.計價方式, obj.單位, obj.單價, obj.基本價, obj.備註, obj.單價A, obj.單價B, obj.基本價A, obj.基本價B, obj.前置加工, obj.免費低才數, obj.免費高才數, obj.材料費, obj.順序, obj.耗材費)
  End Sub
  
  Private Sub DeleteVPW施工(ByVal obj As A3訂單.VPW施工)
    Me.vsp_DeletePW施工(obj.序號)
  End Sub
  
  <FunctionAttribute(Name:="POrder.vsp_UpdateO3A送貨地址")>  _
  Protected Friend Function vsp_UpdateO3A送貨地址(<Parameter(Name:="O2序", DbType:="Int")> ByVal o2序 As System.Nullable(Of Integer), <Parameter(Name:="X12序", DbType:="Int")> ByVal x12序 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 數量 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), o2序, x12序, 數量)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.vsp_DeleteO3A送貨地址")>  _
  Protected Friend Function vsp_DeleteO3A送貨地址(<Parameter(Name:="O2序", DbType:="Int")> ByVal o2序 As System.Nullable(Of Integer), <Parameter(Name:="X12序", DbType:="Int")> ByVal x12序 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), o2序, x12序)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="dbo.vsp_Copy折扣內容")>  _
  Public Function Copy折扣內容(<Parameter(DbType:="Int")> ByVal 序號S As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 序號D As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 序號S, 序號D)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="dbo.vfn_GetPP客戶折扣", IsComposable:=true)>  _
  Public Function GetPP客戶折扣(<Parameter(DbType:="VarChar(8)")> ByVal 客代 As String, <Parameter(Name:="PP序號", DbType:="Int")> ByVal pP序號 As System.Nullable(Of Integer)) As System.Nullable(Of Decimal)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, pP序號)
    Return CType(result.ReturnValue,System.Nullable(Of Decimal))
  End Function
  
  <FunctionAttribute(Name:="Account.vsp_Select前期未收")>  _
  Public Function Select前期未收(<Parameter(DbType:="NChar(4)")> ByVal 帳款年月 As String) As ISingleResult(Of A3訂單.vsp_Select前期未收結果)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 帳款年月)
    Return CType(result.ReturnValue,ISingleResult(Of A3訂單.vsp_Select前期未收結果))
  End Function
  
  <FunctionAttribute(Name:="Account.vsp_Select現金未收")>  _
  Public Function Select現金未收(<Parameter(DbType:="SmallDateTime")> ByVal 出貨日期 As System.Nullable(Of Date)) As ISingleResult(Of A3訂單.vsp_Select現金未收結果)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 出貨日期)
    Return CType(result.ReturnValue,ISingleResult(Of A3訂單.vsp_Select現金未收結果))
  End Function
  
  <FunctionAttribute(Name:="dbo.vsp_DeletePW施工")>  _
  Protected Friend Function vsp_DeletePW施工(<Parameter(DbType:="Int")> ByVal 序號 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 序號)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.vsp_UpdateS1出貨進度")>  _
  Protected Friend Function UpdateS1進度(<Parameter(DbType:="Int")> ByVal 單號 As System.Nullable(Of Integer), <Parameter(DbType:="TinyInt")> ByVal 進度 As System.Nullable(Of Byte)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 單號, 進度)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.vsp_UpdateS1出貨進度by月份")>  _
  Public Function UpdateS1進度月份(<Parameter(DbType:="VarChar(8)")> ByVal 客代 As String, <Parameter(DbType:="Char(4)")> ByVal 年月 As String, <Parameter(DbType:="TinyInt")> ByVal 進度 As System.Nullable(Of Byte)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 年月, 進度)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.vsp_UpdateO2訂單進度")>  _
  Protected Friend Function UpdateO2訂單進度(<Parameter(DbType:="Int")> ByVal 序號 As System.Nullable(Of Integer), <Parameter(DbType:="TinyInt")> ByVal 進度 As System.Nullable(Of Byte)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 序號, 進度)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="dbo.vsp_Insert產品Item出庫")>  _
  Protected Friend Function vsp_Insert產品Item出庫(<Parameter(Name:="X42序號", DbType:="Int")> ByVal x42序號 As System.Nullable(Of Integer), <Parameter(DbType:="Date")> ByVal 日期 As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal 數量 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef 序 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), x42序號, 日期, 數量, 序)
    序 = CType(result.GetParameterValue(3),System.Nullable(Of Integer))
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="dbo.vsp_UpdatePW施工")>  _
  Public Function vsp_UpdatePW施工(<Parameter(DbType:="Int")> ByVal 序號 As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(20)")> ByVal 分類 As String, <Parameter(DbType:="NVarChar(40)")> ByVal 項目 As String, <Parameter(Name:="CB序號", DbType:="Int")> ByVal cB序號 As System.Nullable(Of Integer), <Parameter(DbType:="Bit")> ByVal 價格分級 As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> ByVal 裁切小張 As System.Nullable(Of Boolean), <Parameter(DbType:="TinyInt")> ByVal 加工類型 As System.Nullable(Of Byte), <Parameter(DbType:="TinyInt")> ByVal 計價方式 As System.Nullable(Of Byte), <Parameter(DbType:="NVarChar(4)")> ByVal 單位 As String, <Parameter(DbType:="SmallMoney")> ByVal 單價 As System.Nullable(Of Decimal), <Parameter(DbType:="Int")> ByVal 基本價 As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(60)")> ByVal 備註 As String, <Parameter(DbType:="VarChar(100)")> ByVal 單價A As String, <Parameter(DbType:="VarChar(100)")> ByVal 單價B As String, <Parameter(DbType:="VarChar(100)")> ByVal 基本價A As String, <Parameter(DbType:="VarChar(100)")> ByVal 基本價B As String, <Parameter(DbType:="Int")> ByVal 前置加工 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 免費低才數 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 免費高才數 As System.Nullable(Of Integer), <Parameter(DbType:="SmallMoney")> ByVal 材料費 As System.Nullable(Of Decimal), <Parameter(DbType:="Int")> ByVal 順序 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 耗材費 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 序號, 分類, 項目, cB序號, 價格分級, 裁切小張, 加工類型, 計價方式, 單位, 單價, 基本價, 備註, 單價A, 單價B, 基本價A, 基本價B, 前置加工, 免費低才數, 免費高才數, 材料費, 順序, 耗材費)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="dbo.vsp_InsertPW施工")>  _
  Public Function vsp_InsertPW施工(<Parameter(DbType:="NVarChar(20)")> ByVal 分類 As String, <Parameter(DbType:="NVarChar(40)")> ByVal 項目 As String, <Parameter(Name:="CB序號", DbType:="Int")> ByVal cB序號 As System.Nullable(Of Integer), <Parameter(DbType:="Bit")> ByVal 價格分級 As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> ByVal 裁切小張 As System.Nullable(Of Boolean), <Parameter(DbType:="TinyInt")> ByVal 加工類型 As System.Nullable(Of Byte), <Parameter(DbType:="TinyInt")> ByVal 計價方式 As System.Nullable(Of Byte), <Parameter(DbType:="NVarChar(4)")> ByVal 單位 As String, <Parameter(DbType:="SmallMoney")> ByVal 單價 As System.Nullable(Of Decimal), <Parameter(DbType:="Int")> ByVal 基本價 As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(60)")> ByVal 備註 As String, <Parameter(DbType:="VarChar(100)")> ByVal 單價A As String, <Parameter(DbType:="VarChar(100)")> ByVal 單價B As String, <Parameter(DbType:="VarChar(100)")> ByVal 基本價A As String, <Parameter(DbType:="VarChar(100)")> ByVal 基本價B As String, <Parameter(DbType:="Int")> ByVal 前置加工 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 免費低才數 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 免費高才數 As System.Nullable(Of Integer), <Parameter(DbType:="SmallMoney")> ByVal 材料費 As System.Nullable(Of Decimal), <Parameter(DbType:="Int")> ByVal 耗材費 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal 順序 As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef 序號 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 分類, 項目, cB序號, 價格分級, 裁切小張, 加工類型, 計價方式, 單位, 單價, 基本價, 備註, 單價A, 單價B, 基本價A, 基本價B, 前置加工, 免費低才數, 免費高才數, 材料費, 耗材費, 順序, 序號)
    序號 = CType(result.GetParameterValue(21),System.Nullable(Of Integer))
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="Account.vfn_Get月結未收", IsComposable:=true)>  _
  Public Function Get月結未收(<Parameter(DbType:="NVarChar(8)")> ByVal 客代 As String, <Parameter(DbType:="Char(4)")> ByVal 帳款年月 As String) As System.Nullable(Of Decimal)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 帳款年月)
    Return CType(result.ReturnValue,System.Nullable(Of Decimal))
  End Function
  
  <FunctionAttribute(Name:="Account.vfn_Get目前餘額", IsComposable:=true)>  _
  Public Function Get目前餘額(<Parameter(DbType:="NVarChar(8)")> ByVal 客代 As String) As System.Nullable(Of Decimal)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代)
    Return CType(result.ReturnValue,System.Nullable(Of Decimal))
  End Function
  
  <FunctionAttribute(Name:="Account.vfn_Get現金未收", IsComposable:=true)>  _
  Public Function Get現金未收(<Parameter(DbType:="NVarChar(8)")> ByVal 客代 As String, <Parameter(DbType:="Date")> ByVal 出貨日期 As System.Nullable(Of Date)) As System.Nullable(Of Decimal)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 出貨日期)
    Return CType(result.ReturnValue,System.Nullable(Of Decimal))
  End Function
  
  <FunctionAttribute(Name:="Account.vfn_Get當日餘額", IsComposable:=true)>  _
  Public Function Get當日餘額(<Parameter(DbType:="NVarChar(8)")> ByVal 客代 As String, <Parameter(DbType:="Date")> ByVal 日期 As System.Nullable(Of Date)) As System.Nullable(Of Decimal)
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 客代, 日期)
    Return CType(result.ReturnValue,System.Nullable(Of Decimal))
  End Function
  
  <FunctionAttribute(Name:="Account.vsp_Update應收沖銷by客戶")>  _
  Public Function Update應收沖銷by客戶(<Parameter(DbType:="Bit")> ByVal 沖銷 As System.Nullable(Of Boolean), <Parameter(DbType:="Char(4)")> ByVal 月份S As String, <Parameter(DbType:="Char(4)")> ByVal 月份E As String, <Parameter(DbType:="TinyInt")> ByVal 結帳方式 As System.Nullable(Of Byte), <Parameter(DbType:="VarChar(8)")> ByVal 客戶 As String) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 沖銷, 月份S, 月份E, 結帳方式, 客戶)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.Lsp_調整S1出貨單")>  _
  Public Function Lsp_調整S1出貨單(<Parameter(DbType:="Int")> ByVal nn出貨單號 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nn出貨單號)
    Return CType(result.ReturnValue,Integer)
  End Function
  
  <FunctionAttribute(Name:="POrder.Lsp_調整O2累計請款")>  _
  Public Function Lsp_調整O2累計請款(<Parameter(DbType:="Int")> ByVal nnO2序號 As System.Nullable(Of Integer)) As Integer
    Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nnO2序號)
    Return CType(result.ReturnValue,Integer)
  End Function
End Class
