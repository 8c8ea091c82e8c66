' Maps one row of dbo.X01人事資料 to a LINQ to SQL entity: each column is a property backed by a
' private field. Every setter follows the same order: skip equal values, raise PropertyChanging,
' write the field, then raise PropertyChanged. That order lets a DataContext's change tracker
' snapshot the row before its first edit. Five EntitySet collections hold X11客戶資料 rows whose
' different columns point at this row's 序, and their attach and detach callbacks keep each
' customer's back-reference in step. The v部門 reference and the 部門 column describe the same link to
' X92部門, so the setters of both keep them from drifting apart.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A12客戶
''' <summary>
''' Storage on each Column below names the field LINQ to SQL reads and writes directly, so rows
''' materialized from the database fill the fields without going through the setters or raising
''' their events.
''' </summary>
<Table(Name:="dbo.X01人事資料")>
Public Class X01人事資料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Database identity key; it is also the ThisKey of all five customer associations, so
    ''' customers can only be linked by key once it has a value.
    ''' </summary>
    Private _序 As Integer
    Private _代號 As String
    Private _姓名 As String
    Private _暱稱 As String
    Private _檔名前導 As String
    Private _身分證號 As String
    Private _出生日期 As Nullable(Of Date)
    Private _性別 As Nullable(Of Boolean)
    ''' <summary>
    ''' Byte matches the TinyInt column exactly, so the full 0 to 255 range round-trips without
    ''' conversion.
    ''' </summary>
    Private _學歷 As Byte
    Private _婚姻 As Boolean
    Private _住家電話 As String
    Private _行動電話 As String
    Private _郵遞區號 As String
    Private _縣市鄉鎮 As String
    Private _通訊地址 As String
    Private _電子信箱 As String
    Private _連絡人 As String
    Private _連絡人關係 As String
    Private _連絡人電話 As String
    ''' <summary>
    ''' Raw foreign-key value for the department; it must agree with _v部門, which the 部門 and v部門
    ''' setters enforce between them.
    ''' </summary>
    Private _部門 As Nullable(Of Integer)
    Private _分機號碼 As String
    Private _職稱 As String
    Private _帳號 As String
    Private _密碼 As String
    Private _權限 As Integer
    Private _到職日期 As Date
    Private _離職日期 As Nullable(Of Date)
    Private _備註 As String
    Private _相片 As Binary
    Private _資料權限 As Byte
    ''' <summary>
    ''' Five separate sets exist because five different customer columns each reference this row's
    ''' 序; the Association attributes say which column feeds which set.
    ''' </summary>
    Private _db客戶資料 As EntitySet(Of X11客戶資料)
    Private _db客戶資料1 As EntitySet(Of X11客戶資料)
    Private _db客戶資料2 As EntitySet(Of X11客戶資料)
    Private _db客戶資料3 As EntitySet(Of X11客戶資料)
    Private _db客戶資料4 As EntitySet(Of X11客戶資料)
    ''' <summary>
    ''' EntityRef is a structure; its default value holds no entity and reports
    ''' HasLoadedOrAssignedValue as False until a department is loaded or assigned.
    ''' </summary>
    Private _v部門 As EntityRef(Of X92部門)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Shared so every PropertyChanging raise reuses one args object; the empty name signals that
    ''' the entity is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' EntitySet calls the first delegate when an item is added and the second when one is
        ' removed, which is how each customer's back-reference gets set or cleared.
        Me._db客戶資料 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料, AddressOf Me.detach_db客戶資料)
        Me._db客戶資料1 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料1, AddressOf Me.detach_db客戶資料1)
        Me._db客戶資料2 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料2, AddressOf Me.detach_db客戶資料2)
        Me._db客戶資料3 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料3, AddressOf Me.detach_db客戶資料3)
        Me._db客戶資料4 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料4, AddressOf Me.detach_db客戶資料4)
        ' Starts the reference empty, so v部門 is unloaded and the 部門 setter will not throw on a new
        ' object.
        Me._v部門 = CType(Nothing, EntityRef(Of X92部門))
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the IDENTITY value is read back into _序 after
    ''' SubmitChanges inserts the row; until then a new object holds 0.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The equality guard stops reassigning the same value from raising events or marking
            ' the row modified; every scalar setter below repeats this pattern.
            If ((Me._序 = value) = False) Then
                ' Changing must come before the field write, because the change tracker copies the
                ' original values on this event; writing first would record the new value as the
                ' original.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False and the length of 8 are rules of the mapping and the database only; the
    ''' setter accepts Nothing and any length, so violations surface when changes are submitted.
    ''' </summary>
    <Column(Storage:="_代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and handles Nothing: Nothing to Nothing counts as equal and
            ' raises nothing, while Nothing to an empty string counts as a change.
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar holds Unicode text, unlike the VarChar code column above; the 12 is a character
    ''' count.
    ''' </summary>
    <Column(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_暱稱", DbType:="NVarChar(4)")>
    Public Property 暱稱() As String
        Get
            Return Me._暱稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._暱稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._暱稱 = value
                Me.SendPropertyChanged("暱稱")
            End If
        End Set
    End Property

    <Column(Storage:="_檔名前導", DbType:="NVarChar(2)")>
    Public Property 檔名前導() As String
        Get
            Return Me._檔名前導
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檔名前導, value) = False) Then
                Me.SendPropertyChanging()
                Me._檔名前導 = value
                Me.SendPropertyChanged("檔名前導")
            End If
        End Set
    End Property

    <Column(Storage:="_身分證號", DbType:="VarChar(20)")>
    Public Property 身分證號() As String
        Get
            Return Me._身分證號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._身分證號, value) = False) Then
                Me.SendPropertyChanging()
                Me._身分證號 = value
                Me.SendPropertyChanged("身分證號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Date column stores no time of day, while the setter compares full Date values, so two
    ''' values differing only in time count as a change here yet save the same.
    ''' </summary>
    <Column(Storage:="_出生日期", DbType:="Date")>
    Public Property 出生日期() As Nullable(Of Date)
        Get
            Return Me._出生日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and an empty value against any date
            ' as different, so clearing an already empty date raises nothing.
            If (Me._出生日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出生日期 = value
                Me.SendPropertyChanged("出生日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Bit gives three states, Nothing, True and False, unlike the non-null 婚姻 column
    ''' below.
    ''' </summary>
    <Column(Storage:="_性別", DbType:="Bit")>
    Public Property 性別() As Nullable(Of Boolean)
        Get
            Return Me._性別
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._性別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._性別 = value
                Me.SendPropertyChanged("性別")
            End If
        End Set
    End Property

    <Column(Storage:="_學歷", DbType:="TinyInt NOT NULL")>
    Public Property 學歷() As Byte
        Get
            Return Me._學歷
        End Get
        Set(ByVal value As Byte)
            If ((Me._學歷 = value) = False) Then
                Me.SendPropertyChanging()
                Me._學歷 = value
                Me.SendPropertyChanged("學歷")
            End If
        End Set
    End Property

    <Column(Storage:="_婚姻", DbType:="Bit NOT NULL")>
    Public Property 婚姻() As Boolean
        Get
            Return Me._婚姻
        End Get
        Set(ByVal value As Boolean)
            If ((Me._婚姻 = value) = False) Then
                Me.SendPropertyChanging()
                Me._婚姻 = value
                Me.SendPropertyChanged("婚姻")
            End If
        End Set
    End Property

    <Column(Storage:="_住家電話", DbType:="NVarChar(16)")>
    Public Property 住家電話() As String
        Get
            Return Me._住家電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._住家電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._住家電話 = value
                Me.SendPropertyChanged("住家電話")
            End If
        End Set
    End Property

    <Column(Storage:="_行動電話", DbType:="NVarChar(16)")>
    Public Property 行動電話() As String
        Get
            Return Me._行動電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._行動電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._行動電話 = value
                Me.SendPropertyChanged("行動電話")
            End If
        End Set
    End Property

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

    <Column(Storage:="_通訊地址", DbType:="NVarChar(60)")>
    Public Property 通訊地址() As String
        Get
            Return Me._通訊地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._通訊地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._通訊地址 = value
                Me.SendPropertyChanged("通訊地址")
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

    <Column(Storage:="_連絡人", DbType:="NVarChar(12)")>
    Public Property 連絡人() As String
        Get
            Return Me._連絡人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人 = value
                Me.SendPropertyChanged("連絡人")
            End If
        End Set
    End Property

    <Column(Storage:="_連絡人關係", DbType:="NVarChar(4)")>
    Public Property 連絡人關係() As String
        Get
            Return Me._連絡人關係
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人關係, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人關係 = value
                Me.SendPropertyChanged("連絡人關係")
            End If
        End Set
    End Property

    <Column(Storage:="_連絡人電話", DbType:="NVarChar(32)")>
    Public Property 連絡人電話() As String
        Get
            Return Me._連絡人電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人電話 = value
                Me.SendPropertyChanged("連絡人電話")
            End If
        End Set
    End Property

    <Column(Storage:="_部門", DbType:="Int")>
    Public Property 部門() As Nullable(Of Integer)
        Get
            Return Me._部門
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._部門.Equals(value) = False) Then
                ' Once the department reference has been loaded or assigned, changing only the raw
                ' key would leave it disagreeing with v部門, so this throws; change the department
                ' through v部門 instead. Setting the current value never reaches this check.
                If Me._v部門.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    <Column(Storage:="_分機號碼", DbType:="VarChar(4)")>
    Public Property 分機號碼() As String
        Get
            Return Me._分機號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分機號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._分機號碼 = value
                Me.SendPropertyChanged("分機號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_職稱", DbType:="NVarChar(8)")>
    Public Property 職稱() As String
        Get
            Return Me._職稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._職稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._職稱 = value
                Me.SendPropertyChanged("職稱")
            End If
        End Set
    End Property

    <Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_權限", DbType:="Int NOT NULL")>
    Public Property 權限() As Integer
        Get
            Return Me._權限
        End Get
        Set(ByVal value As Integer)
            If ((Me._權限 = value) = False) Then
                Me.SendPropertyChanging()
                Me._權限 = value
                Me.SendPropertyChanged("權限")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable, so a new object holds Date's default value until assigned, and that value is
    ''' what gets inserted if it is never set.
    ''' </summary>
    <Column(Storage:="_到職日期", DbType:="Date NOT NULL")>
    Public Property 到職日期() As Date
        Get
            Return Me._到職日期
        End Get
        Set(ByVal value As Date)
            If ((Me._到職日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._到職日期 = value
                Me.SendPropertyChanged("到職日期")
            End If
        End Set
    End Property

    <Column(Storage:="_離職日期", DbType:="Date")>
    Public Property 離職日期() As Nullable(Of Date)
        Get
            Return Me._離職日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._離職日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(MAX)")>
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

    ''' <summary>
    ''' UpdateCheck.Never leaves this large binary column out of the optimistic concurrency
    ''' comparison on update, so a concurrent change to 相片 alone does not cause a conflict.
    ''' </summary>
    <Column(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>
    Public Property 相片() As Binary
        Get
            Return Me._相片
        End Get
        Set(ByVal value As Binary)
            ' Object.Equals handles Nothing on either side before deferring to Binary's own
            ' Equals, which compares contents, so assigning an identical photo raises nothing.
            If (Object.Equals(Me._相片, value) = False) Then
                Me.SendPropertyChanging()
                Me._相片 = value
                Me.SendPropertyChanged("相片")
            End If
        End Set
    End Property

    <Column(Storage:="_資料權限", DbType:="TinyInt NOT NULL")>
    Public Property 資料權限() As Byte
        Get
            Return Me._資料權限
        End Get
        Set(ByVal value As Byte)
            If ((Me._資料權限 = value) = False) Then
                Me.SendPropertyChanging()
                Me._資料權限 = value
                Me.SendPropertyChanged("資料權限")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Customers whose 開發業務 column equals this row's 序; the four associations below have the same
    ''' shape with 服務業務, 助理業務, 美工人員 and 大圖人員.
    ''' </summary>
    <Association(Name:="X01人事資料_X11客戶資料", Storage:="_db客戶資料", ThisKey:="序", OtherKey:="開發業務")>
    Public Property db客戶資料() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            ' Assign replaces the contents while keeping the field's EntitySet instance, so the
            ' callbacks registered in the constructor stay in effect.
            Me._db客戶資料.Assign(value)
        End Set
    End Property

    <Association(Name:="X01人事資料_X11客戶資料1", Storage:="_db客戶資料1", ThisKey:="序", OtherKey:="服務業務")>
    Public Property db客戶資料1() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料1
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            Me._db客戶資料1.Assign(value)
        End Set
    End Property

    <Association(Name:="X01人事資料_X11客戶資料2", Storage:="_db客戶資料2", ThisKey:="序", OtherKey:="助理業務")>
    Public Property db客戶資料2() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料2
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            Me._db客戶資料2.Assign(value)
        End Set
    End Property

    <Association(Name:="X01人事資料_X11客戶資料3", Storage:="_db客戶資料3", ThisKey:="序", OtherKey:="美工人員")>
    Public Property db客戶資料3() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料3
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            Me._db客戶資料3.Assign(value)
        End Set
    End Property

    <Association(Name:="X01人事資料_X11客戶資料4", Storage:="_db客戶資料4", ThisKey:="序", OtherKey:="大圖人員")>
    Public Property db客戶資料4() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料4
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            Me._db客戶資料4.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as the one holding the key: 部門 here matches 序 on X92部門.
    ''' </summary>
    <Association(Name:="X92部門_X01人事資料", Storage:="_v部門", ThisKey:="部門", OtherKey:="序", IsForeignKey:=True)>
    Public Property v部門() As X92部門
        Get
            Return Me._v部門.Entity
        End Get
        Set(ByVal value As X92部門)
            Dim previousValue As X92部門 = Me._v部門.Entity
            ' The second condition lets the first assignment through even when old and new are
            ' both Nothing; for example, setting Nothing on a fresh object still marks the
            ' reference assigned and empties 部門.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._v部門.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before leaving the old department's db人事. If that
                    ' removal calls back into this setter, it finds Nothing against Nothing on an
                    ' assigned reference and returns instead of recursing.
                    Me._v部門.Entity = Nothing
                    previousValue.db人事.Remove(Me)
                End If
                Me._v部門.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Adding to the new department's collection keeps both ends of the link in
                    ' step.
                    value.db人事.Add(Me)
                    ' Writes the field rather than the 部門 property, because that setter would
                    ' throw now that the reference holds a value; the only notification raised is
                    ' v部門's.
                    Me._部門 = value.序
                Else
                    ' An empty key makes the row save with NULL in the 部門 column.
                    Me._部門 = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("v部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every setter and collection callback goes through this method, so overriding it changes
    ''' notification for the whole entity.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the shared Changing args, this creates new args on each call so listeners learn which
    ''' property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Runs when a customer is added to db客戶資料 and points that customer's v開發業務 back at this object
    ''' so both ends agree; raising Changing first lets the tracker snapshot this object.
    ''' </summary>
    Private Sub attach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v開發業務 = Me
    End Sub

    ''' <summary>
    ''' Runs on removal from db客戶資料 and clears the customer's v開發業務, leaving that customer with no
    ''' link in this role.
    ''' </summary>
    Private Sub detach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v開發業務 = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for db客戶資料1, setting the customer's v服務業務.
    ''' </summary>
    Private Sub attach_db客戶資料1(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v服務業務 = Me
    End Sub

    ''' <summary>
    ''' Clears v服務業務 when a customer leaves db客戶資料1.
    ''' </summary>
    Private Sub detach_db客戶資料1(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v服務業務 = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for db客戶資料2, setting v助理業務.
    ''' </summary>
    Private Sub attach_db客戶資料2(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v助理業務 = Me
    End Sub

    ''' <summary>
    ''' Clears v助理業務 when a customer leaves db客戶資料2.
    ''' </summary>
    Private Sub detach_db客戶資料2(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v助理業務 = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for db客戶資料3, setting v美工人員.
    ''' </summary>
    Private Sub attach_db客戶資料3(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v美工人員 = Me
    End Sub

    ''' <summary>
    ''' Clears v美工人員 when a customer leaves db客戶資料3.
    ''' </summary>
    Private Sub detach_db客戶資料3(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v美工人員 = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for db客戶資料4, setting v大圖人員.
    ''' </summary>
    Private Sub attach_db客戶資料4(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v大圖人員 = Me
    End Sub

    ''' <summary>
    ''' Clears v大圖人員 when a customer leaves db客戶資料4.
    ''' </summary>
    Private Sub detach_db客戶資料4(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v大圖人員 = Nothing
    End Sub

End Class
End Namespace
