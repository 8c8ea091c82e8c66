' Maps one row of the dbo.LO1訂單總表 table for LINQ to SQL. Each column property is backed by the
' private field named in its Column attribute's Storage setting, so rows loaded from the database
' fill the fields directly and raise no events. Assigning a property goes through its setter.
' Every setter compares the new value with the stored one and, only when they differ, raises
' PropertyChanging, writes the field and then raises PropertyChanged with the property name, which
' lets a DataContext track edits and bound controls refresh. The read-only properties at the end
' derive amounts from 未稅金額 and 營業稅率, and text from the nullable dates, and raise no events.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC27
''' <summary>
''' The class holds no DataContext reference, so a context that attaches the object must do the
''' inserting, updating and submitting.
''' </summary>
<Table(Name:="dbo.LO1訂單總表")> _
Public Class LO1訂單總表
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _O1序號 As Integer

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _客戶寶號 As String

    Private _訂單號碼 As String

    Private _訂單日期 As Date

    Private _發票號碼 As String

    Private _發票日期 As System.Nullable(Of Date)

    Private _備註 As String

    Private _進度 As Byte

    Private _筆數 As Integer

    Private _金額 As Decimal

    Private _數量 As System.Nullable(Of Integer)

    Private _服務業務 As Integer

    Private _服務性名 As String

    Private _說明 As String

    Private _進度製作 As Byte

    Private _進度出貨 As Byte

    Private _來源檔名 As String

    Private _應收月份 As String

    Private _稅別 As Byte

    Private _未稅金額 As Decimal

    Private _營業稅率 As System.Nullable(Of Decimal)

    Private _出貨日期 As System.Nullable(Of Date)

    Private _完成日期 As System.Nullable(Of Date) 'SmallDateTime
    ''' <summary>
    ''' Date? is shorthand for the same System.Nullable(Of Date) type that the other date fields
    ''' spell out, so it compares and maps the same way.
    ''' </summary>
    Private _預交日期 As Date?
    Private _年 As String
    Private _年月 As String

    Private _另計 As Decimal
    Private _小計 As Decimal

    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise on every row because the args carry
    ''' an empty property name, so a listener cannot tell from them which column is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This is the only key, and LINQ to SQL uses it to locate the row for updates and deletes, so
    ''' it should not be reassigned on an object a context already tracks.
    ''' </summary>
    <Column(Storage:="_O1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O1序號() As Integer
        Get
            Return Me._O1序號
        End Get
        Set(ByVal value As Integer)
            ' The guard means assigning the current value raises nothing and leaves the row
            ' unmarked as changed; the changing notice comes before the write so a tracker can
            ' record the old value first.
            If Me._O1序號 <> value Then
                Me.SendPropertyChanging()
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells the mapping the column is non-nullable, matching NOT NULL, but the
    ''' setter itself still accepts Nothing.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so Nothing to Nothing is no
            ' change while Nothing to a string is; it compares ordinally, so a change of letter
            ' case alone still raises both events.
            If String.Equals(Me._客戶代號, value) = False Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As String)
            If String.Equals(Me._客戶簡稱, value) = False Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶寶號", DbType:="NVarChar(40)")> _
    Public Property 客戶寶號() As String
        Get
            Return Me._客戶寶號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._客戶寶號, value) = False Then
                Me.SendPropertyChanging()
                Me._客戶寶號 = value
                Me.SendPropertyChanged("客戶寶號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._訂單號碼, value) = False Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            ' Date equality compares full ticks, so two values on the same day with different
            ' times count as a change even though the Date column keeps only the day.
            If (Me._訂單日期 <> value) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    <Column(Storage:="_發票號碼", DbType:="VarChar(20)")> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._發票號碼, value) = False Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_發票日期", DbType:="Date")> _
    Public Property 發票日期() As System.Nullable(Of Date)
        Get
            Return Me._發票日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and an empty versus a set value as
            ' unequal, so clearing an already empty date raises nothing.
            If (Me._發票日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發票日期 = value
                Me.SendPropertyChanged("發票日期")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._備註, value) = False Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches TinyInt's range of 0 to 255, so a caller converting a larger or negative number
    ''' to Byte gets an OverflowException before the setter runs rather than a wrapped value.
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If (Me._進度 <> value) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int NOT NULL")> _
    Public Property 筆數() As Integer
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Integer)
            If Me._筆數 <> value Then
                Me.SendPropertyChanging()
                Me._筆數 = value
                Me.SendPropertyChanged("筆數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four fractional digits, so a Decimal with more than four loses the extra digits
    ''' when saved and comes back different on the next load.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._金額 <> value) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Column(Storage:="_數量", DbType:="Int")> _
    Public Property 數量() As System.Nullable(Of Integer)
        Get
            Return Me._數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If Me._服務業務 <> value Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Column(Storage:="_服務性名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 服務性名() As String
        Get
            Return Me._服務性名
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._服務性名, value) = False Then
                Me.SendPropertyChanging()
                Me._服務性名 = value
                Me.SendPropertyChanged("服務性名")
            End If
        End Set
    End Property

    <Column(Storage:="_說明", DbType:="NVarChar(200)")> _
    Public Property 說明() As String
        Get
            Return Me._說明
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._說明, value) = False Then
                Me.SendPropertyChanging()
                Me._說明 = value
                Me.SendPropertyChanged("說明")
            End If
        End Set
    End Property

    <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
    Public Property 進度製作() As Byte
        Get
            Return Me._進度製作
        End Get
        Set(ByVal value As Byte)
            If Me._進度製作 <> value Then
                Me.SendPropertyChanging()
                Me._進度製作 = value
                Me.SendPropertyChanged("進度製作")
            End If
        End Set
    End Property

    <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set(ByVal value As Byte)
            If (Me._進度出貨 <> value) Then
                Me.SendPropertyChanging()
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    <Column(Storage:="_來源檔名", DbType:="NVarChar(250)")> _
    Public Property 來源檔名() As String
        Get
            Return Me._來源檔名
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._來源檔名, value) = False Then
                Me.SendPropertyChanging()
                Me._來源檔名 = value
                Me.SendPropertyChanged("來源檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so a shorter value is padded with spaces when stored and comes back
    ''' padded on load; a later String.Equals against the unpadded text then counts as a change.
    ''' </summary>
    <Column(Storage:="_應收月份", DbType:="Char(4)")> _
    Public Property 應收月份() As String
        Get
            Return Me._應收月份
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._應收月份, value) = False Then
                Me.SendPropertyChanging()
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property

    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As Byte)
            If Me._稅別 <> value Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅金額", DbType:="Money NOT NULL")> _
    Public Property 未稅金額() As Decimal
        Get
            Return Me._未稅金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._未稅金額 <> value) Then
                Me.SendPropertyChanging()
                Me._未稅金額 = value
                Me.SendPropertyChanged("未稅金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most 999.99 with two fractional digits, so a rate with more digits is
    ''' rounded when saved.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")> _
    Public Property 營業稅率() As System.Nullable(Of Decimal)
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._營業稅率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="Date")> _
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
    ''' SmallDateTime keeps time only to the minute and covers only the years 1900 to 2079, so
    ''' seconds are lost and dates outside that span cannot be saved, unlike the Date columns.
    ''' </summary>
    <Column(Storage:="_完成日期", DbType:="SmallDateTime")> _
    Public Property 完成日期() As System.Nullable(Of Date)
        Get
            Return Me._完成日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._完成日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完成日期 = value
                Me.SendPropertyChanged("完成日期")
            End If
        End Set
    End Property

    <Column(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期 As Date?
        Get
            Return Me._預交日期
        End Get
        Set(value As Date?)
            If (Me._預交日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(2) pads shorter values with spaces, the same way as 應收月份.
    ''' </summary>
    <Column(Storage:="_年", DbType:="Char(2)")> _
   Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年, value) = False Then
                Me.SendPropertyChanging()
                Me._年 = value
                Me.SendPropertyChanged("年")
            End If
        End Set
    End Property

    <Column(Storage:="_年月", DbType:="Char(4)")> _
   Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年月, value) = False Then
                Me.SendPropertyChanging()
                Me._年月 = value
                Me.SendPropertyChanged("年月")
            End If
        End Set
    End Property

    <Column(Storage:="_另計", DbType:="Money NOT NULL")> _
   Public Property 另計() As Decimal
        Get
            Return Me._另計
        End Get
        Set(ByVal value As Decimal)
            If (Me._另計 <> value) Then
                Me.SendPropertyChanging()
                Me._另計 = value
                Me.SendPropertyChanged("另計")
            End If
        End Set
    End Property

    <Column(Storage:="_小計", DbType:="Money NOT NULL")> _
   Public Property 小計() As Decimal
        Get
            Return Me._小計
        End Get
        Set(ByVal value As Decimal)
            If (Me._小計 <> value) Then
                Me.SendPropertyChanging()
                Me._小計 = value
                Me.SendPropertyChanged("小計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable, so a subclass can add work around the notice; PropertyChangingEvent is the
    ''' delegate field VB creates for the event, and it is Nothing while no handler is attached, in
    ''' which case nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' New args are built on each call with the name the setter passed, so each setter's name
    ''' string must match its property name for binding to refresh the right column.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Rounds 未稅金額 through Vic.VFunction.RoundTo with the 整數 and 四捨五入 options, then CInt converts
    ''' it and throws OverflowException when the result is outside the Integer range; not a mapped
    ''' column, so it is recomputed on each read and never saved.
    ''' </summary>
    Public ReadOnly Property 銷售額() As Integer
        Get
            Return CInt(Vic.VFunction.RoundTo(未稅金額, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入))
        End Get
    End Property

    ''' <summary>
    ''' Starts from the already rounded 銷售額 rather than raw 未稅金額: with 銷售額 1000 and 營業稅率 0.05 the
    ''' product is 50.00, rounded to 50; reading .Value throws InvalidOperationException when 營業稅率
    ''' is empty, which makes 總計 throw too.
    ''' </summary>
    Public ReadOnly Property 稅額() As Integer
        Get
            Return CInt(Vic.VFunction.RoundTo(銷售額 * 營業稅率.Value, Vic.E0_截取位數.整數, Vic.E0_進位取捨.四捨五入))
        End Get
    End Property

    ''' <summary>
    ''' The sum of the two rounded integers, e.g. 1000 + 50 = 1050; 另計, 小計 and 金額 play no part in
    ''' it.
    ''' </summary>
    Public ReadOnly Property 總計() As Integer
        Get
            Return 銷售額 + 稅額
        End Get
    End Property

    ''' <summary>
    ''' Reads the field rather than the property; in .NET custom formats the / is replaced by the
    ''' current culture's date separator, so the text can vary by culture; an empty date gives
    ''' String.Empty, never Nothing.
    ''' </summary>
    Public ReadOnly Property 出貨日期S() As String
        Get
            If (Me._出貨日期.HasValue = True) Then
                Return Me._出貨日期.Value.ToString("yyyy/MM/dd")
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same formatting as 出貨日期S; the time part kept by the SmallDateTime column is dropped from the
    ''' text.
    ''' </summary>
    Public ReadOnly Property 完成日期S() As String
        Get
            If (Me._完成日期.HasValue = True) Then
                Return Me._完成日期.Value.ToString("yyyy/MM/dd")
            Else
                Return String.Empty
            End If
        End Get
    End Property
End Class
End Namespace
