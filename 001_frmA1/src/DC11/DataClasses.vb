' Maps six database tables to LINQ to SQL entity classes: X01帳號, 系統設定, 印刷方式, X31郵遞區號縣市, X32郵遞區號鄉鎮
' and X99編輯中. The Table and Column attributes tie each class and property to a table, a column, a
' storage field and a SQL type, so a DataContext can query, insert and update rows through them.
' Each class implements INotifyPropertyChanging and INotifyPropertyChanged in the same way. Every
' mapped setter compares the new value with the stored one and does nothing when they are equal.
' Otherwise it raises PropertyChanging, writes the field, then raises PropertyChanged with the
' property name. 印刷方式 also adds unmapped helper properties built on its mapped columns.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC11
    ''' <summary>
    ''' LINQ to SQL uses the Table name here, not the class name, so GetTable(Of X01帳號) reads and
    ''' writes dbo.X01人事資料.
    ''' </summary>
    <Table(Name:="dbo.X01人事資料")> _
   Public Class X01帳號
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        ''' <summary>
        ''' One shared instance serves every PropertyChanging raise, so no allocation happens per
        ''' change. Its property name is empty, so listeners learn only that something on the object
        ''' is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' Each private field is the Storage target named in a Column attribute. LINQ to SQL fills
        ''' it directly when it loads a row, so loading bypasses the setters and raises no events.
        ''' </summary>
        Private _序 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _帳號 As String
        Private _密碼 As String
        Private _權限 As Integer
        ''' <summary>
        ''' Nullable because the column allows NULL; Nothing here becomes NULL in the row.
        ''' </summary>
        Private _離職日期 As Date?
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
#Region "DB 欄位"
        ''' <summary>
        ''' IDENTITY key: the database assigns it on insert, and AutoSync.OnInsert copies the new
        ''' value back into _序 after SubmitChanges. Before that it holds 0 for a new object.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, IsDbGenerated:=True, IsPrimaryKey:=True, DbType:="Int NOT NULL IDENTITY")> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' The equality guard keeps a same-value assignment from marking the entity as
                ' modified. For example, setting 序 to 5 when it is already 5 raises no event and
                ' changes nothing.
                If Me._序 <> value Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        ''' <summary>
        ''' CanBeNull:=False describes the column only. The setter still accepts Nothing and any
        ''' length, and nothing here checks the VarChar(8) limit.
        ''' </summary>
        <Column(Storage:="_代號", CanBeNull:=False, DbType:="VarChar(8) NOT NULL")> _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                ' The Shared String.Equals is used instead of Me._代號.Equals, so the test also
                ' works when the stored value or the new value is Nothing. Nothing compared with
                ' Nothing counts as equal, so no event is raised.
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property
        <Column(Storage:="_姓名", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same guarded setter pattern as 代號. Only the column size differs: VarChar(16).
        ''' </summary>
        <Column(Storage:="_帳號", CanBeNull:=False, DbType:="VarChar(16) NOT NULL")> _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored as a VarChar(16) column with the same guarded setter. Nothing here transforms the
        ''' value before it is written.
        ''' </summary>
        <Column(Storage:="_密碼", CanBeNull:=False, DbType:="VarChar(16) NOT NULL")> _
        Public Property 密碼() As String
            Get
                Return Me._密碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._密碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._密碼 = value
                    Me.SendPropertyChanged("密碼")
                End If
            End Set
        End Property
        ''' <summary>
        ''' A value type, so it can never be Nothing. A new object keeps 0 unless the caller assigns
        ''' a value.
        ''' </summary>
        <Column(Storage:="_權限", DbType:="Int NOT NULL")> _
        Public Property 權限() As Integer
            Get
                Return Me._權限
            End Get
            Set(ByVal value As Integer)
                If Me._權限 <> value Then
                    Me.SendPropertyChanging()
                    Me._權限 = value
                    Me.SendPropertyChanged("權限")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The SQL date type keeps no time of day, so a time part set here does not come back when
        ''' the row is read again.
        ''' </summary>
        <Column(Storage:="_離職日期", DbType:="Date")> _
        Public Property 離職日期() As Date?
            Get
                Return Me._離職日期
            End Get
            Set(ByVal value As Date?)
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing versus a
                ' date as different. Clearing a date to Nothing therefore still raises both
                ' events.
                If (Me._離職日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._離職日期 = value
                    Me.SendPropertyChanged("離職日期")
                End If
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Must run before the field is written. A change-tracking listener such as the DataContext
        ''' can then capture the entity's state before the change, which it needs in order to detect
        ''' the update.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field that VB generates for the
            ' PropertyChanging event. It is Nothing while no handler is attached.
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Runs after the field is written. The name passed in must match the property name
        ''' exactly, or bound listeners will not match it to the right property.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                ' A new args object is built on each raise because it carries the specific
                ' property name, unlike the shared changing args.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps to a table in the VPublic schema rather than dbo.
    ''' </summary>
    <Table(Name:="VPublic.系統設定")>
    Public Class 系統設定
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        ''' <summary>
        ''' Same shared empty-name args as in the other classes, kept per class because the field is
        ''' Private Shared.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _序號 As Integer
        Private _資料 As String
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
#Region "DB 欄位"
        ''' <summary>
        ''' This key is not database-generated, so the caller must set 序號 before inserting a new
        ''' row.
        ''' </summary>
        <Column(Storage:="_序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If Me._序號 <> value Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The widest text column in the file, NVarChar(2048). No length check happens here.
        ''' </summary>
        <Column(Storage:="_資料", CanBeNull:=False, DbType:="NVarChar(2048) NOT NULL")> _
        Public Property 資料() As String
            Get
                Return Me._資料
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._資料, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._資料 = value
                    Me.SendPropertyChanged("資料")
                End If
            End Set
        End Property
#End Region
        ''' <summary>
        ''' Identical in behavior to the X01帳號 version. Each class keeps its own copy because no
        ''' shared base class is used.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Also maps to the VPublic schema. Beyond its mapped columns, the class exposes helper
    ''' properties that other code reads through other names.
    ''' </summary>
    <Table(Name:="VPublic.印刷方式")>
    Public Class 印刷方式
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _序 As Integer
        Private _印刷名稱 As String
        ''' <summary>
        ''' A Byte matches SQL TinyInt, so the stored value ranges from 0 to 255. 單雙 interprets it
        ''' through the E0_印刷方式 cast.
        ''' </summary>
        Private _印刷方式 As Byte
        ''' <summary>
        ''' Nullable Integer, so a row may have no position. Nothing maps to NULL.
        ''' </summary>
        Private _順序 As Integer?
        Private _前版數 As Integer
        Private _後版數 As Integer
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
#Region "DB 欄位"
        ''' <summary>
        ''' Database-assigned key, refreshed after insert through AutoSync.OnInsert, just like 序 in
        ''' X01帳號.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, IsDbGenerated:=True, IsPrimaryKey:=True, DbType:="Int NOT NULL IDENTITY")> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If Me._序 <> value Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        <Column(Storage:="_印刷名稱", CanBeNull:=False, DbType:="NVarChar(8) NOT NULL")> _
       Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Byte comparison with &lt;&gt;. Reassigning the same byte raises no events.
        ''' </summary>
        <Column(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")> _
           Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set(ByVal value As Byte)
                If Me._印刷方式 <> value Then
                    Me.SendPropertyChanging()
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Integer?.Equals is used because &lt;&gt; on nullable values yields Nothing when either
        ''' side is Nothing, and If would then treat that as False.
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
        ''' <summary>
        ''' Plain Int NOT NULL. A new object defaults to 0 until assigned.
        ''' </summary>
        <Column(Storage:="_前版數", DbType:="Int NOT NULL")> _
            Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set(ByVal value As Integer)
                If Me._前版數 <> value Then
                    Me.SendPropertyChanging()
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as 前版數, stored in its own column.
        ''' </summary>
        <Column(Storage:="_後版數", DbType:="Int NOT NULL")> _
            Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set(ByVal value As Integer)
                If Me._後版數 <> value Then
                    Me.SendPropertyChanging()
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property
#End Region
        ' Names its callers use: 印刷序號 is the key 序, azy the policy column 印刷方式 (an E0_印刷方式 item
        ' index), and 單雙 tells double-sided printing (the only kind with back plates) from the rest.
        Public ReadOnly Property 印刷序號() As Integer
            Get
                ' Read-only and unmapped, so LINQ to SQL neither stores nor loads it. It always
                ' mirrors the current 序, which is 0 before insert.
                Return Me.序
            End Get
        End Property
        ''' <summary>
        ''' Unmapped alias. It has no Column attribute, so it is not a column of its own.
        ''' </summary>
        Public Property azy() As Byte
            Get
                Return Me.印刷方式
            End Get
            Set(ByVal value As Byte)
                ' Writes through the 印刷方式 property rather than the field. A change therefore goes
                ' through the equality guard and raises events named 印刷方式, never azy.
                Me.印刷方式 = value
            End Set
        End Property
        ''' <summary>
        ''' Computed on every read from the field, so it tracks 印刷方式 without any stored state and
        ''' raises no change event of its own.
        ''' </summary>
        Public ReadOnly Property 單雙() As E0_單雙
            Get
                ' Casts the raw byte to E0_印刷方式. Only an exact match with 雙面 yields 雙.
                If CType(Me._印刷方式, E0_印刷方式) = E0_印刷方式.雙面 Then Return E0_單雙.雙
                ' Every other byte lands here, including values not defined in E0_印刷方式, because
                ' the cast does not validate.
                Return E0_單雙.單
            End Get
        End Property

        ''' <summary>
        ''' Same as the other classes' versions. A subclass can override it to observe or suppress
        ''' the before-change notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Also reached through azy's setter, with propertyName 印刷方式.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' A table with only a generated key and a name. No association attribute links it to
    ''' X32郵遞區號鄉鎮, so any join has to match 縣市 values in the query.
    ''' </summary>
    <Table(Name:="dbo.X31郵遞區號縣市")> _
    Public Class X31郵遞區號縣市
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _縣市 As String

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "DB 欄位"
        ''' <summary>
        ''' IDENTITY key with AutoSync.OnInsert, so the generated value appears on the object after
        ''' SubmitChanges.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, IsDbGenerated:=True, IsPrimaryKey:=True, DbType:="Int NOT NULL IDENTITY")> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If Me._序 <> value Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NVarChar(10) size as X32郵遞區號鄉鎮.縣市, so values copied between the two fit.
        ''' </summary>
        <Column(Storage:="_縣市", CanBeNull:=False, DbType:="NVarChar(10) NOT NULL")> _
        Public Property 縣市() As String
            Get
                Return Me._縣市
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市 = value
                    Me.SendPropertyChanged("縣市")
                End If
            End Set
        End Property
#End Region


        ''' <summary>
        ''' PropertyChanging support is repeated per class. Keep all copies in step if the pattern
        ''' changes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' The name passed here must match the property names used in the setters above.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Keyed by a string that the caller supplies. No database generation or AutoSync applies.
    ''' </summary>
    <Table(Name:="dbo.X32郵遞區號鄉鎮")> _
       Public Class X32郵遞區號鄉鎮
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _郵遞區號 As String

        Private _縣市 As String

        Private _鄉鎮 As String

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "DB 欄位"

        ''' <summary>
        ''' Changing this key on an entity that is already attached changes its identity. The update
        ''' pattern is the same as for any other column here.
        ''' </summary>
        <Column(Storage:="_郵遞區號", CanBeNull:=False, IsPrimaryKey:=True, DbType:="NVarChar(6) NOT NULL")> _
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

        ''' <summary>
        ''' Plain text copy of the 縣市 value. There is no foreign-key mapping to X31郵遞區號縣市.
        ''' </summary>
        <Column(Storage:="_縣市", CanBeNull:=False, DbType:="NVarChar(10) NOT NULL")> _
        Public Property 縣市() As String
            Get
                Return Me._縣市
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市 = value
                    Me.SendPropertyChanged("縣市")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL text column with the same guarded setter.
        ''' </summary>
        <Column(Storage:="_鄉鎮", CanBeNull:=False, DbType:="NVarChar(10) NOT NULL")> _
        Public Property 鄉鎮() As String
            Get
                Return Me._鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._鄉鎮 = value
                    Me.SendPropertyChanged("鄉鎮")
                End If
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Uses the shared empty-name args like the other classes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        ''' <summary>
        ''' Raised only after the field holds the new value, so a handler that reads the property
        ''' sees the updated value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Each row pairs a table name with a record key, a timestamp, and optional 姓名, 電腦 and 操作 text.
    ''' </summary>
    <Table(Name:="dbo.X99編輯中")> _
    Public Class X99編輯中
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _資料表名稱 As String

        Private _資料錄編號 As String

        ''' <summary>
        ''' Plain Date, not nullable. Its default, Date.MinValue, lies before the earliest value
        ''' SmallDateTime can hold, so it must be assigned before an insert.
        ''' </summary>
        Private _時間 As Date

        Private _姓名 As String


        Private _電腦 As String

        Private _操作 As String

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "DB 欄位"
        ''' <summary>
        ''' Generated key copied back on insert, as in the other IDENTITY columns.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, IsDbGenerated:=True, IsPrimaryKey:=True, DbType:="Int NOT NULL IDENTITY")> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If Me._序 <> value Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Together with 資料錄編號, this holds the table and record being described. Both are NOT NULL,
        ''' with a 20-character limit that is not checked here.
        ''' </summary>
        <Column(Storage:="_資料表名稱", CanBeNull:=False, DbType:="NVarChar(20) NOT NULL")> _
        Public Property 資料表名稱() As String
            Get
                Return Me._資料表名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._資料表名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._資料表名稱 = value
                    Me.SendPropertyChanged("資料表名稱")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Stored as text, so numeric record keys must be converted to strings by the caller.
        ''' </summary>
        <Column(Storage:="_資料錄編號", CanBeNull:=False, DbType:="NVarChar(20) NOT NULL")> _
        Public Property 資料錄編號() As String
            Get
                Return Me._資料錄編號
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._資料錄編號, value) = False Then
                    Me.SendPropertyChanging()
                    Me._資料錄編號 = value
                    Me.SendPropertyChanged("資料錄編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps precision only to the minute. The database rounds the stored value,
        ''' but the object keeps the exact Date it was given, because no AutoSync is set.
        ''' </summary>
        <Column(Storage:="_時間", DbType:="SmallDateTime NOT NULL")> _
        Public Property 時間() As Date
            Get
                Return Me._時間
            End Get
            Set(ByVal value As Date)
                ' Date <> compares full tick values, so two times that differ only by seconds
                ' still count as a change.
                If Me._時間 <> value Then
                    Me.SendPropertyChanging()
                    Me._時間 = value
                    Me.SendPropertyChanged("時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable text column. Nothing is allowed and maps to NULL.
        ''' </summary>
        <Column(Storage:="_姓名", DbType:="NVarChar(10)")> _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._姓名, value) = False Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Optional text, up to 20 characters in the column.
        ''' </summary>
        <Column(Storage:="_電腦", DbType:="NVarChar(20)")> _
        Public Property 電腦() As String
            Get
                Return Me._電腦
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._電腦, value) = False Then
                    Me.SendPropertyChanging()
                    Me._電腦 = value
                    Me.SendPropertyChanged("電腦")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Optional text, up to 30 characters in the column.
        ''' </summary>
        <Column(Storage:="_操作", DbType:="NVarChar(30)")> _
        Public Property 操作() As String
            Get
                Return Me._操作
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._操作, value) = False Then
                    Me.SendPropertyChanging()
                    Me._操作 = value
                    Me.SendPropertyChanged("操作")
                End If
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Same before-change notification used by every setter in this class.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' The parameter type is written as String here and as [String] elsewhere. Both name the
        ''' same type.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
