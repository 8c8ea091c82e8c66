' Maps five database tables (dbo.CB製程科目, dbo.PAM製程對應, Stock.VM1大圖配件, Stock.VM1材料基本價) to LINQ to
' SQL entity classes, and adds pricing helpers to VM1大圖配件 in a second partial block. Every column
' setter returns early when the value is unchanged; otherwise it raises PropertyChanging before
' writing the field and PropertyChanged after, so a DataContext tracking these objects can record
' the original state before the edit. Parent-to-child links use EntityRef on the child side and
' EntitySet on the parent side. VM1大圖配件's attach/detach callbacks set the child's back reference,
' and the child's reference setter then copies the parent key into its own key field, which keeps
' both sides of the link consistent. Once a reference is loaded or assigned, the matching key
' setter refuses direct edits, so keys must be changed through the reference properties.
Imports Vic
Imports Vic.Func

Namespace A3訂單

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CB製程科目")>  _
Partial Public Class CB製程科目
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every change-start notification of this class, because
    ''' PropertyChanging is raised without naming the property that is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序號 As Int32

    Private _製程 As String

    Private _順序 As Nullable(Of Int32)

    Private _加工類型 As Byte


    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' Identity primary key: the database generates the value, and AutoSync.OnInsert reads it back
    ''' into _序號 after a successful insert, so a new object holds 0 until submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序號() As Int32
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Int32)
            ' Comparing first means assigning the same value raises no events and the row is not
            ' marked as modified.
            If ((Me._序號 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程", DbType:="NVarChar(8)")>  _
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so a Nothing-to-Nothing
            ' assignment counts as no change, while Nothing versus an empty string counts as a
            ' change.
            If (String.Equals(Me._製程, value) = false) Then
                Me.SendPropertyChanging
                Me._製程 = value
                Me.SendPropertyChanged("製程")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Nullable(Of Int32)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Nullable.Equals treats two empty values as equal and an empty value versus 5 as
            ' different, so only a real change raises events.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property


    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte, so only 0 to 255 can be stored and Nothing cannot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工類型", DbType:="TinyInt NOT NULL")> _
    Public Property 加工類型() As Byte
        Get
            Return Me._加工類型
        End Get
        Set(ByVal value As Byte)
            If ((Me._加工類型 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._加工類型 = value
                Me.SendPropertyChanged("加工類型")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Raised by every setter before the field is written, with the shared empty-name argument.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden backing field of the event and holds Nothing while
        ' no handler is attached.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    ''' <summary>
    ''' Raised after the field is written, with a new argument that carries the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PAM製程對應")>  _
Partial Public Class PAM製程對應
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared across all instances of this class for the same reason as in CB製程科目: the change-start
    ''' event carries no property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Together with _CB序號 this forms the composite primary key; it is also the foreign key to the
    ''' VPP合版明細 row reached through _vPP合版V.
    ''' </summary>
    Private _PP序號 As Int32

    Private _CB序號 As Int32

    Private _價格另計 As Boolean

    Private _PW序號 As Nullable(Of Int32)

    ''' <summary>
    ''' Holds the referenced process-item row; the key that selects it is _CB序號 matched against
    ''' CB製程科目.序號.
    ''' </summary>
    Private _CB製程科目 As Global.System.Data.Linq.EntityRef(Of CB製程科目)

    Private _vPP合版V As Global.System.Data.Linq.EntityRef(Of VPP合版明細)

    ''' <summary>
    ''' Both references start empty and unassigned, so the key setters accept edits until a related
    ''' row is loaded or assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._CB製程科目 = New Global.System.Data.Linq.EntityRef(Of CB製程科目)()
        Me._vPP合版V = New Global.System.Data.Linq.EntityRef(Of VPP合版明細)()
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property PP序號() As Int32
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._PP序號 = value) _
                = false) Then
                ' After the related row is loaded or assigned, the key must follow that reference;
                ' changing it here throws ForeignKeyReferenceAlreadyHasValueException, so use
                ' vPP合版V to switch rows.
                If Me._vPP合版V.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CB序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property CB序號() As Int32
        Get
            Return Me._CB序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._CB序號 = value) _
                = false) Then
                ' Same guard as for PP序號: once v製程科目 has a loaded or assigned value, assign a
                ' different CB製程科目 through v製程科目 instead of editing CB序號.
                If Me._CB製程科目.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CB序號 = value
                Me.SendPropertyChanged("CB序號")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格另計", DbType:="Bit NOT NULL")> _
    Public Property 價格另計() As Boolean
        Get
            Return Me._價格另計
        End Get
        Set(ByVal value As Boolean)
            If ((Me._價格另計 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._價格另計 = value
                Me.SendPropertyChanged("價格另計")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Nullable key column with no association mapped in this class, so changing it needs no
    ''' reference guard.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PW序號", DbType:="Int")> _
    Public Property PW序號() As Nullable(Of Int32)
        Get
            Return Me._PW序號
        End Get
        Set(ByVal value As Nullable(Of Int32))
            If (Me._PW序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PW序號 = value
                Me.SendPropertyChanged("PW序號")
            End If
        End Set
    End Property


    ''' <summary>
    ''' DeleteOnNull means that when this reference is set to Nothing, LINQ to SQL deletes this
    ''' mapping row on submit instead of leaving it orphaned; the database rule cascades deletes
    ''' from CB製程科目 as well.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CB製程科目_PAM製程對應", Storage:="_CB製程科目", ThisKey:="CB序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")> _
    Public Property v製程科目() As CB製程科目
        Get
            Return Me._CB製程科目.Entity
        End Get
        Set(ByVal value As CB製程科目)
            ' Unlike vPP合版V, this setter only swaps the referenced entity; it does not copy 序號
            ' into _CB序號 and updates no collection on the other side.
            If (Object.Equals(Me._CB製程科目.Entity, value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._CB製程科目.Entity = value
                Me.SendPropertyChanged("v製程科目")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Links each mapping row to its VPP合版明細 parent by PP序號; the parent exposes the reverse side as
    ''' its db製程對應 collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP合版明細_PAM製程對應", Storage:="_vPP合版V", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=true)> _
    Public Property vPP合版V() As VPP合版明細
        Get
            Return Me._vPP合版V.Entity
        End Get
        Set(ByVal value As VPP合版明細)
            Dim previousValue As VPP合版明細 = Me._vPP合版V.Entity
            ' The OrElse branch lets an assignment run even when old and new values are equal (for
            ' example both Nothing) if the reference was never loaded, so the reference becomes
            ' marked as assigned.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._vPP合版V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If ((Not (previousValue) Is Nothing) _
                            = true) Then
                    ' The reference is cleared before leaving the old parent's collection, so any
                    ' call that re-enters this setter during Remove finds nothing left to detach.
                    Me._vPP合版V.Entity = Nothing
                    previousValue.db製程對應.Remove(Me)
                End If
                Me._vPP合版V.Entity = value
                If ((Not (value) Is Nothing) _
                            = true) Then
                    ' The row joins the new parent's collection before the key is copied, so both
                    ' sides agree on the relationship before PropertyChanged is raised.
                    value.db製程對應.Add(Me)
                    ' The field is written directly because the PP序號 setter would now throw, since
                    ' the reference is assigned; for example, a parent with PP序號 37 makes _PP序號
                    ' 37.
                    Me._PP序號 = value.PP序號
                Else
                    ' Nothing in an Int32 field stores 0, so a detached row carries key 0 until a
                    ' new parent is assigned.
                    Me._PP序號 = Nothing
                End If
                Me.SendPropertyChanged("vPP合版V")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.VM1大圖配件")> _
Partial Public Class VM1大圖配件
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Single shared empty-name argument for change-start events of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Primary key, not database-generated, so it must be set before insert; the four child
    ''' collections join on this value.
    ''' </summary>
    Private _序號 As Int32

    Private _料號 As String

    Private _品名規格 As String

    Private _分類 As String

    Private _單位 As String

    Private _備註 As String

    ''' <summary>
    ''' Nullable, so an empty value stays distinct from 0.
    ''' </summary>
    Private _進位才數 As Nullable(Of Int32)

    ''' <summary>
    ''' Byte-backed code; this column and 計價方法 are NOT NULL, so both default to 0 on a new object.
    ''' </summary>
    Private _出庫類別 As Byte

    ''' <summary>
    ''' Raw stored code; 計價方法E in the partial block below exposes it as an enum.
    ''' </summary>
    Private _計價方法 As Byte

    Private _組件 As Boolean

    Private _禁止單買 As Boolean

    ''' <summary>
    ''' Child rows keyed by this row's 序號; read through the position-based Get基本價 below.
    ''' </summary>
    Private _db材料基本價 As Global.System.Data.Linq.EntitySet(Of VM1材料基本價)

    ''' <summary>
    ''' Child rows keyed by this row's 序號; read through the position-based Get單價 below.
    ''' </summary>
    Private _db材料單價 As Global.System.Data.Linq.EntitySet(Of VM1材料單價)

    ''' <summary>
    ''' Component rows whose M1序號P column points at this row.
    ''' </summary>
    Private _db材料配方 As Global.System.Data.Linq.EntitySet(Of M3材料組件)

    ''' <summary>
    ''' Processing rows whose M1序號 column points at this row.
    ''' </summary>
    Private _db配件加工 As Global.System.Data.Linq.EntitySet(Of MPW配件加工)

    ''' <summary>
    ''' Each EntitySet receives an attach and a detach callback. EntitySet calls them when a child
    ''' is added or removed, and they keep the child's back reference pointing at this row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._db材料基本價 = New Global.System.Data.Linq.EntitySet(Of VM1材料基本價)(AddressOf Me.attach_db材料基本價, AddressOf Me.detach_db材料基本價)
        Me._db材料單價 = New Global.System.Data.Linq.EntitySet(Of VM1材料單價)(AddressOf Me.attach_db材料單價, AddressOf Me.detach_db材料單價)
        Me._db材料配方 = New Global.System.Data.Linq.EntitySet(Of M3材料組件)(AddressOf Me.attach_db材料配方, AddressOf Me.detach_db材料配方)
        Me._db配件加工 = New Global.System.Data.Linq.EntitySet(Of MPW配件加工)(AddressOf Me.attach_db配件加工, AddressOf Me.detach_db配件加工)
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 序號() As Int32
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._序號 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._料號, value) = false) Then
                Me.SendPropertyChanging
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = false) Then
                Me.SendPropertyChanging
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(8)")> _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類, value) = false) Then
                Me.SendPropertyChanging
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進位才數", DbType:="Int")> _
    Public Property 進位才數() As Nullable(Of Int32)
        Get
            Return Me._進位才數
        End Get
        Set(ByVal value As Nullable(Of Int32))
            If (Me._進位才數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進位才數 = value
                Me.SendPropertyChanged("進位才數")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫類別", DbType:="TinyInt NOT NULL")> _
    Public Property 出庫類別() As Byte
        Get
            Return Me._出庫類別
        End Get
        Set(ByVal value As Byte)
            If ((Me._出庫類別 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._出庫類別 = value
                Me.SendPropertyChanged("出庫類別")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方法", DbType:="TinyInt NOT NULL")> _
    Public Property 計價方法() As Byte
        Get
            Return Me._計價方法
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價方法 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._計價方法 = value
                Me.SendPropertyChanged("計價方法")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組件", DbType:="Bit NOT NULL")> _
    Public Property 組件() As Boolean
        Get
            Return Me._組件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._組件 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._組件 = value
                Me.SendPropertyChanged("組件")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_禁止單買", DbType:="Bit NOT NULL")> _
    Public Property 禁止單買() As Boolean
        Get
            Return Me._禁止單買
        End Get
        Set(ByVal value As Boolean)
            If ((Me._禁止單買 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._禁止單買 = value
                Me.SendPropertyChanged("禁止單買")
            End If
        End Set
    End Property


    ''' <summary>
    ''' One-to-many link: ThisKey 序號 on this row matches 序號 on each VM1材料基本價 row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VM1大圖配件_VM1材料基本價", Storage:="_db材料基本價", ThisKey:="序號", OtherKey:="序號")> _
    Public Property db材料基本價() As Global.System.Data.Linq.EntitySet(Of VM1材料基本價)
        Get
            Return Me._db材料基本價
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of VM1材料基本價))
            ' Assign replaces the set's contents with the given items rather than swapping the
            ' collection object, so the constructor's attach and detach callbacks still run for
            ' each change.
            Me._db材料基本價.Assign(value)
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VM1大圖配件_VM1材料單價", Storage:="_db材料單價", ThisKey:="序號", OtherKey:="序號")> _
    Public Property db材料單價() As Global.System.Data.Linq.EntitySet(Of VM1材料單價)
        Get
            Return Me._db材料單價
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of VM1材料單價))
            Me._db材料單價.Assign(value)
        End Set
    End Property


    ''' <summary>
    ''' The child side of this link is keyed by M1序號P and exposes it as vM1組件.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VM1大圖配件_M3材料組件", Storage:="_db材料配方", ThisKey:="序號", OtherKey:="M1序號P")> _
    Public Property db材料配方() As Global.System.Data.Linq.EntitySet(Of M3材料組件)
        Get
            Return Me._db材料配方
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of M3材料組件))
            Me._db材料配方.Assign(value)
        End Set
    End Property


    ''' <summary>
    ''' The child side is keyed by M1序號 and points back through v大圖配件.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VM1大圖配件_MPW配件加工", Storage:="_db配件加工", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property db配件加工() As Global.System.Data.Linq.EntitySet(Of MPW配件加工)
        Get
            Return Me._db配件加工
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of MPW配件加工))
            Me._db配件加工.Assign(value)
        End Set
    End Property


    ''' <summary>
    ''' Raised before any column of this row changes, and also when a child joins or leaves one of
    ''' the collections.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Also called by the attach and detach callbacks, so adding or removing a child counts as a
    ''' change to this row for tracking.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Setting the child's back reference runs that child's reference setter. For VM1材料基本價 this
    ''' copies this row's 序號 into the child's 序號, which keeps the join key consistent.
    ''' </summary>
    Private Sub attach_db材料基本價(ByVal entity As VM1材料基本價)
        Me.SendPropertyChanging
        entity.v大圖配件 = Me
    End Sub


    ''' <summary>
    ''' Setting the back reference to Nothing runs the child's setter. For VM1材料基本價 that setter has
    ''' already cleared its reference before calling Remove, so this nested assignment finds no
    ''' change and returns.
    ''' </summary>
    Private Sub detach_db材料基本價(ByVal entity As VM1材料基本價)
        Me.SendPropertyChanging
        entity.v大圖配件 = Nothing
    End Sub

    ''' <summary>
    ''' Same linking as attach_db材料基本價, applied to unit-price rows.
    ''' </summary>
    Private Sub attach_db材料單價(ByVal entity As VM1材料單價)
        Me.SendPropertyChanging
        entity.v大圖配件 = Me
    End Sub


    ''' <summary>
    ''' Clears the unit-price row's back reference when it leaves db材料單價.
    ''' </summary>
    Private Sub detach_db材料單價(ByVal entity As VM1材料單價)
        Me.SendPropertyChanging
        entity.v大圖配件 = Nothing
    End Sub


    ''' <summary>
    ''' The component row's back reference is named vM1組件 rather than v大圖配件.
    ''' </summary>
    Private Sub attach_db材料配方(ByVal entity As M3材料組件)
        Me.SendPropertyChanging
        entity.vM1組件 = Me
    End Sub


    ''' <summary>
    ''' Clears the component row's vM1組件 when it leaves db材料配方.
    ''' </summary>
    Private Sub detach_db材料配方(ByVal entity As M3材料組件)
        Me.SendPropertyChanging
        entity.vM1組件 = Nothing
    End Sub


    ''' <summary>
    ''' Links a processing row to this accessory through its v大圖配件 reference.
    ''' </summary>
    Private Sub attach_db配件加工(ByVal entity As MPW配件加工)
        Me.SendPropertyChanging
        entity.v大圖配件 = Me
    End Sub


    ''' <summary>
    ''' Clears the processing row's back reference when it leaves db配件加工.
    ''' </summary>
    Private Sub detach_db配件加工(ByVal entity As MPW配件加工)
        Me.SendPropertyChanging
        entity.v大圖配件 = Nothing
    End Sub

End Class


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.VM1材料基本價")> _
Partial Public Class VM1材料基本價
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared empty-name argument for this class's change-start events.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Part of the composite key with 等級B and also the foreign key to VM1大圖配件.序號; v大圖配件 sets it
    ''' automatically.
    ''' </summary>
    Private _序號 As Int32

    ''' <summary>
    ''' Second part of the primary key, so one accessory can have one base price per 等級B value.
    ''' </summary>
    Private _等級B As String

    ''' <summary>
    ''' SmallMoney maps to Decimal; the column is NOT NULL, so the property cannot hold Nothing.
    ''' </summary>
    Private _基本價 As Decimal

    Private _v大圖配件 As Global.System.Data.Linq.EntityRef(Of VM1大圖配件)

    Public Sub New()
        MyBase.New()
        ' Starts with no parent, so 序號 can be set directly until a parent is loaded or assigned.
        Me._v大圖配件 = New Global.System.Data.Linq.EntityRef(Of VM1大圖配件)()
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 序號() As Int32
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._序號 = value) _
                = false) Then
                ' Once a parent is loaded or assigned, 序號 must match it; a direct edit would break
                ' that, so it throws and callers must reassign v大圖配件 instead.
                If Me._v大圖配件.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property


    ''' <summary>
    ''' NVarChar(128) key part; String.Equals below makes Nothing and Nothing count as unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級B", DbType:="NVarChar(128)", IsPrimaryKey:=true)> _
    Public Property 等級B() As String
        Get
            Return Me._等級B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級B, value) = false) Then
                Me.SendPropertyChanging
                Me._等級B = value
                Me.SendPropertyChanged("等級B")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Equal decimals such as 1.50 and 1.5 compare as equal here, so rewriting one with the other
    ''' raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價() As Decimal
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._基本價 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Child side of VM1大圖配件.db材料基本價. Assigning here and adding to that collection both end in this
    ''' setter, through the attach callback.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VM1大圖配件_VM1材料基本價", Storage:="_v大圖配件", ThisKey:="序號", OtherKey:="序號", IsForeignKey:=true)> _
    Public Property v大圖配件() As VM1大圖配件
        Get
            Return Me._v大圖配件.Entity
        End Get
        Set(ByVal value As VM1大圖配件)
            Dim previousValue As VM1大圖配件 = Me._v大圖配件.Entity
            ' The OrElse allows an initial assignment of Nothing to run, so the reference becomes
            ' marked as assigned.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._v大圖配件.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If ((Not (previousValue) Is Nothing) _
                            = true) Then
                    ' Clearing first matters: Remove calls the parent's detach_db材料基本價, which sets
                    ' this property to Nothing again, and with the reference already empty and
                    ' assigned that nested call changes nothing.
                    Me._v大圖配件.Entity = Nothing
                    previousValue.db材料基本價.Remove(Me)
                End If
                Me._v大圖配件.Entity = value
                If ((Not (value) Is Nothing) _
                            = true) Then
                    ' Adds this row to the new parent's collection so both sides list the link.
                    value.db材料基本價.Add(Me)
                    ' Copies the parent key straight into the field, bypassing the guarded setter;
                    ' a parent with 序號 105 gives this row 序號 105.
                    Me._序號 = value.序號
                Else
                    ' Assigning Nothing to an Int32 stores 0, so a row without a parent carries 序號
                    ' 0.
                    Me._序號 = Nothing
                End If
                Me.SendPropertyChanged("v大圖配件")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace

Namespace A3訂單
Partial Public Class VM1大圖配件
    ''' <summary>
    ''' Passes the stored 計價方法 byte to EnumParse and returns the result as an E4_計價方法 value; it is
    ''' read-only, so changes must go through 計價方法.
    ''' </summary>
    Public ReadOnly Property 計價方法E() As frm.A1.E4_計價方法
        Get
            Return EnumParse(Of frm.A1.E4_計價方法)(Me.計價方法)
        End Get
    End Property

    ''' <summary>
    ''' pno is 1-based, from 1 to 16. Any other value returns Nothing, which a Decimal function
    ''' returns as 0. Otherwise it reads the unit price at position pno - 1 in db材料單價, so pno 3
    ''' reads the third row in the set's current order, and the set must hold at least pno rows.
    ''' </summary>
    Function Get單價(pno As Integer) As Decimal
        If pno < 1 OrElse pno > 16 Then Return Nothing
        Return db材料單價(pno - 1).單價
    End Function
    ''' <summary>
    ''' Same 1-to-16 position rule as Get單價, applied to db材料基本價. The result therefore depends on the
    ''' order of the loaded base-price rows, not on their 等級B values.
    ''' </summary>
    Function Get基本價(pno As Integer) As Decimal
        If pno < 1 OrElse pno > 16 Then Return Nothing
        Return db材料基本價(pno - 1).基本價
    End Function

End Class

End Namespace
