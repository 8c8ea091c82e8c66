Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="ixmelix")>  _
Public Class DC32B應付帳款DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString1, mappingSource)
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
    
    Public ReadOnly Property VA8應付月結() As Global.System.Data.Linq.Table(Of Global.frm.A1.DC32B.VA8應付月結)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC32B.VA8應付月結)
        End Get
    End Property
End Class
