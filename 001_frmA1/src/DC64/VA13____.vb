' Maps one row of the East.VA13工單生產 table to an object through LINQ to SQL attributes, with one
' private storage field and one public property per column and D39序號 as the only key. Each setter
' compares the incoming value with the stored one, and only when they differ does it raise
' PropertyChanging before the write and PropertyChanged with the column's name after it. A
' tracking DataContext and bound controls both learn of edits this way. Every Column attribute
' names its Storage field, so values materialized from the database go straight into the fields
' and raise no events. Four read-only properties at the end carry no Column attribute, so they are
' not persisted. They build display text from the supplier, progress and 模數 fields.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC64
''' <summary>
''' The dotted name is read as schema and table, so every query and update from a DataContext
''' targets the East schema's table.
''' </summary>
<Table(Name:="East.VA13工單生產")> _
Public Class VA13工單生產
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging call on
    ''' every instance. A listener learns only that this object is about to change, not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Nothing is initialised here, so fields start at type defaults: numbers 0, Booleans False,
    ''' strings and Nullables Nothing, and Dates Date.MinValue. A new object therefore holds Nothing
    ''' in its NOT NULL string columns until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Private _D39序號 As Integer
    ''' <summary>
    ''' This is the only key column and has no IsDbGenerated flag, so the mapping reads no generated
    ''' value back on insert. The number assigned here is what gets inserted, and LINQ to SQL uses
    ''' it to find the row for updates, deletes and its identity cache.
    ''' </summary>
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            ' LINQ to SQL does not allow the key of an already tracked row to change, so assign
            ' this only on objects not yet attached. The same compare, notify, write, notify
            ' pattern repeats in every setter below.
            If ((Me._D39序號 = value) = False) Then
                ' Raising Changing before the field is written lets a tracking DataContext record
                ' the row as modified while the old value is still in place. Moving it after the
                ' assignment would hide the original value from the tracker.
                Me.SendPropertyChanging()
                Me._D39序號 = value
                ' The name passed must match the property name exactly, because bindings look
                ' properties up by this string. A misspelt name leaves bound controls showing
                ' stale values without any error.
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property
    Private _工單編號 As String
    ''' <summary>
    ''' This is limited to 12 non-Unicode characters and must not be Nothing when the row is
    ''' submitted. The setter itself does no length or null check.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive, and it treats Nothing and "" as
            ' different. Assigning "" over Nothing therefore raises both events, while assigning
            ' an identical string raises none.
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    Private _工單組別 As Integer
    ''' <summary>
    ''' Integer covers the full SQL Int range, so no value can overflow on the way to the database.
    ''' A value never set is inserted as 0.
    ''' </summary>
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
    Private _D13序號 As Integer
    ''' <summary>
    ''' No Association attribute is declared for this or the other 序號 columns. LINQ to SQL treats
    ''' them as plain numbers, and any related rows must be fetched by separate queries.
    ''' </summary>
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
    Private _D11序號 As Integer
    <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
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
    Private _X42序號 As Integer
    ''' <summary>
    ''' X42序號 and X42序號B are separate columns. Setting one raises a notice only under its own name.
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
    Private _製程順序 As Integer
    ''' <summary>
    ''' This is a plain Int with no ordering enforced here. Two rows may hold the same 製程順序, and it
    ''' is up to the queries that sort by it to settle ties.
    ''' </summary>
    <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> _
    Public Property 製程順序() As Integer
        Get
            Return Me._製程順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._製程順序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If
        End Set
    End Property
    Private _製程大綱 As Byte
    ''' <summary>
    ''' Byte spans 0–255, exactly the TinyInt range, so every value this property can hold fits the
    ''' column.
    ''' </summary>
    <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
    Public Property 製程大綱() As Byte
        Get
            Return Me._製程大綱
        End Get
        Set(ByVal value As Byte)
            If ((Me._製程大綱 = value) = False) Then
                Me.SendPropertyChanging()
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If
        End Set
    End Property
    Private _製程名稱 As String
    ''' <summary>
    ''' The limit is 8 Unicode characters and the column is NOT NULL. The setter accepts longer text
    ''' unchanged, and the column limit applies only when the row is submitted.
    ''' </summary>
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
    Private _發包方式 As Byte
    ''' <summary>
    ''' This is another 0–255 code column. The meaning of each number is decided outside this class.
    ''' </summary>
    <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._發包方式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property
    Private _進度管理 As Boolean
    ''' <summary>
    ''' A Bit column maps to Boolean, so a new object starts at False and is inserted as 0 unless
    ''' set.
    ''' </summary>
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
    Private _項目順序 As System.Nullable(Of Integer)
    ''' <summary>
    ''' Nothing here is written as SQL NULL, and a NULL read from the row comes back as Nothing.
    ''' </summary>
    <Column(Storage:="_項目順序", DbType:="Int")> _
    Public Property 項目順序() As System.Nullable(Of Integer)
        Get
            Return Me._項目順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats Nothing as equal only to Nothing. Going from Nothing to 0
            ' therefore raises events, while Nothing to Nothing does not. VB's lifted = would
            ' yield Nothing when either side is Nothing, and the If would then skip the
            ' assignment.
            If (Me._項目順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._項目順序 = value
                Me.SendPropertyChanged("項目順序")
            End If
        End Set
    End Property
    Private _項目 As String
    ''' <summary>
    ''' This column allows NULL and has no CanBeNull flag, so Nothing is a valid stored value, as it
    ''' is for the other length-limited text columns without NOT NULL.
    ''' </summary>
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
    Private _計價公式 As Byte
    ''' <summary>
    ''' This is a TinyInt code with no range check beyond the Byte type, so any 0–255 value is
    ''' accepted.
    ''' </summary>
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
    Private _摘要 As String
    ''' <summary>
    ''' The longest free-text column here holds up to 160 Unicode characters, enforced only by the
    ''' database.
    ''' </summary>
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
    Private _數量 As String
    ''' <summary>
    ''' The quantity is stored as text, not as a number. Arithmetic on it requires the caller to
    ''' parse it, and non-numeric text is accepted unchanged.
    ''' </summary>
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
    Private _廠商代號 As String
    ''' <summary>
    ''' This is read by both 代號 and 廠商 below. Changing it alters what those return, but the change
    ''' notice is raised only under the name 廠商代號.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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
    ''' <summary>
    ''' This is passed together with 廠商代號 to build the 廠商 display value.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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
    Private _營業稅別 As System.Nullable(Of Byte)
    ''' <summary>
    ''' The Nullable byte uses Equals for comparison, so switching between Nothing and a value
    ''' always counts as a change.
    ''' </summary>
    <Column(Storage:="_營業稅別", DbType:="TinyInt")> _
    Public Property 營業稅別() As System.Nullable(Of Byte)
        Get
            Return Me._營業稅別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._營業稅別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property
    Private _營業稅率 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' Decimal(5,2) allows three integer digits and two decimals, so 999.99 is the largest value
    ''' the column holds.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")> _
    Public Property 營業稅率() As System.Nullable(Of Decimal)
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal.Equals ignores trailing zeros. Setting 5.00 over 5.0 raises no events,
            ' because the two are the same value.
            If (Me._營業稅率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property
    Private _帳款幣別 As System.Nullable(Of Byte)
    ''' <summary>
    ''' This is a nullable code column. Nothing and 0 are distinct, and each stores differently
    ''' (NULL versus 0).
    ''' </summary>
    <Column(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._帳款幣別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    Private _完成日期 As System.Nullable(Of Date)
    ''' <summary>
    ''' The SQL Date column keeps only the day, but a .NET Date carries a time. A value with a time
    ''' part has that part dropped when stored.
    ''' </summary>
    <Column(Storage:="_完成日期", DbType:="Date")> _
    Public Property 完成日期() As System.Nullable(Of Date)
        Get
            Return Me._完成日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Equals compares full ticks, so assigning the same day with a different time raises
            ' events even though the stored value would be identical.
            If (Me._完成日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._完成日期 = value
                Me.SendPropertyChanged("完成日期")
            End If
        End Set
    End Property
    Private _完成數量 As Integer
    ''' <summary>
    ''' A count with a NOT NULL Int column defaults to 0 on a new object.
    ''' </summary>
    <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
    Public Property 完成數量() As Integer
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property
    Private _成本單價1 As Single
    ''' <summary>
    ''' Real is a 4-byte float, the same width as Single, so values round-trip without loss.
    ''' </summary>
    <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")> _
    Public Property 成本單價1() As Single
        Get
            Return Me._成本單價1
        End Get
        Set(ByVal value As Single)
            ' Single equality is exact. NaN never equals itself, so assigning NaN raises events
            ' every time, while 0.0 and -0.0 compare equal and raise none.
            If ((Me._成本單價1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本單價1 = value
                Me.SendPropertyChanged("成本單價1")
            End If
        End Set
    End Property
    Private _成本金額1 As Decimal
    ''' <summary>
    ''' Money holds four decimal places, and Decimal keeps them all. Nothing in this class derives
    ''' 成本金額1 from 成本單價1, so each is set independently.
    ''' </summary>
    <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> _
    Public Property 成本金額1() As Decimal
        Get
            Return Me._成本金額1
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本金額1 = value
                Me.SendPropertyChanged("成本金額1")
            End If
        End Set
    End Property
    Private _成本單價2 As Single
    ''' <summary>
    ''' This is the second price column of the numbered price/amount pairs, compared with the same
    ''' exact Single equality as 成本單價1.
    ''' </summary>
    <Column(Storage:="_成本單價2", DbType:="Real NOT NULL")> _
    Public Property 成本單價2() As Single
        Get
            Return Me._成本單價2
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本單價2 = value
                Me.SendPropertyChanged("成本單價2")
            End If
        End Set
    End Property
    Private _成本金額2 As Decimal
    ''' <summary>
    ''' This amount is independent of 成本單價2. No code here multiplies one into the other.
    ''' </summary>
    <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> _
    Public Property 成本金額2() As Decimal
        Get
            Return Me._成本金額2
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本金額2 = value
                Me.SendPropertyChanged("成本金額2")
            End If
        End Set
    End Property
    Private _成本單價3 As Single
    ''' <summary>
    ''' This is the third numbered price column, with the same Real mapping and comparison rules.
    ''' </summary>
    <Column(Storage:="_成本單價3", DbType:="Real NOT NULL")> _
    Public Property 成本單價3() As Single
        Get
            Return Me._成本單價3
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價3 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本單價3 = value
                Me.SendPropertyChanged("成本單價3")
            End If
        End Set
    End Property
    Private _成本金額3 As Decimal
    ''' <summary>
    ''' This is the third numbered amount column, stored as Money with four decimal places.
    ''' </summary>
    <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> _
    Public Property 成本金額3() As Decimal
        Get
            Return Me._成本金額3
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額3 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本金額3 = value
                Me.SendPropertyChanged("成本金額3")
            End If
        End Set
    End Property
    Private _注意事項 As String
    ''' <summary>
    ''' Free text up to 200 Unicode characters; it may be Nothing.
    ''' </summary>
    <Column(Storage:="_注意事項", DbType:="NVarChar(200)")> _
    Public Property 注意事項() As String
        Get
            Return Me._注意事項
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._注意事項, value) = False) Then
                Me.SendPropertyChanging()
                Me._注意事項 = value
                Me.SendPropertyChanged("注意事項")
            End If
        End Set
    End Property
    Private _付款備註 As String
    ''' <summary>
    ''' Free text up to 100 Unicode characters; it may be Nothing.
    ''' </summary>
    <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> _
    Public Property 付款備註() As String
        Get
            Return Me._付款備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款備註 = value
                Me.SendPropertyChanged("付款備註")
            End If
        End Set
    End Property
    Private _進度 As Byte
    ''' <summary>
    ''' The raw progress code is fed to Data_Module.Data_進度東莞 by 進度S. Setting it raises a notice
    ''' only under 進度, not 進度S.
    ''' </summary>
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
    Private _成本單價 As Single
    ''' <summary>
    ''' This unnumbered price column is separate from 成本單價1 through 成本單價3. Setting one never touches
    ''' the others.
    ''' </summary>
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property
    Private _成本金額 As Decimal
    ''' <summary>
    ''' This unnumbered Money amount sits beside 成本金額1 through 成本金額3 and is set independently of
    ''' them.
    ''' </summary>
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
    Private _指送 As String
    ''' <summary>
    ''' This is optional text up to 30 Unicode characters.
    ''' </summary>
    <Column(Storage:="_指送", DbType:="NVarChar(30)")> _
    Public Property 指送() As String
        Get
            Return Me._指送
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._指送, value) = False) Then
                Me.SendPropertyChanging()
                Me._指送 = value
                Me.SendPropertyChanged("指送")
            End If
        End Set
    End Property
    Private _已對 As Boolean
    ''' <summary>
    ''' This is a Bit flag that defaults to False on new objects.
    ''' </summary>
    <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
    Public Property 已對() As Boolean
        Get
            Return Me._已對
        End Get
        Set(ByVal value As Boolean)
            If ((Me._已對 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已對 = value
                Me.SendPropertyChanged("已對")
            End If
        End Set
    End Property
    Private _應付月份 As String
    ''' <summary>
    ''' Char(4) is fixed length. SQL Server pads shorter values with trailing spaces, so "12"
    ''' written comes back as "12  " on reload. String.Equals then treats the two as different.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property
    Private _應付沖銷 As Boolean
    ''' <summary>
    ''' This is a Bit flag, mapped like 已對, with False as its default.
    ''' </summary>
    <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
    Public Property 應付沖銷() As Boolean
        Get
            Return Me._應付沖銷
        End Get
        Set(ByVal value As Boolean)
            If ((Me._應付沖銷 = value) = False) Then
                Me.SendPropertyChanging()
                Me._應付沖銷 = value
                Me.SendPropertyChanged("應付沖銷")
            End If
        End Set
    End Property
    Private _模數 As Decimal
    ''' <summary>
    ''' SmallMoney keeps four decimal places within roughly ±214,748.3648. 模S below formats this
    ''' value, not 模.
    ''' </summary>
    <Column(Storage:="_模數", DbType:="SmallMoney NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._模數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property
    Private _配件型別 As Byte
    ''' <summary>
    ''' This is a TinyInt code column, compared and stored like the other Byte properties.
    ''' </summary>
    <Column(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> _
    Public Property 配件型別() As Byte
        Get
            Return Me._配件型別
        End Get
        Set(ByVal value As Byte)
            If ((Me._配件型別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._配件型別 = value
                Me.SendPropertyChanged("配件型別")
            End If
        End Set
    End Property
    Private _產品編號 As String
    ''' <summary>
    ''' This is up to 100 Unicode characters and NOT NULL, so it must be assigned before a new row
    ''' is submitted.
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
    Private _產品品名 As String
    ''' <summary>
    ''' This is optional text up to 100 Unicode characters.
    ''' </summary>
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
    ''' <summary>
    ''' This is optional text up to 16 Unicode characters.
    ''' </summary>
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
    Private _客戶代號 As String
    ''' <summary>
    ''' This is non-Unicode, NOT NULL and 8 characters at most. It shares the width of 廠商代號 but is a
    ''' separate column.
    ''' </summary>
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
    ''' <summary>
    ''' This is NOT NULL, so a new object's default of Nothing must be replaced before submit.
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
    Private _訂單號碼 As String
    ''' <summary>
    ''' This is text, not a number, so sorting by it is by characters: "10" comes before "9".
    ''' </summary>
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
    Private _訂單量 As Integer
    ''' <summary>
    ''' This is a separate Int column from 訂單數量 further down, and the two are not kept in step by
    ''' this class.
    ''' </summary>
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
    Private _D13採購量 As Integer
    ''' <summary>
    ''' This is independent of 採購量 below. Each has its own column and notice name.
    ''' </summary>
    <Column(Storage:="_D13採購量", DbType:="Int NOT NULL")> _
    Public Property D13採購量() As Integer
        Get
            Return Me._D13採購量
        End Get
        Set(ByVal value As Integer)
            If ((Me._D13採購量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property
    Private _長mm As Decimal
    ''' <summary>
    ''' Decimal(9,2) holds up to seven integer digits and two decimals, so 9,999,999.99 is the
    ''' largest value. 寬mm and 高mm use the same type.
    ''' </summary>
    <Column(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 長mm() As Decimal
        Get
            Return Me._長mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._長mm = value) = False) Then
                Me.SendPropertyChanging()
                Me._長mm = value
                Me.SendPropertyChanged("長mm")
            End If
        End Set
    End Property
    Private _寬mm As Decimal
    ''' <summary>
    ''' This has the same Decimal(9,2) mapping as 長mm. Equal values differing only in trailing zeros
    ''' raise no event.
    ''' </summary>
    <Column(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 寬mm() As Decimal
        Get
            Return Me._寬mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._寬mm = value) = False) Then
                Me.SendPropertyChanging()
                Me._寬mm = value
                Me.SendPropertyChanged("寬mm")
            End If
        End Set
    End Property
    Private _高mm As Decimal
    ''' <summary>
    ''' This is the third dimension column and is compared by Decimal value like the other two.
    ''' </summary>
    <Column(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 高mm() As Decimal
        Get
            Return Me._高mm
        End Get
        Set(ByVal value As Decimal)
            If ((Me._高mm = value) = False) Then
                Me.SendPropertyChanging()
                Me._高mm = value
                Me.SendPropertyChanged("高mm")
            End If
        End Set
    End Property
    Private _批號 As String
    ''' <summary>
    ''' This is optional text up to 30 Unicode characters.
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
    Private _訂單數量 As Integer
    ''' <summary>
    ''' This is NOT NULL and defaults to 0, separate from 訂單量.
    ''' </summary>
    <Column(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
    Public Property 訂單數量() As Integer
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property
    Private _庫存數量 As Integer
    ''' <summary>
    ''' This is a plain Int with no lower bound enforced here, so negative values are accepted and
    ''' stored.
    ''' </summary>
    <Column(Storage:="_庫存數量", DbType:="Int NOT NULL")> _
    Public Property 庫存數量() As Integer
        Get
            Return Me._庫存數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._庫存數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property
    Private _出庫存 As Integer
    ''' <summary>
    ''' This is another NOT NULL count. Nothing in this class relates it to 庫存數量.
    ''' </summary>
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
    Private _採購量 As Integer
    ''' <summary>
    ''' This is stored separately from D13採購量.
    ''' </summary>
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
    Private _生產成本 As Single
    ''' <summary>
    ''' This is a Real column with the same exact Single equality, including the NaN case described
    ''' for 成本單價1.
    ''' </summary>
    <Column(Storage:="_生產成本", DbType:="Real NOT NULL")> _
    Public Property 生產成本() As Single
        Get
            Return Me._生產成本
        End Get
        Set(ByVal value As Single)
            If ((Me._生產成本 = value) = False) Then
                Me.SendPropertyChanging()
                Me._生產成本 = value
                Me.SendPropertyChanged("生產成本")
            End If
        End Set
    End Property
    Private _對應數量 As String
    ''' <summary>
    ''' This is stored as text up to 10 non-Unicode characters, so numeric meaning, if any, is left
    ''' to the reader.
    ''' </summary>
    <Column(Storage:="_對應數量", DbType:="VarChar(10)")> _
    Public Property 對應數量() As String
        Get
            Return Me._對應數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._對應數量, value) = False) Then
                Me.SendPropertyChanging()
                Me._對應數量 = value
                Me.SendPropertyChanged("對應數量")
            End If
        End Set
    End Property
    Private _損耗至少 As Integer
    ''' <summary>
    ''' This is a NOT NULL Int, defaulting to 0, like 損耗大於.
    ''' </summary>
    <Column(Storage:="_損耗至少", DbType:="Int NOT NULL")> _
    Public Property 損耗至少() As Integer
        Get
            Return Me._損耗至少
        End Get
        Set(ByVal value As Integer)
            If ((Me._損耗至少 = value) = False) Then
                Me.SendPropertyChanging()
                Me._損耗至少 = value
                Me.SendPropertyChanged("損耗至少")
            End If
        End Set
    End Property
    Private _損耗大於 As Integer
    ''' <summary>
    ''' This is independent of 損耗至少. No check here keeps the two in any order.
    ''' </summary>
    <Column(Storage:="_損耗大於", DbType:="Int NOT NULL")> _
    Public Property 損耗大於() As Integer
        Get
            Return Me._損耗大於
        End Get
        Set(ByVal value As Integer)
            If ((Me._損耗大於 = value) = False) Then
                Me.SendPropertyChanging()
                Me._損耗大於 = value
                Me.SendPropertyChanged("損耗大於")
            End If
        End Set
    End Property
    Private _損耗比率 As String
    ''' <summary>
    ''' The ratio is text, not a number, so "5%" and "0.05" are both accepted as they are.
    ''' </summary>
    <Column(Storage:="_損耗比率", DbType:="VarChar(10)")> _
    Public Property 損耗比率() As String
        Get
            Return Me._損耗比率
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._損耗比率, value) = False) Then
                Me.SendPropertyChanging()
                Me._損耗比率 = value
                Me.SendPropertyChanged("損耗比率")
            End If
        End Set
    End Property
    Private _訂單日期 As Date
    ''' <summary>
    ''' A non-nullable Date starts at Date.MinValue, 0001-01-01, which lies inside the SQL Date
    ''' range. An unset value is therefore inserted as that day rather than failing.
    ''' </summary>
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
    ''' <summary>
    ''' This has the same NOT NULL Date mapping as 訂單日期. A time part, if set, is not kept by the
    ''' column.
    ''' </summary>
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
    Private _單位 As String
    ''' <summary>
    ''' This unit holds at most 4 Unicode characters.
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
    Private _訂單備註 As String
    ''' <summary>
    ''' This is an optional remark up to 50 Unicode characters.
    ''' </summary>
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
    Private _服務業務 As Integer
    ''' <summary>
    ''' This is an Int column. No Association is declared, so looking up what the number refers to
    ''' needs a separate query.
    ''' </summary>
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
    Private _助理業務 As Integer
    ''' <summary>
    ''' This is mapped like 服務業務, as a plain NOT NULL Int.
    ''' </summary>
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
    Private _BOM開立 As Boolean
    ''' <summary>
    ''' This is a Bit flag, defaulting to False.
    ''' </summary>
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
    Private _模 As Decimal
    ''' <summary>
    ''' This Decimal(9,2) column is separate from 模數. 模S reads 模數, so changing 模 leaves 模S
    ''' unchanged.
    ''' </summary>
    <Column(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 模() As Decimal
        Get
            Return Me._模
        End Get
        Set(ByVal value As Decimal)
            If ((Me._模 = value) = False) Then
                Me.SendPropertyChanging()
                Me._模 = value
                Me.SendPropertyChanged("模")
            End If
        End Set
    End Property
    Private _高图 As String
    ''' <summary>
    ''' This holds at most 2 Unicode characters and may be Nothing.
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
    Private _低图 As String
    ''' <summary>
    ''' This has the same 2-character limit as 高图 but is an independent column.
    ''' </summary>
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
    Private _ID As System.Nullable(Of Integer)
    ''' <summary>
    ''' Despite its name, this is a nullable non-key column. Row identity comes from D39序號 alone.
    ''' </summary>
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
    ''' <summary>
    ''' This is optional text up to 100 Unicode characters.
    ''' </summary>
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
    Private _製作量 As Integer
    ''' <summary>
    ''' This is a NOT NULL Int that defaults to 0.
    ''' </summary>
    <Column(Storage:="_製作量", DbType:="Int NOT NULL")> _
    Public Property 製作量() As Integer
        Get
            Return Me._製作量
        End Get
        Set(ByVal value As Integer)
            If ((Me._製作量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._製作量 = value
                Me.SendPropertyChanged("製作量")
            End If
        End Set
    End Property
    Private _产品类別 As String
    ''' <summary>
    ''' This is optional text up to 16 Unicode characters.
    ''' </summary>
    <Column(Storage:="_产品类別", DbType:="NVarChar(16)")> _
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
    Private _IDA As System.Nullable(Of Integer)
    ''' <summary>
    ''' This is nullable like ID, and equality works the same way: Nothing equals only Nothing.
    ''' </summary>
    <Column(Storage:="_IDA", DbType:="Int")> _
    Public Property IDA() As System.Nullable(Of Integer)
        Get
            Return Me._IDA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._IDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDA = value
                Me.SendPropertyChanged("IDA")
            End If
        End Set
    End Property
    Private _已提料 As Integer
    ''' <summary>
    ''' This is the last mapped column, a NOT NULL Int that defaults to 0.
    ''' </summary>
    <Column(Storage:="_已提料", DbType:="Int NOT NULL")> _
    Public Property 已提料() As Integer
        Get
            Return Me._已提料
        End Get
        Set(ByVal value As Integer)
            If ((Me._已提料 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已提料 = value
                Me.SendPropertyChanged("已提料")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is Overridable, so a subclass can add work to every setter's pre-write step by
    ''' overriding it. Skipping the base call stops both the tracker and listeners from seeing the
    ''' change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate VB generates for the event. Checking it for
        ' Nothing skips raising when nothing is subscribed.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, VA13工單生產.emptyChangingEventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Each call builds a new args object carrying the property name, unlike the shared empty args
    ''' used for PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' This is read-only with no Column attribute, so it is never stored, and LINQ to SQL cannot
    ''' translate it inside a query. Use it only on loaded objects. It passes the raw 廠商代號 field to
    ''' Data_東莞_廠商代號_X on every read, with no caching.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    ''' <summary>
    ''' Both the code and the short name go to Data_東莞_廠商簡稱_X. Changing either one raises a notice
    ''' only under that column's own name, never under 廠商.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property
    ''' <summary>
    ''' The raw 進度 byte is handed to Data_Module.Data_進度東莞 each time the property is read.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 進度S() As String
        Get
            Return Data_Module.Data_進度東莞(_進度)
        End Get
    End Property
    ''' <summary>
    ''' The custom format drops trailing zeros and keeps at most four decimals, which matches
    ''' SmallMoney's scale. For example, 12.5000 gives "12.5", 3.0000 gives "3", and 0 gives "0",
    ''' because the leading 0 forces one integer digit.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 模S() As String
        Get
            Return _模數.ToString("#0.####")
        End Get
    End Property
End Class
End Namespace
