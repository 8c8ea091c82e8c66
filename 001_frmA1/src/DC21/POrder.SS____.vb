' Maps one row of the POrder.SS送貨方式 table to an object for LINQ to SQL. It holds a generated
' integer key, a name, a byte-coded 送貨地點 with an enum view, several flags, a text column and four
' nullable integers. Each mapped setter compares the incoming value with its backing field and
' acts only when they differ: it raises PropertyChanging, writes the field, then raises
' PropertyChanged with the property name. LINQ to SQL fills the fields named in Storage directly
' when loading rows, so loads raise no events and only later edits through the properties notify a
' DataContext or bound UI.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21
''' <summary>
''' The Table attribute ties this class to the POrder schema table, and only members carrying a
''' ColumnAttribute take part in queries and updates.
''' </summary>
<Table(Name:="POrder.SS送貨方式")>  _
Public Class SS送貨方式
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared args object with an empty property name serves every PropertyChanging raise
    ''' in the class. This avoids an allocation per change, but listeners cannot learn from it which
    ''' property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backs 序號, which the database generates as an identity. AutoSync OnInsert copies the new
    ''' value back here after an insert, so a new unsaved object holds 0.
    ''' </summary>
    Private _序號 As Integer
    
    Private _名稱 As String
    
    ''' <summary>
    ''' Holds the raw TinyInt, so only 0 to 255. 送貨地點E reads and writes this value through the 送貨地點
    ''' property as the enum E1_送貨地點.
    ''' </summary>
    Private _送貨地點 As Byte
    
    Private _收款 As Boolean
    
    Private _單獨打包 As Boolean
    
    Private _運費到付 As Boolean
    
    Private _查貨網址 As String
    
    ''' <summary>
    ''' 小貼1 to 小貼3 and 順序 are nullable because their Int columns allow NULL, and Nothing here is
    ''' written as NULL.
    ''' </summary>
    Private _小貼1 As System.Nullable(Of Integer)
    
    Private _小貼2 As System.Nullable(Of Integer)
    
    Private _小貼3 As System.Nullable(Of Integer)
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _停用 As Boolean
    
    '''<summary>
    ''' 序號
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' Change guard used by every setter: assigning the value already held raises nothing
            ' and leaves the change tracker untouched. For example, setting 序號 to 5 when it is
            ' already 5 skips all three steps.
            If ((Me._序號 = value)  _
                        = false) Then
                ' Raised before the write, so a listener that reads the entity still sees the old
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set
            ' The shared String.Equals is ordinal and accepts Nothing on either side. Replacing
            ' Nothing with Nothing raises nothing, while Nothing versus an empty string counts as
            ' a change.
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' E1_送貨地點
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt NOT NULL")>  _
    Public Property 送貨地點() As Byte
        Get
            Return Me._送貨地點
        End Get
        Set
            If ((Me._送貨地點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 收款
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款", DbType:="Bit NOT NULL")>  _
    Public Property 收款() As Boolean
        Get
            Return Me._收款
        End Get
        Set
            If ((Me._收款 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._收款 = value
                Me.SendPropertyChanged("收款")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 單獨打包
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單獨打包", DbType:="Bit NOT NULL")>  _
    Public Property 單獨打包() As Boolean
        Get
            Return Me._單獨打包
        End Get
        Set
            If ((Me._單獨打包 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單獨打包 = value
                Me.SendPropertyChanged("單獨打包")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 運費到付
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_運費到付", DbType:="Bit NOT NULL")>  _
    Public Property 運費到付() As Boolean
        Get
            Return Me._運費到付
        End Get
        Set
            If ((Me._運費到付 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._運費到付 = value
                Me.SendPropertyChanged("運費到付")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 查貨網址
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨網址", DbType:="NVarChar(300)")>  _
    Public Property 查貨網址() As String
        Get
            Return Me._查貨網址
        End Get
        Set
            If (String.Equals(Me._查貨網址, value) = false) Then
                Me.SendPropertyChanging
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 小貼1
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼1", DbType:="Int")>  _
    Public Property 小貼1() As System.Nullable(Of Integer)
        Get
            Return Me._小貼1
        End Get
        Set
            ' Equals is used instead of = because = on two nullable integers yields Nothing when
            ' either side is empty. With Equals, Nothing against Nothing is equal, and Nothing
            ' against 0 is a change.
            If (Me._小貼1.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._小貼1 = value
                Me.SendPropertyChanged("小貼1")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 小貼2
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼2", DbType:="Int")>  _
    Public Property 小貼2() As System.Nullable(Of Integer)
        Get
            Return Me._小貼2
        End Get
        Set
            If (Me._小貼2.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._小貼2 = value
                Me.SendPropertyChanged("小貼2")
            End If
        End Set
    End Property
    
    '''<summary>
    ''' 小貼3
    '''</summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼3", DbType:="Int")>  _
    Public Property 小貼3() As System.Nullable(Of Integer)
        Get
            Return Me._小貼3
        End Get
        Set
            If (Me._小貼3.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._小貼3 = value
                Me.SendPropertyChanged("小貼3")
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
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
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
            If ((Me._停用 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the event, and the
        ' raise is skipped when no handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing notice, each changed notice carries the property name; for
            ' example, 停用 going from False to True sends "停用".
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

        ''' <summary>
        ''' An unmapped enum view of 送貨地點. The setter converts the enum with CByte and assigns
        ''' through the 送貨地點 setter, so the change guard and events still apply, but under the name
        ''' 送貨地點 rather than 送貨地點E.
        ''' </summary>
        Public Property 送貨地點E As E1_送貨地點
            Get
                ' Hands the stored byte to Vic.Func.EnumParse and returns its result unchanged.
                Return Vic.Func.EnumParse(Of E1_送貨地點)(送貨地點)
            End Get
            Set(value As E1_送貨地點)
                送貨地點 = CByte(value)
            End Set
        End Property
End Class
End Namespace
