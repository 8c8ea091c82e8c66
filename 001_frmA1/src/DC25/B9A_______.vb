' Maps the table dbo.B9A群組估價 to a LINQ to SQL entity. Each setter raises PropertyChanging before
' storing and PropertyChanged after, and only when the value actually differs, so a change tracker
' is told of real edits only. The entity owns a one-to-many set of B9A群組明細 rows. The set's attach
' and detach callbacks keep each row's vB9A群組估價 back-reference pointing at this object.
Imports System.Data.Linq.Mapping
Namespace DC25
<Table(Name:="dbo.B9A群組估價")>
Public Class B9A群組估價
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged
    Private _序 As Integer
    Private _名稱 As String
    Private _樣式 As Byte
    Private _順序 As Integer
    Private _dbB9A群組明細 As System.Data.Linq.EntitySet(Of B9A群組明細)
    ''' <summary>
    ''' The set is built with both callbacks, so adding a row to dbB9A群組明細 sets that row's parent
    ''' reference and removing a row clears it.
    ''' </summary>
    Public Sub New()
        Me._dbB9A群組明細 = New System.Data.Linq.EntitySet(Of B9A群組明細)(AddressOf Me.attach_dbB9A群組明細, AddressOf Me.detach_dbB9A群組明細)
    End Sub
    ''' <summary>
    ''' The database assigns this identity key on insert, and AutoSync copies it back afterwards.
    ''' Until then a new object holds the Integer default of 0.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Changing is raised before the field is overwritten, so a listener can still read the
            ' old value. Assigning the same number raises nothing.
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    <Column(Storage:="_名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals also accepts Nothing on either side, and two Nothing values
            ' count as equal.
            If (String.Equals(Me._名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    <Column(Storage:="_樣式", DbType:="TinyInt NOT NULL")> _
    Public Property 樣式() As Byte
        Get
            Return Me._樣式
        End Get
        Set(ByVal value As Byte)
            If ((Me._樣式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._樣式 = value
                Me.SendPropertyChanged("樣式")
            End If
        End Set
    End Property
    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Rows are linked where this object's 序 equals the row's B9A value.
    ''' </summary>
    <Association(Name:="B9A群組估價_B9A群組明細", Storage:="_dbB9A群組明細", ThisKey:="序", OtherKey:="B9A")> _
    Public Property dbB9A群組明細() As System.Data.Linq.EntitySet(Of B9A群組明細)
        Get
            Return Me._dbB9A群組明細
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of B9A群組明細))
            ' Assign replaces the items inside the existing set instead of swapping the field.
            ' This keeps the attach and detach callbacks wired.
            Me._dbB9A群組明細.Assign(value)
        End Set
    End Property
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every changing
    ''' notification, so listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' The parent raises Changing first, then the child's back-reference is set to this object.
    ''' </summary>
    Private Sub attach_dbB9A群組明細(ByVal entity As B9A群組明細)
        Me.SendPropertyChanging()
        entity.vB9A群組估價 = Me
    End Sub
    Private Sub detach_dbB9A群組明細(ByVal entity As B9A群組明細)
        Me.SendPropertyChanging()
        entity.vB9A群組估價 = Nothing
    End Sub
End Class

End Namespace
