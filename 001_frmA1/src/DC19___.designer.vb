Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")>  _
Public Class DC19託運單DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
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
	
	Public ReadOnly Property T41出貨單據() As System.Data.Linq.Table(Of frm.A1.DC19.T41出貨單據)
		Get
			Return Me.GetTable(Of frm.A1.DC19.T41出貨單據)
		End Get
	End Property
	
	Public ReadOnly Property S1出貨單() As System.Data.Linq.Table(Of frm.A1.DC19.S1出貨單)
		Get
			Return Me.GetTable(Of frm.A1.DC19.S1出貨單)
		End Get
	End Property
End Class
