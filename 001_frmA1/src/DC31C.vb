' Sets up a LINQ to SQL context for a second database, whose default connection string comes from
' application settings. It exposes four receivables and customer-statistics tables typed by
' classes in the DC31C namespace. Each table property only returns GetTable for its entity, so
' nothing reaches the database until a query on it is enumerated.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Database(Name:="garvovex")>
Public Class DC31C應收帳款DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Static, so every instance of this context shares one metadata cache built from the
    ''' attributes.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    Public Sub New()
        MyBase.New(My.MySettings.Default.和康印刷ConnectionString, mappingSource)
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

    Public ReadOnly Property VA4應收帳款統計() As System.Data.Linq.Table(Of Global.frm.A1.DC31C.VA4應收帳款統計)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31C.VA4應收帳款統計)()
        End Get
    End Property

    Public ReadOnly Property VXO3客戶交易統計() As System.Data.Linq.Table(Of Global.frm.A1.DC31C.VXO3客戶交易統計)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31C.VXO3客戶交易統計)()
        End Get
    End Property

    Public ReadOnly Property VXN3客戶訂單統計() As System.Data.Linq.Table(Of Global.frm.A1.DC31C.VXN3客戶訂單統計)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31C.VXN3客戶訂單統計)()
        End Get
    End Property

    Public ReadOnly Property VA4應收年度() As System.Data.Linq.Table(Of Global.frm.A1.DC31C.VA4應收年度)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31C.VA4應收年度)()
        End Get
    End Property
End Class
