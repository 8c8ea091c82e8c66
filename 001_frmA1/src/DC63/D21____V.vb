' Maps each row of the database object East.D21工單選單V to an object through LINQ to SQL attributes.
' Each column has a private field and a property whose setter raises PropertyChanging before the
' change and PropertyChanged after it. LINQ to SQL fills the fields directly through each column's
' Storage name, so loading a row raises no events; only later assignments from code do. 工單編號 is
' the only member marked as key. Alongside the columns, the class carries an in-memory selection
' flag 選 and read-only bindable properties that derive display values from the fields, several by
' passing them to helpers in Data_東莞. None of these derived properties is mapped to a column or
' raises a change event of its own.
Option Strict On
Imports System.ComponentModel

Namespace DC63
''' <summary>
''' The table name includes the East schema and is used as written in generated SQL. Each
''' ColumnAttribute below has no Name, so the column name defaults to the member name, and renaming
''' a property changes which column it reads unless a Name is added.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D21工單選單V")> _
Public Class D21工單選單V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields for the mapped columns. Every ColumnAttribute names its field in Storage, so
    ''' LINQ to SQL reads and writes these fields directly when it materializes or refreshes a row,
    ''' bypassing the setters and their notifications. Value-type fields start at their defaults (0,
    ''' False, Date.MinValue) until a row is loaded.
    ''' </summary>
    Private _工單編號 As String
    Private _工單名稱 As String
    Private _工單日期 As Date
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    ''' <summary>
    ''' Nullable(Of Integer) pairs with an Int column declared without NOT NULL, so a database NULL
    ''' arrives as Nothing rather than 0. The other Nullable fields below follow the same pairing.
    ''' </summary>
    Private _訂單分帳 As System.Nullable(Of Integer)
    Private _業務 As Integer
    Private _工務 As Integer
    Private _業務姓名 As String
    Private _跟單姓名 As String
    ''' <summary>
    ''' Money columns map to Decimal. The four 未稅 amounts and the four 金額 amounts are kept exactly
    ''' as loaded; nothing in this class recomputes one from another.
    ''' </summary>
    Private _未稅總額 As Decimal
    Private _未稅成本 As Decimal
    Private _未稅毛利 As Decimal
    Private _未稅利率 As Decimal
    Private _金額總額 As Decimal
    Private _金額成本 As Decimal
    Private _金額毛利 As Decimal
    Private _金額利率 As Decimal
    Private _工單備註 As String
    Private _特徵重做 As Boolean
    Private _特徵打樣 As Boolean
    Private _特徵急件 As Boolean
    Private _特徵特采 As Boolean
    Private _特徵代工 As Boolean
    Private _簽核人員 As Integer
    Private _簽核姓名 As String
    Private _簽核日期 As System.Nullable(Of Date)
    Private _付印數量 As Integer
    ''' <summary>
    ''' Mapped to its own NVarChar(200) NOT NULL column, separate from the integer 付印數量. Its
    ''' attribute sets CanBeNull False, unlike most string columns here.
    ''' </summary>
    Private _付印數量s As String
    Private _製表日期 As System.Nullable(Of Date)
    Private _製表姓名 As String
    Private _組數 As Integer
    Private _圖數 As Integer
    Private _BOM開立 As Boolean
    ''' <summary>
    ''' Byte matches the TinyInt column, so values range from 0 to 255. 進度出貨S passes this value
    ''' unchanged to Data_進度東莞.
    ''' </summary>
    Private _進度出貨 As Byte
    Private _出貨單號 As Integer
    Private _出貨日期 As System.Nullable(Of Date)
    Private _出貨筆數 As Integer
    Private _D11序號 As System.Nullable(Of Integer)
    Private _X42序號 As System.Nullable(Of Integer)
    Private _訂單號碼 As String
    Private _訂單日期 As System.Nullable(Of Date)
    Private _訂單數量 As System.Nullable(Of Integer)
    Private _訂單筆數 As System.Nullable(Of Integer)
    Private _產品編號 As String
    Private _產品品名 As String
    Private _客戶料號 As String
    Private _產品型式 As String
    ''' <summary>
    ''' Nullable and not marked as key; row identity rests on _工單編號 alone.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    Private _编号品名 As String
    Private _产品类別 As String

#Region "自訂欄位"
    ''' <summary>
    ''' Has no ColumnAttribute, so LINQ to SQL neither loads nor saves it. It exists only on this
    ''' object and starts False on each newly materialized instance.
    ''' </summary>
    Private m_check As Boolean = False  '綁定選取到DGV
#End Region

#Region "Column Selection"

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create instances while reading rows.
    ''' It runs before any field is filled, so nothing here may depend on column values.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The only member with IsPrimaryKey, so within one DataContext, rows sharing a 工單編號 resolve to
    ''' a single cached object. CanBeNull False matches the NOT NULL key column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and case-sensitively and accepts Nothing on
            ' either side. Nothing against Nothing is equal and raises nothing; Nothing against an
            ' empty string, or "a" against "A", counts as a change.
            If (String.Equals(Me._工單編號, value) = False) Then
                ' PropertyChanging fires while the old value is still in the field, so a
                ' subscriber such as a change tracker can capture the original before it is
                ' overwritten. Moving the assignment above this call would show that subscriber
                ' the new value instead. Every setter in the class uses this order.
                Me.SendPropertyChanging()
                Me._工單編號 = value
                ' The literal must match the property name exactly, because binding listeners
                ' compare it with the property they display. A typo here silently stops the bound
                ' control from refreshing; this applies to every setter below.
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date NOT NULL column maps to a non-nullable Date, so an instance not yet filled from a row
    ''' holds Date.MinValue here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")> _
    Public Property 工單日期() As Date
        Get
            Return Me._工單日期
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at ticks and ignores Kind. Assigning the same instant with a
            ' different DateTimeKind therefore raises no events and leaves the old Kind in place.
            If (Date.Compare(Me._工單日期, value) <> 0) Then
                Me.SendPropertyChanging()
                Me._工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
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

    ''' <summary>
    ''' The Int column allows NULL, hence the Nullable property type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int")> _
    Public Property 訂單分帳() As System.Nullable(Of Integer)
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal and Nothing against any number as
            ' unequal. Changing 5 to Nothing raises both events, and the comparison never throws
            ' when the field is empty.
            If (Me._訂單分帳.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")> _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Integer)
            ' For value types the setter compares with = and negates the result; the line
            ' continuation only splits the expression across two lines.
            If ((Me._業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL")> _
    Public Property 工務() As Integer
        Get
            Return Me._工務
        End Get
        Set(ByVal value As Integer)
            If ((Me._工務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._工務 = value
                Me.SendPropertyChanged("工務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._業務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL")> _
    Public Property 未稅總額() As Decimal
        Get
            Return Me._未稅總額
        End Get
        Set(ByVal value As Decimal)
            ' Decimal = compares numeric value and ignores scale. Replacing 100.0 with 100.00
            ' raises no events, even though the two values carry different trailing digits.
            If ((Me._未稅總額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._未稅總額 = value
                Me.SendPropertyChanged("未稅總額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL")> _
    Public Property 未稅成本() As Decimal
        Get
            Return Me._未稅成本
        End Get
        Set(ByVal value As Decimal)
            If ((Me._未稅成本 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._未稅成本 = value
                Me.SendPropertyChanged("未稅成本")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL")> _
    Public Property 未稅毛利() As Decimal
        Get
            Return Me._未稅毛利
        End Get
        Set(ByVal value As Decimal)
            If ((Me._未稅毛利 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._未稅毛利 = value
                Me.SendPropertyChanged("未稅毛利")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds five digits, two of them after the point, so the column spans -999.99 to
    ''' 999.99. The Decimal property itself places no limit on what is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 未稅利率() As Decimal
        Get
            Return Me._未稅利率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._未稅利率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._未稅利率 = value
                Me.SendPropertyChanged("未稅利率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額總額", DbType:="Money NOT NULL")> _
    Public Property 金額總額() As Decimal
        Get
            Return Me._金額總額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額總額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額總額 = value
                Me.SendPropertyChanged("金額總額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額成本", DbType:="Money NOT NULL")> _
    Public Property 金額成本() As Decimal
        Get
            Return Me._金額成本
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額成本 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額成本 = value
                Me.SendPropertyChanged("金額成本")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額毛利", DbType:="Money NOT NULL")> _
    Public Property 金額毛利() As Decimal
        Get
            Return Me._金額毛利
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額毛利 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額毛利 = value
                Me.SendPropertyChanged("金額毛利")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 金額利率() As Decimal
        Get
            Return Me._金額利率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額利率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額利率 = value
                Me.SendPropertyChanged("金額利率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(1000)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean. This flag and the four 特徵 flags after it are read together, in
    ''' declaration order, by 特徵S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簽核姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A SmallDateTime column stores values to the minute. Whether this holds a value is exactly
    ''' what 簽核 returns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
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
    ''' Stored independently of the string 付印數量s; neither setter touches the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int NOT NULL")> _
    Public Property 付印數量() As Integer
        Get
            Return Me._付印數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._付印數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._付印數量 = value
                Me.SendPropertyChanged("付印數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(200) NOT NULL", CanBeNull:=False)> _
    Public Property 付印數量s() As String
        Get
            Return Me._付印數量s
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付印數量s, value) = False) Then
                Me.SendPropertyChanging()
                Me._付印數量s = value
                Me.SendPropertyChanged("付印數量s")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Whether this holds a value is exactly what 打印 returns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製表日期", DbType:="SmallDateTime")> _
    Public Property 製表日期() As System.Nullable(Of Date)
        Get
            Return Me._製表日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._製表日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._製表日期 = value
                Me.SendPropertyChanged("製表日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製表姓名", DbType:="NVarChar(20)")> _
    Public Property 製表姓名() As String
        Get
            Return Me._製表姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製表姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._製表姓名 = value
                Me.SendPropertyChanged("製表姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL")> _
    Public Property 組數() As Integer
        Get
            Return Me._組數
        End Get
        Set(ByVal value As Integer)
            If ((Me._組數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖數", DbType:="Int NOT NULL")> _
    Public Property 圖數() As Integer
        Get
            Return Me._圖數
        End Get
        Set(ByVal value As Integer)
            If ((Me._圖數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._圖數 = value
                Me.SendPropertyChanged("圖數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM開立", DbType:="Bit NOT NULL")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度出貨 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出貨單號S treats 0 here as no number to show, unless 出貨筆數 is greater than 1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int NOT NULL")> _
    Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨單號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date")> _
    Public Property 出貨日期() As System.Nullable(Of Date)
        Get
            Return Me._出貨日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._出貨日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出貨單號S reads this count to decide whether to append it in parentheses after the number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨筆數", DbType:="Int NOT NULL")> _
    Public Property 出貨筆數() As Integer
        Get
            Return Me._出貨筆數
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨筆數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨筆數 = value
                Me.SendPropertyChanged("出貨筆數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")> _
    Public Property D11序號() As System.Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._D11序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int")> _
    Public Property X42序號() As System.Nullable(Of Integer)
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._X42序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date")> _
    Public Property 訂單日期() As System.Nullable(Of Date)
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._訂單日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._訂單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
    Public Property 訂單筆數() As System.Nullable(Of Integer)
        Get
            Return Me._訂單筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._訂單筆數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單筆數 = value
                Me.SendPropertyChanged("訂單筆數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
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

    ''' <summary>
    ''' A plain nullable Int, not part of the key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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

    ''' <summary>
    ''' The Storage string must spell the field name exactly as declared, because LINQ to SQL looks
    ''' the field up by that text. A mismatch is caught only when the mapping is built at run time,
    ''' not at compile time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_产品类別", DbType:="NVarChar(16)")> _
    Public Property 产品类別() As String
        Get
            Return Me._产品类別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._产品类別, value) = False) Then
                Me.SendPropertyChanging()
                Me._产品类別 = value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' VB creates a hidden delegate field, PropertyChangingEvent, for this event;
    ''' SendPropertyChanging tests that field.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' A single shared args object with an empty property name is reused by every instance and
    ''' every setter. Listeners get no property name from PropertyChanging and must not rely on one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    ''' <summary>
    ''' Overridable, so a derived class can add work around the notification. Every setter calls it
    ''' before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Checks the generated delegate field so nothing is raised when there are no subscribers.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Builds new args on each call because the property name differs per setter. The caller is
    ''' responsible for passing the exact property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Not mapped, and its setter raises no PropertyChanged. Controls bound to 選 are not notified
    ''' when code changes it; they see the new value only on their next read. A grid cell edit
    ''' writes through this setter like any other assignment.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' True exactly when 簽核日期 holds a value. For a row loaded with NULL there, it reads False. It
    ''' has no event of its own, so a listener learns of a change only from the PropertyChanged
    ''' raised for 簽核日期.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 簽核() As Boolean
        Get
            Return _簽核日期.HasValue
        End Get
    End Property
    ''' <summary>
    ''' True exactly when 製表日期 holds a value. Like 簽核, it has no event of its own and follows 製表日期
    ''' only when re-read.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 打印() As Boolean
        Get
            Return _製表日期.HasValue
        End Get
    End Property


#Region "擴充欄位"
    ''' <summary>
    ''' RefreshProperties.Repaint asks a property grid to repaint when values change. The getter
    ''' passes _客戶代號 to Data_東莞.Data_東莞_客戶代號_X on every read, so the result is never cached and
    ''' reflects whatever that function returns at that moment.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property


    ''' <summary>
    ''' Passes both the code and the stored 客戶簡稱 to Data_東莞.Data_東莞_客戶簡稱_X on each read. A change to
    ''' either field shows up on the next read, but no event announces it.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    ''' <summary>
    ''' Nullable.Value throws InvalidOperationException when _訂單分帳 is Nothing, so this may be read
    ''' only on rows where the column is filled. Casting to EI_訂單分帳 and calling ToString on an enum
    ''' without the Flags attribute gives the member name for a defined value, and the plain number
    ''' otherwise. For example, an undefined 7 prints as "7".
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 訂單分帳S() As String
        Get
            Return CType(_訂單分帳.Value, EI_訂單分帳).ToString
        End Get
    End Property
    ''' <summary>
    ''' Passes the five flags through their public getters in a fixed positional order. The callee's
    ''' parameter order decides what each flag means, so swapping arguments changes the text without
    ''' any compile error.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 特徵S() As String
        Get
            Return Data_東莞.Data_東莞_特征(特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工)
        End Get
    End Property

    ''' <summary>
    ''' Computed on each read by Data_毛利率 from _未稅總額 and _未稅成本. It does not read the stored 未稅毛利 or
    ''' 未稅利率 columns, so its Integer result can differ from them.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 毛利率() As Integer
        Get
            Return Data_毛利率(_未稅總額, _未稅成本)
        End Get
    End Property


    ''' <summary>
    ''' Passes the raw TinyInt value to Data_進度東莞 on each read and returns that function's text.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 進度出貨S() As String
        Get
            Return Data_進度東莞(_進度出貨)
        End Get
    End Property
    ''' <summary>
    ''' The count is checked before the number. 出貨筆數 3 with 出貨單號 1024 gives "1024(3)". 出貨筆數 1 with
    ''' 1024 gives "1024". 出貨單號 0 with 出貨筆數 0 or 1 gives an empty string. 出貨筆數 2 with 出貨單號 0 still
    ''' gives "0(2)".
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> Public ReadOnly Property 出貨單號S() As String
        Get
            ' Integer.ToString uses the general format with no group separators, so 12345 prints
            ' as "12345".
            If 出貨筆數 > 1 Then
                Return 出貨單號.ToString & "(" & 出貨筆數.ToString & ")"
            ElseIf 出貨單號 > 0 Then
                Return 出貨單號.ToString
            End If
            ' Reached when 出貨筆數 is at most 1 and 出貨單號 is zero or negative.
            Return String.Empty
        End Get
    End Property
#End Region


End Class
End Namespace
