' Maps dbo.XL1客戶等級. Each row is one customer grade with an identity key, a TinyInt 價格序號, code and
' name, four Bit switches, two integer limits, reminder text, shipment note and 順序. It is the
' parent side of a one-to-many link to X11客戶資料, matched on its 序 against the customer's 客戶等級. The
' db客戶資料 set is built in the constructor with attach and detach callbacks, so adding or removing a
' customer through it raises PropertyChanging on the grade and rewrites that customer's v客戶等級.
' Scalar setters notify before and after each write.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.XL1客戶等級")> _
Public Class XL1客戶等級
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared args reused for every changing notice, so each edit allocates none.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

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

    ''' <summary>
    ''' Created once in the constructor; the property setter copies into this instance instead of
    ''' replacing it, so the callbacks stay wired.
    ''' </summary>
    Private _db客戶資料 As EntitySet(Of X11客戶資料)
#Region "無變更"
    Public Sub New()
        MyBase.New()
        ' Registering attach and detach here keeps each customer's back-reference in step with
        ' this collection; a set made without them would leave v客戶等級 untouched.
        Me._db客戶資料 = New EntitySet(Of X11客戶資料)(AddressOf Me.attach_db客戶資料, AddressOf Me.detach_db客戶資料)
    End Sub

    ''' <summary>
    ''' Identity column: the database assigns the value on insert, IsDbGenerated keeps it out of the
    ''' INSERT, and AutoSync.OnInsert reads it back into _序 after SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The setter still notifies, so a manual key change is tracked like any other edit.
            If ((Me._序 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, range 0 through 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格序號", DbType:="TinyInt NOT NULL")> _
    Public Property 價格序號() As Byte
        Get
            Return Me._價格序號
        End Get
        Set(ByVal value As Byte)
            If ((Me._價格序號 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._價格序號 = value
                Me.SendPropertyChanged("價格序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4) is enforced only by the database; a five-character code passes this setter and
    ''' is refused there instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級代碼, value) = false) Then
                Me.SendPropertyChanging
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a non-nullable Boolean, so a new grade starts with all four flags
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_是否會員", DbType:="Bit NOT NULL")> _
    Public Property 是否會員() As Boolean
        Get
            Return Me._是否會員
        End Get
        Set(ByVal value As Boolean)
            If ((Me._是否會員 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._是否會員 = value
                Me.SendPropertyChanged("是否會員")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工免費", DbType:="Bit NOT NULL")> _
    Public Property 加工免費() As Boolean
        Get
            Return Me._加工免費
        End Get
        Set(ByVal value As Boolean)
            If ((Me._加工免費 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._加工免費 = value
                Me.SendPropertyChanged("加工免費")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用等級", DbType:="Bit NOT NULL")> _
    Public Property 啟用等級() As Boolean
        Get
            Return Me._啟用等級
        End Get
        Set(ByVal value As Boolean)
            If ((Me._啟用等級 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._啟用等級 = value
                Me.SendPropertyChanged("啟用等級")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用超額", DbType:="Bit NOT NULL")> _
    Public Property 啟用超額() As Boolean
        Get
            Return Me._啟用超額
        End Get
        Set(ByVal value As Boolean)
            If ((Me._啟用超額 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._啟用超額 = value
                Me.SendPropertyChanged("啟用超額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL; this class enforces no range and no relation between this value and 超額鎖定.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額提醒", DbType:="Int NOT NULL")> _
    Public Property 超額提醒() As Integer
        Get
            Return Me._超額提醒
        End Get
        Set(ByVal value As Integer)
            If ((Me._超額提醒 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._超額提醒 = value
                Me.SendPropertyChanged("超額提醒")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額鎖定", DbType:="Int NOT NULL")> _
    Public Property 超額鎖定() As Integer
        Get
            Return Me._超額鎖定
        End Get
        Set(ByVal value As Integer)
            If ((Me._超額鎖定 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._超額鎖定 = value
                Me.SendPropertyChanged("超額鎖定")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL with CanBeNull false: Nothing passes the setter but cannot be stored in the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提醒文字", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
    Public Property 提醒文字() As String
        Get
            Return Me._提醒文字
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._提醒文字, value) = false) Then
                Me.SendPropertyChanging
                Me._提醒文字 = value
                Me.SendPropertyChanged("提醒文字")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(500), under the same null rule as 提醒文字.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500) NOT NULL", CanBeNull:=false)> _
    Public Property 出貨備註() As String
        Get
            Return Me._出貨備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨備註, value) = false) Then
                Me.SendPropertyChanging
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Separate from the identity 序 and freely settable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many: ThisKey 序 on this grade matches OtherKey 客戶等級 on each customer. Without
    ''' IsForeignKey this is the parent side, and the customer holds the foreign key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="XL1客戶等級_X11客戶資料", Storage:="_db客戶資料", ThisKey:="序", OtherKey:="客戶等級")> _
    Public Property db客戶資料() As EntitySet(Of X11客戶資料)
        Get
            Return Me._db客戶資料
        End Get
        Set(ByVal value As EntitySet(Of X11客戶資料))
            ' Assign copies the given items into the existing set instead of swapping instances,
            ' so the attach and detach callbacks fire and the wiring from the constructor
            ' survives.
            Me._db客戶資料.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "自動產生"
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a customer is added: it notifies the grade, then points the
    ''' customer's v客戶等級 here so both sides agree.
    ''' </summary>
    Private Sub attach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging
        entity.v客戶等級 = Me
    End Sub

    ''' <summary>
    ''' Called on removal: it notifies the grade, then clears the customer's v客戶等級, leaving that
    ''' customer without a grade link.
    ''' </summary>
    Private Sub detach_db客戶資料(ByVal entity As X11客戶資料)
        Me.SendPropertyChanging
        entity.v客戶等級 = Nothing
    End Sub

#End Region
#End Region
End Class

End Namespace
