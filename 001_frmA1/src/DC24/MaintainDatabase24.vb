' Maps four SQL Server tables to LINQ to SQL entity classes. Each property holds one column, and
' attributes declare the column types, keys and associations. A PA9轉發製程 row points to a PA8轉發係數
' row through PP序號 and to a B0A製程科目 row through 製程序號, and PA8轉發係數 holds the matching child
' collection. The child's reference setters and the parent's attach and detach callbacks call into
' each other, so both ends and the foreign key field stay in step. The first three classes raise
' PropertyChanging before a field is written and PropertyChanged after it, so a DataContext can
' track edits without keeping copies. LV3A紙張廠商預設 raises nothing and declares no key, so it only
' serves reads.
Option Strict Off

Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC24

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PA9轉發製程")>
    Partial Public Class PA9轉發製程
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every instance shares this object and passes it on each PropertyChanging event, so no
        ''' event args are allocated per edit. Because the property name is empty, handlers learn
        ''' only that something on the entity is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field of the identity key. It stays 0 on a new entity until an insert, when
        ''' AutoSync.OnInsert makes LINQ to SQL read the database value back into it.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Foreign key to PA8轉發係數. The vPA8轉發係數 setter writes this field directly to keep it equal
        ''' to the referenced row's PP序號, and writes 0 when the reference is cleared.
        ''' </summary>
        Private _PP序號 As Integer

        ''' <summary>
        ''' Foreign key to B0A製程科目, kept in step by the vB0A製程科目 setter in the same way as _PP序號.
        ''' </summary>
        Private _製程序號 As Integer

        Private _廠商代號 As String

        Private _計算數量 As Boolean

        Private _基本價 As Integer

        Private _扣庫存料 As Boolean

        Private _牌價序號 As Integer

        ''' <summary>
        ''' Holds the referenced B0A製程科目 row. A default EntityRef reports HasLoadedOrAssignedValue
        ''' as False until a value is loaded or assigned, and both the key setter and the reference
        ''' setter test that flag.
        ''' </summary>
        Private _vB0A製程科目 As EntityRef(Of B0A製程科目)

        ''' <summary>
        ''' Same role as _vB0A製程科目, paired with _PP序號 and the PA8轉發係數 table.
        ''' </summary>
        Private _vPA8轉發係數 As EntityRef(Of PA8轉發係數)

#Region "可延伸項目"
        Partial Private Sub OnLoaded()
        End Sub

        Partial Private Sub OnValidate(action As ChangeAction)
        End Sub

        Partial Private Sub OnCreated()
        End Sub

#End Region
        ''' <summary>
        ''' Resets both references to empty EntityRef values, then runs the OnCreated hook. A
        ''' partial class elsewhere may implement that hook; with no implementation the call does
        ''' nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._vB0A製程科目 = CType(Nothing, EntityRef(Of B0A製程科目))
            Me._vPA8轉發係數 = CType(Nothing, EntityRef(Of PA8轉發係數))
            Me.OnCreated()
        End Sub

        ''' <summary>
        ''' IsDbGenerated makes LINQ to SQL leave this column out of the INSERT and take the value
        ''' the database assigns, so setting it on a new entity does not decide the stored key.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序 As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                ' The equality guard skips both notifications and the write when the value is
                ' unchanged, so assigning the same number leaves the entity unmarked for update.
                If ((Me._序 = value) _
                            = False) Then
                    ' Raised before the field changes, so a tracking DataContext can record the
                    ' entity as modified while the old value is still in place. Every setter below
                    ' keeps the same order.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>
        Public Property PP序號 As Integer
            Get
                Return Me._PP序號
            End Get
            Set(value As Integer)
                If ((Me._PP序號 = value) _
                            = False) Then
                    ' Once the PA8轉發係數 reference is loaded or assigned, the key may only change
                    ' through vPA8轉發係數. For example, after reading vPA8轉發係數 on a row whose PP序號 is
                    ' 5, setting PP序號 to 6 throws, so the key and the reference cannot disagree.
                    If Me._vPA8轉發係數.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>
        Public Property 製程序號 As Integer
            Get
                Return Me._製程序號
            End Get
            Set(value As Integer)
                If ((Me._製程序號 = value) _
                            = False) Then
                    ' Same rule as PP序號: while the B0A製程科目 reference is present, change the key by
                    ' assigning vB0A製程科目 instead.
                    If Me._vB0A製程科目.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The mapping declares this column non-nullable. The shared String.Equals in the setter
        ''' still compares safely when either side is Nothing, so the setter itself accepts Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商代號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算數量", DbType:="Bit NOT NULL")>
        Public Property 計算數量 As Boolean
            Get
                Return Me._計算數量
            End Get
            Set(value As Boolean)
                If ((Me._計算數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計算數量 = value
                    Me.SendPropertyChanged("計算數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>
        Public Property 基本價 As Integer
            Get
                Return Me._基本價
            End Get
            Set(value As Integer)
                If ((Me._基本價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣庫存料", DbType:="Bit NOT NULL")>
        Public Property 扣庫存料 As Boolean
            Get
                Return Me._扣庫存料
            End Get
            Set(value As Boolean)
                If ((Me._扣庫存料 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣庫存料 = value
                    Me.SendPropertyChanged("扣庫存料")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價序號", DbType:="Int NOT NULL")>
        Public Property 牌價序號 As Integer
            Get
                Return Me._牌價序號
            End Get
            Set(value As Integer)
                If ((Me._牌價序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._牌價序號 = value
                    Me.SendPropertyChanged("牌價序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Child side of the link to B0A製程科目 by 製程序號. With DeleteOnNull, setting this reference to
        ''' Nothing on a tracked row makes LINQ to SQL delete the row at SubmitChanges rather than
        ''' save it with a 0 key. DeleteRule only matters when the schema is created from the
        ''' mapping.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_PA9轉發製程", Storage:="_vB0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property vB0A製程科目 As B0A製程科目
            Get
                Return Me._vB0A製程科目.Entity
            End Get
            Set(value As B0A製程科目)
                ' Captures the old parent before anything changes, because it must be detached
                ' after the reference is cleared.
                Dim previousValue As B0A製程科目 = Me._vB0A製程科目.Entity
                ' Proceeds when the parent differs, or when nothing has been loaded or assigned
                ' yet. In the second case even assigning Nothing runs through, which marks the
                ' reference as assigned and sets 製程序號 to 0.
                If ((Object.Equals(previousValue, value) _
                            = False) _
                            OrElse (Me._vB0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' The reference is cleared before this row leaves the old parent's
                        ' collection. Any call back into this setter from that collection then
                        ' finds the reference already Nothing and stops at the guard instead of
                        ' recursing.
                        Me._vB0A製程科目.Entity = Nothing
                        previousValue.dbPA9轉發製程.Remove(Me)
                    End If
                    Me._vB0A製程科目.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' This row joins the new parent's collection only after the reference is
                        ' set. A callback from that collection that assigns the same parent again
                        ' therefore finds no change.
                        value.dbPA9轉發製程.Add(Me)
                        ' Writes the backing field, not the 製程序號 property, because that setter
                        ' would throw now that the reference is assigned. As a result, no
                        ' PropertyChanged is raised for 製程序號 itself. Example: assigning a parent
                        ' whose 製程序號 is 12 gives this row a 製程序號 of 12.
                        Me._製程序號 = value.製程序號
                    Else
                        ' With no parent the key falls back to 0. Combined with DeleteOnNull, a
                        ' tracked row is then slated for deletion rather than saved with that
                        ' value.
                        Me._製程序號 = 0
                    End If
                    Me.SendPropertyChanged("vB0A製程科目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Child side of the PA8轉發係數 link by PP序號, with the same DeleteOnNull behaviour.
        ''' PA8轉發係數.dbPA9轉發製程 is the other end of this association.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PA8轉發係數_PA9轉發製程", Storage:="_vPA8轉發係數", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property vPA8轉發係數 As PA8轉發係數
            Get
                Return Me._vPA8轉發係數.Entity
            End Get
            Set(value As PA8轉發係數)
                Dim previousValue As PA8轉發係數 = Me._vPA8轉發係數.Entity
                If ((Object.Equals(previousValue, value) _
                            = False) _
                            OrElse (Me._vPA8轉發係數.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._vPA8轉發係數.Entity = Nothing
                        ' The round trip can be traced in this file. Removing from
                        ' previousValue.dbPA9轉發製程 calls its detach_dbPA9轉發製程, which assigns
                        ' Nothing back to this property. That nested call stops at the guard
                        ' because the reference was cleared first.
                        previousValue.dbPA9轉發製程.Remove(Me)
                    End If
                    Me._vPA8轉發係數.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Adding calls PA8轉發係數.attach_dbPA9轉發製程, which assigns this same parent
                        ' back to vPA8轉發係數. Since Entity already equals value, that nested call
                        ' does nothing further.
                        value.dbPA9轉發製程.Add(Me)
                        ' Example: assigning a PA8轉發係數 whose PP序號 is 7 sets this row's _PP序號 to 7
                        ' without going through the throwing PP序號 setter.
                        Me._PP序號 = value.PP序號
                    Else
                        Me._PP序號 = 0
                    End If
                    Me.SendPropertyChanged("vPA8轉發係數")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangingEvent is the hidden field that VB creates for the PropertyChanging
        ''' event. Checking it for Nothing raises the event only when some handler, such as a
        ''' DataContext change tracker, has subscribed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Unlike the changing notification, this allocates new args that carry the property name,
        ''' so handlers can tell which property changed. The association setters pass the navigation
        ''' property name, not the key name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PA8轉發係數")>
    Partial Public Class PA8轉發係數
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same shared empty args as in PA9轉發製程; each class keeps its own copy.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Primary key supplied by the caller rather than by the database. Child rows copy this
        ''' value into their own PP序號.
        ''' </summary>
        Private _PP序號 As Integer

        ''' <summary>
        ''' Decimal(5,2) allows at most three digits before the point, so the largest storable value
        ''' is 999.99. 製程毛利率 has the same range.
        ''' </summary>
        Private _毛利率 As Decimal

        Private _每件公斤 As Decimal

        ''' <summary>
        ''' Decimal(5,3) is narrower than 每件公斤 before the point: the largest storable value is
        ''' 99.999.
        ''' </summary>
        Private _配件公斤 As Decimal

        ''' <summary>
        ''' 磅數係數, 規格係數 and 數量係數 are all Decimal(9,5): four digits before the point and five after,
        ''' up to 9999.99999.
        ''' </summary>
        Private _磅數係數 As Decimal

        Private _規格係數 As Decimal

        Private _數量係數 As Decimal

        Private _製程毛利率 As Decimal

        Private _模數 As Integer

        ''' <summary>
        ''' Collection of PA9轉發製程 rows whose PP序號 equals this row's. It is created once in the
        ''' constructor, and the property setter refills it rather than replacing it.
        ''' </summary>
        Private _dbPA9轉發製程 As EntitySet(Of PA9轉發製程)

#Region "可延伸項目"
        Partial Private Sub OnLoaded()
        End Sub

        Partial Private Sub OnValidate(action As ChangeAction)
        End Sub

        Partial Private Sub OnCreated()
        End Sub

#End Region
        Public Sub New()
            MyBase.New()
            ' Passes attach_dbPA9轉發製程 and detach_dbPA9轉發製程 to the EntitySet as its add and remove
            ' callbacks. This is how adding or removing a child here updates that child's vPA8轉發係數
            ' and PP序號.
            Me._dbPA9轉發製程 = New EntitySet(Of PA9轉發製程)(New Action(Of PA9轉發製程)(AddressOf Me.attach_dbPA9轉發製程), New Action(Of PA9轉發製程)(AddressOf Me.detach_dbPA9轉發製程))
            Me.OnCreated()
        End Sub

        ''' <summary>
        ''' Changing this key does not touch the rows in dbPA9轉發製程; their own PP序號 fields keep the
        ''' old value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property PP序號 As Integer
            Get
                Return Me._PP序號
            End Get
            Set(value As Integer)
                If ((Me._PP序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_毛利率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 毛利率 As Decimal
            Get
                Return Me._毛利率
            End Get
            Set(value As Decimal)
                If ((Me._毛利率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._毛利率 = value
                    Me.SendPropertyChanged("毛利率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每件公斤", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 每件公斤 As Decimal
            Get
                Return Me._每件公斤
            End Get
            Set(value As Decimal)
                If ((Me._每件公斤 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._每件公斤 = value
                    Me.SendPropertyChanged("每件公斤")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件公斤", DbType:="Decimal(5,3) NOT NULL")>
        Public Property 配件公斤 As Decimal
            Get
                Return Me._配件公斤
            End Get
            Set(value As Decimal)
                If ((Me._配件公斤 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._配件公斤 = value
                    Me.SendPropertyChanged("配件公斤")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數係數", DbType:="Decimal(9,5) NOT NULL")>
        Public Property 磅數係數 As Decimal
            Get
                Return Me._磅數係數
            End Get
            Set(value As Decimal)
                If ((Me._磅數係數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數係數 = value
                    Me.SendPropertyChanged("磅數係數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格係數", DbType:="Decimal(9,5) NOT NULL")>
        Public Property 規格係數 As Decimal
            Get
                Return Me._規格係數
            End Get
            Set(value As Decimal)
                If ((Me._規格係數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._規格係數 = value
                    Me.SendPropertyChanged("規格係數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量係數", DbType:="Decimal(9,5) NOT NULL")>
        Public Property 數量係數 As Decimal
            Get
                Return Me._數量係數
            End Get
            Set(value As Decimal)
                If ((Me._數量係數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量係數 = value
                    Me.SendPropertyChanged("數量係數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程毛利率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 製程毛利率 As Decimal
            Get
                Return Me._製程毛利率
            End Get
            Set(value As Decimal)
                If ((Me._製程毛利率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製程毛利率 = value
                    Me.SendPropertyChanged("製程毛利率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Int NOT NULL")>
        Public Property 模數 As Integer
            Get
                Return Me._模數
            End Get
            Set(value As Integer)
                If ((Me._模數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Parent side of the association used by PA9轉發製程.vPA8轉發係數. It is not marked as the foreign
        ''' key, so the column value lives on the child.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PA8轉發係數_PA9轉發製程", Storage:="_dbPA9轉發製程", ThisKey:="PP序號", OtherKey:="PP序號")>
        Public Property dbPA9轉發製程 As EntitySet(Of PA9轉發製程)
            Get
                Return Me._dbPA9轉發製程
            End Get
            Set(value As EntitySet(Of PA9轉發製程))
                ' Assign replaces the contents of the existing collection with the given items
                ' instead of swapping instances. The callbacks wired in the constructor therefore
                ' stay in effect.
                Me._dbPA9轉發製程.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' Called by the EntitySet when a child is added. Marks this parent as changing, then
        ''' points the child at this row. Through the child's reference setter, that also copies
        ''' this row's PP序號 into the child.
        ''' </summary>
        Private Sub attach_dbPA9轉發製程(entity As PA9轉發製程)
            Me.SendPropertyChanging()
            entity.vPA8轉發係數 = Me
        End Sub

        ''' <summary>
        ''' Called by the EntitySet when a child is removed. Clearing the child's reference sets its
        ''' PP序號 to 0, and under DeleteOnNull a tracked child removed this way is deleted at
        ''' SubmitChanges.
        ''' </summary>
        Private Sub detach_dbPA9轉發製程(entity As PA9轉發製程)
            Me.SendPropertyChanging()
            entity.vPA8轉發係數 = Nothing
        End Sub

    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.BXD紙張成本預定")>
    Partial Public Class BXD紙張成本預定
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' 紙張序號, 廠商代號 and 預定日期 together form the primary key, so a row is identified only by all
        ''' three. LINQ to SQL rejects changes to key members of a tracked entity when changes are
        ''' submitted, so moving a row to another key means deleting it and inserting a new one.
        ''' </summary>
        Private _紙張序號 As Integer

        Private _廠商代號 As String

        Private _預定日期 As Date

        Private _單價 As Decimal

        Private _折扣比 As Integer

#Region "可延伸項目"
        Partial Private Sub OnLoaded()
        End Sub

        Partial Private Sub OnValidate(action As ChangeAction)
        End Sub

        Partial Private Sub OnCreated()
        End Sub

#End Region
        ''' <summary>
        ''' There are no associations to set up, so the constructor only runs the OnCreated hook.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.OnCreated()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property 紙張序號 As Integer
            Get
                Return Me._紙張序號
            End Get
            Set(value As Integer)
                If ((Me._紙張序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._紙張序號 = value
                    Me.SendPropertyChanged("紙張序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' String.Equals in this setter is ordinal and case-sensitive. Two codes differing only in
        ''' letter case therefore count as a change here, even where the database collation may
        ''' treat them as equal.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
        Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商代號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The SQL Date type stores no time of day, so a value with a time part is saved as its
        ''' date only. Compare keys in memory by their date alone.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預定日期", DbType:="Date NOT NULL", IsPrimaryKey:=True)>
        Public Property 預定日期 As Date
            Get
                Return Me._預定日期
            End Get
            Set(value As Date)
                If ((Me._預定日期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._預定日期 = value
                    Me.SendPropertyChanged("預定日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Decimal, and the SQL money type keeps four decimal places.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>
        Public Property 單價 As Decimal
            Get
                Return Me._單價
            End Get
            Set(value As Decimal)
                If ((Me._單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣比", DbType:="Int NOT NULL")>
        Public Property 折扣比 As Integer
            Get
                Return Me._折扣比
            End Get
            Set(value As Integer)
                If ((Me._折扣比 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣比 = value
                    Me.SendPropertyChanged("折扣比")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LV3A紙張廠商預設")>
    Partial Public Class LV3A紙張廠商預設

        ''' <summary>
        ''' Setters in LV3A紙張廠商預設 only store the value. The class implements neither change
        ''' interface and its mapping names no primary key, so LINQ to SQL can read rows into it but
        ''' refuses to insert, update or delete them.
        ''' </summary>
        Private _紙張序號 As Integer

        Private _廠商代號 As String

        Private _預定日期 As Date

        ''' <summary>
        ''' Shares the column name used by B0A製程科目 and PA9轉發製程, but no association is declared here,
        ''' so no related row is loaded with it.
        ''' </summary>
        Private _製程序號 As Integer

        Private _磅數 As String

        Private _紙別名稱 As String

        Private _來紙規格 As String

        Private _來紙尺寸 As String

        Private _基重 As String

        Private _令重 As Decimal

        Private _價別 As Byte

        Private _單價 As Decimal

        Private _折扣比 As Integer

        Private _單位 As Byte

        Private _預定單價 As System.Nullable(Of Decimal)

        Private _預定折扣比 As System.Nullable(Of Integer)

        Private _BXD2單價 As Decimal

        Private _BXD2折扣比 As Integer

#Region "可延伸項目"
        Partial Private Sub OnLoaded()
        End Sub

        Partial Private Sub OnValidate(action As ChangeAction)
        End Sub

        Partial Private Sub OnCreated()
        End Sub

#End Region
        ''' <summary>
        ''' Only runs OnCreated; there are no references or collections to initialise.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.OnCreated()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張序號", DbType:="Int NOT NULL")>
        Public Property 紙張序號 As Integer
            Get
                Return Me._紙張序號
            End Get
            Set(value As Integer)
                ' With no events raised in this class, the equality check only decides whether the
                ' field is written.
                If ((Me._紙張序號 = value) _
                            = False) Then
                    Me._紙張序號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商代號, value) _
                            = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預定日期", DbType:="Date NOT NULL")>
        Public Property 預定日期 As Date
            Get
                Return Me._預定日期
            End Get
            Set(value As Date)
                If ((Me._預定日期 = value) _
                            = False) Then
                    Me._預定日期 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>
        Public Property 製程序號 As Integer
            Get
                Return Me._製程序號
            End Get
            Set(value As Integer)
                If ((Me._製程序號 = value) _
                            = False) Then
                    Me._製程序號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' String columns without NOT NULL keep CanBeNull at its default, so 磅數, 紙別名稱, 來紙規格, 來紙尺寸
        ''' and 基重 may come back as Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>
        Public Property 磅數 As String
            Get
                Return Me._磅數
            End Get
            Set(value As String)
                If (String.Equals(Me._磅數, value) _
                            = False) Then
                    Me._磅數 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>
        Public Property 紙別名稱 As String
            Get
                Return Me._紙別名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._紙別名稱, value) _
                            = False) Then
                    Me._紙別名稱 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")>
        Public Property 來紙規格 As String
            Get
                Return Me._來紙規格
            End Get
            Set(value As String)
                If (String.Equals(Me._來紙規格, value) _
                            = False) Then
                    Me._來紙規格 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>
        Public Property 來紙尺寸 As String
            Get
                Return Me._來紙尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._來紙尺寸, value) _
                            = False) Then
                    Me._來紙尺寸 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")>
        Public Property 基重 As String
            Get
                Return Me._基重
            End Get
            Set(value As String)
                If (String.Equals(Me._基重, value) _
                            = False) Then
                    Me._基重 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) allows up to five digits before the point and four after.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")>
        Public Property 令重 As Decimal
            Get
                Return Me._令重
            End Get
            Set(value As Decimal)
                If ((Me._令重 = value) _
                            = False) Then
                    Me._令重 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, which limits 價別 and 單位 to 0 through 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>
        Public Property 價別 As Byte
            Get
                Return Me._價別
            End Get
            Set(value As Byte)
                If ((Me._價別 = value) _
                            = False) Then
                    Me._價別 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>
        Public Property 單價 As Decimal
            Get
                Return Me._單價
            End Get
            Set(value As Decimal)
                If ((Me._單價 = value) _
                            = False) Then
                    Me._單價 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣比", DbType:="Int NOT NULL")>
        Public Property 折扣比 As Integer
            Get
                Return Me._折扣比
            End Get
            Set(value As Integer)
                If ((Me._折扣比 = value) _
                            = False) Then
                    Me._折扣比 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")>
        Public Property 單位 As Byte
            Get
                Return Me._單位
            End Get
            Set(value As Byte)
                If ((Me._單位 = value) _
                            = False) Then
                    Me._單位 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable because the column allows NULL, so HasValue is False for rows without a value.
        ''' The NOT NULL 單價 and BXD2單價 columns always carry a value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預定單價", DbType:="Money")>
        Public Property 預定單價 As System.Nullable(Of Decimal)
            Get
                Return Me._預定單價
            End Get
            Set(value As System.Nullable(Of Decimal))
                ' Nullable.Equals treats two empty values as equal and an empty value as unequal
                ' to any number, so going from Nothing to 0 still counts as a change.
                If (Me._預定單價.Equals(value) = False) Then
                    Me._預定單價 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預定折扣比", DbType:="Int")>
        Public Property 預定折扣比 As System.Nullable(Of Integer)
            Get
                Return Me._預定折扣比
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._預定折扣比.Equals(value) = False) Then
                    Me._預定折扣比 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like 單價, this is a NOT NULL Money column, so unlike 預定單價 it always holds a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BXD2單價", DbType:="Money NOT NULL")>
        Public Property BXD2單價 As Decimal
            Get
                Return Me._BXD2單價
            End Get
            Set(value As Decimal)
                If ((Me._BXD2單價 = value) _
                            = False) Then
                    Me._BXD2單價 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A NOT NULL Int, so unlike the nullable 預定折扣比 it always holds a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BXD2折扣比", DbType:="Int NOT NULL")>
        Public Property BXD2折扣比 As Integer
            Get
                Return Me._BXD2折扣比
            End Get
            Set(value As Integer)
                If ((Me._BXD2折扣比 = value) _
                            = False) Then
                    Me._BXD2折扣比 = value
                End If
            End Set
        End Property

    End Class

End Namespace
