<System.Data.Linq.Mapping.Database(Name:="東莞利羽")> _
Partial Public Class DC65東莞採購DataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource

    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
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

    Public ReadOnly Property X43產品異動() As System.Data.Linq.Table(Of DC65.X43產品異動)
        Get
            Return Me.GetTable(Of DC65.X43產品異動)()
        End Get
    End Property

    Public ReadOnly Property D27採購條碼() As System.Data.Linq.Table(Of DC65.D27採購條碼)
        Get
            Return Me.GetTable(Of DC65.D27採購條碼)()
        End Get
    End Property

    Public ReadOnly Property D26採購單號() As System.Data.Linq.Table(Of DC65.D26採購單號)
        Get
            Return Me.GetTable(Of DC65.D26採購單號)()
        End Get
    End Property

    Public ReadOnly Property VH110合併() As System.Data.Linq.Table(Of DC65.VH110合併)
        Get
            Return Me.GetTable(Of DC65.VH110合併)()
        End Get
    End Property

    Public ReadOnly Property VH112待審單號() As System.Data.Linq.Table(Of DC65.VH112待審單號)
        Get
            Return Me.GetTable(Of DC65.VH112待審單號)()
        End Get
    End Property

    Public ReadOnly Property VH113待發單號() As System.Data.Linq.Table(Of DC65.VH113待發單號)
        Get
            Return Me.GetTable(Of DC65.VH113待發單號)()
        End Get
    End Property

    Public ReadOnly Property D26採購單號V() As System.Data.Linq.Table(Of DC65.D26採購單號V)
        Get
            Return Me.GetTable(Of DC65.D26採購單號V)()
        End Get
    End Property

    Public ReadOnly Property VH111待購明細() As System.Data.Linq.Table(Of DC65.VH111待購明細)
        Get
            Return Me.GetTable(Of DC65.VH111待購明細)()
        End Get
    End Property

    Public ReadOnly Property VH112待審明細() As System.Data.Linq.Table(Of DC65.VH112待審明細)
        Get
            Return Me.GetTable(Of DC65.VH112待審明細)()
        End Get
    End Property

    Public ReadOnly Property VH113待發明細() As System.Data.Linq.Table(Of DC65.VH113待發明細)
        Get
            Return Me.GetTable(Of DC65.VH113待發明細)()
        End Get
    End Property

    Public ReadOnly Property VH114已發跟催() As System.Data.Linq.Table(Of DC65.VH114已發跟催)
        Get
            Return Me.GetTable(Of DC65.VH114已發跟催)()
        End Get
    End Property

    Public ReadOnly Property D27採購明細V() As System.Data.Linq.Table(Of DC65.D27採購明細V)
        Get
            Return Me.GetTable(Of DC65.D27採購明細V)()
        End Get
    End Property

    Public ReadOnly Property VE15出庫存() As System.Data.Linq.Table(Of DC65.VE15出庫存)
        Get
            Return Me.GetTable(Of DC65.VE15出庫存)()
        End Get
    End Property

End Class
