Option Strict Off
Option Explicit On

<System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")>  _
Public Class DC參數轉檔SYSDataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.華山彩印ConnectionString, mappingSource)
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
	
	Public ReadOnly Property 系統參數A() As System.Data.Linq.Table(Of Global.frm.A1.DCSYSA1.系統參數A)
		Get
			Return Me.GetTable(Of Global.frm.A1.DCSYSA1.系統參數A)
		End Get
	End Property
	
	Public ReadOnly Property 系統參數_哲興_永盛() As System.Data.Linq.Table(Of Global.frm.A1.DCSYSA1.系統參數_哲興_永盛)
		Get
			Return Me.GetTable(Of Global.frm.A1.DCSYSA1.系統參數_哲興_永盛)
		End Get
	End Property
	
	Public ReadOnly Property 系統參數() As System.Data.Linq.Table(Of Global.frm.A1.DCSYSA1.系統參數)
		Get
			Return Me.GetTable(Of Global.frm.A1.DCSYSA1.系統參數)
		End Get
	End Property
End Class
