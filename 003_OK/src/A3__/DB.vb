' LINQ to SQL entity classes for three mapped tables or views: a delivery-address row, a general
' pricing item, and the spec-level pricing rows that belong to a pricing item. Each setter does
' nothing when the value is unchanged. Otherwise it raises PropertyChanging before the write and
' PropertyChanged after it, so a DataContext can snapshot original values and track edits.
' Foreign-key columns can be set directly only while their reference property is unloaded and
' unassigned. Association setters keep both ends consistent: they unlink from the old parent's
' collection, link into the new one, and copy the parent's key into the backing field.
Imports OK.A3客戶
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
#Region "送貨地址"
    ''' <summary>
    ''' Maps POrder.VO送貨地址. Every O2 link stored here shares the one O2序號 column as its key, so
    ''' assigning any of the three reference properties rewrites that column.
    ''' </summary>
    <Table(Name:="POrder.VO送貨地址")> _
    Public Class VO送貨地址
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' event. The event only needs to say that some change is coming, so no new object is
        ''' allocated per write.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' O2序號 and X12序號 together form the composite primary key, since both columns are marked
        ''' IsPrimaryKey.
        ''' </summary>
        Private _O2序號 As Integer
        Private _X12序號 As Integer
        Private _數量 As Integer
        Private _稱呼 As String
        Private _簡稱 As String
        Private _電話 As String
        Private _接洽人 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _送貨地址 As String
        Private _備註 As String
        Private _順序 As Integer?
        Private _出貨單號 As Integer?
        Private _傳真 As String

        ''' <summary>
        ''' The EntityRef fields are structures. Resetting them to their default leaves each
        ''' reference unloaded, with HasLoadedOrAssignedValue False, which is what the key guards
        ''' and association setters test.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._v訂單明細 = CType(Nothing, EntityRef(Of O2訂單明細))
            Me._v訂單明細V = CType(Nothing, EntityRef(Of VO訂單明細))
            Me._v待製訂單 = CType(Nothing, EntityRef(Of VOP待製訂單))
        End Sub

        <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set(ByVal value As Integer)
                ' The guard fires only when the value really differs. Writing the same key again
                ' never throws, even after the reference is set.
                If ((Me._O2序號 = value) = False) Then
                    ' Once v訂單明細 has been loaded or assigned, the key must be changed through that
                    ' reference. Setting the raw column here throws instead. Only _v訂單明細 is
                    ' checked.
                    If Me._v訂單明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        <Column(Storage:="_X12序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsDbGenerated marks this and the following text columns as supplied by the database.
        ''' LINQ to SQL leaves them out of the INSERT and reads them back, so values set in code
        ''' before insert are not what gets stored.
        ''' </summary>
        <Column(Storage:="_稱呼", DbType:="NVarChar(40)", IsDbGenerated:=True)> _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set(ByVal value As String)
                ' String.Equals copes with Nothing on either side. Nothing to Nothing counts as no
                ' change, and Nothing to an empty string counts as a change.
                If (String.Equals(Me._稱呼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稱呼 = value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False matches the NOT NULL column type, but the value still comes from the
        ''' database because the column is also IsDbGenerated.
        ''' </summary>
        <Column(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", IsDbGenerated:=True, CanBeNull:=False)> _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(16)", IsDbGenerated:=True)> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_接洽人", DbType:="NVarChar(14)", IsDbGenerated:=True)> _
        Public Property 接洽人() As String
            Get
                Return Me._接洽人
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._接洽人, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人 = value
                    Me.SendPropertyChanged("接洽人")
                End If
            End Set
        End Property

        <Column(Storage:="_郵遞區號", DbType:="VarChar(6)", IsDbGenerated:=True)> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", IsDbGenerated:=True)> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property


        <Column(Storage:="_送貨地址", DbType:="NVarChar(60)", IsDbGenerated:=True)> _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(60)", IsDbGenerated:=True)> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int", IsDbGenerated:=True)> _
        Public Property 順序() As Integer?
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer?)
                ' Nullable Equals treats two empty values as equal. Going from Nothing to 3 raises
                ' both events, while Nothing to Nothing raises none.
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the columns above, 出貨單號 and 傳真 are not database-generated, so values assigned
        ''' here are written on insert and update.
        ''' </summary>
        <Column(Storage:="_出貨單號", DbType:="Int")> _
        Public Property 出貨單號() As Integer?
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Integer?)
                If (Me._出貨單號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Links O2序號 to 序號 on O2訂單明細. The setter below keeps that parent's db送貨地址V collection and
        ''' the key column in step.
        ''' </summary>
        <Association(Name:="O2訂單明細_VO送貨地址", Storage:="_v訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v訂單明細() As O2訂單明細
            Get
                Return Me._v訂單明細.Entity
            End Get
            Set(ByVal value As O2訂單明細)
                Dim previousValue As O2訂單明細 = Me._v訂單明細.Entity
                ' The block also runs when the new value equals the old one but the reference was
                ' never loaded or assigned. A first assignment of Nothing therefore still marks
                ' the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v訂單明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before calling Remove. If removal from the parent's
                    ' collection sets this property back to Nothing, that nested call finds
                    ' Nothing equal to Nothing on an assigned reference and stops.
                    If (Not (previousValue) Is Nothing) Then
                        Me._v訂單明細.Entity = Nothing
                        previousValue.db送貨地址V.Remove(Me)
                    End If
                    ' The new parent is stored before Add, so a nested assignment of the same
                    ' parent during Add matches and exits at the guard.
                    Me._v訂單明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db送貨地址V.Add(Me)
                        ' The key is written to the backing field, not through O2序號. The public
                        ' setter would throw now that the reference holds a value.
                        Me._O2序號 = value.序號
                    Else
                        ' Assigning Nothing to an Integer stores 0, so a detached address ends up
                        ' with O2序號 equal to 0.
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v訂單明細")
                End If
            End Set
        End Property
        Private _v訂單明細 As EntityRef(Of O2訂單明細)


        ''' <summary>
        ''' A second link through the same O2序號 column, matched to O2序號 on VO訂單明細. Assigning it
        ''' overwrites the key set by v訂單明細, and the reverse is also true.
        ''' </summary>
        <Association(Name:="VO訂單明細_VO送貨地址", Storage:="_v訂單明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
        Public Property v訂單明細V() As VO訂單明細
            Get
                Return Me._v訂單明細V.Entity
            End Get
            Set(ByVal value As VO訂單明細)
                Dim previousValue As VO訂單明細 = Me._v訂單明細V.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v訂單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v訂單明細V.Entity = Nothing
                        ' Both this link and v訂單明細 use a collection named db送貨地址V on their parent,
                        ' each on its own parent type.
                        previousValue.db送貨地址V.Remove(Me)
                    End If
                    Me._v訂單明細V.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db送貨地址V.Add(Me)
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v訂單明細V")
                End If
            End Set
        End Property
        Private _v訂單明細V As EntityRef(Of VO訂單明細)

        ''' <summary>
        ''' A third link on O2序號, matched to O2序號 on VOP待製訂單, whose collection is named db送貨地址
        ''' rather than db送貨地址V.
        ''' </summary>
        <Association(Name:="VOP待製訂單_VO送貨地址", Storage:="_v待製訂單", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
        Public Property v待製訂單() As VOP待製訂單
            Get
                Return Me._v待製訂單.Entity
            End Get
            Set(ByVal value As VOP待製訂單)
                Dim previousValue As VOP待製訂單 = Me._v待製訂單.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v待製訂單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v待製訂單.Entity = Nothing
                        previousValue.db送貨地址.Remove(Me)
                    End If
                    Me._v待製訂單.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db送貨地址.Add(Me)
                        ' As with the other two links, the parent's O2序號 becomes this row's key.
                        ' The last reference assigned decides the column value.
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v待製訂單")
                End If
            End Set
        End Property
        Private _v待製訂單 As EntityRef(Of VOP待製訂單)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field VB creates for the event. Checking it
        ''' for Nothing skips the raise when no one, including a DataContext, has subscribed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new args object carries each property name, so listeners can tell which member
        ''' changed. The association setters pass the reference property's name, not the key
        ''' column's name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
#End Region
    ''' <summary>
    ''' Maps dbo.PB2一般計價. A pricing item belongs to one PB1加工群組 through PB1序號 and owns a set of
    ''' PB3規格計價 rows through its own 序號.
    ''' </summary>
    <Table(Name:="dbo.PB2一般計價")> _
    Public Class PB2一般計價
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _PB1序號 As Integer
        Private _項目 As String
        Private _單價 As Decimal
        Private _單位 As String
        Private _計價基數 As Integer
        Private _基本價 As Integer
        Private _附加名稱 As String
        Private _附加費用 As Integer
        Private _順序 As Integer?
        Private _會員免費 As Boolean
        ''' <summary>
        ''' The child collection is filled lazily by LINQ to SQL. The callbacks passed at
        ''' construction keep each child's back-reference aligned with membership.
        ''' </summary>
        Private _PB3規格計價 As EntitySet(Of PB3規格計價)
        Private _v加工群組 As EntityRef(Of PB1加工群組)

        Public Sub New()
            MyBase.New()
            ' The attach and detach callbacks run when rows are added to or removed from db規格計價.
            ' They assign the child's v一般計價, which in turn sets the child's PB2序號.
            Me._PB3規格計價 = New EntitySet(Of PB3規格計價)(AddressOf Me.attach_PB3規格計價, AddressOf Me.detach_PB3規格計價)
            Me._v加工群組 = CType(Nothing, EntityRef(Of PB1加工群組))
        End Sub

        ''' <summary>
        ''' Identity column: the value stays 0 in a new object until SubmitChanges inserts the row.
        ''' AutoSync OnInsert then copies the database-assigned number back into this field.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_PB1序號", DbType:="Int NOT NULL")> _
        Public Property PB1序號() As Integer
            Get
                Return Me._PB1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PB1序號 = value) = False) Then
                    ' Same rule as the other foreign keys here. After v加工群組 is loaded or assigned,
                    ' PB1序號 can only change by assigning a different group.
                    If Me._v加工群組.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PB1序號 = value
                    Me.SendPropertyChanged("PB1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_項目", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney allows at most four decimal places and roughly plus or minus 214,748. A
        ''' larger Decimal is accepted by this setter but rejected by the database on submit.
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

        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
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

        <Column(Storage:="_計價基數", DbType:="Int NOT NULL")> _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價基數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Column(Storage:="_附加名稱", DbType:="NVarChar(12)")> _
        Public Property 附加名稱() As String
            Get
                Return Me._附加名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._附加名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._附加名稱 = value
                    Me.SendPropertyChanged("附加名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_附加費用", DbType:="Int NOT NULL")> _
        Public Property 附加費用() As Integer
            Get
                Return Me._附加費用
            End Get
            Set(ByVal value As Integer)
                If ((Me._附加費用 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._附加費用 = value
                    Me.SendPropertyChanged("附加費用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional ordering value. Nothing and a number are treated as different, so clearing it
        ''' raises change events.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Integer?
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer?)
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Column(Storage:="_會員免費", DbType:="Bit NOT NULL")> _
        Public Property 會員免費() As Boolean
            Get
                Return Me._會員免費
            End Get
            Set(ByVal value As Boolean)
                If ((Me._會員免費 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._會員免費 = value
                    Me.SendPropertyChanged("會員免費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Parent side of the PB2-to-PB3 link: this row's 序號 is matched against each child's PB2序號.
        ''' There is no IsForeignKey flag because the key lives on the child.
        ''' </summary>
        <Association(Name:="PB2一般計價_PB3規格計價", Storage:="_PB3規格計價", ThisKey:="序號", OtherKey:="PB2序號")> _
        Public Property db規格計價() As EntitySet(Of PB3規格計價)
            Get
                Return Me._PB3規格計價
            End Get
            Set(ByVal value As EntitySet(Of PB3規格計價))
                ' Assign replaces the contents of the existing set rather than the set itself.
                ' Removing and adding items triggers detach_PB3規格計價 and attach_PB3規格計價 for each
                ' affected child.
                Me._PB3規格計價.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' DeleteOnNull means that setting this reference to Nothing makes LINQ to SQL delete the
        ''' row on submit, instead of saving it with PB1序號 equal to 0. The CASCADE rule describes
        ''' the database constraint and does not run cascades in memory.
        ''' </summary>
        <Association(Name:="PB1加工群組_PB2一般計價", Storage:="_v加工群組", ThisKey:="PB1序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property v加工群組() As PB1加工群組
            Get
                Return Me._v加工群組.Entity
            End Get
            Set(ByVal value As PB1加工群組)
                Dim previousValue As PB1加工群組 = Me._v加工群組.Entity
                ' Runs on a real change, or on the first assignment to an unloaded reference.
                ' Assigning the same loaded group again does nothing.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v加工群組.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old reference is emptied before removal from the group's db一般計價
                    ' collection. Any nested assignment of Nothing from that removal then matches
                    ' the empty reference and returns at once.
                    If (Not (previousValue) Is Nothing) Then
                        Me._v加工群組.Entity = Nothing
                        previousValue.db一般計價.Remove(Me)
                    End If
                    Me._v加工群組.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db一般計價.Add(Me)
                        ' The group's 序號 is copied into the backing field directly. The PB1序號
                        ' setter would throw because the reference is now assigned. A new group
                        ' that is not yet inserted has 序號 0 at this point.
                        Me._PB1序號 = value.序號
                    Else
                        Me._PB1序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v加工群組")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Raising PropertyChanging on the parent first lets the DataContext record it as changing
        ''' before the child's back-reference is set.
        ''' </summary>
        Private Sub attach_PB3規格計價(ByVal entity As PB3規格計價)
            Me.SendPropertyChanging()
            ' Setting the back-reference runs the child's v一般計價 setter, which adds the child to
            ' this set and copies 序號 into its PB2序號. A repeat call with this same parent then
            ' stops at the setter's equality check.
            entity.v一般計價 = Me
        End Sub

        Private Sub detach_PB3規格計價(ByVal entity As PB3規格計價)
            Me.SendPropertyChanging()
            ' Clearing the back-reference sets the child's PB2序號 to 0. Because that association
            ' has DeleteOnNull, the child is deleted on submit rather than left without a parent.
            entity.v一般計價 = Nothing
        End Sub

    End Class
    ''' <summary>
    ''' Maps dbo.PB3規格計價, a spec-level price row that belongs to one PB2一般計價 through PB2序號. It
    ''' carries its own price, base-price and surcharge columns.
    ''' </summary>
    <Table(Name:="dbo.PB3規格計價")> _
    Public Class PB3規格計價
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Identity key 序: 0 in a new object, then filled from the database after insert because of
        ''' AutoSync OnInsert.
        ''' </summary>
        Private _序 As Integer
        Private _PB2序號 As Integer
        Private _規格 As String
        Private _磅數 As String
        ''' <summary>
        ''' Quantity is nullable here, while the delivery-address quantity is a required Integer.
        ''' </summary>
        Private _數量 As Integer?
        Private _單價 As Decimal
        Private _基本價 As Integer
        Private _計價基數 As Integer
        Private _附加名稱 As String
        Private _附加費用 As Integer
        Private _順序 As Integer?
        Private _PB2一般計價 As EntityRef(Of PB2一般計價)

        Public Sub New()
            MyBase.New()
            Me._PB2一般計價 = CType(Nothing, EntityRef(Of PB2一般計價))
        End Sub

        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_PB2序號", DbType:="Int NOT NULL")> _
        Public Property PB2序號() As Integer
            Get
                Return Me._PB2序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PB2序號 = value) = False) Then
                    ' Once v一般計價 is loaded or assigned, changing PB2序號 directly throws.
                    ' Reassigning v一般計價 is the only way to move the row.
                    If Me._PB2一般計價.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PB2序號 = value
                    Me.SendPropertyChanged("PB2序號")
                End If
            End Set
        End Property

        <Column(Storage:="_規格", DbType:="NVarChar(14)")> _
        Public Property 規格() As String
            Get
                Return Me._規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._規格 = value
                    Me.SendPropertyChanged("規格")
                End If
            End Set
        End Property

        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Int")> _
        Public Property 數量() As Integer?
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer?)
                If (Me._數量.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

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

        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Column(Storage:="_計價基數", DbType:="Int NOT NULL")> _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價基數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Column(Storage:="_附加名稱", DbType:="NVarChar(12)")> _
        Public Property 附加名稱() As String
            Get
                Return Me._附加名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._附加名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._附加名稱 = value
                    Me.SendPropertyChanged("附加名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_附加費用", DbType:="Int NOT NULL")> _
        Public Property 附加費用() As Integer
            Get
                Return Me._附加費用
            End Get
            Set(ByVal value As Integer)
                If ((Me._附加費用 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._附加費用 = value
                    Me.SendPropertyChanged("附加費用")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Integer?
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer?)
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Example: setting v一般計價 to Nothing when it held p first empties the reference, then calls
        ''' p.db規格計價.Remove. Removal runs detach_PB3規格計價, which assigns Nothing again; that nested
        ''' call sees Nothing equal to Nothing on an assigned reference and returns. PB2序號 then
        ''' becomes 0, and DeleteOnNull schedules this row for deletion.
        ''' </summary>
        <Association(Name:="PB2一般計價_PB3規格計價", Storage:="_PB2一般計價", ThisKey:="PB2序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property v一般計價() As PB2一般計價
            Get
                Return Me._PB2一般計價.Entity
            End Get
            Set(ByVal value As PB2一般計價)
                Dim previousValue As PB2一般計價 = Me._PB2一般計價.Entity
                ' The HasLoadedOrAssignedValue half lets a first assignment proceed even when it
                ' matches the unloaded default of Nothing.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._PB2一般計價.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._PB2一般計價.Entity = Nothing
                        previousValue.db規格計價.Remove(Me)
                    End If
                    ' The parent is stored before Add, so when adding triggers attach_PB3規格計價 and
                    ' it assigns the same parent, the nested call exits at the guard.
                    Me._PB2一般計價.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db規格計價.Add(Me)
                        ' The backing field is written directly because the PB2序號 setter throws
                        ' once the reference holds a value. If the parent is still unsaved, its 序號
                        ' is 0 at this moment.
                        Me._PB2序號 = value.序號
                    Else
                        Me._PB2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v一般計價")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other entities: one shared empty-name args object, raised only when
        ''' a handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' The name passed in is the member that changed. For association changes, that is the
        ''' reference property, not PB2序號.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
