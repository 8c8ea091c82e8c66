' A LINQ to SQL data context exposes the work-order tables and views as typed Table(Of T)
' properties, and adds one lookup helper. Unless a caller passes its own, every constructor uses a
' single shared attribute-based mapping source. Each property calls GetTable on demand, so queries
' built from different properties share this context's connection and change tracking. Take_紙張_指送
' reads one B9C工單明細 row by 序號 and returns its 指送 text only when that row's 計價公式 is 2.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports frm.A1.DC26

<Database(Name:="calrafen")> _
Public Class DC26製程工單DataContext
    Inherits DataContext

    ''' <summary>
    ''' Shared by all instances, so the mapping attributes on the entity types are read once per
    ''' process rather than once per context.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    Public Sub New()
        ' The target database comes from the application's settings. Changing that setting
        ' redirects every context built with this constructor.
        MyBase.New( _
            My.MySettings.Default.承興印刷ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' The mappingSource parameter shadows the shared field, so this overload and the next use the
    ''' caller's mapping instead of the attribute-based one.
    ''' </summary>
    Public Sub New( _
                ByVal connection As String, _
                ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New( _
                ByVal connection As System.Data.IDbConnection, _
                ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' GetTable returns this context's table for the mapped type. The following properties repeat
    ''' this pattern for the other entity and view types.
    ''' </summary>
    Public ReadOnly Property B9C工單明細() As Table(Of B9C工單明細)
        Get
            Return Me.GetTable(Of B9C工單明細)()
        End Get
    End Property

    Public ReadOnly Property B0C工單編號() As Table(Of B0C工單編號)
        Get
            Return Me.GetTable(Of B0C工單編號)()
        End Get
    End Property

    Public ReadOnly Property B1C工單一般明細() As Table(Of B1C工單一般明細)
        Get
            Return Me.GetTable(Of B1C工單一般明細)()
        End Get
    End Property

    Public ReadOnly Property B2C工單面積明細() As Table(Of B2C工單面積明細)
        Get
            Return Me.GetTable(Of B2C工單面積明細)()
        End Get
    End Property

    Public ReadOnly Property B3C工單紙張明細() As Table(Of B3C工單紙張明細)
        Get
            Return Me.GetTable(Of B3C工單紙張明細)()
        End Get
    End Property

    Public ReadOnly Property B4C工單印刷明細() As Table(Of B4C工單印刷明細)
        Get
            Return Me.GetTable(Of B4C工單印刷明細)()
        End Get
    End Property

    Public ReadOnly Property B5C工單裝訂明細() As Table(Of B5C工單裝訂明細)
        Get
            Return Me.GetTable(Of B5C工單裝訂明細)()
        End Get
    End Property

    Public ReadOnly Property V3C工單紙張明細() As Table(Of V3C工單紙張明細)
        Get
            Return Me.GetTable(Of V3C工單紙張明細)()
        End Get
    End Property

    Public ReadOnly Property V9C工單明細() As Table(Of V9C工單明細)
        Get
            Return Me.GetTable(Of V9C工單明細)()
        End Get
    End Property

    Public ReadOnly Property OW訂單製作() As Table(Of OW訂單製作)
        Get
            Return Me.GetTable(Of OW訂單製作)()
        End Get
    End Property

    Public ReadOnly Property VC1群組工單() As Table(Of VC1群組工單)
        Get
            Return Me.GetTable(Of VC1群組工單)()
        End Get
    End Property

    Public ReadOnly Property VCO工單訂單簡表() As Table(Of VCO工單訂單簡表)
        Get
            Return Me.GetTable(Of VCO工單訂單簡表)()
        End Get
    End Property

    Public ReadOnly Property VC1工單狀態() As Table(Of VC1工單狀態)
        Get
            Return Me.GetTable(Of VC1工單狀態)()
        End Get
    End Property

    Public ReadOnly Property VTE1工單業務業績() As Table(Of VTE1工單業務業績)
        Get
            Return Me.GetTable(Of VTE1工單業務業績)()
        End Get
    End Property

    Public ReadOnly Property VTE3工單月結業績() As Table(Of VTE3工單月結業績)
        Get
            Return Me.GetTable(Of VTE3工單月結業績)()
        End Get
    End Property

    Public ReadOnly Property VTE4工單年結業績() As Table(Of VTE4工單年結業績)
        Get
            Return Me.GetTable(Of VTE4工單年結業績)()
        End Get
    End Property

    Public ReadOnly Property VTE5工單工務業績() As Table(Of VTE5工單工務業績)
        Get
            Return Me.GetTable(Of VTE5工單工務業績)()
        End Get
    End Property

    Public ReadOnly Property V4C工單印刷明細() As Table(Of V4C工單印刷明細)
        Get
            Return Me.GetTable(Of V4C工單印刷明細)()
        End Get
    End Property

    Function Take_紙張_指送(ByVal nnB9C As Integer) As String
        ' SingleOrDefault gives Nothing when no row has this 序號, but it throws if more than one
        ' row matches.
        Dim oB9C = (From r In Me.B9C工單明細 Where r.序號 = nnB9C).SingleOrDefault()
        Dim 指送 As String = ""
        ' The method keeps the initial blank result when the row is missing or its 計價公式 is not 2.
        ' For example, a row with 計價公式 = 1 still returns blank. Otherwise 指送 passes through
        ' Vic.VFunction.IsNull with an empty-string fallback.
        If oB9C IsNot Nothing AndAlso oB9C.計價公式 = 2 Then 指送 = Vic.VFunction.IsNull(oB9C.指送, "")
        Return 指送
    End Function

End Class
