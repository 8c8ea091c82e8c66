Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="alvavo")>  _
Public Class DC37營業費用DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.仕任印刷ConnectionString, mappingSource)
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
	
	Public ReadOnly Property M01營業費用() As System.Data.Linq.Table(Of frm.A1.DC37.M01營業費用)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01營業費用)
		End Get
	End Property
	
	Public ReadOnly Property M02固定費用() As System.Data.Linq.Table(Of frm.A1.DC37.M02固定費用)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M02固定費用)
		End Get
	End Property
	
	Public ReadOnly Property M01營業費用V() As System.Data.Linq.Table(Of frm.A1.DC37.M01營業費用V)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01營業費用V)
		End Get
	End Property
	
	Public ReadOnly Property M01科目月份() As System.Data.Linq.Table(Of frm.A1.DC37.M01科目月份)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01科目月份)
		End Get
	End Property
	
	Public ReadOnly Property M01部門月份() As System.Data.Linq.Table(Of frm.A1.DC37.M01部門月份)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01部門月份)
		End Get
	End Property
	
	Public ReadOnly Property M01廠商月份() As System.Data.Linq.Table(Of frm.A1.DC37.M01廠商月份)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01廠商月份)
		End Get
	End Property
	
	Public ReadOnly Property M01廠商年度() As System.Data.Linq.Table(Of frm.A1.DC37.M01廠商年度)
		Get
			Return Me.GetTable(Of frm.A1.DC37.M01廠商年度)
		End Get
	End Property
End Class
