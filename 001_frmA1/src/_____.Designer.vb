Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Database(Name:="欣興印刷")> _
Public Class DC24B製程價目DataContext
    Inherits DataContext

    Private Shared mappingSource As MappingSource = New AttributeMappingSource


    Public Sub New()
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString2, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub


    Public ReadOnly Property B0A製程科目 As Table(Of DC24B.B0A製程科目)
        Get
            Return Me.GetTable(Of DC24B.B0A製程科目)()
        End Get
    End Property

    Public ReadOnly Property LV1A一般牌價明細 As Table(Of DC24B.LV1A一般牌價明細)
        Get
            Return Me.GetTable(Of DC24B.LV1A一般牌價明細)()
        End Get
    End Property

    Public ReadOnly Property B1A一般牌價 As Table(Of DC24B.B1A一般牌價)
        Get
            Return Me.GetTable(Of DC24B.B1A一般牌價)()
        End Get
    End Property


    Public ReadOnly Property B2A面積牌價 As Table(Of DC24B.B2A面積牌價)
        Get
            Return Me.GetTable(Of DC24B.B2A面積牌價)()
        End Get
    End Property


    Public ReadOnly Property B3A紙張牌價 As Table(Of DC24B.B3A紙張牌價)
        Get
            Return Me.GetTable(Of DC24B.B3A紙張牌價)()
        End Get
    End Property


    Public ReadOnly Property B4A印刷牌價 As Table(Of DC24B.B4A印刷牌價)
        Get
            Return Me.GetTable(Of DC24B.B4A印刷牌價)()
        End Get
    End Property

    Public ReadOnly Property B4A印刷基價 As Table(Of DC24B.B4A印刷基價)
        Get
            Return Me.GetTable(Of DC24B.B4A印刷基價)()
        End Get
    End Property

    Public ReadOnly Property B5A裝訂牌價 As Table(Of DC24B.B5A裝訂牌價)
        Get
            Return Me.GetTable(Of DC24B.B5A裝訂牌價)()
        End Get
    End Property


    Public ReadOnly Property BXC成本級數 As Table(Of DC24B.BXC成本級數)
        Get
            Return Me.GetTable(Of DC24B.BXC成本級數)()
        End Get
    End Property



    Public Function Take_製程_預設廠商_取得(ByVal ss製程名稱 As String) As String
        Take_製程_預設廠商_取得 = ""
        Dim oB0A As DC24B.B0A製程科目 = B0A製程科目.FirstOrDefault(Function(r) r.製程名稱 = ss製程名稱)
        If oB0A IsNot Nothing Then
            Take_製程_預設廠商_取得 = Vic.VFunction.IsNull(oB0A.預設廠商, "")
        End If
    End Function
    Public Sub Take_製程_預設廠商_寫入(ByVal ss製程名稱 As String, ByVal ss廠商代號 As String)
        Dim oB0A As DC24B.B0A製程科目 = B0A製程科目.FirstOrDefault(Function(r) r.製程名稱 = ss製程名稱)
        If oB0A IsNot Nothing Then
            oB0A.預設廠商 = ss廠商代號
            Me.SubmitChanges()
        End If
    End Sub
End Class
