' Maps rows of Account.應付沖帳, keyed jointly by a payment number and a four-character year-month
' code, onto a change-tracked LINQ to SQL entity. Each row records a write-off amount, an
' allowance, its reason and a remark for that pair of values. The setters raise PropertyChanging
' before and PropertyChanged after each real change, in the same sequence as in X21廠商資料, so a
' DataContext can take its original-value snapshot before the first edit.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC34
<Table(Name:="Account.應付沖帳")> Public Class 應付沖帳BC
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private _付款序號 As Integer
    Private _沖銷年月 As String
    Private _金額 As Decimal
    Private _折讓 As Decimal
    Private _折讓原因 As String
    Private _備註 As String

    ''' <summary>
    ''' Together with 沖銷年月 this forms a composite primary key, so LINQ to SQL identifies a row only
    ''' by the pair of values; two rows may share a 付款序號 as long as their 沖銷年月 values differ.
    ''' </summary>
    <Column(Storage:="_付款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property 付款序號() As Integer
        Get
            Return Me._付款序號
        End Get
        Set(ByVal value As Integer)
            If Me._付款序號 <> value Then
                Me.SendPropertyChanging()
                Me._付款序號 = value
                Me.SendPropertyChanged("付款序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' As part of the key, this value must not be changed on an entity already tracked by a
    ''' DataContext; the Char(4) column pads shorter strings with spaces.
    ''' </summary>
    <Column(Storage:="_沖銷年月", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> Public Property 沖銷年月() As String
        Get
            Return Me._沖銷年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._沖銷年月, value) = False Then
                Me.SendPropertyChanging()
                Me._沖銷年月 = value
                Me.SendPropertyChanged("沖銷年月")
            End If
        End Set
    End Property

    <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If Me._金額 <> value Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL maps to a non-nullable Decimal, so an unset allowance is saved as 0 rather
    ''' than NULL.
    ''' </summary>
    <Column(Storage:="_折讓", DbType:="Money NOT NULL")> Public Property 折讓() As Decimal
        Get
            Return Me._折讓
        End Get
        Set(ByVal value As Decimal)
            If Me._折讓 <> value Then
                Me.SendPropertyChanging()
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The declared sizes, NVarChar(12) here and NVarChar(60) for 備註, are the same as those of 折讓原因
    ''' and 沖銷備註 in VA3付款沖銷明細L.
    ''' </summary>
    <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._折讓原因, value) = False Then
                Me.SendPropertyChanging()
                Me._折讓原因 = value
                Me.SendPropertyChanged("折讓原因")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(60)")> Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._備註, value) = False Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The empty property name in this shared instance means PropertyChanging handlers learn only
    ''' that the entity is about to change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises nothing while no handler is attached; being Overridable, it lets a subclass change
    ''' notification for every property at once.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
