Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Reflection

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")> _
Partial Public Class DC價目DataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

#Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
#End Region

    Public Sub New()
        MyBase.New(My.MySettings.Default.華山彩印ConnectionString, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public ReadOnly Property PP階層() As System.Data.Linq.Table(Of A22價目.PP階層)
        Get
            Return Me.GetTable(Of A22價目.PP階層)()
        End Get
    End Property

    Public ReadOnly Property PA2尾階() As System.Data.Linq.Table(Of A22價目.PA2尾階)
        Get
            Return Me.GetTable(Of A22價目.PA2尾階)()
        End Get
    End Property

    Public ReadOnly Property PA1主階() As System.Data.Linq.Table(Of A22價目.PA1主階)
        Get
            Return Me.GetTable(Of A22價目.PA1主階)()
        End Get
    End Property

    Public ReadOnly Property PB1加工() As System.Data.Linq.Table(Of A22價目.PB1加工)
        Get
            Return Me.GetTable(Of A22價目.PB1加工)()
        End Get
    End Property

    Public ReadOnly Property PB2項目() As System.Data.Linq.Table(Of A22價目.PB2項目)
        Get
            Return Me.GetTable(Of A22價目.PB2項目)()
        End Get
    End Property

    Public ReadOnly Property PB3計價() As System.Data.Linq.Table(Of A22價目.PB3計價)
        Get
            Return Me.GetTable(Of A22價目.PB3計價)()
        End Get
    End Property

    Public ReadOnly Property PAB加工對應() As System.Data.Linq.Table(Of A22價目.PAB加工對應)
        Get
            Return Me.GetTable(Of A22價目.PAB加工對應)()
        End Get
    End Property

    Public ReadOnly Property VL1規格() As System.Data.Linq.Table(Of A22價目.VL1規格)
        Get
            Return Me.GetTable(Of A22價目.VL1規格)()
        End Get
    End Property

    Public ReadOnly Property VPP明細() As System.Data.Linq.Table(Of A22價目.VPP明細)
        Get
            Return Me.GetTable(Of A22價目.VPP明細)()
        End Get
    End Property

    Public ReadOnly Property PAM製程對應() As System.Data.Linq.Table(Of A22價目.PAM製程對應)
        Get
            Return Me.GetTable(Of A22價目.PAM製程對應)()
        End Get
    End Property

    Public ReadOnly Property CB製程科目() As System.Data.Linq.Table(Of A22價目.CB製程科目)
        Get
            Return Me.GetTable(Of A22價目.CB製程科目)()
        End Get
    End Property

    Public ReadOnly Property CB_PAM() As System.Data.Linq.Table(Of A22價目.CB_PAM)
        Get
            Return Me.GetTable(Of A22價目.CB_PAM)()
        End Get
    End Property

    Public ReadOnly Property B0A製程科目() As System.Data.Linq.Table(Of A22價目.B0A製程科目)
        Get
            Return Me.GetTable(Of A22價目.B0A製程科目)()
        End Get
    End Property

    Public ReadOnly Property B1A一般牌價() As System.Data.Linq.Table(Of A22價目.B1A一般牌價)
        Get
            Return Me.GetTable(Of A22價目.B1A一般牌價)()
        End Get
    End Property

    Public ReadOnly Property B2A面積牌價() As System.Data.Linq.Table(Of A22價目.B2A面積牌價)
        Get
            Return Me.GetTable(Of A22價目.B2A面積牌價)()
        End Get
    End Property

    Public ReadOnly Property B3A紙張牌價() As System.Data.Linq.Table(Of A22價目.B3A紙張牌價)
        Get
            Return Me.GetTable(Of A22價目.B3A紙張牌價)()
        End Get
    End Property

    Public ReadOnly Property B4A印刷基價() As System.Data.Linq.Table(Of A22價目.B4A印刷基價)
        Get
            Return Me.GetTable(Of A22價目.B4A印刷基價)()
        End Get
    End Property

    Public ReadOnly Property B4A印刷牌價() As System.Data.Linq.Table(Of A22價目.B4A印刷牌價)
        Get
            Return Me.GetTable(Of A22價目.B4A印刷牌價)()
        End Get
    End Property

    Public ReadOnly Property B5A裝訂牌價() As System.Data.Linq.Table(Of A22價目.B5A裝訂牌價)
        Get
            Return Me.GetTable(Of A22價目.B5A裝訂牌價)()
        End Get
    End Property

    Public ReadOnly Property VPP階層停用() As System.Data.Linq.Table(Of A22價目.VPP階層停用)
        Get
            Return Me.GetTable(Of A22價目.VPP階層停用)()
        End Get
    End Property

    Public ReadOnly Property VPP停用() As System.Data.Linq.Table(Of A22價目.VPP停用)
        Get
            Return Me.GetTable(Of A22價目.VPP停用)()
        End Get
    End Property

    Public ReadOnly Property PA7廠商成本() As System.Data.Linq.Table(Of A22價目.PA7廠商成本)
        Get
            Return Me.GetTable(Of A22價目.PA7廠商成本)()
        End Get
    End Property

    Public ReadOnly Property PA8轉發係數() As System.Data.Linq.Table(Of A22價目.PA8轉發係數)
        Get
            Return Me.GetTable(Of A22價目.PA8轉發係數)()
        End Get
    End Property

    Public ReadOnly Property PA9轉發製程() As System.Data.Linq.Table(Of A22價目.PA9轉發製程)
        Get
            Return Me.GetTable(Of A22價目.PA9轉發製程)()
        End Get
    End Property

    Public ReadOnly Property VPP合版停用L() As System.Data.Linq.Table(Of A22價目.VPP合版停用L)
        Get
            Return Me.GetTable(Of A22價目.VPP合版停用L)()
        End Get
    End Property

    Public ReadOnly Property VPBX加工展開() As System.Data.Linq.Table(Of A22價目.VPBX加工展開)
        Get
            Return Me.GetTable(Of A22價目.VPBX加工展開)()
        End Get
    End Property

    Public ReadOnly Property LPA9轉發製程() As System.Data.Linq.Table(Of A22價目.LPA9轉發製程)
        Get
            Return Me.GetTable(Of A22價目.LPA9轉發製程)()
        End Get
    End Property

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_ComputePA3價格")> _
    Public Function ComputePA3價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p2 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p3 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p4 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p5 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p6 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p7 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p8 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p9 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p10 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p11 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p12 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p13 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p14 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p15 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p16 As System.Nullable(Of Decimal)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_ComputePA4價格")> _
    Public Function ComputePA4價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p2 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p3 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p4 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p5 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p6 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p7 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p8 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p9 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p10 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p11 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p12 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p13 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p14 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p15 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal p16 As System.Nullable(Of Decimal)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyToPA3數量")> _
    Public Function CopyToPA3數量(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序S As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序D As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal 含金額 As System.Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序S, 序D, 含金額)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyToPA4數量")> _
    Public Function CopyToPA4數量(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序S As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序D As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal 含金額 As System.Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序S, 序D, 含金額)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vfn_GetPP規格面積", IsComposable:=True)> _
    Public Function GetPP規格面積(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer)) As System.Nullable(Of Integer)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序).ReturnValue, System.Nullable(Of Integer))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vfn_GetPP磅數", IsComposable:=True)> _
    Public Function GetPP磅數(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer)) As String
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序).ReturnValue, String)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_SelectPA3等級價格")> _
    Public Function SelectPA3等級價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal 等級 As System.Nullable(Of Byte)) As System.Data.Linq.ISingleResult(Of A22價目.vsp_SelectPA3等級價格結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, 等級)
        Return CType(result.ReturnValue, System.Data.Linq.ISingleResult(Of A22價目.vsp_SelectPA3等級價格結果))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_SelectPA4等級價格")> _
    Public Function SelectPA4等級價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal 等級 As System.Nullable(Of Byte)) As System.Data.Linq.ISingleResult(Of A22價目.vsp_SelectPA4等級價格結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, 等級)
        Return CType(result.ReturnValue, System.Data.Linq.ISingleResult(Of A22價目.vsp_SelectPA4等級價格結果))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyPAM製程對應")> _
    Public Function CopyPAM製程對應(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PP序號", DbType:="Int")> ByVal pP序號 As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pP序號)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vfn_SelectPAM製程設定", IsComposable:=True)> _
    Public Function Select製程設定(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PP序號", DbType:="Int")> ByVal pP序號 As System.Nullable(Of Integer)) As System.Linq.IQueryable(Of A22價目.CB_PAM)
        Return Me.CreateMethodCallQuery(Of A22價目.CB_PAM)(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pP序號)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_DeletePA3價格")> _
    Public Function DeletePA3價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PA1序號", DbType:="Int")> ByVal pA1序號 As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pA1序號)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_DeletePA4價格")> _
    Public Function DeletePA4價格(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PA1序號", DbType:="Int")> ByVal pA1序號 As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pA1序號)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vfn_GetPP品名", IsComposable:=True)> _
    Public Function GetPP品名(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer)) As String
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序).ReturnValue, String)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Select印品紙重磅數")> _
    Public Function Select印品紙重磅數(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of A22價目.vsp_Select印品紙重磅數結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序)
        Return CType(result.ReturnValue, System.Data.Linq.ISingleResult(Of A22價目.vsp_Select印品紙重磅數結果))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Delete印品階層")> _
    Public Function Delete印品階層(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Update印品上下架")> _
    Protected Friend Function vsp_Update印品上下架(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal 下架 As System.Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, 下架)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyPB3項目")> _
    Public Function CopyPB3項目(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序S", DbType:="Int")> ByVal pB2序S As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序D", DbType:="Int")> ByVal pB2序D As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pB2序S, pB2序D)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyPB3數量")> _
    Public Function CopyPB3數量(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序S", DbType:="Int")> ByVal pB2序S As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序D", DbType:="Int")> ByVal pB2序D As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pB2序S, pB2序D)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_CopyPB3磅數")> _
    Public Function CopyPB3磅數(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序S", DbType:="Int")> ByVal pB2序S As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PB2序D", DbType:="Int")> ByVal pB2序D As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pB2序S, pB2序D)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Update印品上下架L")> _
    Public Function vsp_Update印品上下架L(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal 下架 As System.Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, 下架)
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lfn_PA9轉發單價B1A", IsComposable:=True)> _
    Public Function Lfn_PA9轉發單價B1A(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 廠商代號 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 牌價序號 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Decimal")> ByVal 數量 As System.Nullable(Of Decimal)) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 廠商代號, 牌價序號, 數量).ReturnValue, System.Nullable(Of Decimal))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lfn_PA9轉發單價B3A", IsComposable:=True)> _
    Public Function Lfn_PA9轉發單價B3A(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 廠商代號 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 紙張序號 As System.Nullable(Of Integer)) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 廠商代號, 紙張序號).ReturnValue, System.Nullable(Of Decimal))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lfn_PA9轉發單價M2", IsComposable:=True)> _
    Public Function Lfn_PA9轉發單價M2(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 廠商代號 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer)) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 廠商代號, m1序號).ReturnValue, System.Nullable(Of Decimal))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.Lsp_SelectPA9轉發成本")> _
    Public Function Lsp_SelectPA9轉發成本(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PP序號", DbType:="Int")> ByVal pP序號 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Decimal")> ByVal 數量 As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 件數 As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 放數 As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of A22價目.Lsp_SelectPA9轉發成本結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pP序號, 數量, 件數, 放數)
        Return CType(result.ReturnValue, System.Data.Linq.ISingleResult(Of A22價目.Lsp_SelectPA9轉發成本結果))
    End Function
End Class
