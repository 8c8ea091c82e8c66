' Maps rows of dbo.XL1客戶等級 to a LINQ to SQL entity with the same setter pattern: each column
' property writes its private field only when the value differs, raising PropertyChanging before
' and PropertyChanged after the write so a DataContext can track edits. A single EntitySet lists
' the X11客戶資料 rows whose 客戶等級 column matches this row's 序. Its attach and detach callbacks set or
' clear each customer's v客戶等級 so both sides of the link agree.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A12客戶
''' <summary>
''' Storage on each Column names the field LINQ to SQL fills directly, so loading rows from the
''' database bypasses the setters and raises no events.
''' </summary>
<Table(Name:="dbo.XL1客戶等級")>
Public Class XL1客戶等級
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Database identity key and the ThisKey of the customer association below.
    ''' </summary>
    Private _序 As Integer
    ''' <summary>
    ''' Byte matches the TinyInt column, covering 0 to 255 with no conversion.
    ''' </summary>
    Private _價格序號 As Byte
    Private _等級代碼 As String
    Private _等級名稱 As String
    Private _是否會員 As Boolean
    Private _加工免費 As Boolean
    Private _啟用等級 As Boolean
    Private _啟用超額 As Boolean
    Private _超額提醒 As Integer
    Private _超額鎖定 As Integer
    Private _提醒文字 As String
    Private _出貨備註 As String
    Private _順序 As Integer
    Private _會員點數 As Decimal
    ''' <summary>
    ''' Customers attached to this row; the constructor wires the callbacks that keep their
    ''' back-reference in step.
    ''' </summary>
    Private _db客戶資料 As EntitySet(Of X11客戶資料)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared args object with an empty name serves every PropertyChanging raise, signalling
    ''' that the entity is changing rather than which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' EntitySet calls the first delegate when a customer is added and the second when one is
        ' removed.
        Me._db客戶資料 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料, AddressOf Me.detach_db客戶資料)
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert reads the IDENTITY value back into _序 after insert; a
    ''' new object holds 0 until then.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The guard keeps reassignment of an equal value from raising events or marking the
            ' row modified, and Changing is raised before the write so the tracker can copy the
            ' original values.
            If ((Me._序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_價格序號", DbType:="TinyInt NOT NULL")>
    Public Property 價格序號() As Byte
        Get
            Return Me._價格序號
        End Get
        Set(ByVal value As Byte)
            If ((Me._價格序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格序號 = value
                Me.SendPropertyChanged("價格序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False is a mapping rule only; a new object holds Nothing here, and the setter
    ''' accepts it, so the value must be set before the row is submitted.
    ''' </summary>
    <Column(Storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False)>
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison: Nothing against an empty string counts as a change, Nothing
            ' against Nothing does not.
            If (String.Equals(Me._等級代碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property

    <Column(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_是否會員", DbType:="Bit NOT NULL")>
    Public Property 是否會員() As Boolean
        Get
            Return Me._是否會員
        End Get
        Set(ByVal value As Boolean)
            If ((Me._是否會員 = value) = False) Then
                Me.SendPropertyChanging()
                Me._是否會員 = value
                Me.SendPropertyChanged("是否會員")
            End If
        End Set
    End Property

    <Column(Storage:="_加工免費", DbType:="Bit NOT NULL")>
    Public Property 加工免費() As Boolean
        Get
            Return Me._加工免費
        End Get
        Set(ByVal value As Boolean)
            If ((Me._加工免費 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加工免費 = value
                Me.SendPropertyChanged("加工免費")
            End If
        End Set
    End Property

    <Column(Storage:="_啟用等級", DbType:="Bit NOT NULL")>
    Public Property 啟用等級() As Boolean
        Get
            Return Me._啟用等級
        End Get
        Set(ByVal value As Boolean)
            If ((Me._啟用等級 = value) = False) Then
                Me.SendPropertyChanging()
                Me._啟用等級 = value
                Me.SendPropertyChanged("啟用等級")
            End If
        End Set
    End Property

    <Column(Storage:="_啟用超額", DbType:="Bit NOT NULL")>
    Public Property 啟用超額() As Boolean
        Get
            Return Me._啟用超額
        End Get
        Set(ByVal value As Boolean)
            If ((Me._啟用超額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._啟用超額 = value
                Me.SendPropertyChanged("啟用超額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class relates 超額提醒 to 超額鎖定 or checks their order; both are plain integers.
    ''' </summary>
    <Column(Storage:="_超額提醒", DbType:="Int NOT NULL")>
    Public Property 超額提醒() As Integer
        Get
            Return Me._超額提醒
        End Get
        Set(ByVal value As Integer)
            If ((Me._超額提醒 = value) = False) Then
                Me.SendPropertyChanging()
                Me._超額提醒 = value
                Me.SendPropertyChanged("超額提醒")
            End If
        End Set
    End Property

    <Column(Storage:="_超額鎖定", DbType:="Int NOT NULL")>
    Public Property 超額鎖定() As Integer
        Get
            Return Me._超額鎖定
        End Get
        Set(ByVal value As Integer)
            If ((Me._超額鎖定 = value) = False) Then
                Me.SendPropertyChanging()
                Me._超額鎖定 = value
                Me.SendPropertyChanged("超額鎖定")
            End If
        End Set
    End Property

    <Column(Storage:="_提醒文字", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)>
    Public Property 提醒文字() As String
        Get
            Return Me._提醒文字
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._提醒文字, value) = False) Then
                Me.SendPropertyChanging()
                Me._提醒文字 = value
                Me.SendPropertyChanged("提醒文字")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨備註", DbType:="NVarChar(500) NOT NULL", CanBeNull:=False)>
    Public Property 出貨備註() As String
        Get
            Return Me._出貨備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int NOT NULL")>
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,1) holds at most 9999.9; the setter neither rounds nor checks range, so 12345.6
    ''' passes here and fails only at the database.
    ''' </summary>
    <Column(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")>
    Public Property 會員點數() As Decimal
        Get
            Return Me._會員點數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality compares values, so assigning 1.00 over 1.0 counts as equal and
            ' raises nothing.
            If ((Me._會員點數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._會員點數 = value
                Me.SendPropertyChanged("會員點數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Customers whose 客戶等級 column equals this row's 序.
    ''' </summary>
    <Association(Name:="XL1客戶等級_X11客戶資料", Storage:="_db客戶資料", ThisKey:="序", OtherKey:="客戶等級")>
    Public Property db客戶資料() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            ' Assign replaces the set's contents but keeps the same EntitySet instance, so the
            ' constructor's callbacks still apply.
            Me._db客戶資料.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Every setter and callback raises Changing through here, so an override affects the whole
    ''' entity.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Creates new args per call carrying the property name, unlike the shared Changing args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Runs when a customer is added to db客戶資料 and points its v客戶等級 back here; Changing is raised
    ''' first so this object's state is snapshotted.
    ''' </summary>
    Private Sub attach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v客戶等級 = Me
    End Sub

    ''' <summary>
    ''' Runs when a customer is removed and clears its v客戶等級, leaving that customer with no grade
    ''' reference.
    ''' </summary>
    Private Sub detach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging()
        entity.v客戶等級 = Nothing
    End Sub

End Class
End Namespace
