' Maps three tables to entity classes for a DataContext. CB_PAM is a flat row type whose setters
' only store values and raise no events. B0A製程科目 is a parent row keyed by the database-generated
' 製程序號 and owns five EntitySet child collections; B1A一般牌價 is one such child, holding an EntityRef
' back to its parent plus its own copy of the key. The two sides keep each other in sync: adding a
' child to a parent set runs an attach callback that sets the child's reference, and setting the
' reference adds the child to the parent set and copies the key. Each setter raises
' PropertyChanging before storing and PropertyChanged after.
Imports OKPublic
Imports Vic.Func

Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace A22價目
''' <summary>
''' Implements neither change-notification interface, so a DataContext tracking these rows must keep
''' its own copies of original values to detect edits.
''' </summary>
<Table(Name:="dbo.CB_PAM")>
Public Class CB_PAM

    Private _選 As Boolean
    <Column(Storage:="_選")>
    Public Property 選() As Boolean
        Get
            Return Me._選
        End Get
        Set(ByVal value As Boolean)
            ' The comparison only skips storing an equal value; with no events raised here, the
            ' result is the same either way.
            If ((Me._選 = value) = False) Then
                Me._選 = value
            End If
        End Set
    End Property

    Private _序號 As Integer
    <Column(Storage:="_序號")>
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) = false) Then
                Me._序號 = value
            End If
        End Set
    End Property

    Private _製程 As String
    ''' <summary>
    ''' CanBeNull false marks this column as non-nullable to the mapping, but the setter itself
    ''' still accepts Nothing.
    ''' </summary>
    <Column(Storage:="_製程", CanBeNull:=false)>
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals handles Nothing on either side: two Nothing values compare
            ' equal, while Nothing and an empty string do not.
            If (String.Equals(Me._製程, value) = false) Then
                Me._製程 = value
            End If
        End Set
    End Property

    Private _價格另計 As Boolean

    <Column(Storage:="_價格另計")>
    Public Property 價格另計() As Boolean
        Get
            Return Me._價格另計
        End Get
        Set(ByVal value As Boolean)
            If ((Me._價格另計 = value) = false) Then
                Me._價格另計 = value
            End If
        End Set
    End Property

    Private _順序 As Integer
    <Column(Storage:="_順序")>
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) = false) Then
                Me._順序 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Parent entity mapped to dbo.B0A製程科目; every child collection is joined on 製程序號.
''' </summary>
<Table(Name:="dbo.B0A製程科目")>
Public Class B0A製程科目
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise, because
    ''' the changing notification never says which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs =
        New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New
        ' The sets must exist before any association setter runs, since those setters call Assign
        ' on these fields; each set is given this object's attach and detach methods so membership
        ' changes rewire the child's back-reference.
        Me._B1A一般牌價 = New EntitySet(Of B1A一般牌價)(AddressOf Me.attach_B1A一般牌價, AddressOf Me.detach_B1A一般牌價)
        Me._B2A面積牌價 = New EntitySet(Of B2A面積牌價)(AddressOf Me.attach_B2A面積牌價, AddressOf Me.detach_B2A面積牌價)
        Me._B3A紙張牌價 = New EntitySet(Of B3A紙張牌價)(AddressOf Me.attach_B3A紙張牌價, AddressOf Me.detach_B3A紙張牌價)
        Me._B4A印刷牌價 = New EntitySet(Of B4A印刷牌價)(AddressOf Me.attach_B4A印刷牌價, AddressOf Me.detach_B4A印刷牌價)
        Me._B5A裝訂牌價 = New EntitySet(Of B5A裝訂牌價)(AddressOf Me.attach_B5A裝訂牌價, AddressOf Me.detach_B5A裝訂牌價)
    End Sub


    Private _製程序號 As Integer
    ''' <summary>
    ''' Nullable so a NULL in the Int column reads back as Nothing instead of 0.
    ''' </summary>
    Private _製程順序 As System.Nullable(Of Integer)
    Private _製程大綱 As Byte
    Private _製程名稱 As String
    Private _計價公式 As Byte
    Private _發包方式 As Byte
    Private _廠商分類 As String
    Private _進度管理 As Boolean
    Private _折數依據 As Byte
    Private _工作說明 As String
    Private _請款備註 As String

    Private _B1A一般牌價 As EntitySet(Of B1A一般牌價)
    Private _B2A面積牌價 As EntitySet(Of B2A面積牌價)
    Private _B3A紙張牌價 As EntitySet(Of B3A紙張牌價)
    Private _B4A印刷牌價 As EntitySet(Of B4A印刷牌價)
    Private _B5A裝訂牌價 As EntitySet(Of B5A裝訂牌價)

#Region "Partial"
    ''' <summary>
    ''' Not marked as a Column, so the mapping ignores it; it is recomputed from the stored byte on
    ''' every read.
    ''' </summary>
    Public ReadOnly Property 計價公式E As Vic.E2_計價公式
        Get
            Return EnumParse(Of Vic.E2_計價公式)(_計價公式)
        End Get
    End Property
#End Region
#Region "Column"
    ''' <summary>
    ''' The database assigns this identity on insert and AutoSync OnInsert writes the generated
    ''' value back into the field afterwards; until then a new object holds 0.
    ''' </summary>
    <Column(Storage:="_製程序號", AutoSync:=AutoSync.OnInsert,
        DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._製程序號 = value) = False) Then
                ' Changing is raised before the field is written so a tracking DataContext can
                ' record the original value first; raising it after the write would lose the old
                ' value.
                Me.SendPropertyChanging()
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    <Column(Storage:="_製程順序", DbType:="Int")>
    Public Property 製程順序() As System.Nullable(Of Integer)
        Get
            Return Me._製程順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, but Nothing and 0 as different,
            ' so changing 0 to Nothing still raises both events.
            If (Me._製程順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If
        End Set
    End Property


    <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>
    Public Property 製程大綱() As Byte
        Get
            Return Me._製程大綱
        End Get
        Set(ByVal value As Byte)
            If ((Me._製程大綱 = value) = False) Then
                Me.SendPropertyChanging()
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No length check is made here; the eight-character limit belongs only to the column.
    ''' </summary>
    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>
    Public Property 計價公式() As Byte
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價公式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._發包方式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商分類", DbType:="NVarChar(8)")>
    Public Property 廠商分類() As String
        Get
            Return Me._廠商分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商分類 = value
                Me.SendPropertyChanged("廠商分類")
            End If
        End Set
    End Property


    <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")>
    Public Property 進度管理() As Boolean
        Get
            Return Me._進度管理
        End Get
        Set(ByVal value As Boolean)
            If ((Me._進度管理 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If
        End Set
    End Property

    <Column(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>
    Public Property 折數依據() As Byte
        Get
            Return Me._折數依據
        End Get
        Set(ByVal value As Byte)
            If ((Me._折數依據 = value) = False) Then
                Me.SendPropertyChanging()
                Me._折數依據 = value
                Me.SendPropertyChanged("折數依據")
            End If
        End Set
    End Property

    <Column(Storage:="_工作說明", DbType:="NVarChar(MAX)")>
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If
        End Set
    End Property

    <Column(Storage:="_請款備註", DbType:="NVarChar(MAX)")>
    Public Property 請款備註() As String
        Get
            Return Me._請款備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._請款備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._請款備註 = value
                Me.SendPropertyChanged("請款備註")
            End If
        End Set
    End Property

#End Region
#Region "Assoc"
    ''' <summary>
    ''' Parent side of a one-to-many link: this row's 製程序號 matches each child's 製程序號.
    ''' </summary>
    <Association(Name:="B0A製程科目_B1A一般牌價", Storage:="_B1A一般牌價", ThisKey:="製程序號", OtherKey:="製程序號")>
    Public Property B1A一般牌價() As EntitySet(Of B1A一般牌價)
        Get
            Return Me._B1A一般牌價
        End Get
        Set(ByVal value As EntitySet(Of B1A一般牌價))
            ' Assign copies the given items into the existing set instead of replacing the field,
            ' so the set keeps its attach and detach callbacks and they run for each item moved in
            ' or out.
            Me._B1A一般牌價.Assign(value)
        End Set
    End Property

    <Association(Name:="B0A製程科目_B2A面積牌價", Storage:="_B2A面積牌價", ThisKey:="製程序號", OtherKey:="製程序號")>
    Public Property B2A面積牌價() As EntitySet(Of B2A面積牌價)
        Get
            Return Me._B2A面積牌價
        End Get
        Set(ByVal value As EntitySet(Of B2A面積牌價))
            Me._B2A面積牌價.Assign(value)
        End Set
    End Property

    <Association(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B3A紙張牌價", ThisKey:="製程序號", OtherKey:="製程序號")>
    Public Property B3A紙張牌價() As EntitySet(Of B3A紙張牌價)
        Get
            Return Me._B3A紙張牌價
        End Get
        Set(ByVal value As EntitySet(Of B3A紙張牌價))
            Me._B3A紙張牌價.Assign(value)
        End Set
    End Property

    <Association(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B4A印刷牌價", ThisKey:="製程序號", OtherKey:="製程序號")>
    Public Property B4A印刷牌價() As EntitySet(Of B4A印刷牌價)
        Get
            Return Me._B4A印刷牌價
        End Get
        Set(ByVal value As EntitySet(Of B4A印刷牌價))
            Me._B4A印刷牌價.Assign(value)
        End Set
    End Property

    <Association(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_B5A裝訂牌價", ThisKey:="製程序號", OtherKey:="製程序號")>
    Public Property B5A裝訂牌價() As EntitySet(Of B5A裝訂牌價)
        Get
            Return Me._B5A裝訂牌價
        End Get
        Set(ByVal value As EntitySet(Of B5A裝訂牌價))
            Me._B5A裝訂牌價.Assign(value)
        End Set
    End Property
#End Region
#Region "NotifyPropertyChanged"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Overridable so a derived class can add to or replace the notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the event's backing delegate, Nothing while no handler is
        ' subscribed, so nothing is raised when no one listens.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing notification, each raise builds new arguments carrying the
            ' changed property's name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
#Region "Attach"

    ''' <summary>
    ''' Called by the set when a child is added. Raising changing marks this parent as modified;
    ''' setting the child's reference then runs the child's setter, which finds the reference
    ''' already pointing here and returns without adding the child a second time.
    ''' </summary>
    Private Sub attach_B1A一般牌價(ByVal entity As B1A一般牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Me
    End Sub
    ''' <summary>
    ''' Called by the set when a child is removed; clearing the reference detaches the child from
    ''' this parent.
    ''' </summary>
    Private Sub detach_B1A一般牌價(ByVal entity As B1A一般牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Nothing
    End Sub
    Private Sub attach_B2A面積牌價(ByVal entity As B2A面積牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Me
    End Sub
    Private Sub detach_B2A面積牌價(ByVal entity As B2A面積牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Nothing
    End Sub
    Private Sub attach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Me
    End Sub
    Private Sub detach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Nothing
    End Sub
    Private Sub attach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Me
    End Sub
    Private Sub detach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
        Me.SendPropertyChanging()
        entity.B0A製程科目 = Nothing
    End Sub
    Private Sub attach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
        Me.SendPropertyChanging()
        ' The B5A裝訂牌價 child is linked through its vB0A製程科目 property.
        entity.vB0A製程科目 = Me
    End Sub
    Private Sub detach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
        Me.SendPropertyChanging()
        entity.vB0A製程科目 = Nothing
    End Sub

#End Region
End Class


''' <summary>
''' Child entity mapped to dbo.B1A一般牌價; each row belongs to one B0A製程科目 through 製程序號.
''' </summary>
<Table(Name:="dbo.B1A一般牌價")>
Public Class B1A一般牌價
    Implements INotifyPropertyChanging
    Implements INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs =
        New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New
        ' Starts the reference empty, holding no entity and with HasLoadedOrAssignedValue false,
        ' so the key can be set directly until a parent is assigned or loaded.
        Me._B0A製程科目 = CType(Nothing, EntityRef(Of B0A製程科目))
    End Sub
    Private _一般序號 As Integer
    Private _製程序號 As Integer
    Private _工作類別 As String
    Private _單價依據 As Byte
    Private _銷售單價 As Decimal
    Private _基本量 As Integer
    Private _基本價 As Integer
    Private _順序 As System.Nullable(Of Integer)

    Private _B0A製程科目 As EntityRef(Of B0A製程科目)


#Region "Properties"
    <Column(Storage:="_一般序號", AutoSync:=AutoSync.OnInsert,
        DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 一般序號() As Integer
        Get
            Return Me._一般序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._一般序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._一般序號 = value
                Me.SendPropertyChanged("一般序號")
            End If
        End Set
    End Property

    <Column(Storage:="_製程序號", DBType:="Int NOT NULL")>
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As Integer)
            If (Me._製程序號 = value) = False Then
                ' Once a parent is loaded or assigned, the key may change only through the B0A製程科目
                ' property; writing the key directly would make key and reference disagree, so it
                ' throws instead. Setting an equal value skips this check.
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    <Column(Storage:="_工作類別", DBType:="NVarChar(100)")>
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property

    <Column(Storage:="_單價依據", DBType:="TinyInt NOT NULL")>
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set(ByVal value As Byte)
            If (Me._單價依據 = value) = False Then
                Me.SendPropertyChanging()
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Money column maps to Decimal, so prices keep exact decimal digits instead of binary
    ''' fractions.
    ''' </summary>
    <Column(Storage:="_銷售單價", DBType:="Money NOT NULL")>
    Public Property 銷售單價() As Decimal
        Get
            Return Me._銷售單價
        End Get
        Set(ByVal value As Decimal)
            If (Me._銷售單價 = value) = False Then
                Me.SendPropertyChanging()
                Me._銷售單價 = value
                Me.SendPropertyChanged("銷售單價")
            End If
        End Set
    End Property

    <Column(Storage:="_基本量", DBType:="Int NOT NULL")>
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set(ByVal value As Integer)
            If (Me._基本量 = value) = False Then
                Me.SendPropertyChanging()
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DBType:="Int NOT NULL")>
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Integer)
            If (Me._基本價 = value) = False Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._順序.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
#End Region

#Region "Assoc"
    ''' <summary>
    ''' Child side of the link. DeleteOnNull means setting this reference to Nothing marks the row
    ''' for deletion at submit time instead of leaving it without a parent.
    ''' </summary>
    <Association(Name:="B0A製程科目_B1A一般牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set(ByVal value As B0A製程科目)
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            ' Also proceeds when the reference is still unset, so a first assignment of the same
            ' parent object is wired up on both sides.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before removing from the old parent's set: Remove
                    ' runs detach, which sets this property to Nothing, and that call then finds
                    ' Nothing already stored and returns without removing again.
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.B1A一般牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding here runs the parent's attach, which sets this property to the same
                    ' parent; because the reference was stored just above, that nested call does
                    ' nothing.
                    value.B1A一般牌價.Add(Me)
                    ' Copies the parent's key into the field directly, skipping the key setter,
                    ' which would throw now that a reference is assigned.
                    Me._製程序號 = value.製程序號
                Else
                    ' Nothing assigned to an Integer field stores 0.
                    Me._製程序號 = Nothing
                End If
                Me.SendPropertyChanged("B0A製程科目")
            End If
        End Set
    End Property

#End Region
#Region "NotifyPropertyChanged"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region

End Class


End Namespace
