Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC67東莞現場DataContext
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
	
   Public ReadOnly Property D45現場電腦() As System.Data.Linq.Table(Of DC67.D45現場電腦)
       Get
           Return Me.GetTable(Of DC67.D45現場電腦)
       End Get
   End Property
	
   Public ReadOnly Property D45現場電腦V() As System.Data.Linq.Table(Of DC67.D45現場電腦V)
       Get
           Return Me.GetTable(Of DC67.D45現場電腦V)
       End Get
   End Property
	
   Public ReadOnly Property D44現場姓名() As System.Data.Linq.Table(Of DC67.D44現場姓名)
       Get
           Return Me.GetTable(Of DC67.D44現場姓名)
       End Get
   End Property
	
   Public ReadOnly Property D48現場班別() As System.Data.Linq.Table(Of DC67.D48現場班別)
       Get
           Return Me.GetTable(Of DC67.D48現場班別)
       End Get
   End Property
	
   Public ReadOnly Property D47現場排程() As System.Data.Linq.Table(Of DC67.D47現場排程)
       Get
           Return Me.GetTable(Of DC67.D47現場排程)
       End Get
   End Property
	
   Public ReadOnly Property D49現場明細() As System.Data.Linq.Table(Of DC67.D49現場明細)
       Get
           Return Me.GetTable(Of DC67.D49現場明細)
       End Get
   End Property
	
   Public ReadOnly Property Tb21待排() As System.Data.Linq.Table(Of DC67.Tb21待排)
       Get
           Return Me.GetTable(Of DC67.Tb21待排)
       End Get
   End Property
	
   Public ReadOnly Property Tb24班別() As System.Data.Linq.Table(Of DC67.Tb24班別)
       Get
           Return Me.GetTable(Of DC67.Tb24班別)
       End Get
   End Property
	
   Public ReadOnly Property Tb29已排未完() As System.Data.Linq.Table(Of DC67.Tb29已排未完)
       Get
           Return Me.GetTable(Of DC67.Tb29已排未完)
       End Get
   End Property
	
   Public ReadOnly Property D39外發明細() As System.Data.Linq.Table(Of DC67.D39外發明細)
       Get
           Return Me.GetTable(Of DC67.D39外發明細)
       End Get
   End Property
	
   Public ReadOnly Property Tb排程01裁切部到位() As System.Data.Linq.Table(Of DC67.Tb排程01裁切部到位)
       Get
           Return Me.GetTable(Of DC67.Tb排程01裁切部到位)
       End Get
   End Property
	
   Public ReadOnly Property Tb排程02電腦部到位() As System.Data.Linq.Table(Of DC67.Tb排程02電腦部到位)
       Get
           Return Me.GetTable(Of DC67.Tb排程02電腦部到位)
       End Get
   End Property
	
   Public ReadOnly Property Tb排程03倉庫部到位() As System.Data.Linq.Table(Of DC67.Tb排程03倉庫部到位)
       Get
           Return Me.GetTable(Of DC67.Tb排程03倉庫部到位)
       End Get
   End Property
	
   Public ReadOnly Property Tb排程04上光部到位() As System.Data.Linq.Table(Of DC67.Tb排程04上光部到位)
       Get
           Return Me.GetTable(Of DC67.Tb排程04上光部到位)
       End Get
   End Property
	
   Public ReadOnly Property Tb22已上排程() As System.Data.Linq.Table(Of DC67.Tb22已上排程)
       Get
           Return Me.GetTable(Of DC67.Tb22已上排程)
       End Get
   End Property
	
   Public ReadOnly Property Ta5工單進度() As System.Data.Linq.Table(Of DC67.Ta5工單進度)
       Get
           Return Me.GetTable(Of DC67.Ta5工單進度)
       End Get
   End Property
	
   Public ReadOnly Property Tb23外發明細() As System.Data.Linq.Table(Of DC67.Tb23外發明細)
       Get
           Return Me.GetTable(Of DC67.Tb23外發明細)
       End Get
   End Property
	
   Public ReadOnly Property Tb32機長日期() As System.Data.Linq.Table(Of DC67.Tb32機長日期)
       Get
           Return Me.GetTable(Of DC67.Tb32機長日期)
       End Get
   End Property
	
   Public ReadOnly Property Tb33機長月份() As System.Data.Linq.Table(Of DC67.Tb33機長月份)
       Get
           Return Me.GetTable(Of DC67.Tb33機長月份)
       End Get
   End Property
	
   Public ReadOnly Property Tb34機長年度() As System.Data.Linq.Table(Of DC67.Tb34機長年度)
       Get
           Return Me.GetTable(Of DC67.Tb34機長年度)
       End Get
   End Property
	
   Public ReadOnly Property Tb22已排() As System.Data.Linq.Table(Of DC67.Tb22已排)
       Get
           Return Me.GetTable(Of DC67.Tb22已排)
       End Get
   End Property
	
   Public ReadOnly Property Tb31完工明細() As System.Data.Linq.Table(Of DC67.Tb31完工明細)
       Get
           Return Me.GetTable(Of DC67.Tb31完工明細)
       End Get
   End Property
	
   Public ReadOnly Property Tb36機台日期() As System.Data.Linq.Table(Of DC67.Tb36機台日期)
       Get
           Return Me.GetTable(Of DC67.Tb36機台日期)
       End Get
   End Property
	
   Public ReadOnly Property Tb37機台月份() As System.Data.Linq.Table(Of DC67.Tb37機台月份)
       Get
           Return Me.GetTable(Of DC67.Tb37機台月份)
       End Get
   End Property
	
   Public ReadOnly Property Tb38機台年度() As System.Data.Linq.Table(Of DC67.Tb38機台年度)
       Get
           Return Me.GetTable(Of DC67.Tb38機台年度)
       End Get
   End Property
 End Class
