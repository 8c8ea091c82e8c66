Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="velvovik")>  _
Public Class DC33應收票據DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New(My.MySettings.Default.歐樂印刷ConnectionString, mappingSource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal connection As Global.System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal connection As String, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal connection As Global.System.Data.IDbConnection, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public ReadOnly Property 應收票據BC() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.應收票據BC)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.應收票據BC)
        End Get
    End Property
    
    Public ReadOnly Property 收款明細C() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.收款明細C)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.收款明細C)
        End Get
    End Property
    
    Public ReadOnly Property 收款明細B() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.收款明細B)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.收款明細B)
        End Get
    End Property
    
    Public ReadOnly Property VB9收票明細() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.VB9收票明細)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.VB9收票明細)
        End Get
    End Property
    
    Public ReadOnly Property 應收沖帳B() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.應收沖帳B)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.應收沖帳B)
        End Get
    End Property
    
    Public ReadOnly Property 應收沖帳C() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.應收沖帳C)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.應收沖帳C)
        End Get
    End Property
    
    Public ReadOnly Property VB9收票明細B() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC33.VB9收票明細B)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC33.VB9收票明細B)
        End Get
    End Property
End Class
