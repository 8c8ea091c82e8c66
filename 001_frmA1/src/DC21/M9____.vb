' Maps one row of the Stock.M9分類管理 table to an object for LINQ to SQL: an identity key, two text
' columns of up to 50 characters and an optional integer. Each property setter acts only when the
' value differs. It raises PropertyChanging before writing its field and PropertyChanged after,
' which lets a DataContext track edits for SubmitChanges and lets bound controls refresh.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21
<Table(Name:="Stock.M9分類管理")> _
Public Class M9分類管理
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event of every
    ''' instance. A set allocates no arguments, but listeners cannot tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _欄位資料1 As String

    Private _欄位資料2 As String

    Private _順序 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this value on insert, and AutoSync.OnInsert copies it back into the
    ''' field after submit, so a new object reads 0 until then.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_欄位資料1", DbType:="NVarChar(50)")> _
    Public Property 欄位資料1() As String
        Get
            Return Me._欄位資料1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._欄位資料1, value) = False) Then
                Me.SendPropertyChanging()
                Me._欄位資料1 = value
                Me.SendPropertyChanged("欄位資料1")
            End If
        End Set
    End Property

    <Column(Storage:="_欄位資料2", DbType:="NVarChar(50)")> _
    Public Property 欄位資料2() As String
        Get
            Return Me._欄位資料2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._欄位資料2, value) = False) Then
                Me.SendPropertyChanging()
                Me._欄位資料2 = value
                Me.SendPropertyChanged("欄位資料2")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing as different from 0,
            ' so clearing an already empty value raises no events.
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, M9分類管理.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Skips building event arguments when nobody has subscribed.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
