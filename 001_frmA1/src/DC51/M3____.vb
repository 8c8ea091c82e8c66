' Maps Stock.M3材料組件 rows, each pairing two M1商品材料 records through the composite key M1序號P plus
' M1序號C. Each key has an EntityRef association to M1商品材料.序號. vM1商品材料 keeps both sides in step by
' moving this row between dbM3材料組件 collections and copying 序號 into M1序號P, while v商品材料 only holds
' the entity. Once a reference is loaded or assigned, its key setter refuses changes, so keys have
' to be set before references. 料號 and 品名規格 read through v商品材料.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports VicComponent
Imports Vic

Namespace DC51
<Table(Name:="Stock.M3材料組件")>
Public Class M3材料組件
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' EntityRef is a structure, and converting Nothing gives its default, with no entity and
        ' HasLoadedOrAssignedValue False. That state is what lets the key setters run on a new
        ' instance.
        Me._vM1商品材料 = CType(Nothing, EntityRef(Of M1商品材料))
        Me._v商品材料 = CType(Nothing, EntityRef(Of M1商品材料))
    End Sub

    Private _M1序號P As Integer
    <Column(Storage:="_M1序號P", IsPrimaryKey:=True, DbType:="Int NOT NULL")> _
    Public Property M1序號P() As Integer
        Get
            Return Me._M1序號P
        End Get
        Set(ByVal value As Integer)
            If (Me._M1序號P <> value) Then
                ' Changing the key while the reference is loaded or assigned would leave the two
                ' disagreeing, so it throws; assign vM1商品材料 instead.
                If Me._vM1商品材料.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._M1序號P = value
                Me.SendPropertyChanged("M1序號P")
            End If
        End Set
    End Property

    Private _M1序號C As Integer
    <Column(Storage:="_M1序號C", IsPrimaryKey:=True, DbType:="Int NOT NULL")> _
    Public Property M1序號C() As Integer
        Get
            Return Me._M1序號C
        End Get
        Set(ByVal value As Integer)
            If (Me._M1序號C <> value) Then
                If Me._v商品材料.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._M1序號C = value
                Me.SendPropertyChanged("M1序號C")
            End If
        End Set
    End Property

    Private _數量 As Decimal
    <Column(Storage:="_數量", DbType:="SmallMoney NOT NULL")> Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If (Me._數量 <> value) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    Private _另計單價 As Decimal
    <Column(Storage:="_另計單價", DbType:="SmallMoney NOT NULL")> Public Property 另計單價() As Decimal
        Get
            Return Me._另計單價
        End Get
        Set(ByVal value As Decimal)
            If (Me._另計單價 <> value) Then
                Me.SendPropertyChanging()
                Me._另計單價 = value
                Me.SendPropertyChanged("另計單價")
            End If
        End Set
    End Property

    Private _vM1商品材料 As EntityRef(Of M1商品材料)
    <Association(Name:="M1商品材料_M3材料組件", Storage:="_vM1商品材料", ThisKey:="M1序號P", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
    Public Property vM1商品材料() As M1商品材料
        Get
            Return Me._vM1商品材料.Entity
        End Get
        Set(ByVal value As M1商品材料)
            Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
            ' The setter also runs for an equal value when the reference was never loaded or
            ' assigned, so assigning Nothing to a new instance still marks it assigned.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._vM1商品材料.Entity = Nothing
                    ' The entity is cleared before Remove, so any assignment of Nothing made here
                    ' during Remove meets the equality check above and does nothing.
                    previousValue.dbM3材料組件.Remove(Me)
                End If
                Me._vM1商品材料.Entity = value
                If ((value Is Nothing) = False) Then
                    value.dbM3材料組件.Add(Me)
                    ' The field is written directly, because the M1序號P setter would throw now that
                    ' the reference is assigned; no separate notice is raised for M1序號P.
                    Me._M1序號P = value.序號
                Else
                    ' Nothing assigned to an Integer gives 0. With DeleteOnNull set, LINQ to SQL
                    ' deletes this row at SubmitChanges once the reference is cleared.
                    Me._M1序號P = Nothing
                End If
                Me.SendPropertyChanged("vM1商品材料")
            End If
        End Set
    End Property

    Private _v商品材料 As EntityRef(Of M1商品材料)
    <Association(Name:="M1商品材料_M3材料組件1", Storage:="_v商品材料", ThisKey:="M1序號C", OtherKey:="序號", IsForeignKey:=True)> _
    Public Property v商品材料() As M1商品材料
        Get
            Return Me._v商品材料.Entity
        End Get
        Set(ByVal value As M1商品材料)
            ' Writes only the entity: _M1序號C and any collection on M1商品材料 stay as they are, yet
            ' afterwards M1序號C can no longer be changed.
            If (Object.Equals(Me._v商品材料.Entity, value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._v商品材料.Entity = value
                Me.SendPropertyChanged("v商品材料")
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


    ''料號
    <Bindable(True)> _
    Public ReadOnly Property 料號 As String
        Get
            ' Throws NullReferenceException when v商品材料 is Nothing; reading it may first load the
            ' M1商品材料 row if the DataContext defers loading.
            Return v商品材料.料號
        End Get
    End Property
    ''品名規格
    <Bindable(True)> _
    Public ReadOnly Property 品名規格 As String
        Get
            Return v商品材料.品名規格
        End Get
    End Property
End Class
End Namespace
