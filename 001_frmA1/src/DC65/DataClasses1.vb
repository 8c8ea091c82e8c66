' Maps four database tables to LINQ to SQL entity classes: X43產品異動, D27採購條碼, D26採購單號 and VH110合併.
' Each class holds one private field per column, and a Column attribute on the matching property
' tells the DataContext the storage field, the SQL type and any key or generated-value rules.
' Every property setter follows the same sequence: compare the values, raise PropertyChanging,
' write the field, then raise PropertyChanged. The DataContext's change tracker relies on that
' sequence to record original values. D26採購單號 and D27採購條碼 are also linked as parent and children
' through the key 採購單號, and their association code keeps both ends of that link in step.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC65

    ''' <summary>
    ''' Maps a row of dbo.X43產品異動. It has no associations, so X42序號, D39序號, 關聯序號 and the two staff
    ''' columns are plain integers, and nothing in this class checks that they refer to existing
    ''' rows.
    ''' </summary>
    <Table(Name:="dbo.X43產品異動")> _
    Public Class X43產品異動
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Shared by every instance. Each PropertyChanging notification carries an empty property
        ''' name, so a listener learns only which object is about to change. The change tracker
        ''' needs no more than that to take its snapshot of the original values.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _異動序號 As Integer

        Private _X42序號 As Integer

        Private _D39序號 As Integer

        Private _日期 As Date

        Private _數量 As Integer

        Private _異動狀態 As Byte

        Private _關聯序號 As Integer

        Private _備註 As String

        Private _領料人員 As Integer

        Private _入庫人員 As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The database generates this key. LINQ to SQL leaves the column out of the INSERT, and
        ''' because of AutoSync.OnInsert it reads the new identity back into _異動序號. A new object
        ''' therefore holds 0 until SubmitChanges, and then holds whatever value the database
        ''' assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
        Public Property 異動序號() As Integer
            Get
                Return Me._異動序號
            End Get
            Set(ByVal value As Integer)
                ' Assigning the current value again raises no events, so the object is not marked
                ' as changed. When the value does differ, PropertyChanging must fire before the
                ' field is written so the tracker can capture the old value first. Raising it
                ' after the write would leave the tracker holding the new value as the original.
                If ((Me._異動序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._異動序號 = value
                    Me.SendPropertyChanged("異動序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D39序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Date NOT NULL. A Date that is never set keeps the VB default of 1 Jan year 1, and that
        ''' value is written to the database as is.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                If ((Me._日期 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so values are limited to 0–255. A larger Integer must be narrowed
        ''' by the caller, and a conversion that overflows throws before the setter is reached.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 異動狀態() As Byte
            Get
                Return Me._異動狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._異動狀態 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._異動狀態 = value
                    Me.SendPropertyChanged("異動狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")> _
        Public Property 關聯序號() As Integer
            Get
                Return Me._關聯序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._關聯序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._關聯序號 = value
                    Me.SendPropertyChanged("關聯序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=false matches the NOT NULL column. A new object whose _備註 is never set still
        ''' holds Nothing, and inserting that null is rejected at submit time rather than here. At
        ''' most 50 characters fit in the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                ' String.Equals compares ordinally and treats Nothing and an empty string as
                ' different. Switching between the two therefore counts as a change and fires both
                ' events.
                If (String.Equals(Me._備註, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料人員", DbType:="Int NOT NULL")> _
        Public Property 領料人員() As Integer
            Get
                Return Me._領料人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._領料人員 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._領料人員 = value
                    Me.SendPropertyChanged("領料人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫人員", DbType:="Int NOT NULL")> _
        Public Property 入庫人員() As Integer
            Get
                Return Me._入庫人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._入庫人員 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._入庫人員 = value
                    Me.SendPropertyChanged("入庫人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' These two events are the only route by which a DataContext or a data-bound UI learns
        ''' about edits. Writing a private field directly bypasses them and leaves the change
        ''' untracked.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called from every setter just before a field changes. It is Overridable so a subclass
        ''' can hook in before each change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' The check for handlers means no PropertyChangedEventArgs object is allocated when
        ''' nothing is listening. When there are listeners, each call creates a fresh args object
        ''' that carries the name of the property that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps a row of East.D27採購條碼 as the child side of the association with D26採購單號. Its 採購單號
    ''' column is the foreign key, and the vD26採購單號 property exposes the parent object for that key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D27採購條碼")> _
    Public Class D27採購條碼
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _採購單號 As String

        Private _條碼號 As Integer

        Private _IPQC As Byte

        Private _結帳筆號 As Integer

        Private _付現金 As Boolean

        Private _沖銷序號 As Integer

        Private _應付月份 As String

        Private _付款廠代 As String

        Private _已對帳 As Boolean

        Private _可付款 As Boolean

        Private _財務對帳 As Boolean

        Private _分期 As Boolean

        Private _簡稱左 As String

        Private _退回原因 As String

        ''' <summary>
        ''' Holds the parent object, which may not be loaded yet. HasLoadedOrAssignedValue becomes
        ''' true once the parent has been loaded or assigned, and from that point the raw key can no
        ''' longer be edited.
        ''' </summary>
        Private _vD26採購單號 As EntityRef(Of D26採購單號)

        Public Sub New()
            MyBase.New()
            ' The EntityRef must exist before any property is touched, because both 採購單號 and
            ' vD26採購單號 read it.
            Me._vD26採購單號 = New EntityRef(Of D26採購單號)()
        End Sub

        ''' <summary>
        ''' Identity primary key. As with 異動序號, it is 0 on a new object until SubmitChanges reads
        ''' the generated value back.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(10) is fixed length, so a shorter value read back from the database comes padded
        ''' with spaces to 10 characters. Under the ordinal comparison below, "A1" and "A1" followed
        ''' by eight spaces count as different values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=false)> _
        Public Property 採購單號() As String
            Get
                Return Me._採購單號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._採購單號, value) = false) Then
                    ' Once the parent object is loaded or assigned, changing only the key would
                    ' leave the key and the parent reference disagreeing. The setter throws
                    ' ForeignKeyReferenceAlreadyHasValueException instead, and the key has to be
                    ' changed by assigning a different vD26採購單號.
                    If Me._vD26採購單號.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._採購單號 = value
                    Me.SendPropertyChanged("採購單號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL")> _
        Public Property 條碼號() As Integer
            Get
                Return Me._條碼號
            End Get
            Set(ByVal value As Integer)
                If ((Me._條碼號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._條碼號 = value
                    Me.SendPropertyChanged("條碼號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IPQC", DbType:="TinyInt NOT NULL")> _
        Public Property IPQC() As Byte
            Get
                Return Me._IPQC
            End Get
            Set(ByVal value As Byte)
                If ((Me._IPQC = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._IPQC = value
                    Me.SendPropertyChanged("IPQC")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳筆號", DbType:="Int NOT NULL")> _
        Public Property 結帳筆號() As Integer
            Get
                Return Me._結帳筆號
            End Get
            Set(ByVal value As Integer)
                If ((Me._結帳筆號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._結帳筆號 = value
                    Me.SendPropertyChanged("結帳筆號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付現金", DbType:="Bit NOT NULL")> _
        Public Property 付現金() As Boolean
            Get
                Return Me._付現金
            End Get
            Set(ByVal value As Boolean)
                If ((Me._付現金 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._付現金 = value
                    Me.SendPropertyChanged("付現金")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷序號", DbType:="Int NOT NULL")> _
        Public Property 沖銷序號() As Integer
            Get
                Return Me._沖銷序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._沖銷序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._沖銷序號 = value
                    Me.SendPropertyChanged("沖銷序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Char(4), so Nothing is stored as NULL. A non-null value shorter than 4
        ''' characters comes back padded with spaces.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款廠代", DbType:="VarChar(8)")> _
        Public Property 付款廠代() As String
            Get
                Return Me._付款廠代
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款廠代, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._付款廠代 = value
                    Me.SendPropertyChanged("付款廠代")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對帳", DbType:="Bit NOT NULL")> _
        Public Property 已對帳() As Boolean
            Get
                Return Me._已對帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已對帳 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._已對帳 = value
                    Me.SendPropertyChanged("已對帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可付款", DbType:="Bit NOT NULL")> _
        Public Property 可付款() As Boolean
            Get
                Return Me._可付款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可付款 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._可付款 = value
                    Me.SendPropertyChanged("可付款")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_財務對帳", DbType:="Bit NOT NULL")> _
        Public Property 財務對帳() As Boolean
            Get
                Return Me._財務對帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._財務對帳 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._財務對帳 = value
                    Me.SendPropertyChanged("財務對帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分期", DbType:="Bit NOT NULL")> _
        Public Property 分期() As Boolean
            Get
                Return Me._分期
            End Get
            Set(ByVal value As Boolean)
                If ((Me._分期 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._分期 = value
                    Me.SendPropertyChanged("分期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL, with at most 12 characters. The same null-at-insert rule applies as for 備註.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 簡稱左() As String
            Get
                Return Me._簡稱左
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱左, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._簡稱左 = value
                    Me.SendPropertyChanged("簡稱左")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退回原因", DbType:="NVarChar(12)")> _
        Public Property 退回原因() As String
            Get
                Return Me._退回原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._退回原因, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._退回原因 = value
                    Me.SendPropertyChanged("退回原因")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The foreign-key side of the link: 採購單號 here matches 採購單號 on D26採購單號. With
        ''' DeleteOnNull:=true, setting this property to Nothing makes SubmitChanges delete the row
        ''' instead of saving it without a parent. DeleteRule only records the database's CASCADE
        ''' rule for schema generation.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D26採購單號_D27採購條碼", Storage:="_vD26採購單號", ThisKey:="採購單號", OtherKey:="採購單號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")> _
        Public Property vD26採購單號() As D26採購單號
            Get
                ' Reading Entity may make the DataContext load the parent on demand.
                Return Me._vD26採購單號.Entity
            End Get
            Set(ByVal value As D26採購單號)
                ' The old parent is captured first, because it must later be unhooked from its
                ' child set.
                Dim previousValue As D26採購單號 = Me._vD26採購單號.Entity
                ' Runs when the parent really changes, or when nothing has been loaded or assigned
                ' yet. The second case means that a first assignment of Nothing still runs, which
                ' marks the reference as assigned. The same check also stops the re-entrant calls
                ' described below.
                If (((Object.Equals(previousValue, value) = false) _
                            OrElse (Me._vD26採購單號.HasLoadedOrAssignedValue = false)) _
                            = true) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) _
                                = false) Then
                        ' Entity is cleared before Remove is called. Remove calls back into D26's
                        ' detach_dbD27採購條碼, which sets this property to Nothing again. Because
                        ' Entity is already Nothing and the reference is marked as assigned, that
                        ' nested call finds no change and returns. Without this order the nested
                        ' call would try to remove the child a second time.
                        Me._vD26採購單號.Entity = Nothing
                        previousValue.dbD27採購條碼.Remove(Me)
                    End If
                    Me._vD26採購單號.Entity = value
                    If ((value Is Nothing) _
                                = false) Then
                        ' Add calls back into attach_dbD27採購條碼, which sets this property to value.
                        ' Entity already equals value at that point, so the nested call does
                        ' nothing.
                        value.dbD27採購條碼.Add(Me)
                        ' The key is written to the field directly. Going through the 採購單號 setter
                        ' would throw, since the reference now holds a value. The child's key
                        ' therefore follows the parent's, e.g. parent key "P001" gives child 採購單號
                        ' "P001".
                        Me._採購單號 = value.採購單號
                    Else
                        ' The key becomes Nothing even though the column is NOT NULL. DeleteOnNull
                        ' then deletes the row at submit time instead of saving a row without a
                        ' parent.
                        Me._採購單號 = Nothing
                    End If
                    ' Only the association name is reported. The key field has changed as well,
                    ' but no separate PropertyChanged("採購單號") is raised.
                    Me.SendPropertyChanged("vD26採購單號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps a row of East.D26採購單號 as the parent side. Its children are held in dbD27採購條碼 and
    ''' matched through 採購單號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D26採購單號")> _
    Public Class D26採購單號
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _採購單號 As String

        Private _廠商代號 As String

        Private _開立人員 As Integer

        Private _開立日期 As Global.System.Nullable(Of Date)

        Private _審核人員 As Integer

        Private _審核日期 As Global.System.Nullable(Of Date)

        Private _發出人員 As Integer

        Private _發出日期 As Global.System.Nullable(Of Date)

        Private _dbD27採購條碼 As EntitySet(Of D27採購條碼)

        Public Sub New()
            MyBase.New()
            ' The two callbacks keep both ends of the link in step. Adding a D27採購條碼 to the set
            ' gives it this object as its parent, and removing one clears its parent.
            Me._dbD27採購條碼 = New EntitySet(Of D27採購條碼)(AddressOf Me.attach_dbD27採購條碼, AddressOf Me.detach_dbD27採購條碼)
        End Sub

        ''' <summary>
        ''' The primary key is not generated by the database, so the caller must set it before
        ''' insert. The key is not protected against edits after children are attached, and children
        ''' copy its value only when their parent is assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
        Public Property 採購單號() As String
            Get
                Return Me._採購單號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._採購單號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._採購單號 = value
                    Me.SendPropertyChanged("採購單號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立人員", DbType:="Int NOT NULL")> _
        Public Property 開立人員() As Integer
            Get
                Return Me._開立人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._開立人員 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._開立人員 = value
                    Me.SendPropertyChanged("開立人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime stores whole minutes between 1900 and 2079. A value with seconds comes
        ''' back rounded, and dates outside that range fail when the row is submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立日期", DbType:="SmallDateTime")> _
        Public Property 開立日期() As Global.System.Nullable(Of Date)
            Get
                Return Me._開立日期
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                ' Nullable.Equals treats two Nothing values as equal and Nothing against a date as
                ' different. Clearing a date therefore counts as a change, but clearing one that
                ' is already Nothing does not.
                If (Me._開立日期.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._開立日期 = value
                    Me.SendPropertyChanged("開立日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審核人員", DbType:="Int NOT NULL")> _
        Public Property 審核人員() As Integer
            Get
                Return Me._審核人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._審核人員 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._審核人員 = value
                    Me.SendPropertyChanged("審核人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審核日期", DbType:="SmallDateTime")> _
        Public Property 審核日期() As Global.System.Nullable(Of Date)
            Get
                Return Me._審核日期
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                If (Me._審核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._審核日期 = value
                    Me.SendPropertyChanged("審核日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出人員", DbType:="Int NOT NULL")> _
        Public Property 發出人員() As Integer
            Get
                Return Me._發出人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._發出人員 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._發出人員 = value
                    Me.SendPropertyChanged("發出人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="SmallDateTime")> _
        Public Property 發出日期() As Global.System.Nullable(Of Date)
            Get
                Return Me._發出日期
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                If (Me._發出日期.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._發出日期 = value
                    Me.SendPropertyChanged("發出日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parent side of the same named association. It has no IsForeignKey, so this class
        ''' holds no reference back to the children.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D26採購單號_D27採購條碼", Storage:="_dbD27採購條碼", ThisKey:="採購單號", OtherKey:="採購單號")> _
        Public Property dbD27採購條碼() As EntitySet(Of D27採購條碼)
            Get
                Return Me._dbD27採購條碼
            End Get
            Set(ByVal value As EntitySet(Of D27採購條碼))
                ' Assign replaces the contents of the existing set instead of swapping in a new
                ' set object, so the attach and detach callbacks stay wired. Each child removed or
                ' added goes through those callbacks.
                Me._dbD27採購條碼.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Marks this parent as changing, then points the child at it. The child's setter copies
        ''' 採購單號 into the child and adds it to this set. When the call comes from within that setter
        ''' itself, the nested assignment finds no change.
        ''' </summary>
        Private Sub attach_dbD27採購條碼(ByVal entity As D27採購條碼)
            Me.SendPropertyChanging()
            entity.vD26採購單號 = Me
        End Sub

        ''' <summary>
        ''' The reverse of attach: the child's parent becomes Nothing, its key becomes Nothing, and
        ''' DeleteOnNull queues the child for deletion at submit time.
        ''' </summary>
        Private Sub detach_dbD27採購條碼(ByVal entity As D27採購條碼)
            Me.SendPropertyChanging()
            entity.vD26採購單號 = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' Maps East.VH110合併. It has no associations and no generated columns, and every column,
    ''' including the key, is written exactly as set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH110合併")> _
    Public Class VH110合併
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _條碼號 As Integer

        Private _採購單號 As String

        Private _D39序號 As Integer

        Private _D27序號 As Global.System.Nullable(Of Integer)

        Private _計價公式 As Integer

        Private _廠商代號 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The primary key is not database-generated, so the caller must set 條碼號 before insert. Two
        ''' objects with the same value conflict within a DataContext.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property 條碼號() As Integer
            Get
                Return Me._條碼號
            End Get
            Set(ByVal value As Integer)
                If ((Me._條碼號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._條碼號 = value
                    Me.SendPropertyChanged("條碼號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10)")> _
        Public Property 採購單號() As String
            Get
                Return Me._採購單號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._採購單號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._採購單號 = value
                    Me.SendPropertyChanged("採購單號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D39序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Int, unlike the other number columns. Nothing stays NULL rather than becoming
        ''' 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D27序號", DbType:="Int")> _
        Public Property D27序號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._D27序號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                ' Nullable.Equals lets Nothing compare equal to Nothing, so only a real change
                ' between NULL and a number, or between two numbers, raises the events.
                If (Me._D27序號.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._D27序號 = value
                    Me.SendPropertyChanged("D27序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int NOT NULL")> _
        Public Property 計價公式() As Integer
            Get
                Return Me._計價公式
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價公式 = value) _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other classes. Each class declares its own helpers and its own
        ''' shared args, because the events belong to each class.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
