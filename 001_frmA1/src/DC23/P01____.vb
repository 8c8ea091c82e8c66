' Maps one row of PWork.P01印工業績 for LINQ to SQL, with a start date as the sole key and three
' stored integer ratios. Each setter acts only on a real change: it raises PropertyChanging,
' assigns the value, then raises PropertyChanged, so a DataContext can track the edit. Two
' read-only properties work out remainders up to 100 from the stored ratios on each read. They
' have no Column attribute, so they are never written to the table.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="PWork.P01印工業績")> _
Public Class P01印工業績
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name serves every PropertyChanging call, so
    ''' the setters allocate nothing for that event.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _起始日期 As Date

    Private _比率2 As Integer

    Private _比率3A As Integer

    Private _比率3B As Integer
    ''' <summary>
    ''' The DataContext identifies rows by this date alone.
    ''' </summary>
    <Column(Storage:="_起始日期", DbType:="SmallDateTime NOT NULL", IsPrimaryKey:=True)> _
    Public Property 起始日期() As Date
        Get
            Return Me._起始日期
        End Get
        Set(ByVal value As Date)
            ' Because of the equality guard, assigning the current value raises no events and
            ' leaves the row unmodified.
            If ((Me._起始日期 = value) _
                      = False) Then
                ' This is raised before the assignment so a change tracker can still capture the
                ' old value.
                Me.SendPropertyChanging
                Me._起始日期 = value
                Me.SendPropertyChanged("起始日期")
            End If
        End Set
    End Property

    <Column(Storage:="_比率2", DbType:="Int NOT NULL")> _
    Public Property 比率2() As Integer
        Get
            Return Me._比率2
        End Get
        Set(ByVal value As Integer)
            If ((Me._比率2 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._比率2 = value
                Me.SendPropertyChanged("比率2")
            End If
        End Set
    End Property

    <Column(Storage:="_比率3A", DbType:="Int NOT NULL")> _
    Public Property 比率3A() As Integer
        Get
            Return Me._比率3A
        End Get
        Set(ByVal value As Integer)
            If ((Me._比率3A = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._比率3A = value
                Me.SendPropertyChanged("比率3A")
            End If
        End Set
    End Property

    <Column(Storage:="_比率3B", DbType:="Int NOT NULL")> _
    Public Property 比率3B() As Integer
        Get
            Return Me._比率3B
        End Get
        Set(ByVal value As Integer)
            If ((Me._比率3B = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._比率3B = value
                Me.SendPropertyChanged("比率3B")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Example: 比率2 = 30 gives 70.
    ''' </summary>
    ReadOnly Property 比率2A() As Integer
        Get
            Return 100 - _比率2
        End Get
    End Property
    ''' <summary>
    ''' Example: 比率3A = 50 and 比率3B = 20 give 30, while 60 and 50 give -10, since nothing clamps the
    ''' result.
    ''' </summary>
    ReadOnly Property 比率3C() As Integer
        Get
            Return 100 - _比率3A - _比率3B
        End Get
    End Property


End Class
End Namespace
