Option Strict On
Option Explicit On

<System.Data.Linq.Mapping.DatabaseAttribute(Name:="velrelix")>  _
Partial Public Class DC廠商DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()
	
  Public Sub New()
		MyBase.New(My.MySettings.Default.ConnString, mappingSource)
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
	
	Public ReadOnly Property X21廠商資料() As System.Data.Linq.Table(Of OK.A13廠商.X21廠商資料)
		Get
			Return Me.GetTable(Of OK.A13廠商.X21廠商資料)()
		End Get
	End Property
	
	Public ReadOnly Property X23廠商帳務() As System.Data.Linq.Table(Of OK.A13廠商.X23廠商帳務)
		Get
			Return Me.GetTable(Of OK.A13廠商.X23廠商帳務)()
		End Get
	End Property
End Class
