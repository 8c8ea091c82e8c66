' Maps each row of the East.Tb31完工明細 table to an object for LINQ to SQL. Each property stands for
' one column, and its Column attribute gives the SQL type, nullability and key. Every mapped
' setter first compares the new value with the stored one. Only when they differ does it raise
' PropertyChanging, store the value, then raise PropertyChanged with the property name; that order
' lets a tracking DataContext record original values before the first edit and lets bound controls
' refresh. LINQ to SQL fills the private fields directly through Storage, so loading rows raises
' no events. Three read-only, unmapped properties at the end turn 完工時間, 異常原因 and 進度 into display
' text.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Data
Imports System.ComponentModel
Imports Vic

Namespace DC67
''' <summary>
''' The two interfaces let a DataContext subscribe to change events rather than keep a full copy of
''' each loaded row to compare against at submit time.
''' </summary>
<Table(Name:="East.Tb31完工明細")>
Public Class Tb31完工明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Leaves every field at its type default (0, False or Nothing). LINQ to SQL needs this
    ''' parameterless constructor to create an object for each row it reads, after which it writes
    ''' the columns straight into the private fields.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Backing field named by the Column attribute's Storage, which LINQ to SQL reads and writes
    ''' directly, so loading a row bypasses the setter and raises no change events.
    ''' </summary>
    Private _D49序號 As Integer
    ''' <summary>
    ''' The only column in this class marked IsPrimaryKey, so LINQ to SQL identifies rows by it
    ''' alone: the same D49序號 read twice through one DataContext yields the same object, and updates
    ''' and deletes are keyed on it. It is not marked database-generated, so the value held here is
    ''' the one inserted.
    ''' </summary>
    <Column(Storage:="_D49序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D49序號() As Integer
        Get
            Return Me._D49序號
        End Get
        Set(ByVal value As Integer)
            ' Skips notification when the value is unchanged, so assigning the current value
            ' neither marks the object modified nor refreshes bindings; setting 5 over a stored 5
            ' does nothing.
            If ((Me._D49序號 = value) = False) Then
                ' PropertyChanging is raised before the field is overwritten so a tracking
                ' DataContext can snapshot the original value; raised after the assignment, the
                ' snapshot would already hold the new value and the edit would not show as a
                ' change.
                Me.SendPropertyChanging()
                Me._D49序號 = value
                ' The name passed must match the property name exactly, since bound controls use
                ' it to decide which value to re-read; a misspelt name leaves them showing the old
                ' value.
                Me.SendPropertyChanged("D49序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL columns map to non-nullable Integer, so a new object holds 0 in each until
    ''' assigned, and 0 is what gets inserted if left unset.
    ''' </summary>
    Private _D48序號 As Integer
    <Column(Storage:="_D48序號", DbType:="Int NOT NULL")> _
    Public Property D48序號() As Integer
        Get
            Return Me._D48序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D48序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D48序號 = value
                Me.SendPropertyChanged("D48序號")
            End If
        End Set
    End Property


    Private _D39序號 As Integer
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    Private _D13序號 As Integer
    <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> _
    Public Property D13序號() As Integer
        Get
            Return Me._D13序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D13序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar columns hold non-Unicode text, unlike the NVarChar columns below; the length limit
    ''' in DbType is not checked here and is enforced only by the database.
    ''' </summary>
    Private _年度S As String
    <Column(Storage:="_年度S", DbType:="VarChar(8)")> _
    Public Property 年度S() As String
        Get
            Return Me._年度S
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and case-sensitively and treats two Nothing values
            ' as equal, but Nothing and a zero-length string count as different, so switching
            ' between them raises both events.
            If (String.Equals(Me._年度S, value) = False) Then
                Me.SendPropertyChanging()
                Me._年度S = value
                Me.SendPropertyChanged("年度S")
            End If
        End Set
    End Property
    Private _月份S As String
    <Column(Storage:="_月份S", DbType:="VarChar(10)")> _
    Public Property 月份S() As String
        Get
            Return Me._月份S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._月份S, value) = False) Then
                Me.SendPropertyChanging()
                Me._月份S = value
                Me.SendPropertyChanged("月份S")
            End If
        End Set
    End Property
    Private _日期S As String
    ''' <summary>
    ''' Char(10) is fixed width, so a shorter value comes back from the database padded with
    ''' trailing spaces, and a later comparison with the unpadded text counts as a change.
    ''' </summary>
    <Column(Storage:="_日期S", DbType:="Char(10)")> _
    Public Property 日期S() As String
        Get
            Return Me._日期S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._日期S, value) = False) Then
                Me.SendPropertyChanging()
                Me._日期S = value
                Me.SendPropertyChanged("日期S")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable column: Nothing stands for SQL NULL here, which the Int NOT NULL columns above
    ''' cannot represent.
    ''' </summary>
    Private _星期N As Nullable(Of Integer)
    <Column(Storage:="_星期N", DbType:="Int")> _
    Public Property 星期N() As Nullable(Of Integer)
        Get
            Return Me._星期N
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable(Of T).Equals treats two empty values as equal and an empty value as
            ' different from any number, so going from Nothing to 0 counts as a change.
            If (Me._星期N.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._星期N = value
                Me.SendPropertyChanged("星期N")
            End If
        End Set
    End Property

    Private _廠商代號 As String
    ''' <summary>
    ''' Declared NOT NULL with CanBeNull:=False, so Nothing is not a storable value for this column
    ''' even though the String type allows it; a value must be assigned before the row is submitted.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    Private _廠商簡稱 As String
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    Private _班別 As String
    <Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._班別, value) = False) Then
                Me.SendPropertyChanging()
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    Private _姓名 As String
    <Column(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps no seconds: the database rounds to the nearest minute, so a value read
    ''' back can differ from the one assigned, and its range is far narrower than the .NET Date
    ''' type.
    ''' </summary>
    Private _開工時間 As Nullable(Of Date)
    <Column(Storage:="_開工時間", DbType:="SmallDateTime")> _
    Public Property 開工時間() As Nullable(Of Date)
        Get
            Return Me._開工時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._開工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開工時間 = value
                Me.SendPropertyChanged("開工時間")
            End If
        End Set
    End Property
    Private _完工時間 As Nullable(Of Date)
    <Column(Storage:="_完工時間", DbType:="SmallDateTime")> _
    Public Property 完工時間() As Nullable(Of Date)
        Get
            Return Me._完工時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._完工時間.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完工時間 = value
                Me.SendPropertyChanged("完工時間")
            End If
        End Set
    End Property

    Private _完工數量 As Integer
    <Column(Storage:="_完工數量", DbType:="Int NOT NULL")> _
    Public Property 完工數量() As Integer
        Get
            Return Me._完工數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完工數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完工數量 = value
                Me.SendPropertyChanged("完工數量")
            End If
        End Set
    End Property

    Private _完工 As Boolean
    <Column(Storage:="_完工", DbType:="Bit NOT NULL")> _
    Public Property 完工() As Boolean
        Get
            Return Me._完工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._完工 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完工 = value
                Me.SendPropertyChanged("完工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places, so a Decimal with more digits is rounded when stored;
    ''' 12.34567 is saved as 12.3457.
    ''' </summary>
    Private _完工金額 As Decimal
    <Column(Storage:="_完工金額", DbType:="Money NOT NULL")> _
    Public Property 完工金額() As Decimal
        Get
            Return Me._完工金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._完工金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完工金額 = value
                Me.SendPropertyChanged("完工金額")
            End If
        End Set
    End Property
    Private _工單編號 As String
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


    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 fit in this and the other TinyInt columns.
    ''' </summary>
    Private _用版識別 As Byte
    <Column(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
    Public Property 用版識別() As Byte
        Get
            Return Me._用版識別
        End Get
        Set(ByVal value As Byte)
            If ((Me._用版識別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._用版識別 = value
                Me.SendPropertyChanged("用版識別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Held as a raw byte; 進度S below turns it into text.
    ''' </summary>
    Private _進度 As Byte
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    Private _計價公式 As Byte
    <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
    Public Property 計價公式() As Byte
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Byte)
            ' Without parentheses this still reads as (Me._計價公式 = value) = False, because VB
            ' evaluates equal-precedence comparisons left to right, so it behaves like the other
            ' setters.
            If Me._計價公式 = value = False Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    Private _進度管理 As Boolean
    <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> _
    Public Property 進度管理() As Boolean
        Get
            Return Me._進度管理
        End Get
        Set(ByVal value As Boolean)
            If ((Me._進度管理 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If
        End Set
    End Property


    Private _製程名稱 As String
    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property
    Private _項目 As String
    <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property
    Private _摘要 As String
    <Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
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
    ''' Stored as NVarChar(20) text rather than a number, so nothing here checks that it holds
    ''' digits.
    ''' </summary>
    Private _數量 As String
    <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
    Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._數量, value) = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real maps to Single, which carries about seven significant digits, so values are not exact,
    ''' unlike the Decimal Money columns.
    ''' </summary>
    Private _成本單價 As Single
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            ' Because NaN never equals itself, assigning NaN raises both events every time, even
            ' over a stored NaN.
            If Me._成本單價 = value = False Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    Private _成本金額 As Decimal
    <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> _
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本金額 = value
                Me.SendPropertyChanged("成本金額")
            End If
        End Set
    End Property

    Private _類別 As String
    <Column(Storage:="_類別", DbType:="NVarChar(18)")> _
    Public Property 類別() As String
        Get
            Return Me._類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._類別 = value
                Me.SendPropertyChanged("類別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable Bit with three states: True, False, or Nothing for NULL.
    ''' </summary>
    Private _UV As Nullable(Of Boolean)
    <Column(Storage:="_UV", DbType:="Bit")> _
    Public Property UV() As Nullable(Of Boolean)
        Get
            Return Me._UV
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Me._UV.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._UV = value
                Me.SendPropertyChanged("UV")
            End If
        End Set
    End Property
    Private _顏色 As String
    <Column(Storage:="_顏色", DbType:="NVarChar(200)")> _
    Public Property 顏色() As String
        Get
            Return Me._顏色
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._顏色, value) = False) Then
                Me.SendPropertyChanging()
                Me._顏色 = value
                Me.SendPropertyChanged("顏色")
            End If
        End Set
    End Property

    Private _印刷版數 As Integer
    <Column(Storage:="_印刷版數", DbType:="Int NOT NULL")> _
    Public Property 印刷版數() As Integer
        Get
            Return Me._印刷版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._印刷版數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷版數 = value
                Me.SendPropertyChanged("印刷版數")
            End If
        End Set
    End Property


    Private _分鐘數 As Integer
    <Column(Storage:="_分鐘數", DbType:="Int NOT NULL")> _
    Public Property 分鐘數() As Integer
        Get
            Return Me._分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._分鐘數 = value
                Me.SendPropertyChanged("分鐘數")
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallMoney keeps four decimal places within roughly plus or minus 214,748, a much smaller
    ''' range than Money; a larger Decimal is accepted here but fails when the row is submitted.
    ''' </summary>
    Private _ID模數 As Decimal
    <Column(Storage:="_ID模數", DbType:="SmallMoney NOT NULL")> _
    Public Property ID模數() As Decimal
        Get
            Return Me._ID模數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._ID模數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID模數 = value
                Me.SendPropertyChanged("ID模數")
            End If
        End Set
    End Property
    Private _訂單數量 As Nullable(Of Integer)
    <Column(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._訂單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    Private _客戶代號 As String
    <Column(Storage:="_客戶代號", DbType:="VarChar(8)")> _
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

    Private _訂單號碼 As String
    <Column(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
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
    Private _基本價 As Integer
    <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Integer)
            If Me._基本價 = value = False Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This column is not marked IsPrimaryKey; row identity rests on D49序號 alone.
    ''' </summary>
    Private _ID As Integer

    <Column(Storage:="_ID", DbType:="Int NOT NULL")> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _訂單ID As Integer
    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If (Me._訂單ID = value) = False Then
                Me.SendPropertyChanging()
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property


    Private _採購量 As Integer
    <Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
    Public Property 採購量() As Integer
        Get
            Return Me._採購量
        End Get
        Set(ByVal value As Integer)
            If ((Me._採購量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    Private _最少量 As Integer
    <Column(Storage:="_最少量", DbType:="Int NOT NULL")> _
    Public Property 最少量() As Integer
        Get
            Return Me._最少量
        End Get
        Set(ByVal value As Integer)
            If ((Me._最少量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._最少量 = value
                Me.SendPropertyChanged("最少量")
            End If
        End Set
    End Property

    Private _最多量 As Integer
    <Column(Storage:="_最多量", DbType:="Int NOT NULL")> _
    Public Property 最多量() As Integer
        Get
            Return Me._最多量
        End Get
        Set(ByVal value As Integer)
            If ((Me._最多量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._最多量 = value
                Me.SendPropertyChanged("最多量")
            End If
        End Set
    End Property
    Private _警報 As Byte
    <Column(Storage:="_警報", DbType:="TinyInt NOT NULL")> _
    Public Property 警報() As Byte
        Get
            Return Me._警報
        End Get
        Set(ByVal value As Byte)
            If (Me._警報 = value) = False Then
                Me.SendPropertyChanging()
                Me._警報 = value
                Me.SendPropertyChanged("警報")
            End If
        End Set
    End Property
    Private _警報取消 As Boolean
    <Column(Storage:="_警報取消", DbType:="Bit NOT NULL")> _
    Public Property 警報取消() As Boolean
        Get
            Return Me._警報取消
        End Get
        Set(ByVal value As Boolean)
            If Me._警報取消 = value = False Then
                Me.SendPropertyChanging()
                Me._警報取消 = value
                Me.SendPropertyChanged("警報取消")
            End If
        End Set
    End Property
    Private _正常數量 As Integer
    <Column(Storage:="_正常數量", DbType:="Int NOT NULL")> _
    Public Property 正常數量() As Integer
        Get
            Return Me._正常數量
        End Get
        Set(ByVal value As Integer)
            If Me._正常數量 = value = False Then
                Me.SendPropertyChanging()
                Me._正常數量 = value
                Me.SendPropertyChanged("正常數量")
            End If
        End Set
    End Property


    Private _異常數量 As Integer
    <Column(Storage:="_異常數量", DbType:="Int NOT NULL")> _
    Public Property 異常數量() As Integer
        Get
            Return Me._異常數量
        End Get
        Set(ByVal value As Integer)
            If Me._異常數量 = value = False Then
                Me.SendPropertyChanging()
                Me._異常數量 = value
                Me.SendPropertyChanged("異常數量")
            End If
        End Set
    End Property


    Private _處理結果 As String
    <Column(Storage:="_處理結果", DbType:="NVarChar(20)")> _
    Public Property 處理結果() As String
        Get
            Return Me._處理結果
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._處理結果, value) = False Then
                Me.SendPropertyChanging()
                Me._處理結果 = value
                Me.SendPropertyChanged("處理結果")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Stored as a plain Integer rather than the enum, so any value is accepted here even if
    ''' EI_不良原因 has no member for it; 異常原因S casts it for display.
    ''' </summary>
    Private _異常原因 As Integer
    <Column(Storage:="_異常原因", DbType:="Int NOT NULL")> _
    Public Property 異常原因() As Integer
        Get
            Return Me._異常原因
        End Get
        Set(ByVal value As Integer)
            If Me._異常原因 = value = False Then
                Me.SendPropertyChanging()
                Me._異常原因 = value
                Me.SendPropertyChanged("異常原因")
            End If
        End Set
    End Property


    Private _異常說明 As String
    <Column(Storage:="_異常說明", DbType:="NVarChar(20)")> _
    Public Property 異常說明() As String
        Get
            Return Me._異常說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._異常說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._異常說明 = value
                Me.SendPropertyChanged("異常說明")
            End If
        End Set
    End Property
    Private _組裝ID As Nullable(Of Integer)
    <Column(Storage:="_組裝ID", DbType:="Int")> _
    Public Property 組裝ID() As Nullable(Of Integer)
        Get
            Return Me._組裝ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._組裝ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._組裝ID = value
                Me.SendPropertyChanged("組裝ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) allows at most two characters, the same width as the other two 高图 columns.
    ''' </summary>
    Private _高图D39 As String
    <Column(Storage:="_高图D39", DbType:="NVarChar(2)")> _
    Public Property 高图D39() As String
        Get
            Return Me._高图D39
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图D39, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图D39 = value
                Me.SendPropertyChanged("高图D39")
            End If
        End Set
    End Property
    Private _高图A As String
    <Column(Storage:="_高图A", DbType:="NVarChar(2)")> _
    Public Property 高图A() As String
        Get
            Return Me._高图A
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图A, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图A = value
                Me.SendPropertyChanged("高图A")
            End If
        End Set
    End Property
    Private _高图B As String
    <Column(Storage:="_高图B", DbType:="NVarChar(2)")> _
    Public Property 高图B() As String
        Get
            Return Me._高图B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图B, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图B = value
                Me.SendPropertyChanged("高图B")
            End If
        End Set
    End Property

    Private _X42序號A As Integer
    <Column(Storage:="_X42序號A", DbType:="Int NOT NULL")> _
    Public Property X42序號A() As Integer
        Get
            Return Me._X42序號A
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號A = value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    Private _X42序號B As Integer
    <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
    Public Property X42序號B() As Integer
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號B = value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    Private _现场注意 As String
    <Column(Storage:="_现场注意", DbType:="NVarChar(100)")> _
    Public Property 现场注意() As String
        Get
            Return Me._现场注意
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._现场注意, value) = False) Then
                Me.SendPropertyChanging()
                Me._现场注意 = value
                Me.SendPropertyChanged("现场注意")
            End If
        End Set
    End Property
#Region "高图"

    ''' <summary>
    ''' Handlers receive the shared args object whose property name is empty, so they learn that
    ''' something is about to change but not which property.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Shared by all instances; the args carry no per-call data, so one allocation serves every
    ''' PropertyChanging raise.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Overridable, so a derived class can add work before each change; an override that does not
    ''' raise the event leaves a tracking DataContext unaware of edits made through the setters.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates for the event; it is Nothing
        ' while no handler is attached, and then nothing is raised.
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Creates new args on each call because, unlike the changing case, each one carries the
    ''' property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Read-only and without a Column attribute, so LINQ to SQL does not map it. The text is
    ''' rebuilt from _完工時間 on every read, and changes to 完工時間 raise PropertyChanged only under that
    ''' name, not this one.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 完工時間S() As String
        Get
            ' Stays empty when 完工時間 holds no value, so a missing time shows as blank instead of
            ' failing on .Value.
            Dim s As String = ""
            If Me._完工時間.HasValue Then
                ' Gives month and day plus a 24-hour time, without year or seconds; for 9:05 in
                ' the evening the time part is 21:05. The / is replaced by the current culture's
                ' date separator, so the text can differ by machine culture.
                s = Me._完工時間.Value.ToString("MM/dd HH:mm")
            End If
            Return s
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 異常原因S() As String
        Get
            ' Enum ToString gives the member name, or the number itself as text when no member has
            ' that value, so 99 with no matching member shows as 99.
            Return CType(Me._異常原因, EI_不良原因).ToString
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度S() As String
        Get
            ' The display text comes entirely from Data_Module.Data_進度, given the raw byte.
            Return Data_Module.Data_進度(Me._進度)
        End Get
    End Property
#End Region

End Class
End Namespace
