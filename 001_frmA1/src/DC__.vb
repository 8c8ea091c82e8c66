' Defines a LINQ to SQL DataContext for the 東莞利羽圖 database. It exposes one typed table for each of
' six entity classes in frm.A1.DC611. All its constructors pass a connection and a mapping source
' to the base class. The parameterless one reads its connection string from application settings,
' and the one-argument ones use the shared attribute mapping.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<System.Data.Linq.Mapping.Database(Name:="東莞利羽圖")>  _
Public Class DC611組件圖檔DataContext
	Inherits System.Data.Linq.DataContext
	
	''' <summary>
	''' Created once and shared by every instance, so the attribute mapping is built from the entity
	''' classes once. The two constructors with a mappingSource parameter shadow this field and use
	''' the caller's mapping instead.
	''' </summary>
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.東莞利羽圖ConnectionString, mappingSource)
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
	
	Public ReadOnly Property D11圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.D11圖檔)
		Get
			' GetTable returns the context's Table for the type. Queries on it run against this
			' context's connection, and it tracks this context's objects.
			Return Me.GetTable(Of Global.frm.A1.DC611.D11圖檔)()
		End Get
	End Property
	
	Public ReadOnly Property D39圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.D39圖檔)
		Get
			Return Me.GetTable(Of Global.frm.A1.DC611.D39圖檔)()
		End Get
	End Property
	
	Public ReadOnly Property M1圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.M1圖檔)
		Get
			Return Me.GetTable(Of Global.frm.A1.DC611.M1圖檔)()
		End Get
	End Property
	
	Public ReadOnly Property X42圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.X42圖檔)
		Get
			Return Me.GetTable(Of Global.frm.A1.DC611.X42圖檔)()
		End Get
	End Property
	
	Public ReadOnly Property X11圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.X11圖檔)
		Get
			Return Me.GetTable(Of Global.frm.A1.DC611.X11圖檔)()
		End Get
	End Property
	
	Public ReadOnly Property X21圖檔() As System.Data.Linq.Table(Of frm.A1.DC611.X21圖檔)
		Get
			Return Me.GetTable(Of Global.frm.A1.DC611.X21圖檔)()
		End Get
	End Property
End Class
