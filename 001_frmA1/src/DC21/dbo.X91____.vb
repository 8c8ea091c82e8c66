' Maps rows of dbo.X91公司資料 for LINQ to SQL. It holds an identity key 序號; thirteen text columns
' such as 名稱, 簡稱, phone and fax, address parts, FTP1, FTP2, 大圖位置 and 備註, of which only 簡稱 is NOT
' NULL; a 停用 flag; and an optional 順序. Each setter ignores assignments that change nothing.
' Otherwise it raises PropertyChanging with the shared empty-name args, writes the backing field,
' and raises PropertyChanged with the property name. The Storage setting on each column lets LINQ
' to SQL fill fields directly when loading, so only edits made through the properties notify
' listeners.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21
''' <summary>
''' Mapped to the dbo table, so every member below that has a ColumnAttribute takes part in queries,
''' inserts and updates.
''' </summary>
<Table(Name:="dbo.X91公司資料")>  _
Public Class X91公司資料
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances. Reusing the same empty-name args avoids an allocation per change
    ''' but gives listeners no property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' An identity key with AutoSync OnInsert, so a new object holds 0 here until an insert reads
    ''' the generated value back.
    ''' </summary>
    Private _序號 As Integer
    
    Private _名稱 As String
    
    ''' <summary>
    ''' 簡稱 is the only NOT NULL text column in this class (CanBeNull False), while 名稱 may be NULL.
    ''' </summary>
    Private _簡稱 As String
    
    ''' <summary>
    ''' 統一編號 and 郵遞區號 use VarChar rather than NVarChar, unlike the other text columns.
    ''' </summary>
    Private _統一編號 As String
    
    Private _電話 As String
    
    Private _傳真 As String
    
    Private _郵遞區號 As String
    
    Private _縣市鄉鎮 As String
    
    ''' <summary>
    ''' 公司地址 holds up to 60 characters and 縣市鄉鎮 up to 20. These lengths are limited only by the
    ''' columns, not by the setters.
    ''' </summary>
    Private _公司地址 As String
    
    Private _電子信箱 As String
    
    Private _FTP1 As String
    
    Private _FTP2 As String
    
    Private _大圖位置 As String
    
    Private _備註 As String
    
    ''' <summary>
    ''' 停用 is Bit NOT NULL, so it is False on a new object and is never written as NULL.
    ''' </summary>
    Private _停用 As Boolean
    
    ''' <summary>
    ''' 順序 is a nullable Int, and Nothing is stored as NULL.
    ''' </summary>
    Private _順序 As System.Nullable(Of Integer)
    
    '''<summary>
    ''' 序號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' The = comparison is wrapped in = false so the body runs only on a real change; for
            ' example, assigning 7 over 7 is skipped.
            If ((Me._序號 = value)  _
                        = false) Then
                ' Notifies before the field changes, so listeners can still read the previous
                ' value.
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 名稱
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(40)")>  _
    Public Property 名稱() As String
        Get
            ' 名稱 has no NOT NULL, so Nothing is a valid value here and is written as NULL.
            Return Me._名稱
        End Get
        Set
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 簡稱
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 簡稱() As String
        Get
            Return Me._簡稱
        End Get
        Set
            ' An ordinal, null-safe comparison: "ABC" over "abc" is a change, Nothing over Nothing
            ' is not, and "" over Nothing is.
            If (String.Equals(Me._簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._簡稱 = value
                Me.SendPropertyChanged("簡稱")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 統一編號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")>  _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set
            If (String.Equals(Me._統一編號, value) = false) Then
                Me.SendPropertyChanging
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 電話
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set
            ' Every text setter in this class follows this guard-then-notify order, and none trims
            ' or validates the value before storing it.
            If (String.Equals(Me._電話, value) = false) Then
                Me.SendPropertyChanging
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 傳真
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)")>  _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set
            If (String.Equals(Me._傳真, value) = false) Then
                Me.SendPropertyChanging
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 郵遞區號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set
            If (String.Equals(Me._郵遞區號, value) = false) Then
                Me.SendPropertyChanging
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 縣市鄉鎮
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set
            If (String.Equals(Me._縣市鄉鎮, value) = false) Then
                Me.SendPropertyChanging
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 公司地址
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
    Public Property 公司地址() As String
        Get
            Return Me._公司地址
        End Get
        Set
            If (String.Equals(Me._公司地址, value) = false) Then
                Me.SendPropertyChanging
                Me._公司地址 = value
                Me.SendPropertyChanged("公司地址")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 電子信箱
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set
            If (String.Equals(Me._電子信箱, value) = false) Then
                Me.SendPropertyChanging
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' FTP1
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP1", DbType:="NVarChar(50)")>  _
    Public Property FTP1() As String
        Get
            Return Me._FTP1
        End Get
        Set
            ' FTP1 and FTP2 are ordinary text columns; the setter only compares and stores, with
            ' no format check.
            If (String.Equals(Me._FTP1, value) = false) Then
                Me.SendPropertyChanging
                Me._FTP1 = value
                Me.SendPropertyChanged("FTP1")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' FTP2
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP2", DbType:="NVarChar(50)")>  _
    Public Property FTP2() As String
        Get
            Return Me._FTP2
        End Get
        Set
            If (String.Equals(Me._FTP2, value) = false) Then
                Me.SendPropertyChanging
                Me._FTP2 = value
                Me.SendPropertyChanged("FTP2")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 大圖位置
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖位置", DbType:="NVarChar(100)")>  _
    Public Property 大圖位置() As String
        Get
            Return Me._大圖位置
        End Get
        Set
            If (String.Equals(Me._大圖位置, value) = false) Then
                Me.SendPropertyChanging
                Me._大圖位置 = value
                Me.SendPropertyChanged("大圖位置")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 備註
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")>  _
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
    
    '''<summary>
    ''' 停用
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set
            ' A Boolean comparison, so setting 停用 to True when it is already True raises nothing.
            If ((Me._停用 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 順序
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            ' Nullable Equals avoids the Nothing result that = gives when either side is empty;
            ' assigning 3 over Nothing raises both events.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Reads VB's hidden PropertyChangingEvent field and skips the raise when nothing is
        ' subscribed.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each raise builds fresh args holding the name passed by the setter, for example
            ' "順序".
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
