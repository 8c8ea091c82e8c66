Namespace DC11
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.SS送貨方式")> _
Public Class SS送貨方式
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Storage target of 序號. LINQ to SQL writes this field directly when it loads rows, so no
    ''' change events fire while an instance is being filled from the database.
    ''' </summary>
    Private _序號 As Integer
    ''' <summary>
    ''' Identity primary key. IsDbGenerated keeps the value out of the insert, and AutoSync OnInsert
    ''' copies the server-assigned number back into _序號 after SubmitChanges. A new, unsaved instance
    ''' therefore reads 0 here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
        Storage:="_序號", AutoSync:=Data.Linq.Mapping.AutoSync.OnInsert, _
        DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
     Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' The Changing call must come before the assignment. LINQ to SQL takes its copy of the
            ' original values when PropertyChanging fires, so reversing the order would put the
            ' new value into that copy and the update could be lost. Equal values skip both
            ' events, so re-assigning the same key does not mark the row as changed.
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    Private _名稱 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side without throwing and compares
            ' ordinally. So "abc" to "ABC" raises both events, and Nothing to "" also counts as a
            ' change, because Nothing and an empty string are not equal here.
            If String.Equals(Me._名稱, value) = False Then
                Me.SendPropertyChanging()
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as Byte to match TinyInt, so values are limited to 0–255. 送貨地點E below exposes the
    ''' same column typed as E1_送貨地點.
    ''' </summary>
    Private _送貨地點 As Byte
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_送貨地點", DbType:="TinyInt NOT NULL")> _
    Public Property 送貨地點() As Byte
        Get
            Return Me._送貨地點
        End Get
        Set(ByVal value As Byte)
            If ((Me._送貨地點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property

    Private _收款 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_收款", DbType:="Bit NOT NULL")> _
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

    Private _單獨打包 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_單獨打包", DbType:="Bit NOT NULL")> _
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

    Private _運費到付 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_運費到付", DbType:="Bit NOT NULL")> _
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

    Private _查貨網址 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_查貨網址", DbType:="NVarChar(300)")> _
    Public Property 查貨網址() As String
        Get
            Return Me._查貨網址
        End Get
        Set(ByVal value As String)
            ' Unlike 名稱, this column allows NULL, so Nothing is a valid stored value. The same
            ' Nothing-versus-"" rule applies to the comparison.
            If String.Equals(Me._查貨網址, value) = False Then
                Me.SendPropertyChanging()
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property

    Private _小貼1 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_小貼1", DbType:="Int")> _
    Public Property 小貼1() As System.Nullable(Of Integer)
        Get
            Return Me._小貼1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals treats two empty values as equal and an empty value
            ' against 5 as different. Changing Nothing to 5 or 5 to Nothing raises the events,
            ' while Nothing to Nothing raises none. Calling Equals on an empty Nullable does not
            ' throw because Nullable is a structure.
            If (Me._小貼1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼1 = value
                Me.SendPropertyChanged("小貼1")
            End If
        End Set
    End Property

    Private _小貼2 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_小貼2", DbType:="Int")> _
    Public Property 小貼2() As System.Nullable(Of Integer)
        Get
            Return Me._小貼2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._小貼2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼2 = value
                Me.SendPropertyChanged("小貼2")
            End If
        End Set
    End Property

    Private _小貼3 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_小貼3", DbType:="Int")> _
    Public Property 小貼3() As System.Nullable(Of Integer)
        Get
            Return Me._小貼3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._小貼3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小貼3 = value
                Me.SendPropertyChanged("小貼3")
            End If
        End Set
    End Property

    Private _順序 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same Nullable comparison rules as 小貼1, so a NULL in the 順序 column round-trips as
            ' Nothing rather than 0.
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Private _停用 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute( _
         Storage:="_停用", DbType:="Bit NOT NULL")> _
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

    ''' <summary>
    ''' These are the events of the two interfaces. LINQ to SQL subscribes to them when it starts
    ''' tracking an instance, and data-binding controls may attach their own handlers.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise in
    ''' this class, saving an allocation per set. Handlers therefore cannot tell from these args
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the PropertyChanging
        ' event. When no handler is attached, as for an instance not yet attached to a
        ' DataContext, nothing is raised and the setter just stores the value.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A fresh args object carries the actual property name, so bound controls can refresh
            ' only the column that changed, unlike the Changing side above.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' There is no ColumnAttribute, so LINQ to SQL does not map this property; it is a typed view
    ''' over the 送貨地點 byte. The setter writes through the 送貨地點 property, so the equality check and
    ''' both change events also apply to enum assignments.
    ''' </summary>
    Public Property 送貨地點E As E1_送貨地點
        Get
            ' Converts the stored byte through Vic.Func.EnumParse on every read. Nothing is
            ' cached, so the result follows the current 送貨地點 value.
            Return Vic.Func.EnumParse(Of E1_送貨地點)(送貨地點)
        End Get
        Set(ByVal value As E1_送貨地點)
            送貨地點 = value
        End Set
    End Property

End Class

''' <summary>
''' Maps X12送貨地點 to dbo.X12送貨地點 with the same setter pattern as SS送貨方式. It also adds two unmapped
''' members, 選 and 市鎮地址, which carry Bindable attributes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X12送貨地點")> _
Public Class X12送貨地點
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged


    Private _序 As Integer
    ''' <summary>
    ''' Same identity-key rules as 序號 in SS送貨方式: the value is 0 until the row is inserted, then
    ''' filled by AutoSync.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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

    Private _客戶代號 As String
    ''' <summary>
    ''' VarChar rather than NVarChar: the column holds non-Unicode text of at most 8 bytes. Like 簡稱,
    ''' it is NOT NULL while the property still accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    Private _稱呼 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")> _
    Public Property 稱呼() As String
        Get
            Return Me._稱呼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._稱呼, value) = False) Then
                Me.SendPropertyChanging()
                Me._稱呼 = value
                Me.SendPropertyChanged("稱呼")
            End If
        End Set
    End Property

    Private _簡稱 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

    Private _電話 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")> _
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

    Private _傳真 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")> _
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

    Private _接洽人 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")> _
    Public Property 接洽人() As String
        Get
            Return Me._接洽人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._接洽人, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人 = value
                Me.SendPropertyChanged("接洽人")
            End If
        End Set
    End Property

    Private _郵遞區號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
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

    Private _縣市鄉鎮 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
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

    Private _送貨地址 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
    Public Property 送貨地址() As String
        Get
            Return Me._送貨地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property

    Private _備註 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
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

    Private _順序 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable comparison as in SS送貨方式.順序, so Nothing to a number and back each raise both
            ' events.
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Private _Email As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(200)")> _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Email, value) = False) Then
                Me.SendPropertyChanging()
                Me._Email = value
                Me.SendPropertyChanged("Email")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub


    ''' <summary>
    ''' Plain backing field with no ColumnAttribute. LINQ to SQL neither loads nor saves it, so
    ''' every instance starts False, including instances re-read from the database.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' Bindable and RefreshProperties Repaint expose 選 to data binding. Its setter raises no
    ''' PropertyChanging or PropertyChanged, so toggling it does not mark the row as modified for
    ''' SubmitChanges.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
    System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, unmapped and computed on each read. Setting 縣市鄉鎮 or 送貨地址 raises PropertyChanged
    ''' only under those names, never under 市鎮地址.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
    System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 市鎮地址() As String
        Get
            ' Joins the two address parts after passing each one through Vic.VFunction.IsNull with
            ' "" as the fallback argument. The string + concatenates them in that order, so parts
            ' "X" and "Y" give "XY".
            Return Vic.VFunction.IsNull(縣市鄉鎮, "") + Vic.VFunction.IsNull(送貨地址, "")
        End Get
    End Property
End Class


''' <summary>
''' Maps P06停機原因 to PWork.P06停機原因 using the same setter pattern as the other entities. LINQ to SQL
''' needs a public parameterless constructor to create instances for query results; the explicit one
''' here only calls the base.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.P06停機原因")> _
Public Class P06停機原因
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged

    Private _序 As Integer

    Private _停機原因 As Integer

    Private _摘要 As String

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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
    ''' Integer cannot hold Nothing, so a new instance carries 0 in 停機原因 and writes 0 on insert
    ''' unless it is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停機原因", DbType:="Int NOT NULL")> _
    Public Property 停機原因() As Integer
        Get
            Return Me._停機原因
        End Get
        Set(ByVal value As Integer)
            If ((Me._停機原因 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._停機原因 = value
                Me.SendPropertyChanged("停機原因")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(50)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Protected Overridable means a subclass may override these methods. Unless the override still
    ''' raises the event, LINQ to SQL takes no copy of the original values and the change is not
    ''' saved.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps X33假日日期 to dbo.X33假日日期. Each row holds a date, a required name and a 工作日 flag, keyed by an
''' identity 序.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X33假日日期")> _
Public Class X33假日日期
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged


    Private _序 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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

    Private _假日日期 As Date
    ''' <summary>
    ''' The SQL Date column keeps only the calendar date, so any time-of-day part set on this
    ''' property is dropped when stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_假日日期", DbType:="Date NOT NULL")> _
    Public Property 假日日期() As Date
        Get
            Return Me._假日日期
        End Get
        Set(ByVal value As Date)
            ' The Date = operator compares the full value including time. Assigning the same day
            ' with a different time therefore still raises both events and marks the row changed.
            If ((Me._假日日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._假日日期 = value
                Me.SendPropertyChanged("假日日期")
            End If
        End Set
    End Property

    Private _假日名稱 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_假日名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 假日名稱() As String
        Get
            Return Me._假日名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._假日名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._假日名稱 = value
                Me.SendPropertyChanged("假日名稱")
            End If
        End Set
    End Property

    Private _工作日 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作日", DbType:="Bit NOT NULL")> _
    Public Property 工作日() As Boolean
        Get
            Return Me._工作日
        End Get
        Set(ByVal value As Boolean)
            If ((Me._工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工作日 = value
                Me.SendPropertyChanged("工作日")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' This shared args object belongs to X33假日日期 only; each entity class in this namespace keeps
    ''' its own copy.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


''' <summary>
''' Maps 系統設定相片 to VPublic.系統設定 but declares only 序號 and 相片, so queries through this class read and
''' write just those two columns.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.系統設定")> _
Public Class 系統設定相片
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged

    Private _序號 As Integer

    Private _相片 As Global.System.Data.Linq.Binary

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Primary key without IsDbGenerated, so the caller must assign 序號 before inserting. LINQ to
    ''' SQL also uses it to locate the row on update and delete.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck Never keeps this VarBinary(MAX) column out of the optimistic-concurrency WHERE
    ''' clause. Updates do not send the old bytes back for comparison, and a concurrent change to 相片
    ''' by another writer is not detected.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 相片() As Global.System.Data.Linq.Binary
        Get
            Return Me._相片
        End Get
        Set(ByVal value As Global.System.Data.Linq.Binary)
            ' Shared Object.Equals returns True when both are Nothing and False when only one is.
            ' Otherwise it calls Binary's own Equals, which compares contents, so assigning a new
            ' Binary holding the same bytes raises no events.
            If (Object.Equals(Me._相片, value) = False) Then
                Me.SendPropertyChanging()
                Me._相片 = value
                Me.SendPropertyChanged("相片")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Raised after _相片 is stored, so handlers that read 相片 see the new Binary.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
