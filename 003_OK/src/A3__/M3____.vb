' Maps one row of the Stock.M3材料組件 table for LINQ to SQL, keyed by the pair M1序號P and M1序號C, each
' of which refers to a VM1大圖配件 row by its 序號. Every setter skips unchanged values, then raises
' PropertyChanging before storing and PropertyChanged after, so a DataContext can snapshot the old
' state first. Once a reference is loaded or assigned, its key can no longer be set directly.
' vM1組件 keeps its key and the parent's db材料配方 collection in step, while vM1配方 only swaps its
' reference.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
    <Table(Name:="Stock.M3材料組件")>
    Public Class M3材料組件
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' from any instance. PropertyChanged, by contrast, gets a fresh args object naming the
        ''' property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _M1序號P As Integer

        Private _M1序號C As Integer

        Private _數量 As Integer

        Private _另計單價 As Decimal

        Private _vM1組件 As EntityRef(Of VM1大圖配件)

        Private _vM1配方 As EntityRef(Of VM1大圖配件)

        Public Sub New()
            MyBase.New()
            ' Default EntityRef values hold no entity and report HasLoadedOrAssignedValue as
            ' False, so the key setters accept values until a reference is loaded or assigned.
            Me._vM1組件 = CType(Nothing, EntityRef(Of VM1大圖配件))
            Me._vM1配方 = CType(Nothing, EntityRef(Of VM1大圖配件))
        End Sub

        <Column(Storage:="_M1序號P", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property M1序號P() As Integer
            Get
                Return Me._M1序號P
            End Get
            Set(value As Integer)
                If ((Me._M1序號P = value) = False) Then
                    ' Once vM1組件 has been loaded or assigned, a direct key change would disagree
                    ' with the referenced row, so it throws. The key must then move by assigning
                    ' vM1組件.
                    If Me._vM1組件.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._M1序號P = value
                    Me.SendPropertyChanged("M1序號P")
                End If
            End Set
        End Property

        <Column(Storage:="_M1序號C", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property M1序號C() As Integer
            Get
                Return Me._M1序號C
            End Get
            Set(value As Integer)
                If ((Me._M1序號C = value) = False) Then
                    If Me._vM1配方.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._M1序號C = value
                    Me.SendPropertyChanged("M1序號C")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Int NOT NULL")>
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(value As Integer)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_另計單價", DbType:="SmallMoney NOT NULL")>
        Public Property 另計單價() As Decimal
            Get
                Return Me._另計單價
            End Get
            Set(value As Decimal)
                If ((Me._另計單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._另計單價 = value
                    Me.SendPropertyChanged("另計單價")
                End If
            End Set
        End Property

        <Association(Name:="VM1大圖配件_M3材料組件", Storage:="_vM1組件", ThisKey:="M1序號P", OtherKey:="序號", IsForeignKey:=True)>
        Friend Property vM1組件() As VM1大圖配件
            Get
                Return Me._vM1組件.Entity
            End Get
            Set(value As VM1大圖配件)
                Dim previousValue As VM1大圖配件 = Me._vM1組件.Entity
                ' OrElse lets the first assignment run even when the value equals the current one.
                ' For example, assigning Nothing to a fresh object still marks the reference
                ' assigned and writes 0 to M1序號P.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._vM1組件.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        ' The reference is cleared before Remove(Me), so a callback into this
                        ' setter with Nothing finds Nothing already stored and returns without
                        ' work.
                        Me._vM1組件.Entity = Nothing
                        previousValue.db材料配方.Remove(Me)
                    End If
                    Me._vM1組件.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.db材料配方.Add(Me)
                        ' The field is written directly because the M1序號P setter would throw now
                        ' that the reference is assigned. A value whose 序號 is 42 leaves M1序號P at
                        ' 42.
                        Me._M1序號P = value.序號
                    Else
                        Me._M1序號P = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("vM1組件")
                End If
            End Set
        End Property

        <Association(Name:="VM1大圖配件_M3材料組件1", Storage:="_vM1配方", ThisKey:="M1序號C", OtherKey:="序號", IsForeignKey:=True)>
        Public Property vM1配方() As VM1大圖配件
            Get
                Return Me._vM1配方.Entity
            End Get
            Set(value As VM1大圖配件)
                ' The setter only swaps the reference and raises the events. It writes neither
                ' M1序號C nor any collection on either side.
                If (Object.Equals(Me._vM1配方.Entity, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._vM1配方.Entity = value
                    Me.SendPropertyChanged("vM1配方")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
