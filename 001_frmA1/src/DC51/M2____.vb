' Maps table Stock.M2廠商材料 as the child side of the M2廠商材料 association with M1商品材料. Rows are keyed
' by the pair 廠商代號 and M1序號, and M1序號 also serves as the foreign key. The vM1商品材料 setter keeps
' both sides in step: it removes this row from the old parent's dbM2廠商材料, adds it to the new one,
' and copies the parent's 序號. Once that reference has been loaded or assigned, the M1序號 setter
' refuses direct changes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC51
    <Table(Name:="Stock.M2廠商材料")> _
    Public Class M2廠商材料
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String
        Private _M1序號 As Integer
        Private _品名規格 As String
        Private _編號 As String
        Private _單價 As Decimal
        ''' <summary>
        ''' EntityRef is a structure that holds the parent object and whether it has been loaded or
        ''' assigned.
        ''' </summary>
        Private _vM1商品材料 As EntityRef(Of M1商品材料)

        Public Sub New()
            MyBase.New()
            ' The default structure holds no entity, and HasLoadedOrAssignedValue is False.
            Me._vM1商品材料 = CType(Nothing, EntityRef(Of M1商品材料))
        End Sub

        ''' <summary>
        ''' Part of the composite primary key. CanBeNull:=False means a Nothing value is rejected
        ''' when changes are submitted.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    ' After a parent has been loaded or assigned, the key may only change through
                    ' vM1商品材料. Otherwise the key and the referenced object would disagree.
                    If Me._vM1商品材料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名規格 = value
                    Me.SendPropertyChanged("品名規格")
                End If
            End Set
        End Property

        <Column(Storage:="_編號", DbType:="NVarChar(20)")> _
        Public Property 編號() As String
            Get
                Return Me._編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._編號 = value
                    Me.SendPropertyChanged("編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney holds roughly ±214,748.3648, a much narrower range than Decimal allows.
        ''' </summary>
        <Column(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With DeleteOnNull, setting this property to Nothing causes SubmitChanges to delete the
        ''' row.
        ''' </summary>
        <Association(Name:="M1商品材料_M2廠商材料", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vM1商品材料() As M1商品材料
            Get
                Return Me._vM1商品材料.Entity
            End Get
            Set(ByVal value As M1商品材料)
                Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
                ' The setter also runs when the value is unchanged but nothing has been loaded or
                ' assigned yet. This way a first assignment of Nothing still marks the reference
                ' as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        ' Entity is cleared before Remove. Remove calls the parent's detach, which
                        ' sets this property to Nothing. That nested call sees Nothing equal to
                        ' Nothing with a value already assigned, and so returns without recursing.
                        Me._vM1商品材料.Entity = Nothing
                        previousValue.dbM2廠商材料.Remove(Me)
                    End If
                    Me._vM1商品材料.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Add calls the parent's attach, which assigns this same parent again. The
                        ' nested setter sees an equal, assigned value and does nothing.
                        value.dbM2廠商材料.Add(Me)
                        ' The value is written to the field directly, because the M1序號 setter
                        ' would throw now that the reference is assigned. A parent not yet
                        ' inserted has 序號 0 at this point.
                        Me._M1序號 = value.序號
                    Else
                        Me._M1序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("vM1商品材料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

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
