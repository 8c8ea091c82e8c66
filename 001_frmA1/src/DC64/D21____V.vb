' Maps each row of East.D21工單編號V to a LINQ to SQL entity. Each stored value has a backing field
' and a column-mapped property, and a group of read-only properties derives flags and display text
' from those fields for data binding. Every mapped setter follows one path: it compares the new
' value with its field and, only when they differ, calls SendPropertyChanging, writes the field,
' then calls SendPropertyChanged with the property's name. The derived properties store nothing;
' they read the backing fields again on each call and mostly return what functions such as
' Data_進度東莞, Data_毛利率 and Data_東莞_特征 give back. 選 is the one writable property not tied to any
' column.
Imports System.Data.Linq.Mapping
Namespace DC64
''' <summary>
''' The Table attribute binds the class to East.D21工單編號V, so each row read from that source becomes
''' one instance, created through the parameterless constructor and filled through the fields named
''' by each Column's Storage.
''' </summary>
<Table(Name:="East.D21工單編號V")> _
Public Class D21工單編號V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' raise, which saves an allocation per change but means a PropertyChanging handler cannot tell
    ''' which property is about to change; the specific name arrives only with the later
    ''' PropertyChanged event.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field of the primary key; because Column names it as Storage, LINQ to SQL writes it
    ''' directly when loading, so materializing a row raises no change events.
    ''' </summary>
    Private _工單編號 As String

    Private _工單名稱 As String

    ''' <summary>
    ''' A non-nullable Date, so it holds DateTime.MinValue until a row is loaded or the property is
    ''' set.
    ''' </summary>
    Private _工單日期 As System.DateTime

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Nullable because its Int column accepts NULL; 訂單分帳S reads its Value, so that property
    ''' depends on this field holding a number.
    ''' </summary>
    Private _訂單分帳 As System.Nullable(Of Integer)

    Private _業務 As Integer

    Private _工務 As Integer

    Private _業務姓名 As String

    Private _跟單姓名 As String

    ''' <summary>
    ''' The 未稅 and 金額 amounts are Money NOT NULL columns held as Decimal, and each defaults to 0 on
    ''' a new instance.
    ''' </summary>
    Private _未稅總額 As Decimal

    Private _未稅成本 As Decimal

    Private _未稅毛利 As Decimal

    ''' <summary>
    ''' Mapped to Decimal(5,2), so a stored rate keeps two decimal places and must stay within plus
    ''' or minus 999.99 to fit the column.
    ''' </summary>
    Private _未稅利率 As Decimal

    Private _金額總額 As Decimal

    Private _金額成本 As Decimal

    Private _金額毛利 As Decimal

    Private _金額利率 As Decimal

    Private _工單備註 As String

    ''' <summary>
    ''' The five 特徵 flags are read together by 特徵S near the end of the class.
    ''' </summary>
    Private _特徵重做 As Boolean

    Private _特徵打樣 As Boolean

    Private _特徵急件 As Boolean

    Private _特徵特采 As Boolean

    Private _特徵代工 As Boolean

    Private _簽核人員 As Integer

    Private _簽核姓名 As String

    ''' <summary>
    ''' 簽核日期 and 製表日期 also drive the read-only flags 簽核 and 打印, which test only whether these fields
    ''' hold a value.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of System.DateTime)

    Private _預交日期 As System.Nullable(Of System.DateTime)

    Private _訂單日期 As System.Nullable(Of System.DateTime)

    Private _訂單筆數 As System.Nullable(Of Integer)

    Private _付印數量 As Integer

    ''' <summary>
    ''' A string column marked NOT NULL with CanBeNull false, yet it starts as Nothing on a new
    ''' instance, so a value must be assigned before the row is inserted.
    ''' </summary>
    Private _付印數量s As String

    Private _製表日期 As System.Nullable(Of System.DateTime)

    Private _製表姓名 As String

    Private _組數 As Integer

    Private _圖數 As Integer

    Private _BOM開立 As Boolean

    ''' <summary>
    ''' The 進度 fields map TinyInt columns to Byte, so each holds 0 to 255; each one is turned into
    ''' text by Data_進度東莞 in its matching S property.
    ''' </summary>
    Private _進度採購 As Byte

    Private _進度來料 As Byte

    Private _進度入庫 As Byte

    Private _進度紙張 As Byte

    Private _進度印刷 As Byte

    Private _進度流程 As Byte

    Private _進度組裝 As Byte

    Private _進度出貨 As Byte

    Private _筆數紙張 As Integer

    Private _筆數印刷 As Integer

    Private _筆數生產 As Integer

    Private _筆數流程 As Integer

    Private _筆數採購 As Integer

    Private _筆數組裝 As Integer

    Private _筆數訂單 As Integer

    Private _筆數其他 As Integer

    ''' <summary>
    ''' 出貨單號 and 出貨筆數 together decide the text built by 出貨單號S at the end of the class.
    ''' </summary>
    Private _出貨單號 As Integer

    Private _出貨日期 As System.Nullable(Of System.DateTime)

    Private _出貨筆數 As Integer

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to materialize rows; nothing is set
    ''' here, so every field starts at its type default: Nothing for strings and nullables, 0 for
    ''' numbers, False for flags.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes 工單編號 the identity a DataContext uses to track rows, keeping at most one
    ''' tracked instance per key value; VarChar(12) is not enforced by the setter.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            ' The shared String.Equals compares ordinally and treats two Nothing values as equal,
            ' but Nothing and an empty string as different; so assigning an empty string to a
            ' field holding Nothing raises both events, while assigning the same text again raises
            ' none.
            If ((String.Equals(Me._工單編號, value) = false)) Then
                ' The changing notice has to go out before the field is written so a change
                ' tracker can still capture the old value; the changed notice follows the write so
                ' handlers reading the property see the new one.
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(value As String)
            ' DbType lengths such as NVarChar(100) are not checked by any setter; a longer string
            ' is accepted here and only meets the column limit when the row is submitted.
            If ((String.Equals(Me._工單名稱, value) = false)) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_工單日期", DbType:="Date NOT NULL")> _
    Public Property 工單日期() As Date
        Get
            Return Me._工單日期
        End Get
        Set(value As Date)
            ' Date values are compared with =, which compares their tick counts, so re-assigning
            ' the same instant raises nothing.
            If ((Me._工單日期 = value)=false) Then
                Me.SendPropertyChanging
                Me._工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            ' VarChar is a non-Unicode column, unlike the NVarChar name columns, so the code
            ' stored here is limited to the database's code page.
            If ((String.Equals(Me._客戶代號, value) = false)) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If ((String.Equals(Me._客戶簡稱, value) = false)) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單分帳", DbType:="Int")> _
    Public Property 訂單分帳() As System.Nullable(Of Integer)
        Get
            Return Me._訂單分帳
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal and an empty value as different
            ' from any number: with the field empty, setting Nothing raises nothing, while setting
            ' 0 raises both events.
            If (Me._訂單分帳.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(value As Integer)
            ' Integer setters compare with =, so only a real change of number raises events; the
            ' same pattern repeats for 工務, 簽核人員 and the other Int columns.
            If ((Me._業務 = value)=false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    <Column(Storage:="_工務", DbType:="Int NOT NULL")> _
    Public Property 工務() As Integer
        Get
            Return Me._工務
        End Get
        Set(value As Integer)
            If ((Me._工務 = value)=false) Then
                Me.SendPropertyChanging
                Me._工務 = value
                Me.SendPropertyChanged("工務")
            End If
        End Set
    End Property

    <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(value As String)
            If ((String.Equals(Me._業務姓名, value) = false)) Then
                Me.SendPropertyChanging
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
    Public Property 跟單姓名() As String
        Get
            Return Me._跟單姓名
        End Get
        Set(value As String)
            If ((String.Equals(Me._跟單姓名, value) = false)) Then
                Me.SendPropertyChanging
                Me._跟單姓名 = value
                Me.SendPropertyChanged("跟單姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅總額", DbType:="Money NOT NULL")> _
    Public Property 未稅總額() As Decimal
        Get
            Return Me._未稅總額
        End Get
        Set(value As Decimal)
            ' Decimal comparison is by value, not scale: with the field at 5D, assigning 5.00D
            ' counts as equal, keeps the old field and fires no events.
            If ((Me._未稅總額 = value)=false) Then
                Me.SendPropertyChanging
                Me._未稅總額 = value
                Me.SendPropertyChanged("未稅總額")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅成本", DbType:="Money NOT NULL")> _
    Public Property 未稅成本() As Decimal
        Get
            Return Me._未稅成本
        End Get
        Set(value As Decimal)
            If ((Me._未稅成本 = value)=false) Then
                Me.SendPropertyChanging
                Me._未稅成本 = value
                Me.SendPropertyChanged("未稅成本")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅毛利", DbType:="Money NOT NULL")> _
    Public Property 未稅毛利() As Decimal
        Get
            Return Me._未稅毛利
        End Get
        Set(value As Decimal)
            If ((Me._未稅毛利 = value)=false) Then
                Me.SendPropertyChanging
                Me._未稅毛利 = value
                Me.SendPropertyChanged("未稅毛利")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 未稅利率() As Decimal
        Get
            Return Me._未稅利率
        End Get
        Set(value As Decimal)
            ' The stored rate is a separate column; nothing in this class recomputes it when 未稅總額
            ' or 未稅成本 change.
            If ((Me._未稅利率 = value)=false) Then
                Me.SendPropertyChanging
                Me._未稅利率 = value
                Me.SendPropertyChanged("未稅利率")
            End If
        End Set
    End Property

    <Column(Storage:="_金額總額", DbType:="Money NOT NULL")> _
    Public Property 金額總額() As Decimal
        Get
            Return Me._金額總額
        End Get
        Set(value As Decimal)
            If ((Me._金額總額 = value)=false) Then
                Me.SendPropertyChanging
                Me._金額總額 = value
                Me.SendPropertyChanged("金額總額")
            End If
        End Set
    End Property

    <Column(Storage:="_金額成本", DbType:="Money NOT NULL")> _
    Public Property 金額成本() As Decimal
        Get
            Return Me._金額成本
        End Get
        Set(value As Decimal)
            If ((Me._金額成本 = value)=false) Then
                Me.SendPropertyChanging
                Me._金額成本 = value
                Me.SendPropertyChanged("金額成本")
            End If
        End Set
    End Property

    <Column(Storage:="_金額毛利", DbType:="Money NOT NULL")> _
    Public Property 金額毛利() As Decimal
        Get
            Return Me._金額毛利
        End Get
        Set(value As Decimal)
            If ((Me._金額毛利 = value)=false) Then
                Me.SendPropertyChanging
                Me._金額毛利 = value
                Me.SendPropertyChanged("金額毛利")
            End If
        End Set
    End Property

    <Column(Storage:="_金額利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 金額利率() As Decimal
        Get
            Return Me._金額利率
        End Get
        Set(value As Decimal)
            If ((Me._金額利率 = value)=false) Then
                Me.SendPropertyChanging
                Me._金額利率 = value
                Me.SendPropertyChanged("金額利率")
            End If
        End Set
    End Property

    <Column(Storage:="_工單備註", DbType:="NVarChar(1000)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set(value As String)
            If ((String.Equals(Me._工單備註, value) = false)) Then
                Me.SendPropertyChanging
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(value As Boolean)
            ' Boolean setters fire only on a real flip, so setting True on a field that is already
            ' True is silent.
            If ((Me._特徵重做 = value)=false) Then
                Me.SendPropertyChanging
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
        Set(value As Boolean)
            If ((Me._特徵打樣 = value)=false) Then
                Me.SendPropertyChanging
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
        Set(value As Boolean)
            If ((Me._特徵急件 = value)=false) Then
                Me.SendPropertyChanging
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
        Set(value As Boolean)
            If ((Me._特徵特采 = value)=false) Then
                Me.SendPropertyChanging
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
        Set(value As Boolean)
            If ((Me._特徵代工 = value)=false) Then
                Me.SendPropertyChanging
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(value As Integer)
            ' 簽核人員 is an Int NOT NULL column and defaults to 0; the derived 簽核 flag ignores it and
            ' looks only at 簽核日期.
            If ((Me._簽核人員 = value)=false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(value As String)
            If ((String.Equals(Me._簽核姓名, value) = false)) Then
                Me.SendPropertyChanging
                Me._簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only minutes, so seconds set here are lost once the row is saved and
    ''' reloaded.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(value As System.Nullable(Of Date))
            ' Assigning Nothing here clears the date and makes 簽核 return False on its next read.
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    <Column(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期() As System.Nullable(Of Date)
        Get
            Return Me._預交日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._預交日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單日期", DbType:="Date")> _
    Public Property 訂單日期() As System.Nullable(Of Date)
        Get
            Return Me._訂單日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._訂單日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單筆數", DbType:="Int")> _
    Public Property 訂單筆數() As System.Nullable(Of Integer)
        Get
            Return Me._訂單筆數
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._訂單筆數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單筆數 = value
                Me.SendPropertyChanged("訂單筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_付印數量", DbType:="Int NOT NULL")> _
    Public Property 付印數量() As Integer
        Get
            Return Me._付印數量
        End Get
        Set(value As Integer)
            If ((Me._付印數量 = value)=false) Then
                Me.SendPropertyChanging
                Me._付印數量 = value
                Me.SendPropertyChanged("付印數量")
            End If
        End Set
    End Property

    <Column(Storage:="_付印數量s", DbType:="NVarChar(200) NOT NULL", CanBeNull:=false)> _
    Public Property 付印數量s() As String
        Get
            Return Me._付印數量s
        End Get
        Set(value As String)
            ' Same ordinal test as the other string setters; because the column forbids NULL, this
            ' is the property where the Nothing-versus-empty difference matters most.
            If ((String.Equals(Me._付印數量s, value) = false)) Then
                Me.SendPropertyChanging
                Me._付印數量s = value
                Me.SendPropertyChanged("付印數量s")
            End If
        End Set
    End Property

    <Column(Storage:="_製表日期", DbType:="SmallDateTime")> _
    Public Property 製表日期() As System.Nullable(Of Date)
        Get
            Return Me._製表日期
        End Get
        Set(value As System.Nullable(Of Date))
            ' Clearing or setting this date flips 打印 on its next read, though no event names 打印
            ' itself.
            If (Me._製表日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製表日期 = value
                Me.SendPropertyChanged("製表日期")
            End If
        End Set
    End Property

    <Column(Storage:="_製表姓名", DbType:="NVarChar(20)")> _
    Public Property 製表姓名() As String
        Get
            Return Me._製表姓名
        End Get
        Set(value As String)
            If ((String.Equals(Me._製表姓名, value) = false)) Then
                Me.SendPropertyChanging
                Me._製表姓名 = value
                Me.SendPropertyChanged("製表姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_組數", DbType:="Int NOT NULL")> _
    Public Property 組數() As Integer
        Get
            Return Me._組數
        End Get
        Set(value As Integer)
            If ((Me._組數 = value)=false) Then
                Me.SendPropertyChanging
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property

    <Column(Storage:="_圖數", DbType:="Int NOT NULL")> _
    Public Property 圖數() As Integer
        Get
            Return Me._圖數
        End Get
        Set(value As Integer)
            If ((Me._圖數 = value)=false) Then
                Me.SendPropertyChanging
                Me._圖數 = value
                Me.SendPropertyChanged("圖數")
            End If
        End Set
    End Property

    <Column(Storage:="_BOM開立", DbType:="Bit NOT NULL")> _
    Public Property BOM開立() As Boolean
        Get
            Return Me._BOM開立
        End Get
        Set(value As Boolean)
            ' BOM開立 is an ordinary Bit column with no derived property built on it.
            If ((Me._BOM開立 = value)=false) Then
                Me.SendPropertyChanging
                Me._BOM開立 = value
                Me.SendPropertyChanged("BOM開立")
            End If
        End Set
    End Property

    <Column(Storage:="_進度採購", DbType:="TinyInt NOT NULL")> _
    Public Property 進度採購() As Byte
        Get
            Return Me._進度採購
        End Get
        Set(value As Byte)
            ' Byte comparison with =; values outside 0 to 255 cannot reach this setter because the
            ' parameter is a Byte.
            If ((Me._進度採購 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度採購 = value
                Me.SendPropertyChanged("進度採購")
            End If
        End Set
    End Property

    <Column(Storage:="_進度來料", DbType:="TinyInt NOT NULL")> _
    Public Property 進度來料() As Byte
        Get
            Return Me._進度來料
        End Get
        Set(value As Byte)
            If ((Me._進度來料 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度來料 = value
                Me.SendPropertyChanged("進度來料")
            End If
        End Set
    End Property

    <Column(Storage:="_進度入庫", DbType:="TinyInt NOT NULL")> _
    Public Property 進度入庫() As Byte
        Get
            Return Me._進度入庫
        End Get
        Set(value As Byte)
            If ((Me._進度入庫 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度入庫 = value
                Me.SendPropertyChanged("進度入庫")
            End If
        End Set
    End Property

    <Column(Storage:="_進度紙張", DbType:="TinyInt NOT NULL")> _
    Public Property 進度紙張() As Byte
        Get
            Return Me._進度紙張
        End Get
        Set(value As Byte)
            If ((Me._進度紙張 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度紙張 = value
                Me.SendPropertyChanged("進度紙張")
            End If
        End Set
    End Property

    <Column(Storage:="_進度印刷", DbType:="TinyInt NOT NULL")> _
    Public Property 進度印刷() As Byte
        Get
            Return Me._進度印刷
        End Get
        Set(value As Byte)
            If ((Me._進度印刷 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度印刷 = value
                Me.SendPropertyChanged("進度印刷")
            End If
        End Set
    End Property

    <Column(Storage:="_進度流程", DbType:="TinyInt NOT NULL")> _
    Public Property 進度流程() As Byte
        Get
            Return Me._進度流程
        End Get
        Set(value As Byte)
            If ((Me._進度流程 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度流程 = value
                Me.SendPropertyChanged("進度流程")
            End If
        End Set
    End Property

    <Column(Storage:="_進度組裝", DbType:="TinyInt NOT NULL")> _
    Public Property 進度組裝() As Byte
        Get
            Return Me._進度組裝
        End Get
        Set(value As Byte)
            If ((Me._進度組裝 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度組裝 = value
                Me.SendPropertyChanged("進度組裝")
            End If
        End Set
    End Property

    <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set(value As Byte)
            If ((Me._進度出貨 = value)=false) Then
                Me.SendPropertyChanging
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數紙張", DbType:="Int NOT NULL")> _
    Public Property 筆數紙張() As Integer
        Get
            Return Me._筆數紙張
        End Get
        Set(value As Integer)
            ' The 筆數 counters are stored and returned as they are; no property in this class sums
            ' or checks them.
            If ((Me._筆數紙張 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數紙張 = value
                Me.SendPropertyChanged("筆數紙張")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數印刷", DbType:="Int NOT NULL")> _
    Public Property 筆數印刷() As Integer
        Get
            Return Me._筆數印刷
        End Get
        Set(value As Integer)
            If ((Me._筆數印刷 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數印刷 = value
                Me.SendPropertyChanged("筆數印刷")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數生產", DbType:="Int NOT NULL")> _
    Public Property 筆數生產() As Integer
        Get
            Return Me._筆數生產
        End Get
        Set(value As Integer)
            If ((Me._筆數生產 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數生產 = value
                Me.SendPropertyChanged("筆數生產")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數流程", DbType:="Int NOT NULL")> _
    Public Property 筆數流程() As Integer
        Get
            Return Me._筆數流程
        End Get
        Set(value As Integer)
            If ((Me._筆數流程 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數流程 = value
                Me.SendPropertyChanged("筆數流程")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數採購", DbType:="Int NOT NULL")> _
    Public Property 筆數採購() As Integer
        Get
            Return Me._筆數採購
        End Get
        Set(value As Integer)
            If ((Me._筆數採購 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數採購 = value
                Me.SendPropertyChanged("筆數採購")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數組裝", DbType:="Int NOT NULL")> _
    Public Property 筆數組裝() As Integer
        Get
            Return Me._筆數組裝
        End Get
        Set(value As Integer)
            If ((Me._筆數組裝 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數組裝 = value
                Me.SendPropertyChanged("筆數組裝")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數訂單", DbType:="Int NOT NULL")> _
    Public Property 筆數訂單() As Integer
        Get
            Return Me._筆數訂單
        End Get
        Set(value As Integer)
            If ((Me._筆數訂單 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數訂單 = value
                Me.SendPropertyChanged("筆數訂單")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數其他", DbType:="Int NOT NULL")> _
    Public Property 筆數其他() As Integer
        Get
            Return Me._筆數其他
        End Get
        Set(value As Integer)
            If ((Me._筆數其他 = value)=false) Then
                Me.SendPropertyChanging
                Me._筆數其他 = value
                Me.SendPropertyChanged("筆數其他")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨單號", DbType:="Int NOT NULL")> _
    Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(value As Integer)
            ' 出貨單號 defaults to 0, which 出貨單號S turns into empty text when 出貨筆數 is at most 1.
            If ((Me._出貨單號 = value)=false) Then
                Me.SendPropertyChanging
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="Date")> _
    Public Property 出貨日期() As System.Nullable(Of Date)
        Get
            Return Me._出貨日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._出貨日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨筆數", DbType:="Int NOT NULL")> _
    Public Property 出貨筆數() As Integer
        Get
            Return Me._出貨筆數
        End Get
        Set(value As Integer)
            ' 出貨筆數 is the value tested first in 出貨單號S, so changing it can change that text even
            ' when 出貨單號 stays the same.
            If ((Me._出貨筆數 = value)=false) Then
                Me.SendPropertyChanging
                Me._出貨筆數 = value
                Me.SendPropertyChanged("出貨筆數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VB gives each event a hidden delegate field named after it with an Event suffix, which is
    ''' what SendPropertyChanging and SendPropertyChanged test.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every mapped setter calls this just before writing its field; it is Overridable so a derived
    ''' class can extend it, and it always passes the shared empty-name args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Checks the hidden delegate so nothing is raised when no handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each setter passes its own property name as a string literal, so renaming a property means
    ''' updating that literal too, or listeners are told about a name that no longer exists.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            ' A new args object is built for each raise, and only when at least one handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' Backing field of 選; it is not mapped to any column, so it is never loaded or saved and
    ''' starts False on every materialized row.
    ''' </summary>
    Dim m_check As Boolean = False
    ''' <summary>
    ''' The Bindable and RefreshProperties attributes only guide data binding and designers; this
    ''' setter raises neither event, and since 選 is no column, changing it never makes the row count
    ''' as modified.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Set(value As Boolean)
            m_check = value
        End Set
        Get
            Return m_check
        End Get
    End Property
    ''' <summary>
    ''' True exactly when 簽核日期 holds a value; nothing raises PropertyChanged for 簽核, so a bound
    ''' control shows a new value only when it reads the row again.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 簽核() As Boolean
        Get
            Return _簽核日期.HasValue
        End Get
    End Property
    ''' <summary>
    ''' True exactly when 製表日期 holds a value, with the same re-read behaviour as 簽核.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 打印() As Boolean
        Get
            Return _製表日期.HasValue
        End Get
    End Property
    ''' <summary>
    ''' Passes the raw 客戶代號 field, not the property, to Data_東莞_客戶代號_X and returns its string
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String '客戶
        Get
            Return Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property
    ''' <summary>
    ''' Both the code and the stored 客戶簡稱 are passed as they stand, so a Nothing 客戶簡稱 reaches
    ''' Data_東莞_客戶簡稱_X unchanged.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String '客戶
        Get
            Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 訂單分帳S() As String
        Get
            ' Casts the stored integer to EI_訂單分帳 and returns its ToString text; .Value is read
            ' with no HasValue test, so this property expects 訂單分帳 to hold a number whenever it is
            ' read.
            Return CType(_訂單分帳.Value, EI_訂單分帳).ToString
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 特徵S() As String
        Get
            ' The five flags go through their public properties in a fixed order of 重做, 打樣, 急件,
            ' 特采, 代工; reordering the arguments changes which flag Data_東莞_特征 sees in each
            ' position.
            Return Data_東莞_特征(特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Recomputed on every read from 未稅總額 and 未稅成本 by Data_毛利率 and returned as an Integer;
            ' it does not read the stored 未稅利率 or 金額利率 columns.
            Return Data_毛利率(_未稅總額, _未稅成本)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度紙張S() As String
        Get
            ' Each 進度 S property hands one Byte field to Data_進度東莞 and returns its text, so all
            ' eight share whatever mapping that function applies.
            Return Data_進度東莞(_進度紙張)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度印刷S() As String
        Get
            ' Same wrapper for the 印刷 stage.
            Return Data_進度東莞(_進度印刷)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度流程S() As String
        Get
            ' Same wrapper for the 流程 stage.
            Return Data_進度東莞(_進度流程)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度採購S() As String
        Get
            ' Same wrapper for the 採購 stage.
            Return Data_進度東莞(_進度採購)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度來料S() As String
        Get
            ' Same wrapper for the 來料 stage.
            Return Data_進度東莞(_進度來料)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度入庫S() As String
        Get
            ' Same wrapper for the 入庫 stage.
            Return Data_進度東莞(_進度入庫)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度組裝S() As String
        Get
            ' Same wrapper for the 組裝 stage.
            Return Data_進度東莞(_進度組裝)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度出貨S() As String
        Get
            ' Same wrapper for the 出貨 stage; it is independent of the 出貨單號 and 出貨筆數 fields used
            ' just below.
            Return Data_進度東莞(_進度出貨)
        End Get
    End Property
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 出貨單號S() As String
        Get
            ' The count is tested before the number: with 出貨筆數 = 3 and 出貨單號 = 1205 the result is
            ' 1205(3), and a 出貨單號 of 0 with 出貨筆數 = 2 would still give 0(2).
            If 出貨筆數 > 1 Then
                Return 出貨單號.ToString & "(" & 出貨筆數.ToString & ")"
            ElseIf 出貨單號 > 0 Then
                ' Reached only when 出貨筆數 is 1 or less and the number is positive: 出貨單號 = 1205 with
                ' 出貨筆數 = 1 gives 1205.
                Return 出貨單號.ToString
            Else
                ' A zero or negative 出貨單號 with at most one 出貨 record gives empty text, which is
                ' also what a newly constructed instance shows.
                Return String.Empty
            End If
        End Get
    End Property
End Class
End Namespace
