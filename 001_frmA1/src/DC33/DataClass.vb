' Maps four table names of the Account schema onto five LINQ to SQL entity classes. Each class
' holds one private field per column, and each property's Column attribute names that field as
' storage and gives the database type. Every mapped setter follows the same sequence: compare with
' the current value and stop if it is equal, otherwise raise PropertyChanging, store the value,
' and raise PropertyChanged with the property name, so anything tracking the object is told before
' the old value is lost. The four partial classes also call hook methods before and after each
' change; another part of the class may implement them. 收款明細B and 收款明細C both map Account.收款明細,
' using different key names and column types, and only 收款明細C owns a child collection of 應收沖帳C,
' linked through its key.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Namespace DC33


<Table(Name:="Account.收款明細")> _
Partial Public Class 收款明細B
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise in
    ''' this class. Handlers of that event therefore cannot tell which property is about to change;
    ''' only PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field for the identity key. It stays 0 on a new object until an insert reads the
    ''' generated value back.
    ''' </summary>
    Private _序 As Integer

    Private _客戶代號 As String

    Private _收款日期 As System.DateTime

    ''' <summary>
    ''' Byte fields match TinyInt columns, so only 0 to 255 can be held here. A wider number must be
    ''' converted before it can be assigned, and that conversion is where an out-of-range value
    ''' fails.
    ''' </summary>
    Private _收款方式 As Byte

    Private _款項類別 As Byte

    ''' <summary>
    ''' Whole-number amount held as Integer, with a maximum of 2,147,483,647. The 金額 column of the
    ''' same table is declared Money and held as Decimal in 收款明細C.
    ''' </summary>
    Private _金額 As Integer

    ''' <summary>
    ''' May be Nothing, because the column carries neither NOT NULL nor CanBeNull:=False.
    ''' </summary>
    Private _備註 As String

#Region "可延伸的方法定義"
    Partial Private Sub OnLoaded()
    End Sub

    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub

    Partial Private Sub OnCreated()
    End Sub

    Partial Private Sub On序Changing(value As Integer)
    End Sub

    Partial Private Sub On序Changed()
    End Sub

    Partial Private Sub On客戶代號Changing(value As String)
    End Sub

    Partial Private Sub On客戶代號Changed()
    End Sub

    Partial Private Sub On收款日期Changing(value As System.DateTime)
    End Sub

    Partial Private Sub On收款日期Changed()
    End Sub

    Partial Private Sub On收款方式Changing(value As Byte)
    End Sub

    Partial Private Sub On收款方式Changed()
    End Sub

    Partial Private Sub On款項類別Changing(value As Byte)
    End Sub

    Partial Private Sub On款項類別Changed()
    End Sub

    Partial Private Sub On金額Changing(value As Integer)
    End Sub

    Partial Private Sub On金額Changed()
    End Sub

    Partial Private Sub On備註Changing(value As String)
    End Sub

    Partial Private Sub On備註Changed()
    End Sub

#End Region

    ''' <summary>
    ''' OnCreated runs last, so an implementing part sees a fully constructed object. When no part
    ''' implements it, the call has no effect.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    ''' <summary>
    ''' IsDbGenerated together with AutoSync.OnInsert makes the database assign 序. The generated
    ''' value is copied back into _序 after the row is inserted, replacing whatever was set before.
    ''' IsPrimaryKey makes 序 the value that ties this object to its row.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            ' Equal values skip the whole block, so assigning the current value raises no events
            ' and calls no hooks. The (x = y) = False form is simply the inequality test.
            If ((Me._序 = value) _
                        = False) Then
                ' The order matters. The Changing hook sees the new value while the field still
                ' holds the old one. PropertyChanging fires before the store, so a listener can
                ' still read the original. PropertyChanged and the Changed hook follow once the
                ' field holds the new value.
                Me.On序Changing(value)
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
                Me.On序Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False declares the column non-null only to the mapping; the setter still accepts
    ''' Nothing. Nothing and an empty string count as different, so changing "" to Nothing raises
    ''' both events.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            ' Shared String.Equals compares ordinally and accepts Nothing on either side, so a
            ' field that is still Nothing does not throw. Nothing compared with Nothing counts as
            ' equal and skips the update.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.On客戶代號Changing(value)
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
                Me.On客戶代號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps time only to the minute and covers a far shorter span than DateTime.
    ''' Seconds are lost on save, and an unset field, which is DateTime's minimum value, lies
    ''' outside the column's range.
    ''' </summary>
    <Column(Storage:="_收款日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 收款日期() As System.DateTime
        Get
            Return Me._收款日期
        End Get
        Set(value As System.DateTime)
            If ((Me._收款日期 = value) _
                        = False) Then
                Me.On收款日期Changing(value)
                Me.SendPropertyChanging()
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
                Me.On收款日期Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_收款方式", DbType:="TinyInt NOT NULL")> _
    Public Property 收款方式() As Byte
        Get
            Return Me._收款方式
        End Get
        Set(value As Byte)
            If ((Me._收款方式 = value) _
                        = False) Then
                Me.On收款方式Changing(value)
                Me.SendPropertyChanging()
                Me._收款方式 = value
                Me.SendPropertyChanged("收款方式")
                Me.On收款方式Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")> _
    Public Property 款項類別() As Byte
        Get
            Return Me._款項類別
        End Get
        Set(value As Byte)
            If ((Me._款項類別 = value) _
                        = False) Then
                Me.On款項類別Changing(value)
                Me.SendPropertyChanging()
                Me._款項類別 = value
                Me.SendPropertyChanged("款項類別")
                Me.On款項類別Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL: an amount never assigned is stored as 0.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Int NOT NULL")> _
    Public Property 金額() As Integer
        Get
            Return Me._金額
        End Get
        Set(value As Integer)
            If ((Me._金額 = value) _
                        = False) Then
                Me.On金額Changing(value)
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
                Me.On金額Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not check the 200-character limit of NVarChar(200); only the database sees
    ''' the length.
    ''' </summary>
    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.On備註Changing(value)
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
                Me.On備註Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared after the properties, but raised from every setter through SendPropertyChanging and
    ''' SendPropertyChanged below.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field VB creates for the PropertyChanging
    ''' event. It is Nothing while no handler is attached, and in that case nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Allocates a new PropertyChangedEventArgs for each raise, carrying the literal name passed by
    ''' the setter. Renaming a property without changing its literal would send the old name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

<Table(Name:="Account.收款明細")> _
Partial Public Class 收款明細C
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Same role as the shared empty-name args in 收款明細B, but a separate instance owned by this
    ''' class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The key is named 序號 here, while 收款明細B maps the key of the same table as 序. Both are identity
    ''' keys filled in on insert.
    ''' </summary>
    Private _序號 As Integer

    Private _客戶代號 As String

    Private _收款日期 As System.DateTime

    ''' <summary>
    ''' Nullable string of up to eight characters. 收款明細B maps a Byte 收款方式 in its place.
    ''' </summary>
    Private _支付方式 As String

    Private _沖銷類別 As Byte

    ''' <summary>
    ''' A Money column stores four decimal places, so a Decimal with more fractional digits is
    ''' rounded when it reaches the database.
    ''' </summary>
    Private _金額 As Decimal

    Private _備註 As String

    Private _O2序號 As Integer

    ''' <summary>
    ''' Holds the child rows of the association declared below. It is created once in the
    ''' constructor and afterwards only refilled, never replaced.
    ''' </summary>
    Private _應收沖帳 As EntitySet(Of 應收沖帳C)

#Region "可延伸的方法定義"
    Partial Private Sub OnLoaded()
    End Sub

    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub

    Partial Private Sub OnCreated()
    End Sub

    Partial Private Sub On序號Changing(value As Integer)
    End Sub

    Partial Private Sub On序號Changed()
    End Sub

    Partial Private Sub On客戶代號Changing(value As String)
    End Sub

    Partial Private Sub On客戶代號Changed()
    End Sub

    Partial Private Sub On收款日期Changing(value As System.DateTime)
    End Sub

    Partial Private Sub On收款日期Changed()
    End Sub

    Partial Private Sub On支付方式Changing(value As String)
    End Sub

    Partial Private Sub On支付方式Changed()
    End Sub

    Partial Private Sub On沖銷類別Changing(value As Byte)
    End Sub

    Partial Private Sub On沖銷類別Changed()
    End Sub

    Partial Private Sub On金額Changing(value As Decimal)
    End Sub

    Partial Private Sub On金額Changed()
    End Sub

    Partial Private Sub On備註Changing(value As String)
    End Sub

    Partial Private Sub On備註Changed()
    End Sub

    Partial Private Sub OnO2序號Changing(value As Integer)
    End Sub

    Partial Private Sub OnO2序號Changed()
    End Sub

#End Region

    Public Sub New()
        MyBase.New()
        ' The set is built before OnCreated so a hook implementation can already use it. The two
        ' callbacks run whenever an entity is added to or removed from the set, which keeps each
        ' child's 收款明細C reference in step with membership.
        Me._應收沖帳 = New EntitySet(Of 應收沖帳C)(AddressOf Me.attach_應收沖帳, AddressOf Me.detach_應收沖帳)
        OnCreated()
    End Sub

    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.On序號Changing(value)
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
                Me.On序號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) is non-Unicode, unlike the NVarChar(8) that 收款明細B declares for the same column
    ''' name.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.On客戶代號Changing(value)
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
                Me.On客戶代號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date column has no time part, so any time of day set here is dropped on save. 收款明細B
    ''' declares this column as SmallDateTime.
    ''' </summary>
    <Column(Storage:="_收款日期", DbType:="Date NOT NULL")> _
    Public Property 收款日期() As System.DateTime
        Get
            Return Me._收款日期
        End Get
        Set(value As System.DateTime)
            If ((Me._收款日期 = value) _
                        = False) Then
                Me.On收款日期Changing(value)
                Me.SendPropertyChanging()
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
                Me.On收款日期Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(value As String)
            If (String.Equals(Me._支付方式, value) = False) Then
                Me.On支付方式Changing(value)
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
                Me.On支付方式Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt held as Byte, limited to 0 to 255, the same as the Byte columns of 收款明細B.
    ''' </summary>
    <Column(Storage:="_沖銷類別", DbType:="TinyInt NOT NULL")> _
    Public Property 沖銷類別() As Byte
        Get
            Return Me._沖銷類別
        End Get
        Set(value As Byte)
            If ((Me._沖銷類別 = value) _
                        = False) Then
                Me.On沖銷類別Changing(value)
                Me.SendPropertyChanging()
                Me._沖銷類別 = value
                Me.SendPropertyChanged("沖銷類別")
                Me.On沖銷類別Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(value As Decimal)
            If ((Me._金額 = value) _
                        = False) Then
                Me.On金額Changing(value)
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
                Me.On金額Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Allows 300 characters, where 收款明細B declares 200 for the same column name.
    ''' </summary>
    <Column(Storage:="_備註", DbType:="NVarChar(300)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.On備註Changing(value)
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
                Me.On備註Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Required Int. As a value type it is 0 until assigned, and 0 is what gets written if nothing
    ''' sets it.
    ''' </summary>
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL")> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(value As Integer)
            If ((Me._O2序號 = value) _
                        = False) Then
                Me.OnO2序號Changing(value)
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
                Me.OnO2序號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The set is made up of the 應收沖帳C rows whose 收款序號 equals this object's 序號. Because 序號 is
    ''' generated on insert, the matching value is only known after the parent row exists.
    ''' </summary>
    <Association(Name:="收款明細C_應收沖帳C", Storage:="_應收沖帳", ThisKey:="序號", OtherKey:="收款序號")> _
    Public Property 應收沖帳C() As EntitySet(Of 應收沖帳C)
        Get
            Return Me._應收沖帳
        End Get
        Set(value As EntitySet(Of 應收沖帳C))
            ' Assign replaces the contents of the existing set instead of swapping the reference.
            ' The attach and detach callbacks wired in the constructor therefore still run for the
            ' items that come and go.
            Me._應收沖帳.Assign(value)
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
    ''' Raises PropertyChanging on this parent first, so listeners learn it is changing before the
    ''' child's 收款明細C reference is pointed at it.
    ''' </summary>
    Private Sub attach_應收沖帳(entity As 應收沖帳C)
        Me.SendPropertyChanging()
        entity.收款明細C = Me
    End Sub

    ''' <summary>
    ''' Mirrors attach_應收沖帳: the child's reference is cleared to Nothing when the child leaves the
    ''' set. Neither callback raises PropertyChanged.
    ''' </summary>
    Private Sub detach_應收沖帳(entity As 應收沖帳C)
        Me.SendPropertyChanging()
        entity.收款明細C = Nothing
    End Sub

End Class

<Table(Name:="Account.應收票據")> _
Partial Public Class 應收票據BC
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The whole primary key, and not generated by the database, so the caller must assign it
    ''' before an insert. An unset value is 0.
    ''' </summary>
    Private _收款序號 As Integer

    ''' <summary>
    ''' 託收銀行, 付款行 and 帳號 share the NVarChar(50) type and may each be Nothing.
    ''' </summary>
    Private _託收銀行 As String

    Private _付款行 As String

    Private _帳號 As String

    Private _支票號碼 As String

    ''' <summary>
    ''' NOT NULL Date: an unset value is DateTime's minimum, and any time of day is dropped on save.
    ''' </summary>
    Private _到期日 As System.DateTime

#Region "可延伸的方法定義"
    Partial Private Sub OnLoaded()
    End Sub

    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub

    Partial Private Sub OnCreated()
    End Sub

    Partial Private Sub On收款序號Changing(value As Integer)
    End Sub

    Partial Private Sub On收款序號Changed()
    End Sub

    Partial Private Sub On託收銀行Changing(value As String)
    End Sub

    Partial Private Sub On託收銀行Changed()
    End Sub

    Partial Private Sub On付款行Changing(value As String)
    End Sub

    Partial Private Sub On付款行Changed()
    End Sub

    Partial Private Sub On帳號Changing(value As String)
    End Sub

    Partial Private Sub On帳號Changed()
    End Sub

    Partial Private Sub On支票號碼Changing(value As String)
    End Sub

    Partial Private Sub On支票號碼Changed()
    End Sub

    Partial Private Sub On到期日Changing(value As System.DateTime)
    End Sub

    Partial Private Sub On到期日Changed()
    End Sub

#End Region

    ''' <summary>
    ''' Like the other partial classes, this one only calls OnCreated after base construction; no
    ''' collection needs setting up first.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set(value As Integer)
            If ((Me._收款序號 = value) _
                        = False) Then
                Me.On收款序號Changing(value)
                Me.SendPropertyChanging()
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
                Me.On收款序號Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_託收銀行", DbType:="NVarChar(50)")> _
    Public Property 託收銀行() As String
        Get
            Return Me._託收銀行
        End Get
        Set(value As String)
            If (String.Equals(Me._託收銀行, value) = False) Then
                Me.On託收銀行Changing(value)
                Me.SendPropertyChanging()
                Me._託收銀行 = value
                Me.SendPropertyChanged("託收銀行")
                Me.On託收銀行Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_付款行", DbType:="NVarChar(50)")> _
    Public Property 付款行() As String
        Get
            Return Me._付款行
        End Get
        Set(value As String)
            If (String.Equals(Me._付款行, value) = False) Then
                Me.On付款行Changing(value)
                Me.SendPropertyChanging()
                Me._付款行 = value
                Me.SendPropertyChanged("付款行")
                Me.On付款行Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_帳號", DbType:="NVarChar(50)")> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(value As String)
            If (String.Equals(Me._帳號, value) = False) Then
                Me.On帳號Changing(value)
                Me.SendPropertyChanging()
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
                Me.On帳號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to 20 characters, and nullable, so a row can exist with no 支票號碼 at all.
    ''' </summary>
    <Column(Storage:="_支票號碼", DbType:="NVarChar(20)")> _
    Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._支票號碼, value) = False) Then
                Me.On支票號碼Changing(value)
                Me.SendPropertyChanging()
                Me._支票號碼 = value
                Me.SendPropertyChanged("支票號碼")
                Me.On支票號碼Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_到期日", DbType:="Date NOT NULL")> _
    Public Property 到期日() As System.DateTime
        Get
            Return Me._到期日
        End Get
        Set(value As System.DateTime)
            If ((Me._到期日 = value) _
                        = False) Then
                Me.On到期日Changing(value)
                Me.SendPropertyChanging()
                Me._到期日 = value
                Me.SendPropertyChanged("到期日")
                Me.On到期日Changed()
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

<Table(Name:="Account.應收沖帳")> _
Partial Public Class 應收沖帳B
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    Private _收款序號 As Integer

    Private _沖銷年月 As String

    Private _金額 As Integer

    Private _折讓 As Integer

    Private _折讓原因 As String

    Private _備註 As String

    Private _工單編號 As String

#Region "可延伸的方法定義"
    Partial Private Sub OnLoaded()
    End Sub

    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub

    Partial Private Sub OnCreated()
    End Sub

    Partial Private Sub On收款序號Changing(value As Integer)
    End Sub

    Partial Private Sub On收款序號Changed()
    End Sub

    Partial Private Sub On沖銷年月Changing(value As String)
    End Sub

    Partial Private Sub On沖銷年月Changed()
    End Sub

    Partial Private Sub On金額Changing(value As Integer)
    End Sub

    Partial Private Sub On金額Changed()
    End Sub

    Partial Private Sub On折讓Changing(value As Integer)
    End Sub

    Partial Private Sub On折讓Changed()
    End Sub

    Partial Private Sub On折讓原因Changing(value As String)
    End Sub

    Partial Private Sub On折讓原因Changed()
    End Sub

    Partial Private Sub On備註Changing(value As String)
    End Sub

    Partial Private Sub On備註Changed()
    End Sub

    Partial Private Sub On工單編號Changing(value As String)
    End Sub

    Partial Private Sub On工單編號Changed()
    End Sub

#End Region

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    ''' <summary>
    ''' First of three key columns. 收款序號, 沖銷年月 and 工單編號 together identify a row, so one 收款序號 can
    ''' appear many times with different 沖銷年月 or 工單編號 values.
    ''' </summary>
    <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set(value As Integer)
            If ((Me._收款序號 = value) _
                        = False) Then
                Me.On收款序號Changing(value)
                Me.SendPropertyChanging()
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
                Me.On收款序號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' NChar(4) is fixed width. The database pads a shorter value with trailing spaces, so a value
    ''' read back can differ from the one assigned and then compare unequal in this setter; for
    ''' example, "12" comes back as "12" followed by two spaces.
    ''' </summary>
    <Column(Storage:="_沖銷年月", DbType:="NChar(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 沖銷年月() As String
        Get
            Return Me._沖銷年月
        End Get
        Set(value As String)
            If (String.Equals(Me._沖銷年月, value) = False) Then
                Me.On沖銷年月Changing(value)
                Me.SendPropertyChanging()
                Me._沖銷年月 = value
                Me.SendPropertyChanged("沖銷年月")
                Me.On沖銷年月Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 金額 and 折讓 are separate Int columns, both 0 until set, and neither setter relates one to the
    ''' other.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Int NOT NULL")> _
    Public Property 金額() As Integer
        Get
            Return Me._金額
        End Get
        Set(value As Integer)
            If ((Me._金額 = value) _
                        = False) Then
                Me.On金額Changing(value)
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
                Me.On金額Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_折讓", DbType:="Int NOT NULL")> _
    Public Property 折讓() As Integer
        Get
            Return Me._折讓
        End Get
        Set(value As Integer)
            If ((Me._折讓 = value) _
                        = False) Then
                Me.On折讓Changing(value)
                Me.SendPropertyChanging()
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
                Me.On折讓Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable string of at most 12 characters.
    ''' </summary>
    <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
    Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set(value As String)
            If (String.Equals(Me._折讓原因, value) = False) Then
                Me.On折讓原因Changing(value)
                Me.SendPropertyChanging()
                Me._折讓原因 = value
                Me.SendPropertyChanged("折讓原因")
                Me.On折讓原因Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.On備註Changing(value)
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
                Me.On備註Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The third key column. Like 沖銷年月, it is declared non-null to the mapping, while the setter
    ''' itself accepts Nothing.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.On工單編號Changing(value)
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
                Me.On工單編號Changed()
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

''' <summary>
''' Unlike the other classes, this one is not Partial and declares no hooks, so its setters only
''' raise the two events. Its mapped columns repeat those of 收款明細C and 應收票據BC with the same types,
''' plus 客戶簡稱, and they are keyed by 收款序號 alone.
''' </summary>
<Table(Name:="Account.VB9收票明細")> _
Public Class VB9收票明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    Private _收款序號 As Integer

    Private _託收銀行 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _收款日期 As System.DateTime

    Private _金額 As Decimal

    Private _備註 As String

    Private _付款行 As String

    Private _帳號 As String

    Private _支票號碼 As String

    Private _到期日 As System.DateTime

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Has no Column attribute, so it is never read from or written to the database. Every object
    ''' starts with it False.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' Bindable and RefreshProperties.Repaint mark 選 for designers and property grids as bindable
    ''' and as needing a repaint after it changes. The setter itself raises neither PropertyChanging
    ''' nor PropertyChanged, so a listener relying on those events is not told when code sets it.
    ''' </summary>
    <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' A primary key that is not generated: the mapping identifies each object by 收款序號 alone, and
    ''' the caller supplies the value.
    ''' </summary>
    <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set(value As Integer)
            ' Same compare-then-notify sequence as in the partial classes, with no hook calls
            ' before or after.
            If ((Me._收款序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
            End If
        End Set
    End Property

    <Column(Storage:="_託收銀行", DbType:="NVarChar(50)")> _
    Public Property 託收銀行() As String
        Get
            Return Me._託收銀行
        End Get
        Set(value As String)
            If (String.Equals(Me._託收銀行, value) = False) Then
                Me.SendPropertyChanging()
                Me._託收銀行 = value
                Me.SendPropertyChanged("託收銀行")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Among the classes here, only this one maps 客戶簡稱. The column is NVarChar(12) and declared
    ''' non-null.
    ''' </summary>
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_收款日期", DbType:="Date NOT NULL")> _
    Public Property 收款日期() As System.DateTime
        Get
            Return Me._收款日期
        End Get
        Set(value As System.DateTime)
            If ((Me._收款日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money held as Decimal, as in 收款明細C. Four decimal places survive a save.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(value As Decimal)
            If ((Me._金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(300)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Column(Storage:="_付款行", DbType:="NVarChar(50)")> _
    Public Property 付款行() As String
        Get
            Return Me._付款行
        End Get
        Set(value As String)
            If (String.Equals(Me._付款行, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款行 = value
                Me.SendPropertyChanged("付款行")
            End If
        End Set
    End Property

    <Column(Storage:="_帳號", DbType:="NVarChar(50)")> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(value As String)
            If (String.Equals(Me._帳號, value) = False) Then
                Me.SendPropertyChanging()
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property

    <Column(Storage:="_支票號碼", DbType:="NVarChar(20)")> _
    Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._支票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._支票號碼 = value
                Me.SendPropertyChanged("支票號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_到期日", DbType:="Date NOT NULL")> _
    Public Property 到期日() As System.DateTime
        Get
            Return Me._到期日
        End Get
        Set(value As System.DateTime)
            If ((Me._到期日 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._到期日 = value
                Me.SendPropertyChanged("到期日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same empty-name raise as the other classes. Here it is reached only from the mapped setters,
    ''' never from 選.
    ''' </summary>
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

End Namespace
