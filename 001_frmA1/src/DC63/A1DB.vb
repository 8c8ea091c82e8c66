' Maps one row of the table East.D13配方 to an object for LINQ to SQL, with each property bound to
' one column through its Column attribute. Every setter follows the same sequence. It compares the
' new value with the stored one, raises PropertyChanging, writes the backing field, then raises
' PropertyChanged with the property name, so a DataContext tracking this object learns about the
' edit. A value equal to the stored one causes no events and no write. The row is linked to one
' D11訂單 through D11序號, which holds that object's 序. The vD11訂單 property keeps the link, the key
' field and the parent's dbD13配方 collection in step.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports VicComponent

Namespace DC63
    <Table(Name:="East.D13配方")> _
    Public Class D13配方
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' A single shared instance is passed with every PropertyChanging event, so no new args
        ''' object is allocated per edit. Its property name is empty, so listeners are not told
        ''' which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the identity primary key. Its value comes from the database after
        ''' insert rather than from callers.
        ''' </summary>
        Private _序 As Int32

        Private _D11序號 As Int32

        Private _X42序號B As Int32

        Private _順序 As Int32

        Private _多個 As Boolean

        Private _配件型別 As Byte

        Private _組裝關聯 As String

        Private _對應製程 As String

        Private _對應數量 As String

        Private _工單組別 As Int32

        Private _配件 As Boolean

        Private _廠商代號 As String

        Private _成本單價 As Single

        Private _檢驗方式 As String

        Private _送貨樓層 As String

        Private _訂單量 As Int32

        Private _損耗量 As Int32

        Private _採購量 As Int32

        Private _出庫存 As Int32

        Private _單位 As String

        Private _生產成本 As Single

        Private _損耗至少 As Int32

        Private _損耗大於 As Int32

        Private _損耗比率 As String

        Private _已製數量 As Int32

        Private _進度製作 As Byte

        Private _工單編號 As String

        Private _轉採購 As Boolean

        ''' <summary>
        ''' Nullable because the column is a plain Int that may be NULL. Its value comes from the
        ''' database, as the ID property's attribute states.
        ''' </summary>
        Private _ID As Nullable(Of Integer)

        Private _持分單價 As Single

        Private _累計製作量 As Int32

        Private _製作量 As Int32

        Private _客戶料號 As String

        Private _出貨 As Boolean

        ''' <summary>
        ''' Holds the linked D11訂單, whether loaded from the database or assigned in code. D11序號
        ''' cannot be set directly once HasLoadedOrAssignedValue is True.
        ''' </summary>
        Private _vD11訂單 As EntityRef(Of D11訂單)

        Public Sub New()
            ' Assigning Nothing to the EntityRef structure resets it to its default state. In that
            ' state no parent is loaded or assigned, so HasLoadedOrAssignedValue starts out False.
            Me._vD11訂單 = Nothing
        End Sub

        ''' <summary>
        ''' IsDbGenerated together with AutoSync.OnInsert makes the DataContext read the generated
        ''' identity back into _序 after an insert. The value set on a new object before insert is
        ''' therefore replaced.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Int32
            Get
                Return Me._序
            End Get
            Set(ByVal value As Int32)
                ' Events fire only when the value really differs. For example, setting 5 when _序
                ' is already 5 leaves the object unchanged and unmarked as modified.
                If ((Me._序 <> Value) _
                            = True) Then
                    ' PropertyChanging is raised before the field is overwritten, so a change
                    ' tracker listening to it still sees the old value at that moment.
                    Me.SendPropertyChanging()
                    Me._序 = Value
                    Me.SendPropertyChanged("序")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Foreign key column matched against 序 of D11訂單 by the association on vD11訂單. It is
        ''' normally filled by assigning vD11訂單 rather than set here.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Int32
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Int32)
                If ((Me._D11序號 <> Value) _
                            = True) Then
                    ' Once a parent object is loaded or assigned, changing the raw key would make
                    ' it disagree with that object, so the setter throws instead. To move the row
                    ' to another parent, assign vD11訂單.
                    If Me._vD11訂單.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()

                    End If

                    Me.SendPropertyChanging()
                    Me._D11序號 = Value
                    Me.SendPropertyChanged("D11序號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Plain Int column with no association declared in this class, so nothing checks it
        ''' against another table here.
        ''' </summary>
        <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
        Public Property X42序號B() As Int32
            Get
                Return Me._X42序號B
            End Get
            Set(ByVal value As Int32)
                If ((Me._X42序號B <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._X42序號B = Value
                    Me.SendPropertyChanged("X42序號B")
                End If

            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
        Public Property 順序() As Int32
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Int32)
                If ((Me._順序 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._順序 = Value
                    Me.SendPropertyChanged("順序")
                End If

            End Set
        End Property

        <Column(Storage:="_多個", DbType:="Bit NOT NULL")> _
        Public Property 多個() As Boolean
            Get
                Return Me._多個
            End Get
            Set(ByVal value As Boolean)
                If ((Me._多個 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._多個 = Value
                    Me.SendPropertyChanged("多個")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Byte maps to TinyInt, so values are limited to 0 through 255 on both sides.
        ''' </summary>
        <Column(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> _
        Public Property 配件型別() As Byte
            Get
                Return Me._配件型別
            End Get
            Set(ByVal value As Byte)
                If ((Me._配件型別 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._配件型別 = Value
                    Me.SendPropertyChanged("配件型別")
                End If

            End Set
        End Property

        ''' <summary>
        ''' String columns use the shared String.Equals, which compares two Nothing values as equal
        ''' and does not throw when the stored value is Nothing. The NVarChar length limit is not
        ''' checked by the setter; an overlong value fails only when the database receives it.
        ''' </summary>
        <Column(Storage:="_組裝關聯", DbType:="NVarChar(200)")> _
        Public Property 組裝關聯() As String
            Get
                Return Me._組裝關聯
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._組裝關聯, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組裝關聯 = Value
                    Me.SendPropertyChanged("組裝關聯")
                End If

            End Set
        End Property

        <Column(Storage:="_對應製程", DbType:="NVarChar(100)")> _
        Public Property 對應製程() As String
            Get
                Return Me._對應製程
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._對應製程, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應製程 = Value
                    Me.SendPropertyChanged("對應製程")
                End If

            End Set
        End Property

        ''' <summary>
        ''' This quantity is held as a VarChar(10) string, not a number, so any parsing is left to
        ''' callers.
        ''' </summary>
        <Column(Storage:="_對應數量", DbType:="VarChar(10)")> _
        Public Property 對應數量() As String
            Get
                Return Me._對應數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._對應數量, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應數量 = Value
                    Me.SendPropertyChanged("對應數量")
                End If

            End Set
        End Property

        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Int32
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Int32)
                If ((Me._工單組別 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = Value
                    Me.SendPropertyChanged("工單組別")
                End If

            End Set
        End Property

        <Column(Storage:="_配件", DbType:="Bit NOT NULL")> _
        Public Property 配件() As Boolean
            Get
                Return Me._配件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._配件 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._配件 = Value
                    Me.SendPropertyChanged("配件")
                End If

            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = Value
                    Me.SendPropertyChanged("廠商代號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Single values are compared with &lt;&gt;. A NaN never equals itself, so assigning NaN
        ''' raises the change events every time, even when the field already holds NaN.
        ''' </summary>
        <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
        Public Property 成本單價() As Single
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Single)
                If ((Me._成本單價 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = Value
                    Me.SendPropertyChanged("成本單價")
                End If

            End Set
        End Property

        <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
        Public Property 檢驗方式() As String
            Get
                Return Me._檢驗方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檢驗方式, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檢驗方式 = Value
                    Me.SendPropertyChanged("檢驗方式")
                End If

            End Set
        End Property

        <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
        Public Property 送貨樓層() As String
            Get
                Return Me._送貨樓層
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨樓層, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨樓層 = Value
                    Me.SendPropertyChanged("送貨樓層")
                End If

            End Set
        End Property

        ''' <summary>
        ''' The quantity columns below are all Int NOT NULL, so a new object sends 0 for each one
        ''' that callers have not set.
        ''' </summary>
        <Column(Storage:="_訂單量", DbType:="Int NOT NULL")> _
        Public Property 訂單量() As Int32
            Get
                Return Me._訂單量
            End Get
            Set(ByVal value As Int32)
                If ((Me._訂單量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._訂單量 = Value
                    Me.SendPropertyChanged("訂單量")
                End If

            End Set
        End Property

        <Column(Storage:="_損耗量", DbType:="Int NOT NULL")> _
        Public Property 損耗量() As Int32
            Get
                Return Me._損耗量
            End Get
            Set(ByVal value As Int32)
                If ((Me._損耗量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._損耗量 = Value
                    Me.SendPropertyChanged("損耗量")
                End If

            End Set
        End Property

        <Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
        Public Property 採購量() As Int32
            Get
                Return Me._採購量
            End Get
            Set(ByVal value As Int32)
                If ((Me._採購量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._採購量 = Value
                    Me.SendPropertyChanged("採購量")
                End If

            End Set
        End Property

        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
        Public Property 出庫存() As Int32
            Get
                Return Me._出庫存
            End Get
            Set(ByVal value As Int32)
                If ((Me._出庫存 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._出庫存 = Value
                    Me.SendPropertyChanged("出庫存")
                End If

            End Set
        End Property

        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = Value
                    Me.SendPropertyChanged("單位")
                End If

            End Set
        End Property

        <Column(Storage:="_生產成本", DbType:="Real NOT NULL")> _
        Public Property 生產成本() As Single
            Get
                Return Me._生產成本
            End Get
            Set(ByVal value As Single)
                If ((Me._生產成本 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._生產成本 = Value
                    Me.SendPropertyChanged("生產成本")
                End If

            End Set
        End Property

        <Column(Storage:="_損耗至少", DbType:="Int NOT NULL")> _
        Public Property 損耗至少() As Int32
            Get
                Return Me._損耗至少
            End Get
            Set(ByVal value As Int32)
                If ((Me._損耗至少 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._損耗至少 = Value
                    Me.SendPropertyChanged("損耗至少")
                End If

            End Set
        End Property

        <Column(Storage:="_損耗大於", DbType:="Int NOT NULL")> _
        Public Property 損耗大於() As Int32
            Get
                Return Me._損耗大於
            End Get
            Set(ByVal value As Int32)
                If ((Me._損耗大於 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._損耗大於 = Value
                    Me.SendPropertyChanged("損耗大於")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Held as VarChar(10) text, like 對應數量. The setter applies no format check.
        ''' </summary>
        <Column(Storage:="_損耗比率", DbType:="VarChar(10)")> _
        Public Property 損耗比率() As String
            Get
                Return Me._損耗比率
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._損耗比率, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗比率 = Value
                    Me.SendPropertyChanged("損耗比率")
                End If

            End Set
        End Property

        <Column(Storage:="_已製數量", DbType:="Int NOT NULL")> _
        Public Property 已製數量() As Int32
            Get
                Return Me._已製數量
            End Get
            Set(ByVal value As Int32)
                If ((Me._已製數量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._已製數量 = Value
                    Me.SendPropertyChanged("已製數量")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Same TinyInt mapping as 配件型別, so the range is 0 through 255.
        ''' </summary>
        <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
        Public Property 進度製作() As Byte
            Get
                Return Me._進度製作
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度製作 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._進度製作 = Value
                    Me.SendPropertyChanged("進度製作")
                End If

            End Set
        End Property

        <Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = Value
                    Me.SendPropertyChanged("工單編號")
                End If

            End Set
        End Property

        <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
        Public Property 轉採購() As Boolean
            Get
                Return Me._轉採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉採購 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._轉採購 = Value
                    Me.SendPropertyChanged("轉採購")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Filled by the database. AutoSync.Always refreshes it after every insert and update, and
        ''' UpdateCheck.Never leaves it out of the optimistic concurrency comparison in the WHERE
        ''' clause of updates.
        ''' </summary>
        <Column(Storage:="_ID", AutoSync:=AutoSync.Always, DbType:="Int", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
        Public Property ID() As Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable.Equals treats Nothing and Nothing as equal and Nothing and 0 as
                ' different. Changing between no value and 0 therefore raises events.
                If (Me._ID.Equals(Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ID = Value
                    Me.SendPropertyChanged("ID")
                End If

            End Set
        End Property

        <Column(Storage:="_持分單價", DbType:="Real NOT NULL")> _
        Public Property 持分單價() As Single
            Get
                Return Me._持分單價
            End Get
            Set(ByVal value As Single)
                If ((Me._持分單價 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._持分單價 = Value
                    Me.SendPropertyChanged("持分單價")
                End If

            End Set
        End Property

        <Column(Storage:="_累計製作量", DbType:="Int NOT NULL")> _
        Public Property 累計製作量() As Int32
            Get
                Return Me._累計製作量
            End Get
            Set(ByVal value As Int32)
                If ((Me._累計製作量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._累計製作量 = Value
                    Me.SendPropertyChanged("累計製作量")
                End If

            End Set
        End Property

        <Column(Storage:="_製作量", DbType:="Int NOT NULL")> _
        Public Property 製作量() As Int32
            Get
                Return Me._製作量
            End Get
            Set(ByVal value As Int32)
                If ((Me._製作量 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._製作量 = Value
                    Me.SendPropertyChanged("製作量")
                End If

            End Set
        End Property

        <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
        Public Property 客戶料號() As String
            Get
                Return Me._客戶料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶料號, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶料號 = Value
                    Me.SendPropertyChanged("客戶料號")
                End If

            End Set
        End Property

        <Column(Storage:="_出貨", DbType:="Bit NOT NULL")> _
        Public Property 出貨() As Boolean
            Get
                Return Me._出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._出貨 <> Value) _
                            = True) Then
                    Me.SendPropertyChanging()
                    Me._出貨 = Value
                    Me.SendPropertyChanged("出貨")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Links this row to one D11訂單 where D11序號 equals that object's 序. DeleteOnNull means that
        ''' assigning Nothing here marks the row for deletion at the next SubmitChanges, not just
        ''' for unlinking. DeleteRule describes the database cascade and is not enforced by this
        ''' class.
        ''' </summary>
        <Association(Name:="D11訂單_D13配方", Storage:="_vD11訂單", ThisKey:="D11序號", OtherKey:="序", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vD11訂單() As D11訂單
            Get
                Return Me._vD11訂單.Entity
            End Get
            Set(ByVal value As D11訂單)
                ' The old parent is captured first, because it must be detached after the
                ' reference is cleared below.
                Dim previousValue As D11訂單 = Me._vD11訂單.Entity
                ' The block also runs when no value has been loaded or assigned yet. On a fresh
                ' object, assigning even Nothing therefore counts as an assignment and raises the
                ' events.
                If ((Object.Equals(previousValue, Value) = False) _
                            OrElse (Me._vD11訂單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' The reference is cleared before this row is taken out of the old
                        ' parent's collection, so during the removal the row no longer points at
                        ' previousValue.
                        Me._vD11訂單.Entity = Nothing
                        previousValue.dbD13配方.Remove(Me)
                    End If

                    Me._vD11訂單.Entity = Value
                    If (Not (Value) Is Nothing) Then
                        ' The row joins the new parent's collection, and its key is copied from
                        ' the parent. For example, a parent with 序 = 42 leaves D11序號 at 42. The
                        ' field is written directly because the D11序號 setter would throw now that
                        ' a parent is assigned.
                        Value.dbD13配方.Add(Me)
                        Me._D11序號 = Value.序
                    Else
                        ' CType(Nothing, Int32) is 0, so an unlinked row carries 0 as its key
                        ' until it is deleted or given another parent.
                        Me._D11序號 = CType(Nothing, Int32)
                    End If

                    ' Only one PropertyChanged is raised, for vD11訂單. No separate notification is
                    ' sent for the D11序號 value changed alongside it.
                    Me.SendPropertyChanged("vD11訂單")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Raised before any column or association changes, through SendPropertyChanging.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after a change with the property's name. vD11訂單 changes report only that name.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field Visual Basic declares for the event.
        ''' It is Nothing when no handler is attached, and then nothing is raised.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Unlike SendPropertyChanging, this creates new args on each call, because every change
        ''' carries its own property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) _
                        = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub
    End Class

End Namespace
