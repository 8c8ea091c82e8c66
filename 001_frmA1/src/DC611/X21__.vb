' Maps one row of the database table East.X21圖檔 to an object through LINQ to SQL attributes: an
' identity primary key, a required code of up to 8 characters and two variable-length binary
' columns. Every setter follows the same order: compare with the stored value, raise
' PropertyChanging, assign the field, then raise PropertyChanged with the column's property name.
' Raising the changing event before the assignment lets a change tracker record the old state
' first.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC611
<Table(Name:="East.X21圖檔")> _
Public Class X21圖檔
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every changing notification, so listeners are not told which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _廠商代號 As String

    Private _本圖1 As System.Data.Linq.Binary

    Private _本圖2 As System.Data.Linq.Binary

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database generates this key on insert, and AutoSync.OnInsert copies it back afterwards;
    ''' before that it stays at the Integer default of 0.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value already held raises no events, so the object is not reported as
            ' changed.
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, and two Nothing values
            ' count as equal.
            If (String.Equals(Me._廠商代號, value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic concurrency check on update, so
    ''' large images are not compared.
    ''' </summary>
    <Column(Storage:="_本圖1", UpdateCheck:=UpdateCheck.Never, DbType:="VarBinary(MAX)")> _
    Public Property 本圖1() As System.Data.Linq.Binary
        Get
            Return Me._本圖1
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._本圖1, value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._本圖1 = value
                Me.SendPropertyChanged("本圖1")
            End If
        End Set
    End Property

    <Column(Storage:="_本圖2", UpdateCheck:=UpdateCheck.Never, DbType:="VarBinary(MAX)")> _
    Public Property 本圖2() As System.Data.Linq.Binary
        Get
            Return Me._本圖2
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._本圖2, value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._本圖2 = value
                Me.SendPropertyChanged("本圖2")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
            = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, each call builds new arguments carrying the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
            = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
