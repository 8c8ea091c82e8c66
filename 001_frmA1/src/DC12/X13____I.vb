' Maps rows of dbo.X13客戶帳務 to LINQ to SQL objects, keyed by 客戶代號 plus 月份 and linked to a parent
' X11客戶資料. The 客戶代號 column and the EntityRef in _vX11客戶資料 must agree. Once the reference is loaded
' or assigned, 客戶代號 can't be set directly, and the parent must be changed through vX11客戶資料. That
' setter moves this object between the parents' dbX13客戶帳務I collections and copies the key across.
' The other setters raise changing, write, raise changed, and do nothing for an equal value.
Namespace DC12

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X13客戶帳務")>  _
Public Class X13客戶帳務I
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _客戶代號 As String
    
    Private _月份 As String
    
    Private _備註 As String
    
    Private _關帳 As Boolean
    
    Private _沖銷 As Boolean
    
    ''' <summary>
    ''' The EntityRef holds the parent and records whether it has been loaded or assigned. That flag
    ''' guards the 客戶代號 setter.
    ''' </summary>
    Private _vX11客戶資料 As Global.System.Data.Linq.EntityRef(Of X11客戶資料)
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        ' A fresh EntityRef has no loaded or assigned value, so a new object may set 客戶代號 freely
        ' until a parent is attached.
        Me._vX11客戶資料 = New Global.System.Data.Linq.EntityRef(Of X11客戶資料)
    End Sub
    
    ''' <summary>
    ''' This column is one part of the two-column primary key with 月份, and it is also the foreign
    ''' key to X11客戶資料.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                ' Changing the key once the parent is known would make the two disagree, so the
                ' setter throws instead. E.g. after vX11客戶資料 is set to a customer whose code is A,
                ' assigning B here throws, while assigning A again is skipped by the equality
                ' test.
                If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the second key part. Unlike 客戶代號, it has no guard tied to the parent reference.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set
            If (String.Equals(Me._月份, value) = false) Then
                Me.SendPropertyChanging
                Me._月份 = value
                Me.SendPropertyChanged("月份")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit NOT NULL")>  _
    Public Property 關帳() As Boolean
        Get
            Return Me._關帳
        End Get
        Set
            If ((Me._關帳 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._關帳 = value
                Me.SendPropertyChanged("關帳")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷", DbType:="Bit NOT NULL")>  _
    Public Property 沖銷() As Boolean
        Get
            Return Me._沖銷
        End Get
        Set
            If ((Me._沖銷 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷 = value
                Me.SendPropertyChanged("沖銷")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsForeignKey places the foreign key on this side. DeleteOnNull tells LINQ to SQL to delete
    ''' this row on submit when the parent is set to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務I", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vX11客戶資料() As X11客戶資料
        Get
            Return Me._vX11客戶資料.Entity
        End Get
        Set
            Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
            ' The body runs on a real change, or whenever nothing has been loaded or assigned yet.
            ' E.g. assigning Nothing on a new object still runs it, marking the link assigned and
            ' setting _客戶代號 to Nothing.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before the old parent's collection drops this
                    ' object. Anything that reads vX11客戶資料 during the removal therefore already
                    ' sees Nothing.
                    Me._vX11客戶資料.Entity = Nothing
                    previousValue.dbX13客戶帳務I.Remove(Me)
                End If
                Me._vX11客戶資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbX13客戶帳務I.Add(Me)
                    ' The code writes the field rather than the property, because the property
                    ' would now throw. Only the vX11客戶資料 change is announced, with no separate
                    ' 客戶代號 notification.
                    Me._客戶代號 = value.客戶代號
                Else
                    ' Detaching from a parent also clears the key, so the object no longer refers
                    ' to any customer.
                    Me._客戶代號 = Nothing
                End If
                Me.SendPropertyChanged("vX11客戶資料")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' The event is raised only when a handler is attached, and the same shared args object is
        ' reused every time.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each changed notification names the property, e.g. "vX11客戶資料" after a parent
            ' reassignment.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
