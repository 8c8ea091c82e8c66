<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")> _
Partial Public Class DC23印刷參數DataContext
    Inherits Global.System.Data.Linq.DataContext

    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        MyBase.New(Global.frm.A1.My.MySettings.Default.華山彩印ConnectionString, mappingSource)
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

    Public ReadOnly Property P04班別() As Global.System.Data.Linq.Table(Of DC23.P04班別)
        Get
            Return Me.GetTable(Of DC23.P04班別)()
        End Get
    End Property

    Public ReadOnly Property P05班別業績() As Global.System.Data.Linq.Table(Of DC23.P05班別業績)
        Get
            Return Me.GetTable(Of DC23.P05班別業績)()
        End Get
    End Property

    Public ReadOnly Property X03職務群組() As Global.System.Data.Linq.Table(Of DC23.X03職務群組)
        Get
            Return Me.GetTable(Of DC23.X03職務群組)()
        End Get
    End Property

    Public ReadOnly Property P01印工業績() As Global.System.Data.Linq.Table(Of DC23.P01印工業績)
        Get
            Return Me.GetTable(Of DC23.P01印工業績)()
        End Get
    End Property

    Public ReadOnly Property P02印刷機台() As Global.System.Data.Linq.Table(Of DC23.P02印刷機台)
        Get
            Return Me.GetTable(Of DC23.P02印刷機台)()
        End Get
    End Property

    Public ReadOnly Property P03機台業績() As Global.System.Data.Linq.Table(Of DC23.P03機台業績)
        Get
            Return Me.GetTable(Of DC23.P03機台業績)()
        End Get
    End Property

    Public ReadOnly Property X92部門() As Global.System.Data.Linq.Table(Of DC23.X92部門)
        Get
            Return Me.GetTable(Of DC23.X92部門)()
        End Get
    End Property
End Class
