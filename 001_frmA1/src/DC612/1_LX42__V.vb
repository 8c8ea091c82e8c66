' Maps each row of the database object dbo.LX42配方V onto an object through LINQ to SQL attributes,
' and adds unmapped properties that derive display values from the mapped columns. Every mapped
' setter follows the same path: compare the new value with the backing field, and only when they
' differ raise PropertyChanging, write the field, then raise PropertyChanged with the property's
' name. That order lets a change tracker or bound control see the entity before and after each
' real change, while assigning an equal value raises nothing. The read-only properties recompute
' from the backing fields on every read and pass most of the work to Data_東莞, Gra_東莞 and
' VFunction. None of them raises change events of its own, so a change to a mapped column
' announces only that column's name.
Imports System.ComponentModel
Imports Vic

Namespace DC612
''' <summary>
''' The Name maps the class to dbo.LX42配方V. The column attributes below set Storage, so when LINQ to
''' SQL reads rows it fills the private fields directly, and the setters' comparisons and events do
''' not run during materialization.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX42配方V")> _
Public Class LX42配方V
    Implements INotifyPropertyChanged, INotifyPropertyChanging

    ''' <summary>
    ''' One shared instance serves every entity and every property, so PropertyChanging handlers
    ''' receive an empty property name and cannot tell from the arguments which member is about to
    ''' change; in exchange no new object is allocated per setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)


    Private _序號 As Integer
    ''' <summary>
    ''' 序號 is the only column flagged IsPrimaryKey, so LINQ to SQL uses its value to identify the
    ''' row when tracking and updating this entity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return _序號
        End Get
        Set(ByVal value As Integer)
            ' The value-type setters compare with = and go on only when the values differ;
            ' assigning 5 to a field that already holds 5 raises neither event.
            If ((_序號 = value) _
                        = False) Then
                ' PropertyChanging has to fire before the field is written so listeners can still
                ' observe the old value; PropertyChanged fires after the write and carries the new
                ' one.
                Me.SendPropertyChanging()
                _序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    Private _X42序號A As Integer
    ''' <summary>
    ''' Within this class, X42序號A is read only by 跨區, which compares it with X42序號B.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")> _
    Public Property X42序號A() As Integer
        Get
            Return _X42序號A
        End Get
        Set(ByVal value As Integer)
            If ((_X42序號A = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    Private _X42序號B As Integer
    ''' <summary>
    ''' X42序號B is the value handed to Gra_東莞 by 本圖ToArray and 本圖ToImage, and the other operand of
    ''' 跨區.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
    Public Property X42序號B() As Integer
        Get
            Return _X42序號B
        End Get
        Set(ByVal value As Integer)
            If ((_X42序號B = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    Private _廠商代號 As String
    ''' <summary>
    ''' 廠商代號 feeds 代號, 廠商, 代號1 and 廠商1; the setter does not check the length that the VarChar(8)
    ''' DbType declares.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return _廠商代號
        End Get
        Set(ByVal value As String)
            ' The string setters use the shared String.Equals(String, String), which compares
            ' ordinally and accepts Nothing. Changing Nothing to an empty string counts as a
            ' change and raises both events, while assigning "AB" over "AB" raises none.
            If (String.Equals(_廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                _廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    Private _廠商簡稱 As String
    ''' <summary>
    ''' 廠商1 passes this short name to Data_東莞_廠商簡稱_X together with 廠商代號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return _廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(_廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                _廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    Private _對應數量 As String
    ''' <summary>
    ''' The quantity is stored as text; 對應數量N hands it to Data_東莞 for conversion to Decimal on each
    ''' read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應數量", DbType:="VarChar(10)")> _
    Public Property 對應數量() As String
        Get
            Return _對應數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(_對應數量, value) = False) Then
                Me.SendPropertyChanging()
                _對應數量 = value
                Me.SendPropertyChanged("對應數量")
            End If
        End Set
    End Property

    Private _損耗至少 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗至少", DbType:="Int NOT NULL")> _
    Public Property 損耗至少() As Integer
        Get
            Return _損耗至少
        End Get
        Set(ByVal value As Integer)
            If ((_損耗至少 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _損耗至少 = value
                Me.SendPropertyChanged("損耗至少")
            End If
        End Set
    End Property

    Private _損耗大於 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗大於", DbType:="Int NOT NULL")> _
    Public Property 損耗大於() As Integer
        Get
            Return _損耗大於
        End Get
        Set(ByVal value As Integer)
            If ((_損耗大於 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _損耗大於 = value
                Me.SendPropertyChanged("損耗大於")
            End If
        End Set
    End Property

    Private _損耗比率 As String
    ''' <summary>
    ''' The loss ratio is stored as text and converted by 損耗比率N on each read, so the column itself
    ''' is not checked as a number here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗比率", DbType:="VarChar(10)")> _
    Public Property 損耗比率() As String
        Get
            Return _損耗比率
        End Get
        Set(ByVal value As String)
            If (String.Equals(_損耗比率, value) = False) Then
                Me.SendPropertyChanging()
                _損耗比率 = value
                Me.SendPropertyChanged("損耗比率")
            End If
        End Set
    End Property

    Private _成本單價 As Single
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return _成本單價
        End Get
        Set(ByVal value As Single)
            ' With Single, = is never true for NaN, so assigning Single.NaN raises both events
            ' even when the field already holds NaN.
            If ((_成本單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    Private _組裝關聯 As String
    ''' <summary>
    ''' Holds comma-separated integers that 組裝關聯ID parses. The derived members read it only when
    ''' 配件型別 is 組裝.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組裝關聯", DbType:="NVarChar(200)")> _
    Public Property 組裝關聯() As String
        Get
            Return _組裝關聯
        End Get
        Set(ByVal value As String)
            If (String.Equals(_組裝關聯, value) = False) Then
                Me.SendPropertyChanging()
                _組裝關聯 = value
                Me.SendPropertyChanged("組裝關聯")
            End If
        End Set
    End Property

    Private _產品編號 As String
    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL that the column cannot hold null, but the setter itself
    ''' still accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return _產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_產品編號, value) = False) Then
                Me.SendPropertyChanging()
                _產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    Private _簽核人員 As Integer
    ''' <summary>
    ''' 簽核 looks only at 簽核日期, so this field has no effect on it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return _簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((_簽核人員 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    Private _簽核姓名 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
    Public Property 簽核姓名() As String
        Get
            Return _簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(_簽核姓名, value) = False) Then
                Me.SendPropertyChanging()
                _簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    Private _簽核日期 As Nullable(Of Date)
    ''' <summary>
    ''' Whether this holds a value is exactly what 簽核 reports.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As Nullable(Of Date)
        Get
            Return _簽核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable equality treats two Nothing values as equal and Nothing as different from
            ' any date, so clearing an already empty date raises no events.
            If (_簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    Private _條碼 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")> _
    Public Property 條碼() As String
        Get
            Return _條碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(_條碼, value) = False) Then
                Me.SendPropertyChanging()
                _條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    Private _單位 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return _單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(_單位, value) = False) Then
                Me.SendPropertyChanging()
                _單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    Private _順序 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return _順序
        End Get
        Set(ByVal value As Integer)
            If ((_順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Private _工單組別 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
    Public Property 工單組別() As Integer
        Get
            Return _工單組別
        End Get
        Set(ByVal value As Integer)
            If ((_工單組別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    Private _配件備註 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件備註", DbType:="NVarChar(500)")> _
    Public Property 配件備註() As String
        Get
            Return _配件備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(_配件備註, value) = False) Then
                Me.SendPropertyChanging()
                _配件備註 = value
                Me.SendPropertyChanged("配件備註")
            End If
        End Set
    End Property

    Private _檢驗方式 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
    Public Property 檢驗方式() As String
        Get
            Return _檢驗方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(_檢驗方式, value) = False) Then
                Me.SendPropertyChanging()
                _檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property

    Private _送貨樓層 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
    Public Property 送貨樓層() As String
        Get
            Return _送貨樓層
        End Get
        Set(ByVal value As String)
            If (String.Equals(_送貨樓層, value) = False) Then
                Me.SendPropertyChanging()
                _送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property

    Private _出貨 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨", DbType:="Bit NOT NULL")> _
    Public Property 出貨() As Boolean
        Get
            Return _出貨
        End Get
        Set(ByVal value As Boolean)
            If ((_出貨 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _出貨 = value
                Me.SendPropertyChanged("出貨")
            End If
        End Set
    End Property

    Private _客戶料號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
    Public Property 客戶料號() As String
        Get
            Return _客戶料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_客戶料號, value) = False) Then
                Me.SendPropertyChanging()
                _客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    Private _配件型別 As Byte
    ''' <summary>
    ''' The raw byte is converted by 配件型別E, which chooses the branch taken in 配件型別S, 組裝關聯ID and 製程數.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> _
    Public Property 配件型別() As Byte
        Get
            Return _配件型別
        End Get
        Set(ByVal value As Byte)
            If ((_配件型別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _配件型別 = value
                Me.SendPropertyChanged("配件型別")
            End If
        End Set
    End Property

    Private _配件 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件", DbType:="Bit NOT NULL")> _
    Public Property 配件() As Boolean
        Get
            Return _配件
        End Get
        Set(ByVal value As Boolean)
            If ((_配件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _配件 = value
                Me.SendPropertyChanged("配件")
            End If
        End Set
    End Property

    Private _對應製程 As String
    ''' <summary>
    ''' Comma-separated list whose non-empty pieces 製程數 counts when 配件型別 is 生產.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應製程", DbType:="NVarChar(100)")> _
    Public Property 對應製程() As String
        Get
            Return _對應製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(_對應製程, value) = False) Then
                Me.SendPropertyChanging()
                _對應製程 = value
                Me.SendPropertyChanged("對應製程")
            End If
        End Set
    End Property

    Private _品圖 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit NOT NULL")> _
    Public Property 品圖() As Boolean
        Get
            Return _品圖
        End Get
        Set(ByVal value As Boolean)
            If ((_品圖 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    Private _刀模編號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
    Public Property 刀模編號() As String
        Get
            Return _刀模編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_刀模編號, value) = False) Then
                Me.SendPropertyChanging()
                _刀模編號 = value
                Me.SendPropertyChanged("刀模編號")
            End If
        End Set
    End Property

    Private _模 As Decimal
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 模() As Decimal
        Get
            Return _模
        End Get
        Set(ByVal value As Decimal)
            ' Decimal <> compares numeric value, so changing 1.5 to 1.50 raises nothing even
            ' though the scale differs.
            If (_模 <> value) Then
                Me.SendPropertyChanging()
                _模 = value
                Me.SendPropertyChanged("模")
            End If
        End Set
    End Property

    Private _廠商代號2 As String
    ''' <summary>
    ''' 廠商代號2 feeds 代號, 廠商, 代號2 and 廠商2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號2", DbType:="VarChar(8)")> _
    Public Property 廠商代號2() As String
        Get
            Return _廠商代號2
        End Get
        Set(ByVal value As String)
            If (String.Equals(_廠商代號2, value) = False) Then
                Me.SendPropertyChanging()
                _廠商代號2 = value
                Me.SendPropertyChanged("廠商代號2")
            End If
        End Set
    End Property

    Private _廠商簡稱2 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱2", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱2() As String
        Get
            Return _廠商簡稱2
        End Get
        Set(ByVal value As String)
            If (String.Equals(_廠商簡稱2, value) = False) Then
                Me.SendPropertyChanging()
                _廠商簡稱2 = value
                Me.SendPropertyChanged("廠商簡稱2")
            End If
        End Set
    End Property

    Private _客戶代號 As String
    ''' <summary>
    ''' Passed first to Data_東莞_配件廠商代號 by 代號 and 廠商; like 產品編號, CanBeNull:=False is not enforced by
    ''' the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return _客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                _客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    Private _轉採購 As Boolean
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
    Public Property 轉採購() As Boolean
        Get
            Return _轉採購
        End Get
        Set(ByVal value As Boolean)
            If ((_轉採購 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    Private _高图 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return _高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(_高图, value) = False) Then
                Me.SendPropertyChanging()
                _高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    Private _低图 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return _低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(_低图, value) = False) Then
                Me.SendPropertyChanging()
                _低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    Private _IDA As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDA", DbType:="Int")> _
    Public Property IDA() As Nullable(Of Integer)
        Get
            Return _IDA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (_IDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _IDA = value
                Me.SendPropertyChanged("IDA")
            End If
        End Set
    End Property

    Private _IDB As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDB", DbType:="Int")> _
    Public Property IDB() As Nullable(Of Integer)
        Get
            Return _IDB
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (_IDB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _IDB = value
                Me.SendPropertyChanged("IDB")
            End If
        End Set
    End Property

    Private _编号品名 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
    Public Property 编号品名() As String
        Get
            Return _编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(_编号品名, value) = False) Then
                Me.SendPropertyChanging()
                _编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' The null check skips RaiseEvent when no handler is attached. Overridable lets a derived
    ''' class change how the notification is sent.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent) IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike SendPropertyChanging, this allocates new arguments on each call because it carries
    ''' the changed property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent) IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Backing field for 選; it starts False on each new instance because LINQ to SQL never loads
    ''' it.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' 選 has no ColumnAttribute, so it is neither loaded nor saved. Its setter raises no events, so
    ''' the selection exists only in this object and setting it does not report the entity as
    ''' changed.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal Value As Boolean)
            m_check = Value
        End Set
    End Property

    ''' <summary>
    ''' True as soon as 簽核日期 holds any date, regardless of 簽核人員.
    ''' </summary>
    Public ReadOnly Property 簽核() As Boolean
        Get
            Return _簽核日期.HasValue
        End Get
    End Property

    ''' <summary>
    ''' Nothing is cached here: each read calls Gra_東莞 again with the current X42序號B.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToArray() As Byte()
        Get
            Return Gra_東莞.Gra_東莞2_本圖_ToArray(_X42序號B)
        End Get
    End Property

    ''' <summary>
    ''' Like 本圖ToArray, each read makes a fresh call keyed by X42序號B.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToImage() As Image
        Get
            Return Gra_東莞.Gra_東莞2_本圖_ToImage(_X42序號B)
        End Get
    End Property

    ''' <summary>
    ''' Converts the stored byte with CType on every read; 配件型別S, 組裝關聯ID and 製程數 all branch on this
    ''' value.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 配件型別E() As EI_配件型別
        Get
            Return CType(_配件型別, EI_配件型別)
        End Get
    End Property
    ''' <summary>
    ''' Appends a count only for two types. For 組裝 with 組裝關聯 "3,5,,8" the count is 3, giving the
    ''' 配件型別E text followed by "(3)". For 生產 the count comes from 製程數. Any other type returns just
    ''' the 配件型別E text.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 配件型別S() As String
        Get
            If 配件型別E = EI_配件型別.組裝 Then
                Return 配件型別E.ToString & "(" & 組裝關聯數.ToString & ")"
            ElseIf 配件型別E = EI_配件型別.生產 Then
                Return 配件型別E.ToString & "(" & 製程數.ToString & ")"
            Else
                Return 配件型別E.ToString
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty array for every type except 組裝, whatever 組裝關聯 holds. For 組裝, "12,7,,30,"
    ''' splits into five pieces, the two empty ones are skipped, and the result is {12, 7, 30}. A
    ''' non-numeric piece makes CInt throw, so the getter fails.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 組裝關聯ID() As Integer()
        Get
            If 配件型別E = EI_配件型別.組裝 Then
                Dim list1 = New List(Of Integer)
                ' VFunction.IsNull is given an empty-string default, so the Split below works on
                ' text and not on Nothing.
                Dim myString = VFunction.IsNull(_組裝關聯, "")
                Dim myArray As String() = myString.Split(","c)

                For i As Integer = 0 To myArray.Length - 1
                    ' Skipping empty pieces tolerates doubled, leading or trailing commas without
                    ' feeding "" to CInt.
                    If (Not String.IsNullOrEmpty(myArray(i))) Then
                        list1.Add(CInt(myArray(i)))
                    End If
                Next
                Return list1.ToArray
            Else
                Return New Integer() {}
            End If
        End Get
    End Property

    ''' <summary>
    ''' Parses 組裝關聯 again on each read through 組裝關聯ID, so for types other than 組裝 it is 0.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 組裝關聯數() As Integer
        Get
            Return 組裝關聯ID.Length
        End Get
    End Property
    ''' <summary>
    ''' Counts pieces without parsing them, and only for 生產. For "A,B,,C" the pieces are A, B, empty
    ''' and C, so the result is 3. A null or empty 對應製程, or any other type, returns 0.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 製程數() As Integer
        Get
            Dim Value As Integer = 0
            If 配件型別E = EI_配件型別.生產 Then
                ' Because empty or null text is rejected here, VFunction.IsNull below always
                ' receives non-empty text.
                If Not String.IsNullOrEmpty(_對應製程) Then
                    Dim myString = VFunction.IsNull(_對應製程, "")
                    Dim myArray As String() = myString.Split(","c)

                    For i As Integer = 0 To myArray.Length - 1
                        If (Not String.IsNullOrEmpty(myArray(i))) Then
                            Value += 1
                        End If
                    Next
                End If
            End If
            Return Value
        End Get
    End Property
    ''' <summary>
    ''' Not bindable like its neighbours; it converts the stored text through Data_東莞 on each read
    ''' and stores no result.
    ''' </summary>
    Public ReadOnly Property 對應數量N() As Decimal
        Get
            Return Data_東莞.Data_東莞_配方_對應數量N(_對應數量)
        End Get
    End Property

    ''' <summary>
    ''' Converts the stored 損耗比率 text through Data_東莞 on each read; the result is not kept.
    ''' </summary>
    Public ReadOnly Property 損耗比率N() As Decimal
        Get
            Return Data_東莞.Data_東莞_配方_損耗比率N(_損耗比率)
        End Get
    End Property

    ''' <summary>
    ''' True when X42序號A and X42序號B hold the same number, for example 40 and 40; 40 and 41 give
    ''' False.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 跨區() As Boolean
        Get
            Return _X42序號A = _X42序號B
        End Get
    End Property

    ''' <summary>
    ''' Combines 客戶代號, 廠商代號 and 廠商代號2, each passed through VFunction.IsNull with an empty default,
    ''' into one value and formats it with Data_東莞_廠商代號_X. 廠商 builds v_1 the same way, so the two
    ''' stay consistent only while both calls keep the same arguments.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Dim v_1 = Data_東莞.Data_東莞_配件廠商代號(VFunction.IsNull(_客戶代號, ""), VFunction.IsNull(_廠商代號, ""), VFunction.IsNull(_廠商代號2, ""))
            Return Data_東莞.Data_東莞_廠商代號_X(v_1)
        End Get
    End Property
    ''' <summary>
    ''' Uses the same combined value as 代號 but resolves it through Data_東莞_廠商簡稱_X, passing no stored
    ''' short name.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商() As String
        Get
            Dim v_1 = Data_東莞.Data_東莞_配件廠商代號(VFunction.IsNull(_客戶代號, ""), VFunction.IsNull(_廠商代號, ""), VFunction.IsNull(_廠商代號2, ""))
            Return Data_東莞.Data_東莞_廠商簡稱_X(v_1)
        End Get
    End Property

    ''' <summary>
    ''' Uses only 廠商代號, passed as stored; unlike 代號, it is not first run through VFunction.IsNull.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號1() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' Passes the stored 廠商簡稱 along with 廠商代號, so Data_東莞_廠商簡稱_X receives the row's own short name
    ''' as well as the code.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商1() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property

    ''' <summary>
    ''' Same as 代號1 but for the second supplier code, passed as stored.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號2() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號2)
        End Get
    End Property
    ''' <summary>
    ''' Same as 廠商1 but pairs 廠商代號2 with 廠商簡稱2.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商2() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號2, _廠商簡稱2)
        End Get
    End Property

End Class
End Namespace
