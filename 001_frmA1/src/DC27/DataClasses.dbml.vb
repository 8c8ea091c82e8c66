' Maps four tables of the POrder schema to LINQ to SQL entity classes: O3B另計費用, O3C備註說明, OT傳檔 and
' OW訂單製作. Every property setter follows the same order. It compares the new value with the stored
' one, calls SendPropertyChanging, writes the field, then calls SendPropertyChanged with the
' property name. A DataContext tracking these objects can record changes through these
' notifications. The association properties keep both ends of a relationship in step and copy the
' parent's key into the local foreign-key field. The plain foreign-key setters throw once the
' matching association has been loaded or assigned, so a parent is changed through the association
' property instead.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC27
''' <summary>
''' One row of POrder.O3B另計費用. It can be linked to an O2訂單明細 and to a VS2出貨ITEM, and both links are
''' keyed through the same O2序號 column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.O3B另計費用")>  _
Public Class O3B另計費用
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared instance with an empty property name is passed to every PropertyChanging
    ''' handler of every instance. Handlers therefore cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _O2序號 As Global.System.Nullable(Of Integer)
    
    Private _大圖另計 As Global.System.Nullable(Of Byte)
    
    Private _項目 As String
    
    Private _摘要 As String
    
    Private _尺寸 As String
    
    Private _單價 As Decimal
    
    Private _數量 As Integer
    
    Private _單位 As String
    
    Private _金額 As Decimal
    
    Private _PB2序號 As Global.System.Nullable(Of Integer)
    
    Private _PB3序號 As Global.System.Nullable(Of Integer)
    
    Private _基本價 As Global.System.Nullable(Of Decimal)
    
    Private _計價基數 As Global.System.Nullable(Of Integer)
    
    Private _攤提 As Boolean
    
    ''' <summary>
    ''' Holds the parent row. It stays empty until it is loaded or assigned, and while it is empty
    ''' the O2序號 setter accepts any value.
    ''' </summary>
    Private _vO2訂單明細 As Global.System.Data.Linq.EntityRef(Of O2訂單明細)
    
    ''' <summary>
    ''' A second reference filled from the same O2序號 field as _vO2訂單明細, but matched against
    ''' VS2出貨ITEM.O2序號 rather than a 序號 column.
    ''' </summary>
    Private _vVS2出貨ITEM As Global.System.Data.Linq.EntityRef(Of VS2出貨ITEM)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Resets both references to the default EntityRef, so HasLoadedOrAssignedValue starts as
        ' False and the key guard in O2序號 does not fire on a fresh object.
        Me._vO2訂單明細 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of O2訂單明細))
        Me._vVS2出貨ITEM = CType(Nothing,Global.System.Data.Linq.EntityRef(Of VS2出貨ITEM))
    End Sub
    
    ''' <summary>
    ''' Identity primary key. The database supplies the value on insert, and AutoSync.OnInsert
    ''' copies it back into _序 after the insert is submitted. Before that, a new object holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Writing the value already stored raises no events, so the context records no change
            ' for it.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")>  _
    Public Property O2序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._O2序號
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing versus 5 as
            ' different. Clearing a set key therefore still counts as a change.
            If (Me._O2序號.Equals(value) = false) Then
                ' The key may only be edited directly while no O2訂單明細 has been loaded or assigned.
                ' After that, the key must follow the parent through vO2訂單明細. This guard looks
                ' only at _vO2訂單明細, not _vVS2出貨ITEM.
                If Me._vO2訂單明細.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖另計", DbType:="TinyInt")>  _
    Public Property 大圖另計() As Global.System.Nullable(Of Byte)
        Get
            Return Me._大圖另計
        End Get
        Set
            If (Me._大圖另計.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._大圖另計 = value
                Me.SendPropertyChanged("大圖另計")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The 50-character limit is declared for the database only; the setter stores a longer string
    ''' unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(50)")>  _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, so "ab" to "AB" is a change. Nothing to
            ' an empty string is also a change.
            If (String.Equals(Me._項目, value) = false) Then
                Me.SendPropertyChanging
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(50)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")>  _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set
            If (String.Equals(Me._尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._尺寸 = value
                Me.SendPropertyChanged("尺寸")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney holds values from about -214,748 to 214,748 with four decimal places, which is a
    ''' much narrower range than Decimal. Nothing in the setter checks the range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")>  _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set
            If ((Me._單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing in this class derives 金額 from 單價 and 數量. It holds whatever the caller stores, for
    ''' example 0 by default even when 單價 is 30 and 數量 is 2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set
            If ((Me._金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A plain nullable column with no association or key guard in this class, so it can be changed
    ''' at any time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB2序號", DbType:="Int")>  _
    Public Property PB2序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PB2序號
        End Get
        Set
            If (Me._PB2序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PB2序號 = value
                Me.SendPropertyChanged("PB2序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB3序號", DbType:="Int")>  _
    Public Property PB3序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PB3序號
        End Get
        Set
            If (Me._PB3序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PB3序號 = value
                Me.SendPropertyChanged("PB3序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney")>  _
    Public Property 基本價() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._基本價
        End Get
        Set
            If (Me._基本價.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int")>  _
    Public Property 計價基數() As Global.System.Nullable(Of Integer)
        Get
            Return Me._計價基數
        End Get
        Set
            If (Me._計價基數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._計價基數 = value
                Me.SendPropertyChanged("計價基數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_攤提", DbType:="Bit NOT NULL")>  _
    Public Property 攤提() As Boolean
        Get
            Return Me._攤提
        End Get
        Set
            If ((Me._攤提 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._攤提 = value
                Me.SendPropertyChanged("攤提")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Links O2序號 to O2訂單明細.序號. The parent holds this row in its dbO3B另計費用 collection. No
    ''' DeleteOnNull is set, so removing the parent link keeps the row with a null key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3B另計費用", Storage:="_vO2訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE")>  _
    Public Property vO2訂單明細() As O2訂單明細
        Get
            Return Me._vO2訂單明細.Entity
        End Get
        Set
            Dim previousValue As O2訂單明細 = Me._vO2訂單明細.Entity
            ' Runs when a different parent is given. It also runs when the reference was never
            ' loaded, so assigning Nothing to a fresh object still marks the reference as
            ' assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vO2訂單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Removes this row from the old parent's collection only when it is actually
                ' there. After that the reference is cleared before the new parent is stored.
                If ((Not (previousValue) Is Nothing)  _
                            AndAlso (previousValue.dbO3B另計費用.Contains(Me) = true)) Then
                    previousValue.dbO3B另計費用.Remove(Me)
                    Me._vO2訂單明細.Entity = Nothing
                End If
                ' Stores the new parent before adding to its collection. The parent's collection
                ' then sees this object already pointing at it.
                Me._vO2訂單明細.Entity = value
                If (value Is Nothing = false) Then
                    value.dbO3B另計費用.Add(Me)
                    ' The key is copied from the parent. If the parent's 序號 is 42, _O2序號 becomes
                    ' 42, and moving to a parent with 序號 57 changes it to 57. The field is written
                    ' directly, so no separate "O2序號" notification is raised and the guard is
                    ' bypassed.
                    Me._O2序號 = value.序號
                Else
                    ' With no parent, the foreign key becomes Nothing. This also overwrites any
                    ' key that vVS2出貨ITEM had written, since both associations share _O2序號.
                    Me._O2序號 = CType(Nothing,Global.System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("vO2訂單明細")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Shares ThisKey O2序號 with vO2訂單明細. Whichever association is assigned last decides the value
    ''' of _O2序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VS2出貨ITEM_O3B另計費用", Storage:="_vVS2出貨ITEM", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=true)>  _
    Public Property vVS2出貨ITEM() As VS2出貨ITEM
        Get
            Return Me._vVS2出貨ITEM.Entity
        End Get
        Set
            Dim previousValue As VS2出貨ITEM = Me._vVS2出貨ITEM.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vVS2出貨ITEM.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared before this row leaves the old VS2出貨ITEM's collection.
                ' Unlike vO2訂單明細, no Contains check is made first.
                If (Not (previousValue) Is Nothing) Then
                    Me._vVS2出貨ITEM.Entity = Nothing
                    previousValue.dbO3B另計費用.Remove(Me)
                End If
                Me._vVS2出貨ITEM.Entity = value
                If (value Is Nothing = false) Then
                    value.dbO3B另計費用.Add(Me)
                    ' The key comes from VS2出貨ITEM.O2序號. For a VS2出貨ITEM whose O2序號 is 42, _O2序號
                    ' becomes 42, the same value a matching O2訂單明細 with 序號 42 would give.
                    Me._O2序號 = value.O2序號
                Else
                    Me._O2序號 = CType(Nothing,Global.System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("vVS2出貨ITEM")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised before each field write so a tracking context can note the old state.
    ''' PropertyChangingEvent is the event's backing field, and it is Nothing when no handler is
    ''' attached. Overridable so a derived class can hook every change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' A new argument object is built on every call so that handlers receive the exact property
    ''' name passed by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One row of POrder.O3C備註說明, tied one-to-one to an O2訂單明細 because O2序號 is both its primary key and
''' its foreign key.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.O3C備註說明")>  _
Public Class O3C備註說明
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _O2序號 As Integer
    
    Private _說明 As String
    
    Private _備註 As String
    
    Private _vO2訂單明細 As Global.System.Data.Linq.EntityRef(Of O2訂單明細)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me._vO2訂單明細 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of O2訂單明細))
    End Sub
    
    ''' <summary>
    ''' O2序號 is the whole primary key, so there is at most one row per O2訂單明細. The guard stops the
    ''' key from being changed directly once the parent reference is loaded or assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set
            If ((Me._O2序號 = value)  _
                        = false) Then
                If Me._vO2訂單明細.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(MAX) places no practical length limit on the text. The setter compares strings
    ''' ordinally, so any character difference raises change events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(MAX)")>  _
    Public Property 說明() As String
        Get
            Return Me._說明
        End Get
        Set
            If (String.Equals(Me._說明, value) = false) Then
                Me.SendPropertyChanging
                Me._說明 = value
                Me.SendPropertyChanged("說明")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
    ''' DeleteOnNull means that setting vO2訂單明細 to Nothing marks this row for deletion when changes
    ''' are submitted, instead of leaving an orphan.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3C備註說明", Storage:="_vO2訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vO2訂單明細() As O2訂單明細
        Get
            Return Me._vO2訂單明細.Entity
        End Get
        Set
            Dim previousValue As O2訂單明細 = Me._vO2訂單明細.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vO2訂單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared before the old parent's single back-pointer is reset.
                ' This object no longer points at the old parent by the time that parent's
                ' dbO3C備註說明 is changed.
                If (Not (previousValue) Is Nothing) Then
                    Me._vO2訂單明細.Entity = Nothing
                    previousValue.dbO3C備註說明 = Nothing
                End If
                Me._vO2訂單明細.Entity = value
                If (value Is Nothing = false) Then
                    ' A one-to-one link, so the new parent's single dbO3C備註說明 property is pointed
                    ' at this row rather than added to a collection.
                    value.dbO3C備註說明 = Me
                    Me._O2序號 = value.序號
                Else
                    ' The key is a non-nullable Integer, so clearing the parent sets it to 0. The
                    ' DeleteOnNull mapping then leads to removal of the row on submit.
                    Me._O2序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vO2訂單明細")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One row of POrder.OT傳檔. It has no associations, so every column can be changed freely; O1序號 is a
''' bare nullable integer with no reference behind it.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.OT傳檔")>  _
Public Class OT傳檔
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _日期 As Date
    
    Private _客戶代號 As String
    
    Private _檔名 As String
    
    Private _內容 As Global.System.Xml.Linq.XElement
    
    Private _狀態 As Byte
    
    Private _O1序號 As Global.System.Nullable(Of Integer)
    
    Private _備註 As String
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Identity key that is filled in from the database after insert through AutoSync.OnInsert, as
    ''' in O3B另計費用.序.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime keeps minutes only and spans the years 1900 to 2079. Seconds are rounded by
    ''' the database, and the Date default of year 1 lies outside that range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set
            If ((Me._日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(8) is a non-Unicode column, unlike the NVarChar columns elsewhere in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名", DbType:="NVarChar(250)")>  _
    Public Property 檔名() As String
        Get
            Return Me._檔名
        End Get
        Set
            If (String.Equals(Me._檔名, value) = false) Then
                Me.SendPropertyChanging
                Me._檔名 = value
                Me.SendPropertyChanged("檔名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The XML column is left out of optimistic concurrency checks by UpdateCheck.Never, so another
    ''' user's edit to 內容 does not cause a conflict on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_內容", DbType:="Xml", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property 內容() As Global.System.Xml.Linq.XElement
        Get
            Return Me._內容
        End Get
        Set
            ' XElement is compared by reference here. Editing the same element in place raises no
            ' events, so only assigning a different XElement instance is reported as a change.
            If (Object.Equals(Me._內容, value) = false) Then
                Me.SendPropertyChanging
                Me._內容 = value
                Me.SendPropertyChanged("內容")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt and Byte both span 0 to 255, so the two ranges match.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="TinyInt NOT NULL")>  _
    Public Property 狀態() As Byte
        Get
            Return Me._狀態
        End Get
        Set
            If ((Me._狀態 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")>  _
    Public Property O1序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set
            If (Me._O1序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(300)")>  _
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
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as in O3B另計費用: the shared empty-name argument is sent before each field write,
    ''' and only when a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One row of POrder.OW訂單製作. An O2訂單明細 can own several of these rows through its dbOW訂單製作
''' collection.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.OW訂單製作")>  _
Public Class OW訂單製作
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _O2序號 As Integer
    
    Private _工單編號 As String
    
    Private _模數 As Decimal
    
    Private _製作數量 As Integer
    
    Private _損耗數量 As Integer
    
    Private _出庫存 As Integer
    
    Private _入庫序號 As Global.System.Nullable(Of Integer)
    
    Private _組 As Integer
    
    Private _vO2訂單明細 As Global.System.Data.Linq.EntityRef(Of O2訂單明細)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me._vO2訂單明細 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of O2訂單明細))
    End Sub
    
    ''' <summary>
    ''' Part of a three-column primary key together with 工單編號 and 組. Only this column is tied to the
    ''' parent and protected by the guard.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set
            If ((Me._O2序號 = value)  _
                        = false) Then
                If Me._vO2訂單明細.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false marks the key column as required, but the setter itself accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(9,4) allows five digits before the point and four after, so 12345.6789 is the
    ''' largest value. 1.23456 is stored by the database with four decimal places, while the object
    ''' keeps the full value until it is reloaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL")>  _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set
            If ((Me._模數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 製作數量, 損耗數量 and 出庫存 are independent integer columns; nothing in this class keeps them
    ''' consistent with each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL")>  _
    Public Property 製作數量() As Integer
        Get
            Return Me._製作數量
        End Get
        Set
            If ((Me._製作數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製作數量 = value
                Me.SendPropertyChanged("製作數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗數量", DbType:="Int NOT NULL")>  _
    Public Property 損耗數量() As Integer
        Get
            Return Me._損耗數量
        End Get
        Set
            If ((Me._損耗數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._損耗數量 = value
                Me.SendPropertyChanged("損耗數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set
            If ((Me._出庫存 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫序號", DbType:="Int")>  _
    Public Property 入庫序號() As Global.System.Nullable(Of Integer)
        Get
            Return Me._入庫序號
        End Get
        Set
            If (Me._入庫序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._入庫序號 = value
                Me.SendPropertyChanged("入庫序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The third primary key column. Two rows with the same O2序號 and 工單編號 can therefore coexist if
    ''' their 組 values differ.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set
            If ((Me._組 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._組 = value
                Me.SendPropertyChanged("組")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means that detaching this row from its O2訂單明細 deletes it on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_OW訂單製作", Storage:="_vO2訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vO2訂單明細() As O2訂單明細
        Get
            Return Me._vO2訂單明細.Entity
        End Get
        Set
            Dim previousValue As O2訂單明細 = Me._vO2訂單明細.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vO2訂單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared first, and then this row is removed from the old
                ' parent's dbOW訂單製作 collection. No Contains check is made before the removal.
                If (Not (previousValue) Is Nothing) Then
                    Me._vO2訂單明細.Entity = Nothing
                    previousValue.dbOW訂單製作.Remove(Me)
                End If
                Me._vO2訂單明細.Entity = value
                If (value Is Nothing = false) Then
                    value.dbOW訂單製作.Add(Me)
                    Me._O2序號 = value.序號
                Else
                    ' With no parent, the non-nullable key falls back to 0. Under DeleteOnNull the
                    ' row is then deleted rather than saved with that key.
                    Me._O2序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vO2訂單明細")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Same as the other classes: a fresh PropertyChangedEventArgs carrying the property name is
    ''' raised only when a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
