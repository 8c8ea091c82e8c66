' Maps one row of dbo.X92公司部門 for LINQ to SQL; the class name X92部門 differs from the table name,
' and the Table attribute ties the two together. Setters store a value only when it differs,
' raising PropertyChanging before the assignment and PropertyChanged after it. This way a
' DataContext tracks only real changes.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="dbo.X92公司部門")> _
Public Class X92部門
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer

    Private _X91序號 As Integer

    Private _部門 As String

    Private _順序 As System.Nullable(Of Integer)
    ''' <summary>
    ''' This is an IDENTITY key: the database assigns it, and AutoSync.OnInsert copies it back here
    ''' once an insert is submitted.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' It is stored as a plain non-null integer. No association to another class is declared, so
    ''' nothing here checks that it matches an existing row.
    ''' </summary>
    <Column(Storage:="_X91序號", DbType:="Int NOT NULL")> _
    Public Property X91序號() As Integer
        Get
            Return Me._X91序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X91序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._X91序號 = value
                Me.SendPropertyChanged("X91序號")
            End If
        End Set
    End Property

    <Column(Storage:="_部門", DbType:="NVarChar(6) NOT NULL", CanBeNull:=false)> _
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._部門, value) = false) Then
                Me.SendPropertyChanging
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the only nullable column in this class, so Nothing stands for a database null.
    ''' </summary>
    <Column(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus a number as
            ' different. Going from Nothing to 5 raises both events; going from Nothing to Nothing
            ' raises none.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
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
End Class
End Namespace
