<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")>
Partial Public Class DC材料DataContext
    Inherits Global.System.Data.Linq.DataContext

    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        MyBase.New(My.MySettings.Default.華山彩印ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As Global.System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As Global.System.Data.IDbConnection, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public ReadOnly Property M2廠商材料() As Global.System.Data.Linq.Table(Of M2廠商材料)
        Get
            Return Me.GetTable(Of M2廠商材料)()
        End Get
    End Property

    Public ReadOnly Property M3材料組件() As Global.System.Data.Linq.Table(Of M3材料組件)
        Get
            Return Me.GetTable(Of M3材料組件)()
        End Get
    End Property

    Public ReadOnly Property M1商品材料() As Global.System.Data.Linq.Table(Of M1商品材料)
        Get
            Return Me.GetTable(Of M1商品材料)()
        End Get
    End Property

    Public ReadOnly Property MS2安全存量() As Global.System.Data.Linq.Table(Of MS2安全存量)
        Get
            Return Me.GetTable(Of MS2安全存量)()
        End Get
    End Property

    Public ReadOnly Property db配件加工() As Global.System.Data.Linq.Table(Of db配件加工)
        Get
            Return Me.GetTable(Of db配件加工)()
        End Get
    End Property

    Public ReadOnly Property MS3材料異動() As Global.System.Data.Linq.Table(Of MS3材料異動)
        Get
            Return Me.GetTable(Of MS3材料異動)()
        End Get
    End Property

    Public ReadOnly Property MS1倉庫() As Global.System.Data.Linq.Table(Of MS1倉庫)
        Get
            Return Me.GetTable(Of MS1倉庫)()
        End Get
    End Property
End Class
