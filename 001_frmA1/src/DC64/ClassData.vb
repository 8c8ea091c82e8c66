' Maps two database tables to LINQ to SQL entity classes, VA31出庫存配件 and VA01待製BOM, through Table
' and Column attributes that name the table, the private storage field and the SQL type of each
' column. Every mapped property follows the same setter pattern: compare with the stored value,
' call SendPropertyChanging, assign the field, then call SendPropertyChanged with the property's
' name. A change tracker or binding source therefore sees the notifications in that order and only
' on a real change. VA01待製BOM also has read-only display properties that pass its raw fields to
' helpers on Data_東莞 and carry no Column attribute, so they are never read from or written to the
' table.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports clsVicComponent.ExcelView
Imports pSSC_Library.ssc
Imports System.Windows.Forms
Imports frm.A1.DC64
Imports clsLibrary


Namespace DC64

''' <summary>
''' Table name is the schema-qualified table this entity reads and writes; the class has no
''' relationship attributes, so it is loaded and saved on its own.
''' </summary>
<Table(Name:="East.VA31出庫存配件")> _
Public Class VA31出庫存配件
    Implements System.ComponentModel.INotifyPropertyChanging, _
        INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise in this class, so no argument object
    ''' is allocated per change; its property name is empty, so a listener cannot tell which
    ''' property is about to change.
    ''' </summary>
    Shared emptyChangingEventArgs As New  _
        PropertyChangingEventArgs(String.Empty)

#Region "Public Property"

    ''' <summary>
    ''' Raised just before a mapped field is overwritten, giving a listener such as the LINQ to SQL
    ''' change tracker the chance to record the old state first.
    ''' </summary>
    Public Event PropertyChanging(ByVal sender As Object, _
        ByVal e As PropertyChangingEventArgs) _
        Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised just after a mapped field is overwritten, carrying the property name so bound
    ''' controls can refresh that one value.
    ''' </summary>
    Public Event PropertyChanged(ByVal sender As Object, _
        ByVal e As PropertyChangedEventArgs) _
        Implements INotifyPropertyChanged.PropertyChanged

    Private _D39序號 As Integer
    ''' <summary>
    ''' Sole primary key of the mapping, so LINQ to SQL uses this value for entity identity and to
    ''' locate the row in its update and delete statements; changing it on a tracked instance means
    ''' targeting a different row.
    ''' </summary>
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            ' The Integer compare skips both events when the same value is written again, for
            ' example setting 5 over 5, so rebinding a grid does not mark the row as changed.
            If ((Me._D39序號 = value) = False) Then
                ' Must come before the assignment: a listener that snapshots the object on
                ' PropertyChanging would otherwise capture the new value and see no difference.
                Me.SendPropertyChanging()
                Me._D39序號 = value
                ' The string literal has to match the property name exactly, or a binding that
                ' listens for that name never refreshes; renaming the property means editing this
                ' literal too.
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    Private _X42序號 As Integer
    ''' <summary>
    ''' Storage names the private field, so LINQ to SQL fills that field directly when materializing
    ''' a row and no change events fire during loading.
    ''' </summary>
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    Private _產品編號 As String
    ''' <summary>
    ''' Declared nullable here, while the VA01待製BOM property of the same name is NOT NULL with
    ''' CanBeNull:=False, so Nothing is a legal value in this entity only.
    ''' </summary>
    <Column(Storage:="_產品編號", DbType:="NVarChar(100)")> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares with ordinal, case-sensitive rules and accepts Nothing
            ' on either side: Nothing against Nothing counts as unchanged, while Nothing against
            ' an empty string, or "a" against "A", counts as a change and raises both events.
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date NOT NULL maps to a non-nullable Date, so an unset instance holds Date's default value
    ''' rather than Nothing.
    ''' </summary>
    Private _工單日期 As Date
    <Column(Storage:="_工單日期", DbType:="Date NOT NULL")> _
    Public Property 工單日期() As Date
        Get
            Return Me._工單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._工單日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property

    Private _工單編號 As String
    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL the column rejects nulls, yet the String field starts as
    ''' Nothing on a new instance until a value is assigned.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    Private _工單組別 As Integer
    <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
    Public Property 工單組別() As Integer
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As Integer)
            If ((Me._工單組別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    Private _出庫存 As Integer
    <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As Integer)
            If ((Me._出庫存 = value) = False) Then
                Me.SendPropertyChanging()
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so the stored value always lies in 0 to 255, and assigning a larger
    ''' number from an Integer fails at conversion before the setter runs.
    ''' </summary>
    Private _計價公式 As Byte
    <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
    Public Property 計價公式() As Byte
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價公式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable because the Int column allows NULL; HasValue False means the row holds NULL.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    <Column(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as different
            ' from any number, so changing Nothing to 0 or 0 to Nothing raises both events.
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same nullable NVarChar(100) mapping as the matching property in VA01待製BOM.
    ''' </summary>
    Private _编号品名 As String
    <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._编号品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

#End Region

#Region "Private Sub"

#Region "DB Function"

    ''' <summary>
    ''' Overridable, so a derived entity can add work before a change is recorded; the setters call
    ''' it with no property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates for the event; it is Nothing
        ' while no handler is attached, and the raise is skipped then.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, VA31出庫存配件.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called only after the field already holds the new value, so a handler that reads the
    ''' property back sees the updated value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new argument object is created for each change because it carries the specific
            ' property name, unlike the shared empty one used for PropertyChanging.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

#End Region

End Class '#End Class

''' <summary>
''' Maps a second, wider table in the same schema; besides the mapped columns it exposes computed
''' display properties used when the rows are shown in a grid.
''' </summary>
<Table(Name:="East.VA01待製BOM")> _
Public Class VA01待製BOM
    Implements System.ComponentModel.INotifyPropertyChanging, _
        INotifyPropertyChanged

    ''' <summary>
    ''' Kept separate from the field of the same name in VA31出庫存配件; each class raises its own shared
    ''' instance.
    ''' </summary>
    Shared emptyChangingEventArgs As New  _
        PropertyChangingEventArgs(String.Empty)

#Region "Public Property"

    Public Event PropertyChanging(ByVal sender As Object, _
        ByVal e As PropertyChangingEventArgs) _
        Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged(ByVal sender As Object, _
        ByVal e As PropertyChangedEventArgs) _
        Implements INotifyPropertyChanged.PropertyChanged

    Private _D11序號 As Integer
    ''' <summary>
    ''' Primary key of this entity; like D39序號 in the other class, it decides which row an update or
    ''' delete reaches.
    ''' </summary>
    <Column(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D11序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    Private _已製數量 As Integer
    <Column(Storage:="_已製數量", DbType:="Int NOT NULL")> _
    Public Property 已製數量() As Integer
        Get
            Return Me._已製數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._已製數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已製數量 = value
                Me.SendPropertyChanged("已製數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable, unlike 已製數量 above, and passed as it stands, empty or not, to the helper behind
    ''' 配比數量.
    ''' </summary>
    Private _未製數量 As System.Nullable(Of Integer)
    <Column(Storage:="_未製數量", DbType:="Int")> _
    Public Property 未製數量() As System.Nullable(Of Integer)
        Get
            Return Me._未製數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' An empty value and 0 count as different, so clearing the value raises both events.
            If (Me._未製數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未製數量 = value
                Me.SendPropertyChanged("未製數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean; this and the other Bit flags compare with = and raise events
    ''' only when the flag actually flips.
    ''' </summary>
    Private _BOM開立 As Boolean
    <Column(Storage:="_BOM開立", DbType:="Bit NOT NULL")> _
    Public Property BOM開立() As Boolean
        Get
            Return Me._BOM開立
        End Get
        Set(ByVal value As Boolean)
            If ((Me._BOM開立 = value) = False) Then
                Me.SendPropertyChanging()
                Me._BOM開立 = value
                Me.SendPropertyChanged("BOM開立")
            End If
        End Set
    End Property

    Private _合版開立 As Boolean
    <Column(Storage:="_合版開立", DbType:="Bit NOT NULL")> _
    Public Property 合版開立() As Boolean
        Get
            Return Me._合版開立
        End Get
        Set(ByVal value As Boolean)
            If ((Me._合版開立 = value) = False) Then
                Me.SendPropertyChanging()
                Me._合版開立 = value
                Me.SendPropertyChanged("合版開立")
            End If
        End Set
    End Property

    Private _配件 As Boolean
    <Column(Storage:="_配件", DbType:="Bit NOT NULL")> _
    Public Property 配件() As Boolean
        Get
            Return Me._配件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._配件 = value) = False) Then
                Me.SendPropertyChanging()
                Me._配件 = value
                Me.SendPropertyChanged("配件")
            End If
        End Set
    End Property

    Private _BOM As Integer
    <Column(Storage:="_BOM", DbType:="Int NOT NULL")> _
    Public Property BOM() As Integer
        Get
            Return Me._BOM
        End Get
        Set(ByVal value As Integer)
            If ((Me._BOM = value) = False) Then
                Me.SendPropertyChanging()
                Me._BOM = value
                Me.SendPropertyChanged("BOM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime is stored only to the minute and within a narrower range than .NET Date, so
    ''' seconds on an assigned value do not survive a save and reload.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of Date)
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another TinyInt column held as Byte, limited to 0 to 255.
    ''' </summary>
    Private _進度製作 As Byte
    <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
    Public Property 進度製作() As Byte
        Get
            Return Me._進度製作
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度製作 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度製作 = value
                Me.SendPropertyChanged("進度製作")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) NOT NULL; the raw code is kept here, and the 代號 and 客戶 display properties derive
    ''' their text from it.
    ''' </summary>
    Private _客戶代號 As String
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

    Private _客戶簡稱 As String
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    Private _訂單分帳 As Integer
    <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單分帳 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30) NOT NULL; the entity itself does not enforce the length, so the database checks
    ''' it when the row is saved.
    ''' </summary>
    Private _訂單號碼 As String
    <Column(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    Private _批號 As String
    <Column(Storage:="_批號", DbType:="NVarChar(30)")> _
    Public Property 批號() As String
        Get
            Return Me._批號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._批號, value) = False) Then
                Me.SendPropertyChanging()
                Me._批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both order dates are non-nullable Date columns, so a new instance holds Date's default value
    ''' until they are set.
    ''' </summary>
    Private _訂單日期 As Date
    <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._訂單日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    Private _預交日期 As Date
    <Column(Storage:="_預交日期", DbType:="Date NOT NULL")> _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If ((Me._預交日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    Private _服務業務 As Integer
    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    Private _服務姓名 As String
    <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._服務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property

    Private _助理業務 As Integer
    <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._助理業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    Private _跟單姓名 As String
    <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
    Public Property 跟單姓名() As String
        Get
            Return Me._跟單姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._跟單姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._跟單姓名 = value
                Me.SendPropertyChanged("跟單姓名")
            End If
        End Set
    End Property

    Private _訂單量 As Integer
    <Column(Storage:="_訂單量", DbType:="Int NOT NULL")> _
    Public Property 訂單量() As Integer
        Get
            Return Me._訂單量
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    Private _單位 As String
    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    Private _訂單備註 As String
    <Column(Storage:="_訂單備註", DbType:="NVarChar(50)")> _
    Public Property 訂單備註() As String
        Get
            Return Me._訂單備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單備註 = value
                Me.SendPropertyChanged("訂單備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These five flags are passed to Data_東莞.Data_東莞_特征 in this declared order to build 特徵S.
    ''' </summary>
    Private _特徵重做 As Boolean
    <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵重做 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    Private _特徵打樣 As Boolean
    <Column(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
    Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵打樣 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property

    Private _特徵急件 As Boolean
    <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵急件 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    Private _特徵特采 As Boolean
    <Column(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
    Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵特采 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property

    Private _特徵代工 As Boolean
    <Column(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
    Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵代工 = value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    Private _訂圖 As Boolean
    <Column(Storage:="_訂圖", DbType:="Bit NOT NULL")> _
    Public Property 訂圖() As Boolean
        Get
            Return Me._訂圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._訂圖 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂圖 = value
                Me.SendPropertyChanged("訂圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The helper behind 配比數量 reads this raw field together with 未製數量.
    ''' </summary>
    Private _X42序號 As Integer
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL with CanBeNull:=False here, while the matching property in VA31出庫存配件 maps a
    ''' nullable column.
    ''' </summary>
    Private _產品編號 As String
    <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    Private _產品品名 As String
    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    Private _產品型式 As String
    <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品型式, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    Private _客戶料號 As String
    <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
    Public Property 客戶料號() As String
        Get
            Return Me._客戶料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 高图 and 低图 are NVarChar(2) columns, so at most two characters each fit in the table.
    ''' </summary>
    Private _高图 As String
    <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    Private _低图 As String
    <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    Private _庫存量 As Integer
    <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> _
    Public Property 庫存量() As Integer
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As Integer)
            If ((Me._庫存量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable ID, mapped and compared the same way as in VA31出庫存配件; it is not the key of this
    ''' class.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    <Column(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _编号品名 As String
    <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._编号品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

#End Region

#Region "Private Sub"

#Region "DB Function"

    ''' <summary>
    ''' Same role as in the other entity: it reuses that class's shared empty argument and raises
    ''' nothing while no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, VA01待製BOM.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each mapped setter in this class calls it with its own property name; the read-only display
    ''' properties below never raise it.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

#Region "View  DataTable"

    ''' <summary>
    ''' 客戶代號刷新，方便 DataTable.sort
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Reads the private field directly and passes it to Data_東莞.Data_東莞_客戶代號_X on every
            ' get; nothing is cached, and no notification is sent for 代號 when 客戶代號 changes.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the raw code and the raw short name to the helper on every read, so the
            ' result depends on both mapped fields.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 訂單分帳S() As String
        Get
            ' The Integer is converted to the EI_訂單分帳 enum, and Enum.ToString gives the member
            ' name for a defined value, or the number itself as text otherwise; for example, if no
            ' member equals 99, the result is "99".
            Dim EI As EI_訂單分帳 = Me._訂單分帳
            訂單分帳S = EI.ToString
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 特徵S() As String
        Get
            Dim S As String
            ' Reads the five feature flags through their properties, in the order 重做, 打樣, 急件, 特采,
            ' 代工, and returns whatever text the helper builds from them; the function name
            ' receives the result on the next line.
            S = Data_東莞.Data_東莞_特征(Me.特徵重做, Me.特徵打樣, Me.特徵急件, Me.特徵特采, Me.特徵代工)
            特徵S = S
        End Get
    End Property

    ''' <summary>
    ''' 配比數量 含損耗
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 配比數量() As Integer
        Get
            ' Computed on every read from the raw X42序號 and nullable 未製數量 fields; an empty 未製數量 is
            ' passed through as it is, and the Integer result comes back as given by the helper.
            Return Data_東莞.Data_東莞_訂單_對應加損耗(Me._X42序號, Me._未製數量)
        End Get
    End Property

#End Region

#End Region

End Class '#End Class

End Namespace '#EndNamespace
