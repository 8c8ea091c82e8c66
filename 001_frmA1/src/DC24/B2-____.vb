' Maps each row of dbo.B2A面積牌價 to a B2A面積牌價 object for LINQ to SQL. Every column is a property
' whose setter raises PropertyChanging before the write and PropertyChanged after it, and only
' when the value really differs; a DataContext uses these events to track edits. The row is a
' child of one B0A製程科目 through 製程序號. It is a parent of two sets, BYC牌價級數 and BXC成本級數, whose 價目序號
' is matched against this row's 面積序號. The vB0A製程科目 setter and the attach/detach handlers update
' both ends of each link together. Once a parent reference is set, change the parent through that
' reference, not through the key column.
Namespace DC24
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B2A面積牌價")> _
Public Class B2A面積牌價
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private _面積序號 As Integer

    ''' <summary>
    ''' The identity value comes from the database. A new object holds 0 here until SubmitChanges
    ''' inserts the row, and AutoSync.OnInsert then copies the generated number back.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面積序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 面積序號() As Integer
        Get
            Return Me._面積序號
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value the property already holds raises no events, so the change
            ' tracker does not see the row as modified.
            If ((Me._面積序號 = value) _
                        = False) Then
                ' PropertyChanging must come before the field is written, because the tracker
                ' keeps its copy of the original values when this event fires; raising it later
                ' would lose the old value.
                Me.SendPropertyChanging()
                Me._面積序號 = value
                Me.SendPropertyChanged("面積序號")
            End If
        End Set
    End Property

    Private _製程序號 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")> _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._製程序號 = value) _
                        = False) Then
                ' Once vB0A製程科目 has been loaded or assigned, that reference owns the key. Changing
                ' only the number would leave the two out of step, so the setter throws; move the
                ' row to another parent through vB0A製程科目.
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    Private _工作類別 As String

    ''' <summary>
    ''' No NOT NULL here, so Nothing is allowed. NVarChar(100) holds at most 100 characters, and the
    ''' setter does not check the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing and an empty string
            ' count as different, so switching between them raises both events.
            If (String.Equals(Me._工作類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property

    Private _價別 As Byte

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property

    Private _單價依據 As Byte

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set(ByVal value As Byte)
            If ((Me._單價依據 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property

    Private _銷售基價 As Decimal

    ''' <summary>
    ''' SmallMoney keeps four decimal places within about ±214,748.3648. A larger Decimal is
    ''' accepted here but cannot be stored in the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售基價", DbType:="SmallMoney NOT NULL")> _
    Public Property 銷售基價() As Decimal
        Get
            Return Me._銷售基價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._銷售基價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._銷售基價 = value
                Me.SendPropertyChanged("銷售基價")
            End If
        End Set
    End Property

    Private _基本價 As Decimal

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價() As Decimal
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._基本價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    Private _基本面積 As Decimal

    ''' <summary>
    ''' Decimal(14,4) allows ten digits before the point and four after, so 1234567890.1234 fits but
    ''' a fifth decimal place does not.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 基本面積() As Decimal
        Get
            Return Me._基本面積
        End Get
        Set(ByVal value As Decimal)
            If ((Me._基本面積 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本面積 = value
                Me.SendPropertyChanged("基本面積")
            End If
        End Set
    End Property

    Private _順序 As Global.System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal but an empty value as unequal to 0,
            ' so going from Nothing to 0 counts as a change.
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property


    ''' <summary>
    ''' The set runs this when a row is added. It points the child's back-reference at this row so
    ''' that both sides agree.
    ''' </summary>
    Private Sub attach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging()
        entity.vB2A面積牌價 = Me
    End Sub

    ''' <summary>
    ''' The set runs this when a row is removed. Clearing the child's reference has the same effect
    ''' as assigning Nothing to its vB2A面積牌價 property.
    ''' </summary>
    Private Sub detach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging()
        entity.vB2A面積牌價 = Nothing
    End Sub

    ''' <summary>
    ''' Because both handlers are passed in, every Add or Remove on this set also updates the
    ''' child's side of the link.
    ''' </summary>
    Private _BYC牌價級數 As New Global.System.Data.Linq.EntitySet(Of BYC牌價級數)(AddressOf Me.attach_BYC牌價級數, AddressOf Me.detach_BYC牌價級數)


    Private Sub attach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging()
        entity.vB2A面積牌價 = Me
    End Sub

    Private Sub detach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging()
        entity.vB2A面積牌價 = Nothing
    End Sub

    Private _BXC成本級數 As New Global.System.Data.Linq.EntitySet(Of BXC成本級數)(AddressOf Me.attach_BXC成本級數, AddressOf Me.detach_BXC成本級數)


    ''' <summary>
    ''' EntityRef is a structure. Its default is an empty reference whose HasLoadedOrAssignedValue
    ''' stays False until the parent is loaded or set.
    ''' </summary>
    Private _B0A製程科目 As Global.System.Data.Linq.EntityRef(Of B0A製程科目)

    ''' <summary>
    ''' A child belongs here when its 價目序號 equals this row's 面積序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B2A面積牌價_BYC牌價級數", Storage:="_BYC牌價級數", ThisKey:="面積序號", OtherKey:="價目序號")> _
    Public Property dbBYC牌價級數() As Global.System.Data.Linq.EntitySet(Of BYC牌價級數)
        Get
            Return Me._BYC牌價級數
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of BYC牌價級數))
            ' Assign replaces the contents of the existing set, not the set object itself, so the
            ' attach/detach handlers stay wired for the rows that come and go.
            Me._BYC牌價級數.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B2A面積牌價_BXC成本級數", Storage:="_BXC成本級數", ThisKey:="面積序號", OtherKey:="價目序號")> _
    Public Property dbBXC成本級數() As Global.System.Data.Linq.EntitySet(Of BXC成本級數)
        Get
            Return Me._BXC成本級數
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of BXC成本級數))
            Me._BXC成本級數.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey makes this row the child side of the link. Because of DeleteOnNull, setting the
    ''' parent to Nothing makes SubmitChanges delete this row instead of saving it without a parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B2A面積牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property vB0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set(ByVal value As B0A製程科目)
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            ' The HasLoadedOrAssignedValue test lets the first assignment through even when it
            ' matches the current empty entity. For example, assigning Nothing to a reference that
            ' was never loaded still marks it as assigned and sets 製程序號 to 0.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before the row leaves the old parent's set. If the
                    ' removal calls back into this setter with Nothing, that call sees no change
                    ' and stops instead of recursing.
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.dbB2A面積牌價.Remove(Me)
                End If
                ' The reference is set before the Add for the same reason: a callback that assigns
                ' this parent again finds it already in place.
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbB2A面積牌價.Add(Me)
                    ' This writes the field directly. The 製程序號 property setter would throw here
                    ' because the reference is now assigned.
                    Me._製程序號 = value.製程序號
                Else
                    ' With no parent the key becomes 0, and DeleteOnNull decides what happens to
                    ' the row on submit.
                    Me._製程序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vB0A製程科目")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every PropertyChanging call; only
    ''' PropertyChanged carries the real property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' Starting from the empty default lets 製程序號 be set directly until a parent is loaded or
        ' assigned.
        Me._B0A製程科目 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of B0A製程科目))
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field that VB creates for the event. It is
        ' Nothing while no handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is built on each call because each one carries the name of
    ''' the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
