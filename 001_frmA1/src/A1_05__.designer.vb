Option Strict On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection

Imports System


<Database(Name:="pelvino")>  _
Partial Public Class DC62東莞材料DataContext
    Inherits DataContext
    
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()
    
#Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
#End Region
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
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
    
    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public ReadOnly Property MS1倉庫() As Table(Of DC62.MS1倉庫)
        Get
            Return Me.GetTable(Of DC62.MS1倉庫)
        End Get
    End Property
    
    Public ReadOnly Property MS2安全存量() As Table(Of DC62.MS2安全存量)
        Get
            Return Me.GetTable(Of DC62.MS2安全存量)
        End Get
    End Property
    
    Public ReadOnly Property M1商品材料() As Table(Of DC62.M1商品材料)
        Get
            Return Me.GetTable(Of DC62.M1商品材料)
        End Get
    End Property
    
    Public ReadOnly Property M2廠商材料() As Table(Of DC62.M2廠商材料)
        Get
            Return Me.GetTable(Of DC62.M2廠商材料)
        End Get
    End Property
    
    Public ReadOnly Property LMS3材料庫存() As Table(Of DC62.LMS3材料庫存)
        Get
            Return Me.GetTable(Of DC62.LMS3材料庫存)
        End Get
    End Property
    
    Public ReadOnly Property MO材料採購() As Table(Of DC62.MO材料採購)
        Get
            Return Me.GetTable(Of DC62.MO材料採購)
        End Get
    End Property
    
    Public ReadOnly Property LMO材料採購() As Table(Of DC62.LMO材料採購)
        Get
            Return Me.GetTable(Of DC62.LMO材料採購)
        End Get
    End Property
    
    Public ReadOnly Property LM2廠商材料() As Table(Of DC62.LM2廠商材料)
        Get
            Return Me.GetTable(Of DC62.LM2廠商材料)
        End Get
    End Property
    
    Public ReadOnly Property LMOS3部門工資領料() As Table(Of DC62.LMOS3部門工資領料)
        Get
            Return Me.GetTable(Of DC62.LMOS3部門工資領料)
        End Get
    End Property
    
    Public ReadOnly Property LMS2安全存量() As Table(Of DC62.LMS2安全存量)
        Get
            Return Me.GetTable(Of DC62.LMS2安全存量)
        End Get
    End Property
    
    Public ReadOnly Property LMS3出庫明細() As Table(Of DC62.LMS3出庫明細)
        Get
            Return Me.GetTable(Of DC62.LMS3出庫明細)
        End Get
    End Property
    
    Public ReadOnly Property MS3材料異動() As Table(Of DC62.MS3材料異動)
        Get
            Return Me.GetTable(Of DC62.MS3材料異動)
        End Get
    End Property
    
    Public ReadOnly Property LMS3材料異動() As Table(Of DC62.LMS3材料異動)
        Get
            Return Me.GetTable(Of DC62.LMS3材料異動)
        End Get
    End Property
    
    <[Function](Name:="East.Lsp_調整MO採購")>  _
    Public Function Lsp_調整MO採購(<Parameter(DbType:="Int")> ByVal nnMO As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nnMO)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="East.Lsp_調整M1品圖")>  _
    Public Function Lsp_調整M1品圖(<Parameter(DbType:="Int")> ByVal nnM1序號 As System.Nullable(Of Integer), <Parameter(DbType:="Bit")> ByVal bb品圖 As System.Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nnM1序號, bb品圖)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="Stock.Lsp_MS3出庫料號統計")>  _
    Public Function Lsp_MS3出庫料號統計(<Parameter(DbType:="NVarChar(4)")> ByVal 年月S As String, <Parameter(DbType:="NVarChar(4)")> ByVal 年月E As String) As ISingleResult(Of DC62.Lsp_MS3出庫料號統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 年月S, 年月E)
        Return CType(result.ReturnValue,ISingleResult(Of DC62.Lsp_MS3出庫料號統計結果))
    End Function
    
    <[Function](Name:="Stock.Lsp_MS3出庫部門統計")>  _
    Public Function Lsp_MS3出庫部門統計(<Parameter(DbType:="NVarChar(4)")> ByVal 年月S As String, <Parameter(DbType:="NVarChar(4)")> ByVal 年月E As String) As ISingleResult(Of DC62.Lsp_MS3出庫部門統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 年月S, 年月E)
        Return CType(result.ReturnValue,ISingleResult(Of DC62.Lsp_MS3出庫部門統計結果))
    End Function
    
    <[Function](Name:="Stock.Lsp_MS3材料庫存統計")>  _
    Public Function Lsp_MS3材料庫存統計(<Parameter(DbType:="VarChar(20)")> ByVal 截止日期 As String) As ISingleResult(Of DC62.Lsp_MS3材料庫存統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 截止日期)
        Return CType(result.ReturnValue,ISingleResult(Of DC62.Lsp_MS3材料庫存統計結果))
    End Function
    
    <[Function](Name:="Stock.Lvfn_材料料號結餘", IsComposable:=true)>  _
    Public Function Lvfn_材料料號結餘(<Parameter(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer), <Parameter(Name:="MS1序號", DbType:="Int")> ByVal mS1序號 As System.Nullable(Of Integer), <Parameter(DbType:="VarChar(20)")> ByVal 截止日期 As String) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), m1序號, mS1序號, 截止日期).ReturnValue,System.Nullable(Of Decimal))
    End Function
    
    <[Function](Name:="Stock.Lvfn_材料料號總結餘", IsComposable:=true)>  _
    Public Function Lvfn_材料料號總結餘(<Parameter(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer)) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), m1序號).ReturnValue,System.Nullable(Of Decimal))
    End Function
    
    <[Function](Name:="Stock.Lsp_MS3材料庫存異動")>  _
    Public Function Lsp_MS3材料庫存異動(<Parameter(Name:="MS1序號", DbType:="Int")> ByVal mS1序號 As System.Nullable(Of Integer), <Parameter(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer)) As ISingleResult(Of DC62.Lsp_MS3材料庫存異動結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), mS1序號, m1序號)
        Return CType(result.ReturnValue,ISingleResult(Of DC62.Lsp_MS3材料庫存異動結果))
    End Function
End Class
