' Maps two LINQ to SQL entity classes: a warehouse row and a safety-stock row whose composite key
' pairs a product-material id with a warehouse id. Every column setter ignores an unchanged value.
' Otherwise it raises PropertyChanging before the write and PropertyChanged with the property name
' after it, and those events are what a DataContext uses to track edits. The warehouse owns an
' EntitySet of safety-stock rows whose attach and detach callbacks set the back-reference on each
' row. The safety-stock reference setters keep both ends and the foreign-key field in step, and
' the foreign-key columns cannot be written directly once their reference is loaded or assigned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC62
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.MS1倉庫")>  _
Public Class MS1倉庫
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
     ''' <summary>
     ''' Identity primary key filled in by the database. AutoSync.OnInsert copies it back after
     ''' insert, so it reads 0 on a new, unsubmitted warehouse.
     ''' </summary>
     Private _序號 As Integer
    Private _名稱 As String
    Private _關閉 As System.Nullable(Of Date)
    Private _備註 As String
    Private _倉管 As String
    Private _dbMS2安全存量 As EntitySet(Of MS2安全存量)
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so handlers cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Public Sub New()
        MyBase.New
        ' When a row is added to the set, the attach callback sets that row's vMS1倉庫 to Me. When a
        ' row is removed, the detach callback clears it. The vMS1倉庫 setter in turn adds to or
        ' removes from this set. The setter's equality check stops the loop once both sides agree.
        Me._dbMS2安全存量 = New EntitySet(Of MS2安全存量)(AddressOf Me.attach_dbMS2安全存量, AddressOf Me.detach_dbMS2安全存量)
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' Because of this guard, re-assigning the current value raises no events and does not
            ' mark the entity as changed.
            If ((Me._序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")>  _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, but Nothing and an empty
            ' string still count as different values.
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關閉", DbType:="Date")>  _
    Public Property 關閉() As System.Nullable(Of Date)
        Get
            Return Me._關閉
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so clearing an already-empty date
            ' does nothing.
            If (Me._關閉.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._關閉 = value
                Me.SendPropertyChanged("關閉")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    ''' <summary>
    ''' CanBeNull only affects the mapping. The setter itself still accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_倉管", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property 倉管() As String
        Get
            Return Me._倉管
        End Get
        Set
            If (String.Equals(Me._倉管, value) = false) Then
                Me.SendPropertyChanging
                Me._倉管 = value
                Me.SendPropertyChanged("倉管")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="MS1倉庫_MS2安全存量", Storage:="_dbMS2安全存量", ThisKey:="序號", OtherKey:="MS1序號")>  _
    Public Property dbMS2安全存量() As EntitySet(Of MS2安全存量)
        Get
            Return Me._dbMS2安全存量
        End Get
        Set
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' attach and detach callbacks stay wired.
            Me._dbMS2安全存量.Assign(value)
        End Set
    End Property
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
    Private Sub attach_dbMS2安全存量(ByVal entity As MS2安全存量)
        ' Raised on the warehouse because adding a child changes its collection, before the
        ' child's reference is set.
        Me.SendPropertyChanging
        entity.vMS1倉庫 = Me
    End Sub
    Private Sub detach_dbMS2安全存量(ByVal entity As MS2安全存量)
        Me.SendPropertyChanging
        entity.vMS1倉庫 = Nothing
    End Sub
End Class
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.MS2安全存量")> _
Public Class MS2安全存量
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Together with _MS1序號, forms the composite primary key.
    ''' </summary>
    Private _M1序號 As Integer
    Private _MS1序號 As Integer
    Private _安全存量 As Decimal
    Private _備註 As String
    Private _安存序號 As Integer
    Private _vMS1倉庫 As EntityRef(Of MS1倉庫)
    Private _vM1商品材料 As EntityRef(Of M1商品材料)
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Public Sub New()
        MyBase.New
        Me._vMS1倉庫 = New EntityRef(Of MS1倉庫)
        Me._vM1商品材料 = New EntityRef(Of M1商品材料)
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            If ((Me._M1序號 = value)  _
                        = false) Then
                ' Once the product reference has been loaded or assigned, the key can only change
                ' through vM1商品材料. A direct write such as M1序號 = 5 then throws instead of leaving
                ' the key and the reference disagreeing.
                If Me._vM1商品材料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set
            If ((Me._MS1序號 = value)  _
                        = false) Then
                If Me._vMS1倉庫.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 安全存量() As Decimal
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    ''' <summary>
    ''' An identity column that is not the key. AutoSync.Always refreshes it from the database after
    ''' both insert and update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存序號", AutoSync:=AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true)>  _
    Public Property 安存序號() As Integer
        Get
            Return Me._安存序號
        End Get
        Set
            If ((Me._安存序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安存序號 = value
                Me.SendPropertyChanged("安存序號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="MS1倉庫_MS2安全存量", Storage:="_vMS1倉庫", ThisKey:="MS1序號", OtherKey:="序號", IsForeignKey:=true)>  _
    Public Property vMS1倉庫() As MS1倉庫
        Get
            Return Me._vMS1倉庫.Entity
        End Get
        Set
            Dim previousValue As MS1倉庫 = Me._vMS1倉庫.Entity
            ' The setter also runs when the values are equal but the reference was never loaded or
            ' assigned. For example, assigning Nothing on a new row marks the reference as
            ' assigned and sets MS1序號 to 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vMS1倉庫.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Entity is cleared before Remove. When detach sets vMS1倉庫 = Nothing again,
                    ' the nested setter sees equal values on an assigned reference and returns at
                    ' once.
                    Me._vMS1倉庫.Entity = Nothing
                    previousValue.dbMS2安全存量.Remove(Me)
                End If
                Me._vMS1倉庫.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbMS2安全存量.Add(Me)
                    ' This writes the backing field directly, because the MS1序號 setter would throw
                    ' now that the reference is assigned, so no MS1序號 change event is raised. For
                    ' example, a warehouse with 序號 7 sets MS1序號 to 7. An unsubmitted warehouse
                    ' still yields 0 at this point, and the association is resolved at submit.
                    Me._MS1序號 = value.序號
                Else
                    ' CType(Nothing, Integer) is 0, so clearing the warehouse leaves the key
                    ' column at 0.
                    Me._MS1序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vMS1倉庫")
            End If
        End Set
    End Property
    ''' <summary>
    ''' DeleteOnNull makes LINQ to SQL delete this row on submit when the reference is set to
    ''' Nothing, instead of leaving it without a product. DeleteRule is schema metadata only.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="M1商品材料_MS2安全存量", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vM1商品材料() As M1商品材料
        Get
            Return Me._vM1商品材料.Entity
        End Get
        Set
            Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Same ordering as the warehouse reference: clear first so the collection's
                    ' detach callback re-enters the setter as a no-op.
                    Me._vM1商品材料.Entity = Nothing
                    previousValue.dbMS2安全存量.Remove(Me)
                End If
                Me._vM1商品材料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbMS2安全存量.Add(Me)
                    ' Bypasses the guarded M1序號 setter for the same reason as MS1序號. The product's
                    ' 序號 becomes this row's key half.
                    Me._M1序號 = value.序號
                Else
                    Me._M1序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vM1商品材料")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The same notification pattern as the warehouse class. It is Overridable, so a subclass can
    ''' intercept changes before they are tracked.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
