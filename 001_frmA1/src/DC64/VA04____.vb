' Maps each row of East.VA04已製生產 to a VA04已製生產 object for LINQ to SQL, pairing every column with a
' private field and a public property. Each setter raises SendPropertyChanging, assigns, then
' raises SendPropertyChanged, but only when the value really differs. LINQ to SQL fills the fields
' named by each Column Storage directly, so loading rows raises no events, while edits through the
' properties notify a DataContext's change tracker. 工單編號, 工單組別 and 計價公式 are declared exactly as in
' D39順位. Two read-only properties at the end are computed from the stored customer fields through
' Data_東莞 and map to no column.
Imports System.Data.Linq.Mapping
Namespace DC64
''' <summary>
''' The East schema prefix is part of the mapped name, so queries target that schema explicitly and
''' not the connection's default one.
''' </summary>
<Table(Name:="East.VA04已製生產")> _
Public Class VA04已製生產
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Key field: it starts at 0 on a new object. Because the mapping declares no database
    ''' generation, it keeps whatever the caller assigns before insert.
    ''' </summary>
    Private _D39序號 As System.Int32

    Private _D13序號 As System.Int32

    Private _D11序號 As System.Int32

    Private _計價公式 As System.Byte

    Private _訂配件 As Boolean

    Private _轉採購 As Boolean

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _訂單分帳 As System.Int32

    Private _訂單號碼 As String

    Private _批號 As String

    Private _訂單日期 As Date

    Private _預交日期 As Date

    Private _服務業務 As System.Int32

    Private _服務姓名 As String

    Private _助理業務 As System.Int32

    Private _跟單姓名 As String

    Private _訂單量 As System.Int32

    Private _單位 As String

    Private _訂單備註 As String

    Private _特徵重做 As Boolean

    Private _特徵打樣 As Boolean

    Private _特徵急件 As Boolean

    Private _特徵特采 As Boolean

    Private _特徵代工 As Boolean

    Private _訂圖 As Boolean

    Private _X42序號 As System.Int32

    Private _X42序號B As System.Int32

    Private _產品編號 As String

    Private _產品品名 As String

    Private _產品型式 As String

    Private _客戶料號 As String

    Private _已製數量 As System.Int32

    Private _未製數量 As System.Nullable(Of Int32)

    Private _庫存量 As System.Int32

    Private _採購量 As System.Int32

    Private _出庫存 As System.Int32

    Private _工單編號 As String

    Private _工單組別 As System.Int32

    Private _模數 As Decimal

    Private _高图 As String

    Private _低图 As String

    Private _ID As System.Nullable(Of Int32)

    Private _编号品名 As String

    Private _BOM製作量 As System.Int32

    Private _BOM開立 As Boolean

    Private _D13採購量 As System.Int32

    Private _IDA As System.Nullable(Of Int32)

    Private _X42A轉採購 As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' This is the only IsPrimaryKey column. LINQ to SQL matches rows by it in its identity cache
    ''' and in the WHERE clause of updates and deletes, so a query returning a row whose D39序號 is
    ''' already loaded yields the cached object. Unlike D39順位.序號 it is neither IDENTITY nor
    ''' IsDbGenerated, so the INSERT sends it exactly as set.
    ''' </summary>
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D39序號() As System.Int32
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As System.Int32)
            ' The comparison comes before any event, so reassigning the current value leaves the
            ' object unmodified and produces no UPDATE.
            If ((Me._D39序號 = value) _
             = False) Then
                ' Raised before the field changes so a listening DataContext can copy the original
                ' values on the first edit; swapping these steps would let it record the new value
                ' as the original.
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> _
    Public Property D13序號() As System.Int32
        Get
            Return Me._D13序號
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._D13序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
    Public Property D11序號() As System.Int32
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._D11序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches TinyInt, giving a range of 0 to 255, so an Integer outside that range cannot be
    ''' held by this property.
    ''' </summary>
    <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
    Public Property 計價公式() As System.Byte
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._計價公式 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so a new object holds False for each such flag until
    ''' it is set.
    ''' </summary>
    <Column(Storage:="_訂配件", DbType:="Bit NOT NULL")> _
    Public Property 訂配件() As Boolean
        Get
            Return Me._訂配件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._訂配件 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property

    <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set(ByVal value As Boolean)
            If ((Me._轉採購 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks the column as required. The field is Nothing on a new object, so it
    ''' must be assigned before insert because the column accepts no NULL.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and tolerates Nothing on either side.
            ' Nothing and an empty string count as different, so replacing one with the other
            ' raises both events.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar stores Unicode, whereas 客戶代號 above is VarChar and uses the database's non-Unicode
    ''' code page.
    ''' </summary>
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

    <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
    Public Property 訂單分帳() As System.Int32
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._訂單分帳 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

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

    ''' <summary>
    ''' No NOT NULL here, so Nothing is a valid stored value, unlike 訂單號碼 above.
    ''' </summary>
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
    ''' The Date column keeps only the day, so a time part assigned here is not stored. A value read
    ''' back has midnight as its time.
    ''' </summary>
    <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            ' Date.Equals compares tick counts and ignores Kind. Two values with the same ticks
            ' but different Kind compare equal and raise no events, while a one-tick difference
            ' does raise them.
            If (Date.Equals(Me._訂單日期, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    <Column(Storage:="_預交日期", DbType:="Date NOT NULL")> _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If (Date.Equals(Me._預交日期, value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Int columns 服務業務 and 助理業務 are NOT NULL, yet the NVarChar(12) columns 服務姓名 and 跟單姓名 allow
    ''' NULL, so code reading those name columns must accept Nothing.
    ''' </summary>
    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As System.Int32
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._服務業務 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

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

    <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As System.Int32
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._助理業務 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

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

    <Column(Storage:="_訂單量", DbType:="Int NOT NULL")> _
    Public Property 訂單量() As System.Int32
        Get
            Return Me._訂單量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._訂單量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4) allows four characters. This setter does no length check and passes any string
    ''' through to the field.
    ''' </summary>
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

    <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵重做 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
    Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵打樣 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵急件 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
    Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵特采 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
    Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵代工 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    <Column(Storage:="_訂圖", DbType:="Bit NOT NULL")> _
    Public Property 訂圖() As Boolean
        Get
            Return Me._訂圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._訂圖 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._訂圖 = value
                Me.SendPropertyChanged("訂圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X42序號 and X42序號B are both Int NOT NULL and therefore read 0, not Nothing, on a new object.
    ''' </summary>
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As System.Int32
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._X42序號 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
    Public Property X42序號B() As System.Int32
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._X42序號B = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Required NVarChar(100) column, so it must hold a non-Nothing value of at most 100 characters
    ''' when the row is inserted.
    ''' </summary>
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
    ''' 已製數量 is a plain Integer while 未製數量 below is Nullable, so arithmetic combining them has to
    ''' handle Nothing first, for example with GetValueOrDefault, which yields 0.
    ''' </summary>
    <Column(Storage:="_已製數量", DbType:="Int NOT NULL")> _
    Public Property 已製數量() As System.Int32
        Get
            Return Me._已製數量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._已製數量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._已製數量 = value
                Me.SendPropertyChanged("已製數量")
            End If
        End Set
    End Property

    <Column(Storage:="_未製數量", DbType:="Int")> _
    Public Property 未製數量() As System.Nullable(Of Int32)
        Get
            Return Me._未製數量
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            ' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
            ' different. Setting 0 on an object that held NULL therefore raises both events and
            ' marks it changed.
            If (Me._未製數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未製數量 = value
                Me.SendPropertyChanged("未製數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 庫存量, 採購量, 出庫存 and D13採購量 are all Int NOT NULL; this class applies no range or sign check, so
    ''' negative values pass through unchanged.
    ''' </summary>
    <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> _
    Public Property 庫存量() As System.Int32
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._庫存量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    <Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
    Public Property 採購量() As System.Int32
        Get
            Return Me._採購量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._採購量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
    Public Property 出庫存() As System.Int32
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._出庫存 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same VarChar(12) NOT NULL mapping as D39順位.工單編號, and 工單組別 below matches that class too, so
    ''' values copied between the two objects fit both columns.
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

    <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
    Public Property 工單組別() As System.Int32
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._工單組別 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places within -214,748.3648 to 214,748.3647. The Decimal field
    ''' can hold values outside that range, which the column cannot store.
    ''' </summary>
    <Column(Storage:="_模數", DbType:="SmallMoney NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality compares numeric value, not scale: 1.5 and 1.50 are equal, so
            ' assigning 1.50 over 1.5 raises no events and the field keeps its earlier scale.
            If ((Me._模數 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) allows two characters, and like the other text setters this one does not enforce
    ''' the length.
    ''' </summary>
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

    ''' <summary>
    ''' ID, IDA and 未製數量 are the only nullable integer columns. Nothing here stands for NULL and is
    ''' distinct from 0.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Int32)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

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

    <Column(Storage:="_BOM製作量", DbType:="Int NOT NULL")> _
    Public Property BOM製作量() As System.Int32
        Get
            Return Me._BOM製作量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._BOM製作量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._BOM製作量 = value
                Me.SendPropertyChanged("BOM製作量")
            End If
        End Set
    End Property

    <Column(Storage:="_BOM開立", DbType:="Bit NOT NULL")> _
    Public Property BOM開立() As Boolean
        Get
            Return Me._BOM開立
        End Get
        Set(ByVal value As Boolean)
            If ((Me._BOM開立 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._BOM開立 = value
                Me.SendPropertyChanged("BOM開立")
            End If
        End Set
    End Property

    <Column(Storage:="_D13採購量", DbType:="Int NOT NULL")> _
    Public Property D13採購量() As System.Int32
        Get
            Return Me._D13採購量
        End Get
        Set(ByVal value As System.Int32)
            If ((Me._D13採購量 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property

    <Column(Storage:="_IDA", DbType:="Int")> _
    Public Property IDA() As System.Nullable(Of Int32)
        Get
            Return Me._IDA
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            If (Me._IDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDA = value
                Me.SendPropertyChanged("IDA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X42A轉採購 and 轉採購 are separate Bit columns; each setter touches only its own field, so
    ''' changing one never alters the other.
    ''' </summary>
    <Column(Storage:="_X42A轉採購", DbType:="Bit NOT NULL")> _
    Public Property X42A轉採購() As Boolean
        Get
            Return Me._X42A轉採購
        End Get
        Set(ByVal value As Boolean)
            If ((Me._X42A轉採購 = value) _
             = False) Then
                Me.SendPropertyChanging()
                Me._X42A轉採購 = value
                Me.SendPropertyChanged("X42A轉採購")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DataContext attaches to PropertyChanging to copy an object's original state before its
    ''' first edit. Data-binding clients listen to PropertyChanged for the named property.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every changing notification, so raising it
    ''' allocates nothing, but listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates for the event. It stays Nothing
        ' until a handler is attached, and the test skips raising in that case.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Overridable so a subclass can intercept notifications. Every setter calls this after
    ''' assigning and passes a literal name that must match the property for bindings to refresh.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' 客戶代號
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Computed on every read from the stored _客戶代號 via Data_東莞.Data_東莞_客戶代號_X. It has no
            ' Column attribute, so LINQ to SQL neither loads nor saves it. Setting 客戶代號 raises
            ' PropertyChanged only under the name 客戶代號, never under 代號.
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property
    ''' <summary>
    ''' 客戶簡稱
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Reads the private fields directly and passes both _客戶代號 and _客戶簡稱, so the result
            ' depends on both stored values. Like 代號 it maps to no column, and no notification is
            ' raised under the name 客戶.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

End Class
End Namespace
