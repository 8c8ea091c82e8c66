' Maps the dbo.CA大圖機型 table for LINQ to SQL, a list of machine models keyed by an 8-character
' code. Its scalar setters follow a compare-then-notify pattern. The one-to-many link to C1大圖工單
' lives in an EntitySet whose attach and detach callbacks set each order's v大圖機型. Adding or
' removing an order in the collection therefore also updates the order's side of the link.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A3訂單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CA大圖機型")> _
Public Class CA大圖機型
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _代號 As String

    Private _機型 As String

    Private _備註 As String

    Private _停用 As Boolean

    Private _db大圖工單 As EntitySet(Of C1大圖工單)

    Public Sub New()
        MyBase.New()
        ' Passing attach_db大圖工單 and detach_db大圖工單 here keeps both ends in step, because the set
        ' calls them whenever an order is added or removed.
        Me._db大圖工單 = New EntitySet(Of C1大圖工單)(AddressOf Me.attach_db大圖工單, AddressOf Me.detach_db大圖工單)
    End Sub

    ''' <summary>
    ''' Primary key; String.Equals is ordinal and case-sensitive, so changing "ab" to "AB" counts as
    ''' a change and raises both events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機型", DbType:="NVarChar(20)")> _
    Public Property 機型() As String
        Get
            Return Me._機型
        End Get
        Set
            If (String.Equals(Me._機型, value) = False) Then
                Me.SendPropertyChanging()
                Me._機型 = value
                Me.SendPropertyChanged("機型")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set
            If ((Me._停用 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Orders belong here when their 機型代號 equals this 代號. The setter uses Assign to replace the
    ''' set's contents, not the collection object, so the instance built in the constructor, with
    ''' its callbacks, stays in place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CA大圖機型_C1大圖工單", Storage:="_db大圖工單", ThisKey:="代號", OtherKey:="機型代號")> _
    Public Property db大圖工單() As EntitySet(Of C1大圖工單)
        Get
            Return Me._db大圖工單
        End Get
        Set
            Me._db大圖工單.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the set for each order added: it announces a change on this model first, then
    ''' points the order back at this model.
    ''' </summary>
    Private Sub attach_db大圖工單(entity As C1大圖工單)
        Me.SendPropertyChanging()
        entity.v大圖機型 = Me
    End Sub

    ''' <summary>
    ''' Called for each order removed, clearing the order's model reference so it no longer points
    ''' here.
    ''' </summary>
    Private Sub detach_db大圖工單(entity As C1大圖工單)
        Me.SendPropertyChanging()
        entity.v大圖機型 = Nothing
    End Sub

End Class

End Namespace
