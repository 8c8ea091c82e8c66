' Maps five database tables to LINQ to SQL entity classes, one class per table. Each class has a
' private field per column, a public property whose ColumnAttribute ties it to that field and
' column, and a pair of change-notification events. Each setter compares the incoming value with
' the stored one; only when they differ does it raise PropertyChanging, write the field, then
' raise PropertyChanged with the property name, which is how a DataContext tracking these objects
' learns what to update. Every class is keyed by an integer identity column 序 that the database
' fills in on insert. D02機台 alone owns a child collection, an EntitySet of D03價格 rows joined on
' D02序號 = 序, whose attach and detach callbacks keep each child's back-reference in step as rows
' are added or removed.
Namespace DC52
#Region "傳檔紀錄"
    ''' <summary>
    ''' Binds the class to table Z01傳檔紀錄 in the Sender schema, while the other classes here map to
    ''' the Gra schema, so one DataContext using all of them needs access to both schemas.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Sender.Z01傳檔紀錄")> _
    Public Class Z01傳檔紀錄
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A single shared args instance with an empty property name is reused for every
        ''' PropertyChanging raise, so setting a property allocates nothing for that event;
        ''' listeners cannot tell from it which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _日期 As Date

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _傳檔網址 As String

        Private _傳檔帳號 As String

        Private _傳檔密碼 As String

        Private _檔名 As String

        Private _訂單說明 As String

        ''' <summary>
        ''' Byte mapped to TinyInt, so only 0 to 255 fits; converting a larger number to Byte throws
        ''' an OverflowException before the setter is reached.
        ''' </summary>
        Private _檔案狀態 As Byte

        ''' <summary>
        ''' Nullable so a record can hold Nothing here, which is written as SQL NULL in the Int
        ''' column.
        ''' </summary>
        Private _訂單序號 As Global.System.Nullable(Of Integer)

        Private _備註 As String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert means the database issues the identity value and
        ''' LINQ to SQL copies it back into _序 after SubmitChanges inserts the row, so a new object
        ''' reads 0 until then. Because Storage names the field, loading and this write-back set _序
        ''' directly and raise no notifications.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Equality guard: assigning the value already held raises nothing and leaves the
                ' object unchanged for tracking, e.g. 5 over 5 is a no-op while 6 over 5 raises
                ' both events.
                If ((Me._序 = value) _
                            = False) Then
                    ' PropertyChanging must fire before the field is written so a change tracker
                    ' can still read the old value; PropertyChanged follows the write and carries
                    ' the property name.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only minute precision and a narrower range than Date, so seconds are
        ''' rounded away on save. A never-assigned 日期 still holds Date's default, which lies below
        ''' that range, so it needs a real value before the row is inserted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="SmallDateTime NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                If ((Me._日期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar is a non-Unicode column at most 8 characters wide. The setter checks neither
        ''' length nor character set, so an overlong value is rejected by the database at submit
        ''' time, and characters outside the column's code page may not survive the round trip.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' String.Equals is ordinal and case-sensitive and treats two Nothing values as
                ' equal, so "A" over "a" counts as a change while Nothing over Nothing does not.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔網址", DbType:="NVarChar(50)")> _
        Public Property 傳檔網址() As String
            Get
                Return Me._傳檔網址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳檔網址 = value
                    Me.SendPropertyChanged("傳檔網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔帳號", DbType:="NVarChar(20)")> _
        Public Property 傳檔帳號() As String
            Get
                Return Me._傳檔帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳檔帳號 = value
                    Me.SendPropertyChanged("傳檔帳號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔密碼", DbType:="NVarChar(20)")> _
        Public Property 傳檔密碼() As String
            Get
                Return Me._傳檔密碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔密碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳檔密碼 = value
                    Me.SendPropertyChanged("傳檔密碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 檔名 allows up to 250 characters, second only to 備註 at 300 in this class; neither limit is
        ''' checked until changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名", DbType:="NVarChar(250)")> _
        Public Property 檔名() As String
            Get
                Return Me._檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔名 = value
                    Me.SendPropertyChanged("檔名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單說明", DbType:="NVarChar(50)")> _
        Public Property 訂單說明() As String
            Get
                Return Me._訂單說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單說明 = value
                    Me.SendPropertyChanged("訂單說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL TinyInt: a Byte cannot be Nothing and defaults to 0, so a new object saves 0
        ''' here unless assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔案狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 檔案狀態() As Byte
            Get
                Return Me._檔案狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._檔案狀態 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._檔案狀態 = value
                    Me.SendPropertyChanged("檔案狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單序號", DbType:="Int")> _
        Public Property 訂單序號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._訂單序號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals compares HasValue before the value, so Nothing over
                ' Nothing is no change, 3 over Nothing is a change, and 3 over 3 is not.
                If (Me._訂單序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單序號 = value
                    Me.SendPropertyChanged("訂單序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(300)")> _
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

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a subclass can intercept the notification; every setter calls it just
        ''' before writing its field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' VB exposes the event's delegate through the hidden field PropertyChangingEvent,
            ' which is Nothing when no handler is attached; in that case the raise is skipped and
            ' the setter only stores the value.
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                ' A new args object is built per raise because, unlike the changing case, it
                ' carries the specific property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region
End Namespace


Namespace DC52
#Region "送貨請款單另計"
    ''' <summary>
    ''' Maps Gra.D12另計. D11序號 is a plain integer column with no association declared in this class,
    ''' so a row is linked only by the number the caller assigns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D12另計")> _
    Public Class D12另計
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _D11序號 As Integer

        Private _項目 As String

        Private _單價 As Decimal

        Private _數量 As Decimal

        Private _金額 As Decimal

        Private _單位 As String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Because this is an IsDbGenerated column, LINQ to SQL leaves it out of the INSERT, so a
        ''' value assigned on a new object does not become the stored key; the server's value
        ''' replaces it after submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(100)")> _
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
        ''' Money columns keep four decimal places, so a Decimal such as 1.23456 loses its fifth
        ''' place when saved, and a later query returns the shortened value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 金額 is stored exactly as assigned; this class does not compute it from 單價 and 數量, so 單價
        ''' 2.5 with 數量 4 leaves 金額 at whatever the caller set, and it becomes 10 only if the caller
        ''' writes 10.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' At most 4 characters, the same width as 單位 in D02機台.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' With no PropertyChanging subscribers this does nothing, so objects used outside a
        ''' DataContext behave as plain data holders.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region
End Namespace

#Region "機台名稱"
Namespace DC52

    ''' <summary>
    ''' Parent side of a one-to-many link: each D02機台 row owns the D03價格 rows whose D02序號 equals its
    ''' 序.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D02機台")> _
    Public Class D02機台
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _機台名稱 As String

        Private _廠商代號 As String

        Private _工作項目 As String

        Private _計算價別 As Byte

        Private _單位 As String

        Private _M1序號 As Integer

        Private _順序 As Integer

        Private _合圖雕 As Byte

        ''' <summary>
        ''' The child collection is created once in the constructor and never replaced, because the
        ''' property setter copies rows into it rather than swapping the reference.
        ''' </summary>
        Private _dbD03價格 As Global.System.Data.Linq.EntitySet(Of D03價格)

        Public Sub New()
            ' The two callbacks run whenever a D03價格 is added to or removed from this set, which
            ' is what keeps each child's vD02機台 pointing at its owner; a set built without them
            ' would not maintain that link.
            Me._dbD03價格 = New Global.System.Data.Linq.EntitySet(Of D03價格)(AddressOf Me.attach_dbD03價格, AddressOf Me.detach_dbD03價格)
        End Sub

        ''' <summary>
        ''' Also the ThisKey of the dbD03價格 association; on a new object it stays 0 until the
        ''' database issues the identity on insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False tells LINQ to SQL the column is NOT NULL, but the setter still accepts
        ''' Nothing, so such a value is caught only when changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台名稱", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 機台名稱() As String
            Get
                Return Me._機台名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._機台名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._機台名稱 = value
                    Me.SendPropertyChanged("機台名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作項目", DbType:="NVarChar(50)")> _
        Public Property 工作項目() As String
            Get
                Return Me._工作項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作項目 = value
                    Me.SendPropertyChanged("工作項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt holding 0 to 255; this class stores the number as given and attaches no meaning
        ''' to any value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算價別", DbType:="TinyInt NOT NULL")> _
        Public Property 計算價別() As Byte
            Get
                Return Me._計算價別
            End Get
            Set(ByVal value As Byte)
                If ((Me._計算價別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計算價別 = value
                    Me.SendPropertyChanged("計算價別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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

        ''' <summary>
        ''' NOT NULL integer with no association declared here, so a new object saves 0 unless the
        ''' caller sets it; the same holds for 順序 below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set(ByVal value As Byte)
                If ((Me._合圖雕 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._合圖雕 = value
                    Me.SendPropertyChanged("合圖雕")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey 序 and OtherKey D02序號 define the join. With the DataContext's default deferred
        ''' loading, children are fetched when this collection is first enumerated rather than with
        ''' the parent row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D02機台_D03價格", Storage:="_dbD03價格", ThisKey:="序", OtherKey:="D02序號")> _
        Public Property dbD03價格() As Global.System.Data.Linq.EntitySet(Of D03價格)
            Get
                Return Me._dbD03價格
            End Get
            Set(ByVal value As Global.System.Data.Linq.EntitySet(Of D03價格))
                ' Assign replaces the set's contents with the given rows instead of swapping the
                ' field, so the attach and detach callbacks run for each row added or removed.
                Me._dbD03價格.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Marks this parent as changing before the child is re-pointed, so change tracking sees
        ''' the parent as affected by the collection edit.
        ''' </summary>
        Private Sub attach_dbD03價格(ByVal entity As D03價格)
            Me.SendPropertyChanging()
            ' Points the added row's vD02機台 at this instance so navigation from child to parent
            ' matches the collection it was added to.
            entity.vD02機台 = Me
        End Sub

        Private Sub detach_dbD03價格(ByVal entity As D03價格)
            Me.SendPropertyChanging()
            ' Clears the removed row's back-reference; whether that row is then deleted or kept is
            ' not decided here.
            entity.vD02機台 = Nothing
        End Sub
    End Class
End Namespace


#End Region

Namespace DC52


#Region "產品結構-配方"
    ''' <summary>
    ''' Maps Gra.D06配方. PP序號 and D02序號 are plain integer columns with no association attributes, so
    ''' this class offers no navigation to a D02機台 and the link is kept by number only.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D06配方")> _
    Public Class D06配方
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _PP序號 As Integer

        Private _D02序號 As Integer

        ''' <summary>
        ''' Money column, so the multiplier keeps at most four decimal places; 0.33333 is saved as a
        ''' four-place value.
        ''' </summary>
        Private _M1倍數 As Decimal

        Private _順序 As Integer

        Public Sub New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
            Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")> _
            Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D02序號", DbType:="Int NOT NULL")> _
            Public Property D02序號() As Integer
            Get
                Return Me._D02序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D02序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D02序號 = value
                    Me.SendPropertyChanged("D02序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1倍數", DbType:="Money NOT NULL")> _
            Public Property M1倍數() As Decimal
            Get
                Return Me._M1倍數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._M1倍數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._M1倍數 = value
                    Me.SendPropertyChanged("M1倍數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as given; nothing in this class keeps 順序 unique or contiguous, so any ordering
        ''' relies on queries sorting by it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
            Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class


#End Region

#Region "自動排入大圖輸出"
    ''' <summary>
    ''' Maps Gra.D05配方: a name, a 配方 text and an integer 位置, keyed by the identity 序, with no link
    ''' to D06配方 declared in either class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D05配方")> _
    Public Class D05配方
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _名稱 As String

        Private _配方 As String

        Private _位置 As Integer

        Public Sub New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
            Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL in the database while the setter accepts Nothing, so an unassigned 名稱 on a new
        ''' object fails only at submit time.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
            Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 配方 is held as one string of up to 100 characters; this class neither parses nor
        ''' validates its contents.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配方", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
            Public Property 配方() As String
            Get
                Return Me._配方
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._配方, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._配方 = value
                    Me.SendPropertyChanged("配方")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Int, so a new object saves 位置 as 0 unless assigned; nothing here checks it
        ''' against other rows.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置", DbType:="Int NOT NULL")> _
            Public Property 位置() As Integer
            Get
                Return Me._位置
            End Get
            Set(ByVal value As Integer)
                If ((Me._位置 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._位置 = value
                    Me.SendPropertyChanged("位置")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification pattern as the other classes: changing fires with the shared empty
        ''' args before the write, changed fires with the property name after it.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region




End Namespace
