Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports frm.A1.DC69


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC69東莞統計DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
  #Region "Extensibility Method Definitions"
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
	
	Public ReadOnly Property VD24工單重做月份0() As System.Data.Linq.Table(Of VD24工單重做月份0)
		Get
			Return Me.GetTable(Of VD24工單重做月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD24工單重做月份1() As System.Data.Linq.Table(Of VD24工單重做月份1)
		Get
			Return Me.GetTable(Of VD24工單重做月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD25工單重做年度0() As System.Data.Linq.Table(Of VD25工單重做年度0)
		Get
			Return Me.GetTable(Of VD25工單重做年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD25工單重做年度1() As System.Data.Linq.Table(Of VD25工單重做年度1)
		Get
			Return Me.GetTable(Of VD25工單重做年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD32工單分帳月份() As System.Data.Linq.Table(Of VD32工單分帳月份)
		Get
			Return Me.GetTable(Of VD32工單分帳月份)
		End Get
	End Property
	
	Public ReadOnly Property VD33工單分帳年度() As System.Data.Linq.Table(Of VD33工單分帳年度)
		Get
			Return Me.GetTable(Of VD33工單分帳年度)
		End Get
	End Property
	
	Public ReadOnly Property VD26工單跟單月份0() As System.Data.Linq.Table(Of VD26工單跟單月份0)
		Get
			Return Me.GetTable(Of VD26工單跟單月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD26工單跟單月份1() As System.Data.Linq.Table(Of VD26工單跟單月份1)
		Get
			Return Me.GetTable(Of VD26工單跟單月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD27工單跟單年度0() As System.Data.Linq.Table(Of VD27工單跟單年度0)
		Get
			Return Me.GetTable(Of VD27工單跟單年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD27工單跟單年度1() As System.Data.Linq.Table(Of VD27工單跟單年度1)
		Get
			Return Me.GetTable(Of VD27工單跟單年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD28工單業務月份0() As System.Data.Linq.Table(Of VD28工單業務月份0)
		Get
			Return Me.GetTable(Of VD28工單業務月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD28工單業務月份1() As System.Data.Linq.Table(Of VD28工單業務月份1)
		Get
			Return Me.GetTable(Of VD28工單業務月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD29工單業務年度0() As System.Data.Linq.Table(Of VD29工單業務年度0)
		Get
			Return Me.GetTable(Of VD29工單業務年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD29工單業務年度1() As System.Data.Linq.Table(Of VD29工單業務年度1)
		Get
			Return Me.GetTable(Of VD29工單業務年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD23工單年度() As System.Data.Linq.Table(Of VD23工單年度)
		Get
			Return Me.GetTable(Of VD23工單年度)
		End Get
	End Property
	
	Public ReadOnly Property VD22工單月份() As System.Data.Linq.Table(Of VD22工單月份)
		Get
			Return Me.GetTable(Of VD22工單月份)
		End Get
	End Property
	
	Public ReadOnly Property VD30工單客戶月份0() As System.Data.Linq.Table(Of VD30工單客戶月份0)
		Get
			Return Me.GetTable(Of VD30工單客戶月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD30工單客戶月份1() As System.Data.Linq.Table(Of VD30工單客戶月份1)
		Get
			Return Me.GetTable(Of VD30工單客戶月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD31工單客戶年度0() As System.Data.Linq.Table(Of VD31工單客戶年度0)
		Get
			Return Me.GetTable(Of VD31工單客戶年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD31工單客戶年度1() As System.Data.Linq.Table(Of VD31工單客戶年度1)
		Get
			Return Me.GetTable(Of VD31工單客戶年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD34工單特采月份0() As System.Data.Linq.Table(Of VD34工單特采月份0)
		Get
			Return Me.GetTable(Of VD34工單特采月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD34工單特采月份1() As System.Data.Linq.Table(Of VD34工單特采月份1)
		Get
			Return Me.GetTable(Of VD34工單特采月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD35工單特采年度0() As System.Data.Linq.Table(Of VD35工單特采年度0)
		Get
			Return Me.GetTable(Of VD35工單特采年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD35工單特采年度1() As System.Data.Linq.Table(Of VD35工單特采年度1)
		Get
			Return Me.GetTable(Of VD35工單特采年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD36工單代工月份0() As System.Data.Linq.Table(Of VD36工單代工月份0)
		Get
			Return Me.GetTable(Of VD36工單代工月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD36工單代工月份1() As System.Data.Linq.Table(Of VD36工單代工月份1)
		Get
			Return Me.GetTable(Of VD36工單代工月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD37工單代工年度0() As System.Data.Linq.Table(Of VD37工單代工年度0)
		Get
			Return Me.GetTable(Of VD37工單代工年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD37工單代工年度1() As System.Data.Linq.Table(Of VD37工單代工年度1)
		Get
			Return Me.GetTable(Of VD37工單代工年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD38工單退款月份() As System.Data.Linq.Table(Of VD38工單退款月份)
		Get
			Return Me.GetTable(Of VD38工單退款月份)
		End Get
	End Property
	
	Public ReadOnly Property VD39工單退款年度() As System.Data.Linq.Table(Of VD39工單退款年度)
		Get
			Return Me.GetTable(Of VD39工單退款年度)
		End Get
	End Property
	
	Public ReadOnly Property VD21工單金額() As System.Data.Linq.Table(Of VD21工單金額)
		Get
			Return Me.GetTable(Of VD21工單金額)
		End Get
	End Property
	
	Public ReadOnly Property VD09訂單分帳月份() As System.Data.Linq.Table(Of VD09訂單分帳月份)
		Get
			Return Me.GetTable(Of VD09訂單分帳月份)
		End Get
	End Property
	
	Public ReadOnly Property VD10訂單分帳年度() As System.Data.Linq.Table(Of VD10訂單分帳年度)
		Get
			Return Me.GetTable(Of VD10訂單分帳年度)
		End Get
	End Property
	
	Public ReadOnly Property VD41工單打樣月份0() As System.Data.Linq.Table(Of VD41工單打樣月份0)
		Get
			Return Me.GetTable(Of VD41工單打樣月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD41工單打樣月份1() As System.Data.Linq.Table(Of VD41工單打樣月份1)
		Get
			Return Me.GetTable(Of VD41工單打樣月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD42工單打樣年度0() As System.Data.Linq.Table(Of VD42工單打樣年度0)
		Get
			Return Me.GetTable(Of VD42工單打樣年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD42工單打樣年度1() As System.Data.Linq.Table(Of VD42工單打樣年度1)
		Get
			Return Me.GetTable(Of VD42工單打樣年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD00訂單總量月份() As System.Data.Linq.Table(Of VD00訂單總量月份)
		Get
			Return Me.GetTable(Of VD00訂單總量月份)
		End Get
	End Property
	
	Public ReadOnly Property VD02訂單日期() As System.Data.Linq.Table(Of VD02訂單日期)
		Get
			Return Me.GetTable(Of VD02訂單日期)
		End Get
	End Property
	
	Public ReadOnly Property VD05訂單業務月份N() As System.Data.Linq.Table(Of VD05訂單業務月份N)
		Get
			Return Me.GetTable(Of VD05訂單業務月份N)
		End Get
	End Property
	
	Public ReadOnly Property VD05訂單業務月份X() As System.Data.Linq.Table(Of VD05訂單業務月份X)
		Get
			Return Me.GetTable(Of VD05訂單業務月份X)
		End Get
	End Property
	
	Public ReadOnly Property VD06訂單業務年度N() As System.Data.Linq.Table(Of VD06訂單業務年度N)
		Get
			Return Me.GetTable(Of VD06訂單業務年度N)
		End Get
	End Property
	
	Public ReadOnly Property VD06訂單業務年度X() As System.Data.Linq.Table(Of VD06訂單業務年度X)
		Get
			Return Me.GetTable(Of VD06訂單業務年度X)
		End Get
	End Property
	
	Public ReadOnly Property VD07訂單客戶月份0() As System.Data.Linq.Table(Of VD07訂單客戶月份0)
		Get
			Return Me.GetTable(Of VD07訂單客戶月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD07訂單客戶月份1() As System.Data.Linq.Table(Of VD07訂單客戶月份1)
		Get
			Return Me.GetTable(Of VD07訂單客戶月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD07訂單客戶月結() As System.Data.Linq.Table(Of VD07訂單客戶月結)
		Get
			Return Me.GetTable(Of VD07訂單客戶月結)
		End Get
	End Property
	
	Public ReadOnly Property VD08訂單客戶年度0() As System.Data.Linq.Table(Of VD08訂單客戶年度0)
		Get
			Return Me.GetTable(Of VD08訂單客戶年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD08訂單客戶年度1() As System.Data.Linq.Table(Of VD08訂單客戶年度1)
		Get
			Return Me.GetTable(Of VD08訂單客戶年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD11訂單特采月份0() As System.Data.Linq.Table(Of VD11訂單特采月份0)
		Get
			Return Me.GetTable(Of VD11訂單特采月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD11訂單特采月份1() As System.Data.Linq.Table(Of VD11訂單特采月份1)
		Get
			Return Me.GetTable(Of VD11訂單特采月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD12訂單特采年度0() As System.Data.Linq.Table(Of VD12訂單特采年度0)
		Get
			Return Me.GetTable(Of VD12訂單特采年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD12訂單特采年度1() As System.Data.Linq.Table(Of VD12訂單特采年度1)
		Get
			Return Me.GetTable(Of VD12訂單特采年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD13訂單代工月份0() As System.Data.Linq.Table(Of VD13訂單代工月份0)
		Get
			Return Me.GetTable(Of VD13訂單代工月份0)
		End Get
	End Property
	
	Public ReadOnly Property VD13訂單代工月份1() As System.Data.Linq.Table(Of VD13訂單代工月份1)
		Get
			Return Me.GetTable(Of VD13訂單代工月份1)
		End Get
	End Property
	
	Public ReadOnly Property VD14訂單代工年度0() As System.Data.Linq.Table(Of VD14訂單代工年度0)
		Get
			Return Me.GetTable(Of VD14訂單代工年度0)
		End Get
	End Property
	
	Public ReadOnly Property VD14訂單代工年度1() As System.Data.Linq.Table(Of VD14訂單代工年度1)
		Get
			Return Me.GetTable(Of VD14訂單代工年度1)
		End Get
	End Property
	
	Public ReadOnly Property VD15訂單退款月份() As System.Data.Linq.Table(Of VD15訂單退款月份)
		Get
			Return Me.GetTable(Of VD15訂單退款月份)
		End Get
	End Property
	
	Public ReadOnly Property VD16訂單退款年度() As System.Data.Linq.Table(Of VD16訂單退款年度)
		Get
			Return Me.GetTable(Of VD16訂單退款年度)
		End Get
	End Property
	
	Public ReadOnly Property VD03訂單月份() As System.Data.Linq.Table(Of VD03訂單月份)
		Get
			Return Me.GetTable(Of VD03訂單月份)
		End Get
	End Property
	
	Public ReadOnly Property VD04訂單年度() As System.Data.Linq.Table(Of VD04訂單年度)
		Get
			Return Me.GetTable(Of VD04訂單年度)
		End Get
	End Property
	
	Public ReadOnly Property VD05訂單業務總覽月份() As System.Data.Linq.Table(Of VD05訂單業務總覽月份)
		Get
			Return Me.GetTable(Of VD05訂單業務總覽月份)
		End Get
	End Property
	
	Public ReadOnly Property VD06訂單業務總覽年度() As System.Data.Linq.Table(Of VD06訂單業務總覽年度)
		Get
			Return Me.GetTable(Of VD06訂單業務總覽年度)
		End Get
	End Property
	
	Public ReadOnly Property VD01訂單明細() As System.Data.Linq.Table(Of VD01訂單明細)
		Get
			Return Me.GetTable(Of VD01訂單明細)
		End Get
	End Property
End Class
