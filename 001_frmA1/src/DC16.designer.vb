Option Strict On
Option Explicit On


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="ixmelix")>  _
Partial Public Class DC16第2成本DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(Global.frm.A1.My.MySettings.Default.欣興印刷ConnectionString, mappingSource)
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
	
	Public ReadOnly Property P5K1價目() As System.Data.Linq.Table(Of DC16.P5K1價目)
		Get
			Return Me.GetTable(Of DC16.P5K1價目)
		End Get
	End Property
	
	Public ReadOnly Property P5L1刀模() As System.Data.Linq.Table(Of DC16.P5L1刀模)
		Get
			Return Me.GetTable(Of DC16.P5L1刀模)
		End Get
	End Property
End Class
