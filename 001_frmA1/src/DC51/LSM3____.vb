' Maps Stock.LMS3材料庫存 for LINQ to SQL with a two-column key, M1序號 plus MS1序號, and a nullable 庫存量.
' The setters follow the same compare, notify-changing, write, notify-changed order, and raise
' nothing for an unchanged value.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports VicComponent
Imports Vic

Namespace DC51
<Table(Name:="Stock.LMS3材料庫存")> _
Public Class LMS3材料庫存
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Private _M1序號 As Integer
    ''' <summary>
    ''' Both M1序號 and MS1序號 carry IsPrimaryKey, so only the pair identifies a row; one M1序號 can
    ''' appear with several MS1序號 values.
    ''' </summary>
    <Column(Storage:="_M1序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")> Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If (Me._M1序號 <> value) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    Private _MS1序號 As Integer
    <Column(Storage:="_MS1序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")> Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set(ByVal value As Integer)
            If (Me._MS1序號 <> value) Then
                Me.SendPropertyChanging()
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property

    Private _庫存量 As Nullable(Of Decimal)
    ''' <summary>
    ''' Decimal(38,4) leaves 34 digits before the point, more than a .NET Decimal can hold, so a
    ''' stored value far beyond that range cannot be read. Being Nullable, a row may hold no
    ''' quantity at all.
    ''' </summary>
    <Column(Storage:="_庫存量", DbType:="Decimal(38,4)")> Public Property 庫存量() As Nullable(Of Decimal)
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._庫存量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
