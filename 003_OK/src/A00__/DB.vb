' Maps three database tables to LINQ to SQL entity classes: delivery methods (SS送貨方式), companies
' (X91公司) and company departments (X92部門). Each mapped column is a property whose setter compares
' the new value with the stored one and only then raises PropertyChanging, writes the field and
' raises PropertyChanged, which lets a DataContext track edits. Companies own an EntitySet of
' departments, and each department owns an EntitySet of X01人事 rows. The attach/detach callbacks on
' each set work with the child's reference property, so adding to or removing from a set keeps the
' back reference and the foreign-key field in step on both sides.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A00系統
#Region "資料庫"

''' <summary>
''' Delivery-method entity mapped to the POrder schema. It has no associations, so each property is
''' a plain column except the computed enum view at the end.
''' </summary>
<Table(Name:="POrder.SS送貨方式")>
Public Class SS送貨方式
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared, nameless instance is reused for every PropertyChanging raise on every object of
    ''' this class, so raising the event allocates nothing; the changed event, by contrast, carries
    ''' the property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer
    Private _名稱 As String
    ''' <summary>
    ''' Raw byte stored in the TinyInt column; the typed view is the read-only 送貨地點 property below.
    ''' </summary>
    Private _送貨地點o As Byte
    Private _收款 As Boolean
    Private _單獨打包 As Boolean
    Private _運費到付 As Boolean
    Private _查貨網址 As String
    Private _小貼1 As Nullable(Of Integer)
    Private _小貼2 As Nullable(Of Integer)
    Private _小貼3 As Nullable(Of Integer)
    Private _順序 As Nullable(Of Integer)
    Private _停用 As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Identity primary key. With IsDbGenerated and AutoSync.OnInsert, the value is read back from
    ''' the database after an insert, so any value assigned to a new row before submitting is
    ''' replaced.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value already held returns without raising either event, so re-setting
            ' a field to the same value does not mark the entity as modified.
            If ((Me._序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Required column (CanBeNull False) limited to 20 characters by the declared type; neither
    ''' rule is checked in the setter, only by the mapping and the database.
    ''' </summary>
    <Column(Storage:="_名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)>
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side: Nothing against Nothing
            ' counts as equal and raises nothing, while Nothing against "" counts as different and
            ' raises both events.
            If (String.Equals(Me._名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the database column 送貨地點 onto the property with the o suffix, leaving the plain
    ''' name free for the enum view; Protected Friend keeps the raw byte out of reach of other
    ''' assemblies.
    ''' </summary>
    <Column(Name:="送貨地點", Storage:="_送貨地點o", DbType:="TinyInt NOT NULL")>
    Protected Friend Property 送貨地點o() As Byte
        Get
            Return Me._送貨地點o
        End Get
        Set(ByVal value As Byte)
            If ((Me._送貨地點o = value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地點o = value
                ' Notification is raised under the raw property's name only, so a binding on 送貨地點
                ' is not told when this byte changes.
                Me.SendPropertyChanged("送貨地點o")
            End If
        End Set
    End Property

    <Column(Storage:="_收款", DbType:="Bit NOT NULL")>
    Public Property 收款() As Boolean
        Get
            Return Me._收款
        End Get
        Set(ByVal value As Boolean)
            If ((Me._收款 = value) = False) Then
                Me.SendPropertyChanging()
                Me._收款 = value
                Me.SendPropertyChanged("收款")
            End If
        End Set
    End Property

    <Column(Storage:="_單獨打包", DbType:="Bit NOT NULL")>
    Public Property 單獨打包() As Boolean
        Get
            Return Me._單獨打包
        End Get
        Set(ByVal value As Boolean)
            If ((Me._單獨打包 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單獨打包 = value
                Me.SendPropertyChanged("單獨打包")
            End If
        End Set
    End Property

    <Column(Storage:="_運費到付", DbType:="Bit NOT NULL")>
    Public Property 運費到付() As Boolean
        Get
            Return Me._運費到付
        End Get
        Set(ByVal value As Boolean)
            If ((Me._運費到付 = value) = False) Then
                Me.SendPropertyChanging()
                Me._運費到付 = value
                Me.SendPropertyChanged("運費到付")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Optional column, up to 300 characters; Nothing is stored as NULL.
    ''' </summary>
    <Column(Storage:="_查貨網址", DbType:="NVarChar(300)")>
    Public Property 查貨網址() As String
        Get
            Return Me._查貨網址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._查貨網址, value) = False) Then
                Me.SendPropertyChanging()
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property

    <Column(Storage:="_小貼1", DbType:="Int")>
    Public Property 小貼1() As Nullable(Of Integer)
        Get
            Return Me._小貼1
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable equality: two empty values are equal, while an empty value against 0 is
            ' unequal, so changing 小貼1 from Nothing to 0 raises both events.
            If (Me._小貼1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼1 = value
                Me.SendPropertyChanged("小貼1")
            End If
        End Set
    End Property

    <Column(Storage:="_小貼2", DbType:="Int")>
    Public Property 小貼2() As Nullable(Of Integer)
        Get
            Return Me._小貼2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._小貼2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼2 = value
                Me.SendPropertyChanged("小貼2")
            End If
        End Set
    End Property

    <Column(Storage:="_小貼3", DbType:="Int")>
    Public Property 小貼3() As Nullable(Of Integer)
        Get
            Return Me._小貼3
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._小貼3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼3 = value
                Me.SendPropertyChanged("小貼3")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable ordering value; Nothing here is stored as NULL rather than 0.
    ''' </summary>
    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag column that is required at the database; the Boolean default False is what a new row
    ''' writes if it is never set.
    ''' </summary>
    <Column(Storage:="_停用", DbType:="Bit NOT NULL")>
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when a handler is attached. A derived class can override it to react before any
    ''' column changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new argument object is created per call because each one carries the name of the property
    ''' that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' No Column attribute, so this value is never persisted. It is recomputed on each read by
    ''' passing the raw byte to Vic.Func.EnumParse, and it raises no change events of its own.
    ''' </summary>
    Public ReadOnly Property 送貨地點 As frm.A1.E1_送貨地點
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E1_送貨地點)(送貨地點o)
        End Get
    End Property
End Class

''' <summary>
''' Company entity; the parent side of the company-to-department relation through db部門.
''' </summary>
<Table(Name:="dbo.X91公司資料")>
Public Class X91公司
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer
    Private _名稱 As String
    Private _簡稱 As String
    Private _統一編號 As String
    Private _電話 As String
    Private _傳真 As String
    Private _郵遞區號 As String
    Private _縣市鄉鎮 As String
    Private _公司地址 As String
    Private _電子信箱 As String
    Private _FTP1 As String
    Private _FTP2 As String
    Private _備註 As String
    Private _停用 As Boolean
    Private _順序 As Nullable(Of Integer)
    Private _大圖位置 As String
    ''' <summary>
    ''' Child departments whose X91序號 matches this company's 序號; created in the constructor and
    ''' never replaced.
    ''' </summary>
    Private _db部門 As EntitySet(Of X92部門)

    Public Sub New()
        MyBase.New()
        ' The two callbacks run when a department enters or leaves this set, and they set the
        ' department's v公司 so the child side follows the parent side.
        Me._db部門 = New EntitySet(Of X92部門)(AddressOf Me.attach_db部門, AddressOf Me.detach_db部門)
    End Sub

    ''' <summary>
    ''' Identity key, read back after insert; departments refer to it through their X91序號 column.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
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

    <Column(Storage:="_名稱", DbType:="NVarChar(40)")>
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
    ''' Required short name, at most 8 characters by the column type.
    ''' </summary>
    <Column(Storage:="_簡稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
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

    ''' <summary>
    ''' VarChar rather than NVarChar, so the column is stored non-Unicode, unlike the other text
    ''' columns here.
    ''' </summary>
    <Column(Storage:="_統一編號", DbType:="VarChar(20)")>
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._統一編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")>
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

    <Column(Storage:="_傳真", DbType:="NVarChar(24)")>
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
    ''' Six-character non-Unicode column; its length limit is not enforced by the setter.
    ''' </summary>
    <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>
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

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>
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

    <Column(Storage:="_公司地址", DbType:="NVarChar(60)")>
    Public Property 公司地址() As String
        Get
            Return Me._公司地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._公司地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._公司地址 = value
                Me.SendPropertyChanged("公司地址")
            End If
        End Set
    End Property

    <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._電子信箱, value) = False) Then
                Me.SendPropertyChanging()
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
            End If
        End Set
    End Property

    <Column(Storage:="_FTP1", DbType:="NVarChar(50)")>
    Public Property FTP1() As String
        Get
            Return Me._FTP1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FTP1, value) = False) Then
                Me.SendPropertyChanging()
                Me._FTP1 = value
                Me.SendPropertyChanged("FTP1")
            End If
        End Set
    End Property

    <Column(Storage:="_FTP2", DbType:="NVarChar(50)")>
    Public Property FTP2() As String
        Get
            Return Me._FTP2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FTP2, value) = False) Then
                Me.SendPropertyChanging()
                Me._FTP2 = value
                Me.SendPropertyChanged("FTP2")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(100)")>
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

    <Column(Storage:="_停用", DbType:="Bit NOT NULL")>
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Column(Storage:="_大圖位置", DbType:="NVarChar(100)")>
    Public Property 大圖位置() As String
        Get
            Return Me._大圖位置
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._大圖位置, value) = False) Then
                Me.SendPropertyChanging()
                Me._大圖位置 = value
                Me.SendPropertyChanged("大圖位置")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One side of the relation: this company's 序號 is matched against each department's X91序號. It
    ''' has no IsForeignKey, so the key column lives on X92部門.
    ''' </summary>
    <Association(Name:="X91公司_X92部門", Storage:="_db部門", ThisKey:="序號", OtherKey:="X91序號")>
    Public Property db部門() As EntitySet(Of X92部門)
        Get
            Return Me._db部門
        End Get
        Set(ByVal value As EntitySet(Of X92部門))
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' attach/detach callbacks wired in the constructor stay in place.
            Me._db部門.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Signals a change on the company, then points the department at it. The v公司 setter in turn
    ''' calls db部門.Add(Me) again, but on that pass v公司 already equals this company and has an
    ''' assigned value, so its guard stops the cycle.
    ''' </summary>
    Private Sub attach_db部門(ByVal entity As X92部門)
        Me.SendPropertyChanging()
        entity.v公司 = Me
    End Sub

    ''' <summary>
    ''' Clearing the department's reference also resets its X91序號 to 0. Because v公司 is marked
    ''' DeleteOnNull, a department dropped this way, with no new parent set, is deleted when changes
    ''' are submitted.
    ''' </summary>
    Private Sub detach_db部門(ByVal entity As X92部門)
        Me.SendPropertyChanging()
        entity.v公司 = Nothing
    End Sub
End Class

''' <summary>
''' Department entity; child of X91公司 through v公司 and parent of X01人事 rows through db人事.
''' </summary>
<Table(Name:="dbo.X92公司部門")>
Public Class X92部門
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Identity primary key, the key that X01人事 rows point to through their 部門 column.
    ''' </summary>
    Private _序 As Integer
    Private _X91序號 As Integer
    Private _部門 As String
    Private _電話 As String
    Private _傳真 As String
    Private _順序 As Nullable(Of Integer)
    Private _db人事 As EntitySet(Of X01人事)
    ''' <summary>
    ''' Reference to the owning company. The foreign-key value itself is kept separately in _X91序號,
    ''' and the v公司 setter keeps the two consistent.
    ''' </summary>
    Private _v公司 As EntityRef(Of X91公司)

    Public Sub New()
        MyBase.New()
        Me._db人事 = New EntitySet(Of X01人事)(AddressOf Me.attach_db人事, AddressOf Me.detach_db人事)
        ' The default EntityRef has neither loaded nor assigned a value; that state is what lets
        ' X91序號 be set directly until v公司 is first loaded or assigned.
        Me._v公司 = CType(Nothing, EntityRef(Of X91公司))
    End Sub

    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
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

    ''' <summary>
    ''' Foreign key to X91公司.序號, required at the database.
    ''' </summary>
    <Column(Storage:="_X91序號", DbType:="Int NOT NULL")>
    Public Property X91序號() As Integer
        Get
            Return Me._X91序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X91序號 = value) = False) Then
                ' Once the company reference is loaded or assigned, the key can no longer be set
                ' directly; change the company through v公司 so the reference and the key cannot
                ' disagree.
                If Me._v公司.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._X91序號 = value
                Me.SendPropertyChanged("X91序號")
            End If
        End Set
    End Property

    <Column(Storage:="_部門", DbType:="NVarChar(6) NOT NULL", CanBeNull:=False)>
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")>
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

    <Column(Storage:="_傳真", DbType:="NVarChar(24)")>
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

    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The matching rows are X01人事 rows whose 部門 column equals this department's 序.
    ''' </summary>
    <Association(Name:="X92部門_X01人事", Storage:="_db人事", ThisKey:="序", OtherKey:="部門")>
    Public Property db人事() As EntitySet(Of X01人事)
        Get
            Return Me._db人事
        End Get
        Set(ByVal value As EntitySet(Of X01人事))
            Me._db人事.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Child side of the relation. DeleteOnNull means a department whose company is set to Nothing
    ''' is scheduled for deletion on submit, and DeleteRule records CASCADE for this relation.
    ''' </summary>
    <Association(Name:="X91公司_X92部門", Storage:="_v公司", ThisKey:="X91序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
    Public Property v公司() As X91公司
        Get
            Return Me._v公司.Entity
        End Get
        Set(ByVal value As X91公司)
            Dim previousValue As X91公司 = Me._v公司.Entity
            ' Runs when the company changes, or on the first assignment even of the same value.
            ' For example, a new department given v公司 = Nothing has Nothing to Nothing, but
            ' HasLoadedOrAssignedValue is False, so it proceeds, marks the reference assigned and
            ' sets X91序號 to 0.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._v公司.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before removing from the old company's set. The
                    ' detach callback then calls this setter with Nothing, finds Nothing already
                    ' stored with an assigned value, and returns at once instead of repeating the
                    ' work.
                    Me._v公司.Entity = Nothing
                    previousValue.db部門.Remove(Me)
                End If
                Me._v公司.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Adding to the new company's set fires its attach callback, which re-enters
                    ' this setter with the same company; the guard above makes that pass do
                    ' nothing.
                    value.db部門.Add(Me)
                    ' Copies whatever key the company holds now; for a company not yet inserted
                    ' that is 0, because its identity is only read back after the insert.
                    Me._X91序號 = value.序號
                Else
                    ' With no company, the key falls back to the Integer default 0.
                    Me._X91序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("v公司")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Same pattern one level down: signals a change on the department and sets the X01人事 row's v部門
    ''' to it.
    ''' </summary>
    Private Sub attach_db人事(ByVal entity As X01人事)
        Me.SendPropertyChanging()
        entity.v部門 = Me
    End Sub

    ''' <summary>
    ''' Clears the X01人事 row's reference to this department when the row leaves db人事.
    ''' </summary>
    Private Sub detach_db人事(ByVal entity As X01人事)
        Me.SendPropertyChanging()
        entity.v部門 = Nothing
    End Sub

	''' <summary>
	''' Has no Column attribute and is not persisted. It counts db人事 on each read, so for an entity
	''' loaded by a DataContext, reading it can trigger loading that set.
	''' </summary>
	Public ReadOnly Property v人數() As Integer
		Get
			Return Me.db人事.Count
		End Get
	End Property
End Class
#End Region

End Namespace
