' LINQ to SQL entity classes that map three database objects to change-tracked objects. PP階層 rows
' form a tree: each row's 父階層 must equal its parent's 階層. Each PP階層 row also owns at most one
' PA2尾階 row and one PA1主階 row, which reuse its 序號 as their own primary key PP序號. Each association
' is kept consistent from both ends. A setter first rewires its own reference, then assigns the
' opposite side, which re-enters the first setter and stops because nothing differs any more.
' Every change raises PropertyChanging before the field is written and PropertyChanged after,
' which the DataContext uses to track changes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A22價目

    ''' <summary>
    ''' Mapped to the view dbo.VPP階層. All column properties except 順序 are read-only with
    ''' UpdateCheck.Never, so 順序 is the only column a caller can change. The other columns are set
    ''' only when rows are loaded, or by the association setters.
    ''' </summary>
    <Table(Name:="dbo.VPP階層")>
    Public Class PP階層
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is passed to every PropertyChanging
        ''' event, so raising it allocates nothing. Listeners cannot tell from it which property is
        ''' about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _項目 As String
        Private _資料型態 As Byte
        Private _階層 As String
        Private _父階層 As String
        Private _階層數 As Short?
        Private _順序 As Long?
        ''' <summary>
        ''' Children of this row: every PP階層 whose 父階層 equals this row's 階層. Filled through the v下一階
        ''' association.
        ''' </summary>
        Private _v下一階 As EntitySet(Of PP階層)
        Private _PA2尾階 As EntityRef(Of PA2尾階)
        Private _PA1主階 As EntityRef(Of PA1主階)
        Private _PAB加工對應 As EntitySet(Of PAB加工對應)
        ''' <summary>
        ''' Parent of this row, resolved from 父階層. It stays unassigned until loaded or set, which
        ''' the v上一階 setter checks through HasLoadedOrAssignedValue.
        ''' </summary>
        Private _v上一階 As EntityRef(Of PP階層)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Both EntitySets are created here with their attach/detach callbacks, so adding to or
        ''' removing from them updates the child's back-reference. The EntityRefs start at their
        ''' default value, meaning nothing is loaded or assigned yet.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._序號 = 0
            Me._項目 = Nothing
            Me._資料型態 = 0
            Me._階層 = Nothing
            Me._父階層 = Nothing
            Me._階層數 = Nothing
            Me._v下一階 = New EntitySet(Of PP階層)(AddressOf Me.attach_v下一階, AddressOf Me.detach_v下一階)
            Me._PA2尾階 = CType(Nothing, EntityRef(Of PA2尾階))
            Me._PA1主階 = CType(Nothing, EntityRef(Of PA1主階))
            Me._PAB加工對應 = New EntitySet(Of PAB加工對應)(AddressOf Me.attach_PAB加工對應, AddressOf Me.detach_PAB加工對應)
            Me._v上一階 = CType(Nothing, EntityRef(Of PP階層))
        End Sub

        ''' <summary>
        ''' Database identity and primary key, with no setter. AutoSync.OnInsert reads the generated
        ''' value back after an insert. Until then it is 0, so PA2尾階 and PA1主階 rows linked before
        ''' the insert also carry 0 in PP序號.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
        Public ReadOnly Property 序號() As Integer
            Get
                Return Me._序號
            End Get
        End Property

        <Column(Storage:="_項目", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
        Public ReadOnly Property 項目() As String
            Get
                Return Me._項目
            End Get
        End Property

        ''' <summary>
        ''' Raw byte of the column, mapped under its database name 資料型態. The typed enum view of it
        ''' is the public 資料型態 property further down.
        ''' </summary>
        <Column(Name:="資料型態", Storage:="_資料型態", DbType:="TinyInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>
        Friend ReadOnly Property 資料型態o() As Byte
            Get
                Return Me._資料型態
            End Get
        End Property

        ''' <summary>
        ''' Key that child rows point to through their 父階層. 階層Order relies on it starting with the
        ''' parent's 父階層 text.
        ''' </summary>
        <Column(Storage:="_階層", DbType:="NVarChar(4000)", UpdateCheck:=UpdateCheck.Never)>
        Public ReadOnly Property 階層() As String
            Get
                Return Me._階層
            End Get
        End Property

        <Column(Storage:="_父階層", DbType:="NVarChar(4000)", UpdateCheck:=UpdateCheck.Never)>
        Public ReadOnly Property 父階層() As String
            Get
                Return Me._父階層
            End Get
        End Property

        <Column(Storage:="_階層數", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)>
        Public ReadOnly Property 階層數() As Short?
            Get
                Return Me._階層數
            End Get
        End Property

        ''' <summary>
        ''' The only writable column here. Setting it to an equal value raises no events and leaves
        ''' the row unchanged for the DataContext.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="BigInt")>
        Public Property 順序() As Long?
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Long?)
                ' Nullable Equals treats Nothing and Nothing as equal. Nothing compared with a
                ' value is not equal, so changing Nothing to 5, or 5 to Nothing, both count as
                ' changes.
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Self-association: this row's 階層 is matched against other rows' 父階層. It shares the name
        ''' PP階層_PP階層 with v上一階, which pairs the two as the ends of one relationship.
        ''' </summary>
        <Association(Name:="PP階層_PP階層", Storage:="_v下一階", ThisKey:="階層", OtherKey:="父階層")>
        Public Property v下一階() As EntitySet(Of PP階層)
            Get
                Return Me._v下一階
            End Get
            Set(ByVal value As EntitySet(Of PP階層))
                ' Assign fills the EntitySet created in the constructor instead of replacing the
                ' field. The set keeps its attach/detach callbacks, so each added or removed child
                ' gets its v上一階 updated.
                Me._v下一階.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' One-to-one association: the key is PA2尾階.PP序號 matched against this row's 序號.
        ''' IsForeignKey is False because the foreign key lives on the PA2尾階 side.
        ''' </summary>
        <Association(Name:="PP階層_PA2尾階", Storage:="_PA2尾階", ThisKey:="序號", OtherKey:="PP序號", IsUnique:=True, IsForeignKey:=False)>
        Public Property PA2尾階() As PA2尾階
            Get
                Return Me._PA2尾階.Entity
            End Get
            Set(ByVal value As PA2尾階)
                Dim previousValue As PA2尾階 = Me._PA2尾階.Entity
                ' Setting an equal value is skipped only once the reference has been loaded or
                ' assigned. The first assignment always goes through, even of Nothing, which marks
                ' the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._PA2尾階.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old partner is detached only after this side is cleared. Its PP階層 setter
                    ' then finds nothing left to change and does not loop back.
                    If ((previousValue Is Nothing) = False) Then
                        Me._PA2尾階.Entity = Nothing
                        previousValue.PP階層 = Nothing
                    End If
                    ' This side is stored before the new partner's PP階層 is set. When that setter
                    ' calls back here with Me, previousValue already equals value and the call
                    ' ends at once.
                    Me._PA2尾階.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.PP階層 = Me
                    End If
                    Me.SendPropertyChanged("PA2尾階")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same one-to-one pattern as PA2尾階, keyed on PA1主階.PP序號 matched against 序號.
        ''' </summary>
        <Association(Name:="PP階層_PA1主階", Storage:="_PA1主階", ThisKey:="序號", OtherKey:="PP序號", IsUnique:=True, IsForeignKey:=False)>
        Public Property PA1主階() As PA1主階
            Get
                Return Me._PA1主階.Entity
            End Get
            Set(ByVal value As PA1主階)
                Dim previousValue As PA1主階 = Me._PA1主階.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._PA1主階.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._PA1主階.Entity = Nothing
                        previousValue.PP階層 = Nothing
                    End If
                    Me._PA1主階.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.PP階層 = Me
                    End If
                    Me.SendPropertyChanged("PA1主階")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many association: every PAB加工對應 whose PP序號 equals this row's 序號. Assign keeps the
        ''' callback-wired set, as with v下一階.
        ''' </summary>
        <Association(Name:="PP階層_PAB加工對應", Storage:="_PAB加工對應", ThisKey:="序號", OtherKey:="PP序號")>
        Public Property PAB加工對應() As EntitySet(Of PAB加工對應)
            Get
                Return Me._PAB加工對應
            End Get
            Set(ByVal value As EntitySet(Of PAB加工對應))
                Me._PAB加工對應.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Parent end of the self-association, where this row's 父階層 points at the parent's 階層. It
        ''' is marked as the foreign-key side, so the setter also rewrites _父階層.
        ''' </summary>
        <Association(Name:="PP階層_PP階層", Storage:="_v上一階", ThisKey:="父階層", OtherKey:="階層", IsForeignKey:=True)>
        Public Property v上一階() As PP階層
            Get
                Return Me._v上一階.Entity
            End Get
            Set(ByVal value As PP階層)
                Dim previousValue As PP階層 = Me._v上一階.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._v上一階.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._v上一階.Entity = Nothing
                        ' Remove runs detach_v下一階 on the old parent, which sets this row's v上一階 to
                        ' Nothing. That re-entry does nothing, because the reference was cleared
                        ' one line earlier.
                        previousValue.v下一階.Remove(Me)
                    End If
                    Me._v上一階.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Add runs attach_v下一階 on the new parent, which assigns v上一階 = value back
                        ' onto this row. The re-entry stops because the reference already holds
                        ' value.
                        value.v下一階.Add(Me)
                        ' Copies the parent's key into the field directly, because the 父階層
                        ' property has no setter. Later reads of 父階層 and 階層Order see the new
                        ' parent.
                        Me._父階層 = value.階層
                    Else
                        ' Detaching from a parent leaves 父階層 as Nothing, which makes 階層Order throw
                        ' for this row.
                        Me._父階層 = CType(Nothing, String)
                    End If
                    Me.SendPropertyChanged("v上一階")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised only when a handler is attached, always with the shared empty-name arguments.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs carrying the property name is created for each change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Called by the _v下一階 EntitySet when a child is added. It routes through the child's v上一階
        ''' setter, so the child's 父階層 is set to this row's 階層.
        ''' </summary>
        Private Sub attach_v下一階(ByVal entity As PP階層)
            Me.SendPropertyChanging()
            entity.v上一階 = Me
        End Sub

        ''' <summary>
        ''' Called when a child is removed from _v下一階. Clearing the child's v上一階 also sets its 父階層
        ''' to Nothing.
        ''' </summary>
        Private Sub detach_v下一階(ByVal entity As PP階層)
            Me.SendPropertyChanging()
            entity.v上一階 = Nothing
        End Sub

        ''' <summary>
        ''' Called when a row is added to _PAB加工對應. Assigning its PP階層 makes that row refer back to
        ''' this one.
        ''' </summary>
        Private Sub attach_PAB加工對應(ByVal entity As PAB加工對應)
            Me.SendPropertyChanging()
            entity.PP階層 = Me
        End Sub

        Private Sub detach_PAB加工對應(ByVal entity As PAB加工對應)
            Me.SendPropertyChanging()
            entity.PP階層 = Nothing
        End Sub

#Region " 自動增加 "
        ''' <summary>
        ''' Typed view of 資料型態o, converted on every read through Vic.Func.EnumParse into
        ''' frm.A1.E3_資料型態.
        ''' </summary>
        Public ReadOnly Property 資料型態 As frm.A1.E3_資料型態
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E3_資料型態)(資料型態o)
            End Get
        End Property

        ''' <summary>
        ''' 在上層的順序
        ''' </summary>
        Public ReadOnly Property 階層Order As Decimal
            Get
                ' The part of 階層 after the first 父階層.Length characters is read with Val. Example:
                ' 階層 "0103" and 父階層 "01" give Substring(2) = "03", so the result is 3. Val reads
                ' only the leading number, so "3A" gives 3 and an empty remainder gives 0. A
                ' Nothing 父階層 makes the .Length access throw NullReferenceException. A 階層 shorter
                ' than 父階層 makes Substring throw ArgumentOutOfRangeException.
                Return CDec(Val(_階層.Substring(_父階層.Length)))
            End Get
        End Property
#End Region

    End Class

    ''' <summary>
    ''' 產品資料 唯一
    ''' </summary>
    <Table(Name:="dbo.PA2合版產品")>
    Public Class PA2尾階
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared empty-name arguments for every PropertyChanging event of this class, as in PP階層.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Primary key, and also the foreign key to PP階層.序號 and to VPP階層停用.序號. Both association
        ''' setters write it.
        ''' </summary>
        Private _PP序號 As Integer
        Private _檔名代號 As String
        Private _計價參考 As Byte
        Private _參考序號 As Integer?
        Private _倍率金額 As Decimal?
        Private _說明 As String
        Private _額外選單 As String
        Private _耗材費 As Integer?
        Private _列印寬度 As String
        Private _M1序號 As Integer?
        Private _免運費金額 As Integer
        Private _損耗寬度 As Decimal?
        Private _預設廠商 As String
        ''' <summary>
        ''' Rows of PAM製程對應 whose PP序號 matches this row's PP序號. Kept in sync through attach_db製程對應
        ''' and detach_db製程對應.
        ''' </summary>
        Private _db製程對應 As EntitySet(Of PAM製程對應)
        Private _PP階層 As EntityRef(Of PP階層)
        Private _VPP階層停用 As EntityRef(Of VPP階層停用)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Only the association members need setup. The EntitySet gets its callbacks, and both
        ''' EntityRefs start unassigned so the PP序號 setter still accepts a direct value.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._db製程對應 = New EntitySet(Of PAM製程對應)(AddressOf Me.attach_db製程對應, AddressOf Me.detach_db製程對應)
            Me._PP階層 = CType(Nothing, EntityRef(Of PP階層))
            Me._VPP階層停用 = CType(Nothing, EntityRef(Of VPP階層停用))
        End Sub

        ''' <summary>
        ''' Not database-generated, so it must be set before insert: either directly, or through the
        ''' PP階層 or VPP階層停用 property, which copies the partner's 序號.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) = False) Then
                    ' Once the PP階層 reference is loaded or assigned, the key can be changed only
                    ' through that property, so the key and the referenced row cannot disagree.
                    ' The guard consults _PP階層 alone; an assigned VPP階層停用 does not block a direct
                    ' change.
                    If Me._PP階層.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        <Column(Storage:="_檔名代號", DbType:="NVarChar(30)")>
        Public Property 檔名代號() As String
            Get
                Return Me._檔名代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檔名代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔名代號 = value
                    Me.SendPropertyChanged("檔名代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raw byte for 計價參考, mapped under the database column name. The typed enum view is the
        ''' 計價參考 property at the end of the class.
        ''' </summary>
        <Column(Name:="計價參考", Storage:="_計價參考", DbType:="TinyInt NOT NULL")>
        Friend Property 計價參考o() As Byte
            Get
                Return Me._計價參考
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價參考 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價參考 = value
                    Me.SendPropertyChanged("計價參考o")
                End If
            End Set
        End Property

        <Column(Storage:="_參考序號", DbType:="Int")>
        Public Property 參考序號() As Integer?
            Get
                Return Me._參考序號
            End Get
            Set(ByVal value As Integer?)
                If (Me._參考序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._參考序號 = value
                    Me.SendPropertyChanged("參考序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as SQL SmallMoney. Nothing means the column is NULL, and the Equals check treats
        ''' a change between Nothing and a value as real.
        ''' </summary>
        <Column(Storage:="_倍率金額", DbType:="SmallMoney")>
        Public Property 倍率金額() As Decimal?
            Get
                Return Me._倍率金額
            End Get
            Set(ByVal value As Decimal?)
                If (Me._倍率金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._倍率金額 = value
                    Me.SendPropertyChanged("倍率金額")
                End If
            End Set
        End Property

        <Column(Storage:="_說明", DbType:="NVarChar(60)")>
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        <Column(Storage:="_額外選單", DbType:="NVarChar(500)")>
        Public Property 額外選單() As String
            Get
                Return Me._額外選單
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._額外選單, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._額外選單 = value
                    Me.SendPropertyChanged("額外選單")
                End If
            End Set
        End Property

        <Column(Storage:="_耗材費", DbType:="Int")>
        Public Property 耗材費() As Integer?
            Get
                Return Me._耗材費
            End Get
            Set(ByVal value As Integer?)
                If (Me._耗材費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._耗材費 = value
                    Me.SendPropertyChanged("耗材費")
                End If
            End Set
        End Property

        <Column(Storage:="_列印寬度", DbType:="NVarChar(30)")>
        Public Property 列印寬度() As String
            Get
                Return Me._列印寬度
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._列印寬度, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._列印寬度 = value
                    Me.SendPropertyChanged("列印寬度")
                End If
            End Set
        End Property

        <Column(Storage:="_M1序號", DbType:="Int")>
        Public Property M1序號() As Integer?
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer?)
                If (Me._M1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL integer, so a new row inserts 0 unless this is set first.
        ''' </summary>
        <Column(Storage:="_免運費金額", DbType:="Int NOT NULL")>
        Public Property 免運費金額() As Integer
            Get
                Return Me._免運費金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._免運費金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._免運費金額 = value
                    Me.SendPropertyChanged("免運費金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,1) holds one decimal place and at most four digits before the point.
        ''' </summary>
        <Column(Storage:="_損耗寬度", DbType:="Decimal(5,1)")>
        Public Property 損耗寬度() As Decimal?
            Get
                Return Me._損耗寬度
            End Get
            Set(ByVal value As Decimal?)
                If (Me._損耗寬度.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗寬度 = value
                    Me.SendPropertyChanged("損耗寬度")
                End If
            End Set
        End Property

        <Column(Storage:="_預設廠商", DbType:="VarChar(8)")>
        Public Property 預設廠商() As String
            Get
                Return Me._預設廠商
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._預設廠商, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預設廠商 = value
                    Me.SendPropertyChanged("預設廠商")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many association from this row's PP序號 to PAM製程對應.PP序號. Assign keeps the
        ''' callback-wired set built in the constructor.
        ''' </summary>
        <Association(Name:="PA2尾階_PAM製程對應", Storage:="_db製程對應", ThisKey:="PP序號", OtherKey:="PP序號")>
        Public Property db製程對應() As EntitySet(Of PAM製程對應)
            Get
                Return Me._db製程對應
            End Get
            Set(ByVal value As EntitySet(Of PAM製程對應))
                Me._db製程對應.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Foreign-key side of the one-to-one link with PP階層.PA2尾階. The setter follows the same
        ''' clear-first, store-before-callback order as the PP階層 side, so the mutual setters stop
        ''' after one round.
        ''' </summary>
        <Association(Name:="PP階層_PA2尾階", Storage:="_PP階層", ThisKey:="PP序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property PP階層() As PP階層
            Get
                Return Me._PP階層.Entity
            End Get
            Set(ByVal value As PP階層)
                Dim previousValue As PP階層 = Me._PP階層.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._PP階層.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._PP階層.Entity = Nothing
                        previousValue.PA2尾階 = Nothing
                    End If
                    Me._PP階層.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.PA2尾階 = Me
                        ' Copies the parent's 序號 into the key field directly, bypassing the PP序號
                        ' guard that would throw now that the reference is assigned.
                        Me._PP序號 = value.序號
                    Else
                        ' Clearing the reference resets the key to 0. 0 matches no row unless the
                        ' database holds one with 序號 0.
                        Me._PP序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("PP階層")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second foreign-key association over the same PP序號 column, pointing at VPP階層停用.序號.
        ''' Setting or clearing it overwrites _PP序號 exactly as PP階層 does, so whichever of the two is
        ''' set last decides the key.
        ''' </summary>
        <Association(Name:="VPP階層停用_PA2尾階", Storage:="_VPP階層停用", ThisKey:="PP序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property VPP階層停用() As VPP階層停用
            Get
                Return Me._VPP階層停用.Entity
            End Get
            Set(ByVal value As VPP階層停用)
                Dim previousValue As VPP階層停用 = Me._VPP階層停用.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._VPP階層停用.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._VPP階層停用.Entity = Nothing
                        previousValue.PA2尾階 = Nothing
                    End If
                    Me._VPP階層停用.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Sets the back-reference on VPP階層停用. Its setter is expected to call here
                        ' with Me and stop, because this side is already stored.
                        value.PA2尾階 = Me
                        Me._PP序號 = value.序號
                    Else
                        Me._PP序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("VPP階層停用")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Called when a PAM製程對應 is added to db製程對應. Its vPA2尾階 is pointed at this row, so the
        ''' child's reference follows the collection.
        ''' </summary>
        Private Sub attach_db製程對應(ByVal entity As PAM製程對應)
            Me.SendPropertyChanging()
            entity.vPA2尾階 = Me
        End Sub

        Private Sub detach_db製程對應(ByVal entity As PAM製程對應)
            Me.SendPropertyChanging()
            entity.vPA2尾階 = Nothing
        End Sub

        ''' <summary>
        ''' Typed view of 計價參考o, converted on every read through Vic.Func.EnumParse into
        ''' frm.A1.E3_計價參考.
        ''' </summary>
        Public ReadOnly Property 計價參考 As frm.A1.E3_計價參考
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E3_計價參考)(Me.計價參考o)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' 產品組織
    ''' </summary>
    <Table(Name:="dbo.PA1主分類")>
    Public Class PA1主階
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared empty-name arguments for every PropertyChanging event of this class.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Primary key that also references PP階層.序號. It is changed only through the PP序號 setter
        ''' guard or the PP階層 association.
        ''' </summary>
        Private _PP序號 As Integer
        Private _單位 As String
        Private _任意數量 As Boolean
        Private _價格表 As Byte
        Private _價格區分 As Byte
        Private _類型 As Byte
        Private _免運費 As Boolean
        Private _說明 As String
        Private _點數 As Decimal
        Private _價格位數 As Integer
        Private _價格取捨 As Byte
        Private _公版 As Boolean
        Private _大圖 As Boolean
        Private _基本才 As Integer?
        Private _PP階層 As EntityRef(Of PP階層)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Only the PP階層 reference needs an explicit default. The column fields keep their type
        ''' defaults: 0, False or Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._PP階層 = CType(Nothing, EntityRef(Of PP階層))
        End Sub

        ''' <summary>
        ''' Not generated by the database; its value comes from PP階層.序號 when the association is set.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) = False) Then
                    ' After the PP階層 reference is loaded or assigned, writing the key directly
                    ' throws, so a caller must reassign PP階層 instead.
                    If Me._PP階層.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(4) is fixed length, so values read back are padded with spaces to four characters.
        ''' String.Equals compares exactly, so "AB" and "AB  " count as different.
        ''' </summary>
        <Column(Storage:="_單位", DbType:="NChar(4) NOT NULL", CanBeNull:=False)>
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <Column(Storage:="_任意數量", DbType:="Bit NOT NULL")>
        Public Property 任意數量() As Boolean
            Get
                Return Me._任意數量
            End Get
            Set(ByVal value As Boolean)
                If ((Me._任意數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._任意數量 = value
                    Me.SendPropertyChanged("任意數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raw byte behind the 價格表 enum property, mapped under its database column name.
        ''' </summary>
        <Column(Name:="價格表", Storage:="_價格表", DbType:="TinyInt NOT NULL")>
        Friend Property 價格表o() As Byte
            Get
                Return Me._價格表
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格表 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價格表 = value
                    Me.SendPropertyChanged("價格表o")
                End If
            End Set
        End Property

        <Column(Name:="價格區分", Storage:="_價格區分", DbType:="TinyInt NOT NULL")>
        Friend Property 價格區分o() As Byte
            Get
                Return Me._價格區分
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格區分 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價格區分 = value
                    Me.SendPropertyChanged("價格區分o")
                End If
            End Set
        End Property

        <Column(Name:="類型", Storage:="_類型", DbType:="TinyInt NOT NULL")>
        Friend Property 類型o() As Byte
            Get
                Return Me._類型
            End Get
            Set(ByVal value As Byte)
                If ((Me._類型 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._類型 = value
                    Me.SendPropertyChanged("類型o")
                End If
            End Set
        End Property

        <Column(Storage:="_免運費", DbType:="Bit NOT NULL")>
        Public Property 免運費() As Boolean
            Get
                Return Me._免運費
            End Get
            Set(ByVal value As Boolean)
                If ((Me._免運費 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._免運費 = value
                    Me.SendPropertyChanged("免運費")
                End If
            End Set
        End Property

        <Column(Storage:="_說明", DbType:="NVarChar(MAX)")>
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable Decimal compared with &lt;&gt;, so only a different numeric value raises
        ''' the change events.
        ''' </summary>
        <Column(Storage:="_點數", DbType:="Decimal(5,1)")>
        Public Property 點數() As Decimal
            Get
                Return Me._點數
            End Get
            Set(ByVal value As Decimal)
                If (Me._點數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._點數 = value
                    Me.SendPropertyChanged("點數")
                End If
            End Set
        End Property

        <Column(Storage:="_價格位數", DbType:="Int NOT NULL")>
        Public Property 價格位數() As Integer
            Get
                Return Me._價格位數
            End Get
            Set(ByVal value As Integer)
                If ((Me._價格位數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價格位數 = value
                    Me.SendPropertyChanged("價格位數")
                End If
            End Set
        End Property

        <Column(Storage:="_價格取捨", DbType:="TinyInt NOT NULL")>
        Public Property 價格取捨() As Byte
            Get
                Return Me._價格取捨
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格取捨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價格取捨 = value
                    Me.SendPropertyChanged("價格取捨")
                End If
            End Set
        End Property

        <Column(Storage:="_公版", DbType:="Bit NOT NULL")>
        Public Property 公版() As Boolean
            Get
                Return Me._公版
            End Get
            Set(ByVal value As Boolean)
                If ((Me._公版 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._公版 = value
                    Me.SendPropertyChanged("公版")
                End If
            End Set
        End Property

        <Column(Storage:="_大圖", DbType:="Bit NOT NULL")>
        Public Property 大圖() As Boolean
            Get
                Return Me._大圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._大圖 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._大圖 = value
                    Me.SendPropertyChanged("大圖")
                End If
            End Set
        End Property

        <Column(Storage:="_基本才", DbType:="Int")>
        Public Property 基本才() As Integer?
            Get
                Return Me._基本才
            End Get
            Set(ByVal value As Integer?)
                If (Me._基本才.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基本才 = value
                    Me.SendPropertyChanged("基本才")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Foreign-key side of the one-to-one link with PP階層.PA1主階. The partner is cleared first,
        ''' then the new value is stored before the back-reference is set, so the mutual setters
        ''' stop after one round.
        ''' </summary>
        <Association(Name:="PP階層_PA1主階", Storage:="_PP階層", ThisKey:="PP序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property PP階層() As PP階層
            Get
                Return Me._PP階層.Entity
            End Get
            Set(ByVal value As PP階層)
                Dim previousValue As PP階層 = Me._PP階層.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._PP階層.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._PP階層.Entity = Nothing
                        previousValue.PA1主階 = Nothing
                    End If
                    Me._PP階層.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.PA1主階 = Me
                        ' Writes the key field directly, bypassing the PP序號 guard that would throw
                        ' once the reference is assigned.
                        Me._PP序號 = value.序號
                    Else
                        ' Clearing the parent resets PP序號 to 0.
                        Me._PP序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("PP階層")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent) Is Nothing) = False Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Each of the three typed views converts its raw byte column through Vic.Func.EnumParse on
        ''' every read. Nothing is cached, so a change to the raw property shows up on the next
        ''' read.
        ''' </summary>
        Public ReadOnly Property 價格表 As frm.A1.E3_價格表
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E3_價格表)(Me.價格表o)
            End Get
        End Property

        Public ReadOnly Property 價格區分 As frm.A1.E3_價格區分
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E3_價格區分)(Me.價格區分o)
            End Get
        End Property

        Public ReadOnly Property 類型 As frm.A1.E3_選單類型
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E3_選單類型)(Me.類型o)
            End Get
        End Property
    End Class

End Namespace
