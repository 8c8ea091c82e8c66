' Maps three SQL Server tables to LINQ to SQL entities: links between customers and discount
' groups, the discount groups themselves, and group contents that pair a group with a hierarchy
' level and a rate. Each entity raises PropertyChanging before and PropertyChanged after every
' stored change, so a DataContext can track edits. The two sides of each association are kept in
' step: the child's reference setter moves the child between the parents' EntitySets and copies
' the parent key, and the parent's EntitySet callbacks call back into that setter. A key column
' that backs a foreign key can be set directly only until its reference is loaded or assigned;
' after that the association property must be used.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A3訂單
''' <summary>
''' Link row between a customer and a discount group; its primary key is the pair 客戶代號 and PO1序號,
''' and each part is also a foreign key.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X14客戶折扣")>  _
Public Class X14客戶折扣
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _客戶代號 As String
    
    Private _PO1序號 As Integer
    
    ''' <summary>
    ''' Lazy reference to the customer row; while it has no loaded or assigned value, 客戶代號 may still
    ''' be edited directly.
    ''' </summary>
    Private _v客戶資料 As EntityRef(Of X11客戶資料)
    
    Private _v折扣群組 As EntityRef(Of PO1折扣群組)
    
    ''' <summary>
    ''' PropertyChanging is always raised with an empty property name, so one shared args instance
    ''' serves every instance and every change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        ' Resetting both references to their default leaves them with no loaded or assigned value,
        ' which lets the key setters run on a new object.
        Me._v客戶資料 = CType(Nothing,EntityRef(Of X11客戶資料))
        Me._v折扣群組 = CType(Nothing,EntityRef(Of PO1折扣群組))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            ' An unchanged value returns at once, so a no-op assignment raises no notifications.
            If (String.Equals(Me._客戶代號, value) = false) Then
                ' Once the customer reference is loaded or assigned, the key must follow it, so
                ' the exception forces changes to go through v客戶資料 and keeps key and reference in
                ' agreement.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PO1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PO1序號() As Integer
        Get
            Return Me._PO1序號
        End Get
        Set
            If ((Me._PO1序號 = value)  _
                        = false) Then
                If Me._v折扣群組.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PO1序號 = value
                Me.SendPropertyChanged("PO1序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing marks the link row for deletion on
    ''' submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X14客戶折扣", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' The second test lets an explicit Nothing on a never-loaded reference still run, so
            ' the reference becomes assigned and the key is cleared.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove so that the parent's detach callback,
                    ' which sets this property to Nothing, finds old and new values both Nothing
                    ' on an assigned reference and returns without recursing.
                    Me._v客戶資料.Entity = CType(Nothing,X11客戶資料)
                    previousValue.db客戶折扣.Remove(Me)
                End If
                ' Setting Entity before Add makes the attach callback's assignment of the same
                ' parent a no-op for the same reason.
                Me._v客戶資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db客戶折扣.Add(Me)
                    ' The key is copied from the new parent, so a parent with 客戶代號 "C001" gives
                    ' this link the key "C001".
                    Me._客戶代號 = value.客戶代號
                Else
                    ' With no customer the key becomes Nothing; because of DeleteOnNull, the row
                    ' is deleted on submit.
                    Me._客戶代號 = Nothing
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as v客戶資料, but the key copied is the group's identity 序號, and it is cleared to 0
    ''' rather than to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PO1折扣群組_X14客戶折扣", Storage:="_v折扣群組", ThisKey:="PO1序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property v折扣群組() As PO1折扣群組
        Get
            Return Me._v折扣群組.Entity
        End Get
        Set
            Dim previousValue As PO1折扣群組 = Me._v折扣群組.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v折扣群組.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v折扣群組.Entity = CType(Nothing,PO1折扣群組)
                    previousValue.db客戶折扣.Remove(Me)
                End If
                Me._v折扣群組.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db客戶折扣.Add(Me)
                    Me._PO1序號 = value.序號
                Else
                    Me._PO1序號 = CType(0,Integer)
                End If
                Me.SendPropertyChanged("v折扣群組")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate Visual Basic generates for the event; it
        ' is Nothing while no handler is attached, so the raise is skipped when nobody listens.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object is made on each call because it carries the changed property's
            ' name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Discount group that owns both the customer links and the per-level contents pointing to it
''' through their PO1序號.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PO1折扣群組")>  _
Public Class PO1折扣群組
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _序號 As Integer
    
    Private _名稱 As String
    
    Private _備註 As String
    
    ''' <summary>
    ''' Customer links whose PO1序號 equals this group's 序號; kept in step with each link's v折扣群組.
    ''' </summary>
    Private _db客戶折扣 As EntitySet(Of X14客戶折扣)
    
    Private _db折扣內容 As EntitySet(Of PO2折扣內容)
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        ' The attach and detach callbacks run when an entity is added to or removed from a set,
        ' and push the change into the child's reference setter so both sides agree.
        Me._db客戶折扣 = New EntitySet(Of X14客戶折扣)(AddressOf Me.attach_db客戶折扣, AddressOf Me.detach_db客戶折扣)
        Me._db折扣內容 = New EntitySet(Of PO2折扣內容)(AddressOf Me.attach_db折扣內容, AddressOf Me.detach_db折扣內容)
    End Sub
    
    ''' <summary>
    ''' The database assigns this identity on insert, and AutoSync.OnInsert reads it back; until
    ''' then it stays 0, so children that copy it before submit copy 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            If ((Me._序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(20)")>  _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PO1折扣群組_X14客戶折扣", Storage:="_db客戶折扣", ThisKey:="序號", OtherKey:="PO1序號")>  _
    Public Property db客戶折扣() As EntitySet(Of X14客戶折扣)
        Get
            Return Me._db客戶折扣
        End Get
        Set
            ' Assign replaces the contents rather than the set object, so the callbacks bound in
            ' the constructor stay in effect.
            Me._db客戶折扣.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PO1折扣群組_PO2折扣內容", Storage:="_db折扣內容", ThisKey:="序號", OtherKey:="PO1序號")>  _
    Public Property db折扣內容() As EntitySet(Of PO2折扣內容)
        Get
            Return Me._db折扣內容
        End Get
        Set
            Me._db折扣內容.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_db客戶折扣(ByVal entity As X14客戶折扣)
        ' The group raises PropertyChanging before the child's reference moves, so the change
        ' tracker sees this side as changing too.
        Me.SendPropertyChanging
        ' Points the added link back at this group; the child's setter then copies 序號 into the
        ' link's PO1序號.
        entity.v折扣群組 = Me
    End Sub
    
    Private Sub detach_db客戶折扣(ByVal entity As X14客戶折扣)
        Me.SendPropertyChanging
        ' Clearing the child's reference sets its PO1序號 to 0 and, through DeleteOnNull, marks the
        ' link for deletion.
        entity.v折扣群組 = Nothing
    End Sub
    
    Private Sub attach_db折扣內容(ByVal entity As PO2折扣內容)
        Me.SendPropertyChanging
        entity.v折扣群組 = Me
    End Sub
    
    Private Sub detach_db折扣內容(ByVal entity As PO2折扣內容)
        Me.SendPropertyChanging
        entity.v折扣群組 = Nothing
    End Sub
End Class

''' <summary>
''' One discount rate for one group at one hierarchy level; the primary key is the pair PO1序號 and
''' PP序號.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PO2折扣內容")>  _
Public Class PO2折扣內容
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _PO1序號 As Integer
    
    Private _PP序號 As Integer
    
    Private _折數 As Decimal
    
    Private _v折扣群組 As EntityRef(Of PO1折扣群組)
    
    Private _vPP階層V As EntityRef(Of VPP階層)
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._v折扣群組 = CType(Nothing,EntityRef(Of PO1折扣群組))
        Me._vPP階層V = CType(Nothing,EntityRef(Of VPP階層))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PO1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PO1序號() As Integer
        Get
            Return Me._PO1序號
        End Get
        Set
            If ((Me._PO1序號 = value)  _
                        = false) Then
                If Me._v折扣群組.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PO1序號 = value
                Me.SendPropertyChanged("PO1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set
            If ((Me._PP序號 = value)  _
                        = false) Then
                If Me._vPP階層V.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as Decimal(3,2), so the database holds one integer digit and two decimals, for
    ''' example 0.85.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數", DbType:="Decimal(3,2) NOT NULL")>  _
    Public Property 折數() As Decimal
        Get
            Return Me._折數
        End Get
        Set
            If ((Me._折數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折數 = value
                Me.SendPropertyChanged("折數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same clear-then-remove and set-then-add ordering as X14客戶折扣.v折扣群組, but it maintains the
    ''' group's db折扣內容 set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PO1折扣群組_PO2折扣內容", Storage:="_v折扣群組", ThisKey:="PO1序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property v折扣群組() As PO1折扣群組
        Get
            Return Me._v折扣群組.Entity
        End Get
        Set
            Dim previousValue As PO1折扣群組 = Me._v折扣群組.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v折扣群組.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v折扣群組.Entity = CType(Nothing,PO1折扣群組)
                    previousValue.db折扣內容.Remove(Me)
                End If
                Me._v折扣群組.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db折扣內容.Add(Me)
                    Me._PO1序號 = value.序號
                Else
                    Me._PO1序號 = CType(0,Integer)
                End If
                Me.SendPropertyChanged("v折扣群組")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No DeleteOnNull and no collection on VPP階層, so only this side holds the link.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP階層_PO2折扣內容", Storage:="_vPP階層V", ThisKey:="PP序號", OtherKey:="序號", IsForeignKey:=true)>  _
    Public Property vPP階層V() As VPP階層
        Get
            Return Me._vPP階層V.Entity
        End Get
        Set
            ' Only the reference changes here and PP序號 is not copied from value; once the
            ' reference is assigned, the PP序號 setter throws, so a new row needs PP序號 set first.
            If (Object.Equals(Me._vPP階層V.Entity, value) = false) Then
                Me.SendPropertyChanging
                Me._vPP階層V.Entity = value
                Me.SendPropertyChanged("vPP階層V")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Bindable with Repaint lets UI binding show this derived name and repaint it when properties
    ''' refresh.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property PP名稱() As String
        Get
            ' Starts from this row's level, which must be loaded or assigned; each step up reads
            ' v階層, which may load the parent lazily.
            Dim rc As VPP階層 = Me.vPP階層V
            Dim result As String = rc.項目
            ' Climbs one parent per pass until the depth is 1. For item "C" at depth 3 under "B"
            ' under "A", the result grows "C", "B_C", "A_B_C". A depth of Nothing makes the
            ' comparison Nothing, which ends the loop.
            Do While (rc.階層數 > 1)
                rc = rc.v階層
                result = ((rc.項目 + ("_" + result)))
            Loop
            Return result
        End Get
    End Property
End Class
End Namespace
