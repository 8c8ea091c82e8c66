Option Strict Off
Option Explicit On

Imports System.Reflection


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="seltetra")>  _
Partial Public Class DC54合版出貨DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
    
#Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
#End Region
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.建明美術ConnectionString1, mappingSource)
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
    
    Public ReadOnly Property Qa11待出訂單() As System.Data.Linq.Table(Of frm.A1.DC54.Qa11待出訂單)
        Get
            Return Me.GetTable(Of frm.A1.DC54.Qa11待出訂單)
        End Get
    End Property
    
    Public ReadOnly Property D22出貨明細() As System.Data.Linq.Table(Of frm.A1.DC54.D22出貨明細)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D22出貨明細)
        End Get
    End Property
    
    Public ReadOnly Property D21出貨單號() As System.Data.Linq.Table(Of frm.A1.DC54.D21出貨單號)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D21出貨單號)
        End Get
    End Property
    
    Public ReadOnly Property D23裝箱明細V() As System.Data.Linq.Table(Of frm.A1.DC54.D23裝箱明細V)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D23裝箱明細V)
        End Get
    End Property
    
    Public ReadOnly Property Tm36客戶交易金額() As System.Data.Linq.Table(Of frm.A1.DC54.Tm36客戶交易金額)
        Get
            Return Me.GetTable(Of frm.A1.DC54.Tm36客戶交易金額)
        End Get
    End Property
    
    Public ReadOnly Property D22出貨明細V() As System.Data.Linq.Table(Of frm.A1.DC54.D22出貨明細V)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D22出貨明細V)
        End Get
    End Property
    
    Public ReadOnly Property D23裝箱號碼() As System.Data.Linq.Table(Of frm.A1.DC54.D23裝箱號碼)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D23裝箱號碼)
        End Get
    End Property
    
    Public ReadOnly Property D23裝箱號碼V() As System.Data.Linq.Table(Of frm.A1.DC54.D23裝箱號碼V)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D23裝箱號碼V)
        End Get
    End Property
    
    Public ReadOnly Property D23匯出V() As System.Data.Linq.Table(Of frm.A1.DC54.D23匯出V)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D23匯出V)
        End Get
    End Property
    
    Public ReadOnly Property D21出貨單號V() As System.Data.Linq.Table(Of frm.A1.DC54.D21出貨單號V)
        Get
            Return Me.GetTable(Of frm.A1.DC54.D21出貨單號V)
        End Get
    End Property
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.Lsp_調整D21出貨")>  _
    Public Function Lsp_調整D21出貨(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn出貨單號 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 稅別 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Decimal")> ByVal 稅率 As System.Nullable(Of Decimal)) As Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nn出貨單號, 稅別, 稅率)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.Lsp_調整D23裝箱")>  _
    Public Function Lsp_調整D23裝箱(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nn裝箱號碼 As System.Nullable(Of Integer)) As Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nn裝箱號碼)
        Return CType(result.ReturnValue,Integer)
    End Function
End Class
