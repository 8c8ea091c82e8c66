#If Not _MyType = "SILVERLIGHT" Then

Option Strict On
Option Explicit On

<Global.System.Data.Linq.Mapping.Database(Name:="pelvino")>
Partial Public Class DC43銀行帳務DataContext
    Inherits Global.System.Data.Linq.DataContext
	
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
	
    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
        OnCreated
    End Sub
	
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
	
    Public Sub New(ByVal connection As Global.System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
	
    Public Sub New(ByVal connection As String, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
	
    Public Sub New(ByVal connection As Global.System.Data.IDbConnection, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
	
    Partial Private Sub OnCreated()
    End Sub
	
    Public ReadOnly Property H02交易明細() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC43.H02交易明細)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC43.H02交易明細)
        End Get
    End Property
	
    Public ReadOnly Property H02交易明細V() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC43.H02交易明細V)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC43.H02交易明細V)
        End Get
    End Property
	
    Public ReadOnly Property H01銀行資料() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC43.H01銀行資料)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC43.H01銀行資料)
        End Get
    End Property
End Class
#End If
