' Maps each row of the East.VH114已發跟催 table or view to one object for LINQ to SQL. Each column has
' one private field and one Column-mapped property, and five read-only display properties are
' computed from those fields. When LINQ to SQL loads a row it writes the fields directly through
' the Storage names, so loading raises no events. Later assignments go through the setters. Each
' setter compares old and new values and, only on a real change, calls SendPropertyChanging,
' stores the value, then calls SendPropertyChanged with the column's name. The DataContext relies
' on that order to track edits, and it identifies each object by D27序號.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC65
''' <summary>
''' The name includes the schema East, so queries go to East.VH114已發跟催 whatever the class is called;
''' renaming the class does not move the mapping.
''' </summary>
<Table(Name:="East.VH114已發跟催")>
Public Class VH114已發跟催
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One args object serves every PropertyChanging raise of every instance, since the property
    ''' name is always empty. No setter allocates for it, but a listener cannot learn from it which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each Column attribute names its backing field in Storage, so LINQ to SQL fills these fields
    ''' directly and the string in the attribute must change together with any field rename.
    ''' </summary>
    Private _D27序號 As Integer

    ''' <summary>
    ''' Backs an NChar(10) column, which the database returns padded with trailing spaces to ten
    ''' characters.
    ''' </summary>
    Private _採購單號 As String

    Private _條碼號 As Integer

    Private _採購人員 As Integer

    ''' <summary>
    ''' Nullable fields back columns that allow NULL; Nothing here corresponds to NULL in the
    ''' database.
    ''' </summary>
    Private _採購日期 As System.Nullable(Of Date)

    Private _D39序號 As Integer

    Private _發出日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Byte fields back TinyInt columns, so the range is 0 to 255 on both sides.
    ''' </summary>
    Private _進度 As Byte

    Private _採購量 As Decimal

    Private _廠商簡稱 As String

    Private _計價公式 As Integer

    Private _工單編號 As String

    Private _工單組別 As System.Nullable(Of Integer)

    Private _D13序號 As System.Nullable(Of Integer)

    Private _廠商代號 As String

    Private _營業稅別 As Byte

    Private _營業稅率 As Decimal

    Private _帳款幣別 As Byte

    Private _採購備註 As String

    Private _付款備註 As String

    ''' <summary>
    ''' Single backs the Real column and keeps about seven significant digits, so a value assigned
    ''' here may be stored as its nearest float rather than exactly.
    ''' </summary>
    Private _成本單價 As Single

    Private _採購金額 As System.Nullable(Of Decimal)

    Private _天數 As System.Nullable(Of Integer)

    Private _X42序號B As System.Nullable(Of Integer)

    Private _訂單量 As System.Nullable(Of Integer)

    Private _損耗量 As System.Nullable(Of Integer)

    Private _D13採購量 As System.Nullable(Of Integer)

    Private _檢驗方式 As String

    Private _送貨樓層 As String

    Private _應到日期 As System.Nullable(Of Date)

    Private _庫存數量 As System.Nullable(Of Decimal)

    Private _出庫存 As System.Nullable(Of Integer)

    Private _到貨量 As Integer

    Private _入庫量 As Integer

    Private _在途量 As Integer

    Private _基本價 As System.Nullable(Of Integer)

    Private _訂配件 As Boolean

    Private _轉採購 As Boolean

    Private _轉發外 As Boolean

    Private _工單名稱 As String

    Private _特徵急件 As Boolean

    Private _特徵重做 As Boolean

    Private _業務 As System.Nullable(Of Integer)

    Private _摘要 As String

    Private _可庫存 As System.Nullable(Of Boolean)

    Private _單位 As String

    Private _備品 As Integer

    Private _製程名稱 As String

    Private _品圖 As System.Nullable(Of Boolean)

    Private _配件分類 As String

    Private _訂單數量 As System.Nullable(Of Integer)

    Private _低图 As String

    Private _高图 As String

    Private _币別 As String

    ''' <summary>
    ''' Despite its name, this is a nullable ordinary column and plays no part in identity; D27序號 is
    ''' the key.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _IPQC As Byte

    Private _單張價 As Single

    Private _X42序號 As Integer

    Private _訂單ID As Integer

    Private _統計ID As System.Nullable(Of Integer)

    Private _D11序號 As System.Nullable(Of Integer)

    ''' <summary>
    ''' Always raised with the shared empty-name args before a mapped property changes. LINQ to SQL
    ''' subscribes to it to keep the object's original values before the first edit.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a mapped property changes, carrying the column's property name; the five
    ''' computed properties at the end never appear in it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create one object per row. Every field
    ''' starts at its type default, so a new object holds 0, False or Nothing until set, including
    ''' the string fields of NOT NULL columns.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The only IsPrimaryKey column. Within one DataContext, rows with the same D27序號 come back as
    ''' the same object, and updates find their row by this value.
    ''' </summary>
    <Column(Storage:="_D27序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property D27序號() As Integer
        Get
            Return Me._D27序號
        End Get
        Set
            ' A same-value assignment skips both events, so setting a column to what it already
            ' holds never marks the object as changed; 0 to 0 does nothing, while 0 to 5 raises
            ' both events.
            If ((Me._D27序號 = value)  _
                        = false) Then
                ' This must run before the store. The change tracker reacts to it by keeping the
                ' current values as originals, so raising it after the assignment would record the
                ' new value as original and the edit would not count as a change.
                Me.SendPropertyChanging
                Me._D27序號 = value
                ' The literal must match the property name, because bindings and listeners match
                ' on this string.
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=false tells LINQ to SQL the column rejects NULL, but the field itself is still
    ''' Nothing on a new object until it is assigned.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively. Nothing to Nothing is no change, while Nothing to "A" is one. A
            ' value loaded as "A" padded to ten characters differs from "A", so assigning the
            ' trimmed text raises both events.
            If (String.Equals(Me._採購單號, value) = false) Then
                Me.SendPropertyChanging
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    <Column(Storage:="_條碼號", DbType:="Int NOT NULL")>  _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set
            If ((Me._條碼號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    <Column(Storage:="_採購人員", DbType:="Int NOT NULL")>  _
    Public Property 採購人員() As Integer
        Get
            Return Me._採購人員
        End Get
        Set
            If ((Me._採購人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購人員 = value
                Me.SendPropertyChanged("採購人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps whole minutes only, so seconds assigned here are lost on save and a
    ''' reload returns a value that differs from the assigned one.
    ''' </summary>
    <Column(Storage:="_採購日期", DbType:="SmallDateTime")>  _
    Public Property 採購日期() As System.Nullable(Of Date)
        Get
            Return Me._採購日期
        End Get
        Set
            ' Nullable Equals is safe on an empty value. Nothing compared with Nothing is equal,
            ' Nothing compared with any date is not, and two dates compare including their time
            ' part.
            If (Me._採購日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購日期 = value
                Me.SendPropertyChanged("採購日期")
            End If
        End Set
    End Property

    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set
            If ((Me._D39序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    <Column(Storage:="_發出日期", DbType:="SmallDateTime")>  _
    Public Property 發出日期() As System.Nullable(Of Date)
        Get
            Return Me._發出日期
        End Get
        Set
            If (Me._發出日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set
            If ((Me._進度 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places; the Decimal field can hold more, and the extra digits only
    ''' meet that limit when the row is saved.
    ''' </summary>
    <Column(Storage:="_採購量", DbType:="Money NOT NULL")>  _
    Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set
            ' Decimal equality ignores scale, so changing 10.5 to 10.50 counts as no change and
            ' raises no events.
            If ((Me._採購量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not check the twelve-character limit; a longer string is accepted here and
    ''' meets the limit only when sent to the database.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also read by 計價公式S, which converts this number for display.
    ''' </summary>
    <Column(Storage:="_計價公式", DbType:="Int NOT NULL")>  _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set
            If ((Me._計價公式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    <Column(Storage:="_工單編號", DbType:="NVarChar(12)")>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單組別", DbType:="Int")>  _
    Public Property 工單組別() As System.Nullable(Of Integer)
        Get
            Return Me._工單組別
        End Get
        Set
            If (Me._工單組別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    <Column(Storage:="_D13序號", DbType:="Int")>  _
    Public Property D13序號() As System.Nullable(Of Integer)
        Get
            Return Me._D13序號
        End Get
        Set
            If (Me._D13序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable VarChar(8) column. 廠號 reads it, and 廠商 reads it together with 廠商簡稱.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            If ((Me._營業稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most three digits before the point and two after; 5.00 fits, 1234.5
    ''' does not.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            If ((Me._營業稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set
            If ((Me._帳款幣別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    <Column(Storage:="_採購備註", DbType:="NVarChar(200)")>  _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set
            If (String.Equals(Me._採購備註, value) = false) Then
                Me.SendPropertyChanging
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property

    <Column(Storage:="_付款備註", DbType:="NVarChar(100)")>  _
    Public Property 付款備註() As String
        Get
            Return Me._付款備註
        End Get
        Set
            If (String.Equals(Me._付款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._付款備註 = value
                Me.SendPropertyChanged("付款備註")
            End If
        End Set
    End Property

    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")>  _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set
            ' Single equality is exact. NaN never equals itself, so assigning NaN raises both
            ' events on every assignment, even when NaN is already stored.
            If ((Me._成本單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money column, so Nothing and 0 are different values and switching between them
    ''' raises events.
    ''' </summary>
    <Column(Storage:="_採購金額", DbType:="Money")>  _
    Public Property 採購金額() As System.Nullable(Of Decimal)
        Get
            Return Me._採購金額
        End Get
        Set
            If (Me._採購金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property

    <Column(Storage:="_天數", DbType:="Int")>  _
    Public Property 天數() As System.Nullable(Of Integer)
        Get
            Return Me._天數
        End Get
        Set
            If (Me._天數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property

    <Column(Storage:="_X42序號B", DbType:="Int")>  _
    Public Property X42序號B() As System.Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set
            If (Me._X42序號B.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單量", DbType:="Int")>  _
    Public Property 訂單量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單量
        End Get
        Set
            If (Me._訂單量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    <Column(Storage:="_損耗量", DbType:="Int")>  _
    Public Property 損耗量() As System.Nullable(Of Integer)
        Get
            Return Me._損耗量
        End Get
        Set
            If (Me._損耗量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._損耗量 = value
                Me.SendPropertyChanged("損耗量")
            End If
        End Set
    End Property

    <Column(Storage:="_D13採購量", DbType:="Int")>  _
    Public Property D13採購量() As System.Nullable(Of Integer)
        Get
            Return Me._D13採購量
        End Get
        Set
            If (Me._D13採購量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property

    <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")>  _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set
            If (String.Equals(Me._檢驗方式, value) = false) Then
                Me.SendPropertyChanging
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")>  _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set
            If (String.Equals(Me._送貨樓層, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date column stores no time of day, so a time set here is dropped in the database and a
    ''' reload returns midnight of that day.
    ''' </summary>
    <Column(Storage:="_應到日期", DbType:="Date")>  _
    Public Property 應到日期() As System.Nullable(Of Date)
        Get
            Return Me._應到日期
        End Get
        Set
            If (Me._應到日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._應到日期 = value
                Me.SendPropertyChanged("應到日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(38,4) keeps four decimal places; extra decimal digits assigned here apply only in
    ''' memory until the row is saved.
    ''' </summary>
    <Column(Storage:="_庫存數量", DbType:="Decimal(38,4)")>  _
    Public Property 庫存數量() As System.Nullable(Of Decimal)
        Get
            Return Me._庫存數量
        End Get
        Set
            If (Me._庫存數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property

    <Column(Storage:="_出庫存", DbType:="Int")>  _
    Public Property 出庫存() As System.Nullable(Of Integer)
        Get
            Return Me._出庫存
        End Get
        Set
            If (Me._出庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 到貨量, 入庫量 and 在途量 are separate NOT NULL columns; this class never derives one from the
    ''' others.
    ''' </summary>
    <Column(Storage:="_到貨量", DbType:="Int NOT NULL")>  _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set
            If ((Me._到貨量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._到貨量 = value
                Me.SendPropertyChanged("到貨量")
            End If
        End Set
    End Property

    <Column(Storage:="_入庫量", DbType:="Int NOT NULL")>  _
    Public Property 入庫量() As Integer
        Get
            Return Me._入庫量
        End Get
        Set
            If ((Me._入庫量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._入庫量 = value
                Me.SendPropertyChanged("入庫量")
            End If
        End Set
    End Property

    <Column(Storage:="_在途量", DbType:="Int NOT NULL")>  _
    Public Property 在途量() As Integer
        Get
            Return Me._在途量
        End Get
        Set
            If ((Me._在途量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._在途量 = value
                Me.SendPropertyChanged("在途量")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DbType:="Int")>  _
    Public Property 基本價() As System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set
            If (Me._基本價.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so this column has only two states.
    ''' </summary>
    <Column(Storage:="_訂配件", DbType:="Bit NOT NULL")>  _
    Public Property 訂配件() As Boolean
        Get
            Return Me._訂配件
        End Get
        Set
            If ((Me._訂配件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property

    <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")>  _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set
            If ((Me._轉採購 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    <Column(Storage:="_轉發外", DbType:="Bit NOT NULL")>  _
    Public Property 轉發外() As Boolean
        Get
            Return Me._轉發外
        End Get
        Set
            If ((Me._轉發外 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property

    <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set
            If (String.Equals(Me._工單名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set
            If ((Me._特徵急件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Column(Storage:="_業務", DbType:="Int")>  _
    Public Property 業務() As System.Nullable(Of Integer)
        Get
            Return Me._業務
        End Get
        Set
            If (Me._業務.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    <Column(Storage:="_摘要", DbType:="NVarChar(4000)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit gives three states (True, False and Nothing), and a move from Nothing to False
    ''' counts as a change.
    ''' </summary>
    <Column(Storage:="_可庫存", DbType:="Bit")>  _
    Public Property 可庫存() As System.Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set
            If (Me._可庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    <Column(Storage:="_備品", DbType:="Int NOT NULL")>  _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set
            If ((Me._備品 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NOT NULL column of at most eight characters; as with the other strings, the setter does
    ''' not check the length.
    ''' </summary>
    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_品圖", DbType:="Bit")>  _
    Public Property 品圖() As System.Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set
            If (Me._品圖.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    <Column(Storage:="_配件分類", DbType:="NVarChar(20)")>  _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set
            If (String.Equals(Me._配件分類, value) = false) Then
                Me.SendPropertyChanging
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單數量", DbType:="Int")>  _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    <Column(Storage:="_低图", DbType:="NVarChar(2)")>  _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set
            If (String.Equals(Me._低图, value) = false) Then
                Me.SendPropertyChanging
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    <Column(Storage:="_高图", DbType:="NVarChar(2)")>  _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set
            If (String.Equals(Me._高图, value) = false) Then
                Me.SendPropertyChanging
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A text column of up to three non-Unicode characters, separate from the Byte column 帳款幣別;
    ''' this class does not keep the two in step.
    ''' </summary>
    <Column(Storage:="_币別", DbType:="VarChar(3)")>  _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set
            If (String.Equals(Me._币別, value) = false) Then
                Me.SendPropertyChanging
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    <Column(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also read by IPQCS, which converts this byte for display.
    ''' </summary>
    <Column(Storage:="_IPQC", DbType:="TinyInt NOT NULL")>  _
    Public Property IPQC() As Byte
        Get
            Return Me._IPQC
        End Get
        Set
            If ((Me._IPQC = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._IPQC = value
                Me.SendPropertyChanged("IPQC")
            End If
        End Set
    End Property

    <Column(Storage:="_單張價", DbType:="Real NOT NULL")>  _
    Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set
            If ((Me._單張價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單張價 = value
                Me.SendPropertyChanged("單張價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NOT NULL column distinct from the nullable X42序號B above; each has its own setter and
    ''' events.
    ''' </summary>
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")>  _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set
            If ((Me._X42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")>  _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set
            If ((Me._訂單ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Column(Storage:="_統計ID", DbType:="Int")>  _
    Public Property 統計ID() As System.Nullable(Of Integer)
        Get
            Return Me._統計ID
        End Get
        Set
            If (Me._統計ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last mapped column; everything after the two notification helpers is computed and not
    ''' mapped.
    ''' </summary>
    <Column(Storage:="_D11序號", DbType:="Int")>  _
    Public Property D11序號() As System.Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set
            If (Me._D11序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable, so a derived class can extend the notification; every mapped setter calls it
    ''' just before storing a new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB declares behind the event. It is Nothing
        ' when no one has subscribed, and then nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing side, this builds new args on each call, so the listener receives the
    ''' exact property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Not Column-mapped, so LINQ to SQL neither loads nor saves it. Bindable(True) exposes it to
    ''' data binding, and RefreshProperties.Repaint asks property views to redraw when a value
    ''' changes.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 廠號 As String
        Get
            ' Recomputed on every read from the current _廠商代號. No event names 廠號, so after 廠商代號
            ' changes, a binding shows the new text only when it re-reads this property.
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 廠商 As String
        Get
            ' Depends on two fields, so a change to either 廠商代號 or 廠商簡稱 can alter the result, yet
            ' the events name only the column that changed.
            Return Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 進度S As String
        Get
            ' Passes the raw byte from _進度, so the text follows the stored value and is never
            ' cached.
            Return Data_進度東莞(_進度)
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 計價公式S As String
        Get
            ' Converts the stored Integer to EI_計價公式 and formats it with ToString. If EI_計價公式 is
            ' an enum, a number with no matching member prints as digits, so an undefined 99 shows
            ' as "99".
            Return CType(_計價公式, EI_計價公式).ToString
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property IPQCS As String
        Get
            ' Same conversion for the IPQC byte through EI_IPQC, read fresh on each access with no
            ' event of its own.
            Return CType(_IPQC, EI_IPQC).ToString
        End Get
    End Property
End Class
End Namespace
