' Maps one row of the LINQ to SQL table East.VH42訂金明细 onto an object with change notification.
' Each Column property wraps one private field, and its setter follows the same path: compare the
' new value with the stored one, call SendPropertyChanging, write the field, then call
' SendPropertyChanged with the property's name. When the value is unchanged, neither event is
' raised. The only read-only member, 已付, is computed from the 付款序號 field through the IsNull helper
' from the imported Vic.VFunction namespace, and it is not mapped to a column.
Imports Vic.VFunction
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC66
''' <summary>
''' The Table attribute ties the class to that table name. Together with the Column attributes
''' below, it lets a LINQ to SQL DataContext materialize, track and save instances. Because every
''' Column names a Storage field, the DataContext reads and writes those private fields directly
''' when loading rows. That bypasses the setters, so loading raises no change events.
''' </summary>
<Table(Name:="East.VH42訂金明细")> _
Public Class VH42訂金明细
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every PropertyChanging
    ''' event. Handlers of that event therefore learn only that this object is about to change, not
    ''' which property. That is enough for a change tracker that snapshots the whole object before
    ''' the first write.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Storage for the only primary-key column (see the D38序號 attribute). A new instance holds 0
    ''' here until it is assigned.
    ''' </summary>
    Private _D38序號 As Integer

    Private _條碼號 As Integer

    Private _D27序號 As System.Nullable(Of Integer)

    Private _採購單號 As String

    ''' <summary>
    ''' Nullable because the mapped SmallDateTime column allows NULL; Nothing stands for a database
    ''' NULL.
    ''' </summary>
    Private _發出日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Decimal paired with a Money NOT NULL column. The database keeps four decimal places, so a
    ''' value such as 1.23456 comes back as 1.2346.
    ''' </summary>
    Private _採購量 As Decimal

    Private _財務對帳 As System.Nullable(Of Boolean)

    Private _D39序號 As Integer

    Private _計價公式 As Integer

    Private _工單編號 As String

    Private _工單組別 As System.Nullable(Of Integer)

    Private _D13序號 As System.Nullable(Of Integer)

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    ''' <summary>
    ''' Single paired with a Real column, so only about seven significant digits survive. For
    ''' example, 16777217 is stored as 16777216.
    ''' </summary>
    Private _成本單價 As Single

    Private _採購金額 As System.Nullable(Of Decimal)

    Private _X42序號B As System.Nullable(Of Integer)

    Private _出庫存 As System.Nullable(Of Integer)

    Private _到貨量 As Integer

    Private _入庫量 As Integer

    Private _在途量 As Integer

    Private _基本價 As System.Nullable(Of Integer)

    Private _訂配件 As System.Nullable(Of Boolean)

    Private _轉採購 As System.Nullable(Of Boolean)

    Private _轉發外 As System.Nullable(Of Boolean)

    Private _工單名稱 As String

    Private _特徵急件 As System.Nullable(Of Boolean)

    Private _特徵重做 As System.Nullable(Of Boolean)

    Private _業務 As System.Nullable(Of Integer)

    ''' <summary>
    ''' Byte matches TinyInt, so the range is 0 to 255 on both sides.
    ''' </summary>
    Private _進度 As Byte

    Private _摘要 As String

    Private _可庫存 As System.Nullable(Of Boolean)

    Private _單位 As String

    Private _製程名稱 As String

    Private _品圖 As System.Nullable(Of Boolean)

    Private _配件分類 As String

    Private _訂單數量 As System.Nullable(Of Integer)

    Private _低图 As String

    Private _高图 As String

    Private _ID As System.Nullable(Of Integer)

    Private _到貨金額 As System.Nullable(Of Decimal)

    Private _單張價 As Single

    Private _付現金 As System.Nullable(Of Boolean)

    Private _付款廠代 As String

    Private _X42序號 As Integer

    Private _訂單ID As Integer

    Private _統計ID As System.Nullable(Of Integer)

    Private _D11序號 As System.Nullable(Of Integer)

    Private _币別 As String

    Private _簡稱左 As String

    Private _訂金金額 As Decimal

    ''' <summary>
    ''' A non-nullable Date. A new instance holds Date.MinValue until it is set, and that value is
    ''' what gets written if nothing assigns it.
    ''' </summary>
    Private _訂金日期 As Date

    Private _應付月份 As String

    Private _簽核人員 As Integer

    Private _簽核姓名 As String

    Private _簽核日期 As System.Nullable(Of Date)

    Private _付款序號 As System.Nullable(Of Integer)

    Private _年 As String

    Private _年月 As String

    Private _匯率 As System.Nullable(Of Single)

    ''' <summary>
    ''' A single Char mapped to a VarChar(1) NOT NULL column. A new instance holds ChrW(0) until it
    ''' is set.
    ''' </summary>
    Private _分帳 As Char

    Private _稅別 As System.Nullable(Of Byte)

    Private _稅率 As System.Nullable(Of Decimal)

    Private _未稅 As System.Nullable(Of Single)

    Private _稅额 As System.Nullable(Of Single)

    Private _总额 As System.Nullable(Of Single)

    Private _未稅RMB As System.Nullable(Of Single)

    Private _稅额RMB As System.Nullable(Of Single)

    Private _总额RMB As System.Nullable(Of Single)


    ''' <summary>
    ''' Only calls the base constructor. Every field keeps its type default: 0 for numbers, Nothing
    ''' for strings and nullables, Date.MinValue for the date, ChrW(0) for the Char. Callers must
    ''' fill the NOT NULL columns before the row is inserted.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes this the identity the DataContext uses to match the object to its row for
    ''' updates and deletes. No other property carries the flag, so this single integer is the whole
    ''' key.
    ''' </summary>
    <Column(Storage:="_D38序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
Public Property D38序號() As Integer
        Get
            Return Me._D38序號
        End Get
        Set(ByVal value As Integer)
            ' For non-nullable value types, plain = is enough to detect a change. For example,
            ' assigning 5 when the field already holds 5 makes the condition False, and the setter
            ' does nothing.
            If ((Me._D38序號 = value) _
                        = False) Then
                ' PropertyChanging must be raised before the field is overwritten, so a tracker
                ' listening to it can still read the old value. Swapping this call with the
                ' assignment would hand the tracker the new value as the original.
                Me.SendPropertyChanging()
                Me._D38序號 = value
                Me.SendPropertyChanged("D38序號")
            End If
        End Set
    End Property

    <Column(Storage:="_條碼號", DbType:="Int NOT NULL")> _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set(ByVal value As Integer)
            If ((Me._條碼號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' From here on, Nullable values are compared with Equals rather than =. In VB, = on a Nullable
    ''' yields Nothing when either side is Nothing, and an If on Nothing does not run its body.
    ''' Using =, a change from Nothing to 3 or from 3 to Nothing would therefore never be stored.
    ''' With Equals, Nothing.Equals(Nothing) is True and Nothing.Equals(3) is False.
    ''' </summary>
    <Column(Storage:="_D27序號", DbType:="Int")> _
    Public Property D27序號() As System.Nullable(Of Integer)
        Get
            Return Me._D27序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_D27序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NChar(10) is fixed-length, so the database pads shorter values with spaces. A value written
    ''' as "P01" comes back as "P01" followed by seven spaces. The ordinal String.Equals in the
    ''' setter then treats "P01" and the padded text as different, and raises both events.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10)")> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            ' The Shared String.Equals accepts Nothing on either side without throwing. It
            ' compares ordinally and is case-sensitive: "abc" against "ABC" counts as a change,
            ' and so does Nothing against an empty string.
            If (String.Equals(Me._採購單號, value) = False) Then
                Me.SendPropertyChanging()
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only whole minutes. A value with seconds is rounded to the nearest
    ''' minute when saved, so the value read back can differ from the one assigned.
    ''' </summary>
    <Column(Storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As System.Nullable(Of Date)
        Get
            Return Me._發出日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (_發出日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The NOT NULL Money column matches the non-nullable Decimal, so a new instance writes 0 here
    ''' unless the property is set.
    ''' </summary>
    <Column(Storage:="_採購量", DbType:="Money NOT NULL")> _
Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._採購量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    <Column(Storage:="_財務對帳", DbType:="Bit")> _
    Public Property 財務對帳() As System.Nullable(Of Boolean)
        Get
            Return Me._財務對帳
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_財務對帳.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._財務對帳 = value
                Me.SendPropertyChanged("財務對帳")
            End If
        End Set
    End Property

    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    <Column(Storage:="_計價公式", DbType:="Int NOT NULL")> _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價公式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(12) limits the column to 12 characters. A longer string is accepted by the property
    ''' but is rejected by the database when changes are submitted.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="NVarChar(12)")> _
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

    <Column(Storage:="_工單組別", DbType:="Int")> _
Public Property 工單組別() As System.Nullable(Of Integer)
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_工單組別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    <Column(Storage:="_D13序號", DbType:="Int")> _
    Public Property D13序號() As System.Nullable(Of Integer)
        Get
            Return Me._D13序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_D13序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) is a non-Unicode column, and the limit of 8 is counted in the database's
    ''' code-page bytes. Characters outside that code page may not survive storage.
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

    ''' <summary>
    ''' Comparing Single values with = is an exact bit-level test, with one exception: NaN never
    ''' equals NaN. Assigning NaN over NaN therefore raises both events every time.
    ''' </summary>
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    <Column(Storage:="_採購金額", DbType:="Money")> _
Public Property 採購金額() As System.Nullable(Of Decimal)
        Get
            Return Me._採購金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (_採購金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shares its name root with the non-nullable X42序號 property further down but maps a separate
    ''' nullable column. The class does not relate the two values in any way.
    ''' </summary>
    <Column(Storage:="_X42序號B", DbType:="Int")> _
   Public Property X42序號B() As System.Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_X42序號B.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    <Column(Storage:="_出庫存", DbType:="Int")> _
    Public Property 出庫存() As System.Nullable(Of Integer)
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_出庫存.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 到貨量, 入庫量 and 在途量 are independent NOT NULL integers. Nothing in this class keeps any sum or
    ''' difference among them consistent; each is stored exactly as assigned.
    ''' </summary>
    <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._到貨量 = value
                Me.SendPropertyChanged("到貨量")
            End If
        End Set
    End Property

    <Column(Storage:="_入庫量", DbType:="Int NOT NULL")> _
   Public Property 入庫量() As Integer
        Get
            Return Me._入庫量
        End Get
        Set(ByVal value As Integer)
            If ((Me._入庫量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._入庫量 = value
                Me.SendPropertyChanged("入庫量")
            End If
        End Set
    End Property

    <Column(Storage:="_在途量", DbType:="Int NOT NULL")> _
   Public Property 在途量() As Integer
        Get
            Return Me._在途量
        End Get
        Set(ByVal value As Integer)
            If ((Me._在途量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._在途量 = value
                Me.SendPropertyChanged("在途量")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DbType:="Int")> _
   Public Property 基本價() As System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_基本價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    <Column(Storage:="_訂配件", DbType:="Bit")> _
   Public Property 訂配件() As System.Nullable(Of Boolean)
        Get
            Return Me._訂配件
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_訂配件.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property

    <Column(Storage:="_轉採購", DbType:="Bit")> _
   Public Property 轉採購() As System.Nullable(Of Boolean)
        Get
            Return Me._轉採購
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_轉採購.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    <Column(Storage:="_轉發外", DbType:="Bit")> _
   Public Property 轉發外() As System.Nullable(Of Boolean)
        Get
            Return Me._轉發外
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_轉發外.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property

    <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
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

    <Column(Storage:="_特徵急件", DbType:="Bit")> _
   Public Property 特徵急件() As System.Nullable(Of Boolean)
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_特徵急件.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵重做", DbType:="Bit")> _
   Public Property 特徵重做() As System.Nullable(Of Boolean)
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_特徵重做.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Column(Storage:="_業務", DbType:="Int")> _
   Public Property 業務() As System.Nullable(Of Integer)
        Get
            Return Me._業務
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_業務.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter compares Byte values directly. Assigning anything outside 0 to 255 fails in the
    ''' conversion to Byte before the setter runs.
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
   Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4000) is the longest fixed length allowed for a Unicode column, so summaries longer
    ''' than 4000 characters are rejected when submitted.
    ''' </summary>
    <Column(Storage:="_摘要", DbType:="NVarChar(4000)")> _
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

    <Column(Storage:="_可庫存", DbType:="Bit")> _
   Public Property 可庫存() As System.Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_可庫存.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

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

    ''' <summary>
    ''' Besides NOT NULL in the DbType, CanBeNull:=False tells LINQ to SQL the column cannot hold
    ''' NULL. The constructor leaves this field as Nothing, so it must be assigned before an insert
    ''' is submitted.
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

    <Column(Storage:="_品圖", DbType:="Bit")> _
   Public Property 品圖() As System.Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_品圖.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    <Column(Storage:="_配件分類", DbType:="NVarChar(20)")> _
   Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._配件分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單數量", DbType:="Int")> _
   Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_訂單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 低图 and 高图 are two-character NVarChar columns that are stored and compared exactly like the
    ''' other strings. No member here interprets their contents.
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

    ''' <summary>
    ''' Despite its name, this is an ordinary nullable column, not the key. Identity comes from
    ''' D38序號 only.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int")> _
   Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_到貨金額", DbType:="Money")> _
   Public Property 到貨金額() As System.Nullable(Of Decimal)
        Get
            Return Me._到貨金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (_到貨金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨金額 = value
                Me.SendPropertyChanged("到貨金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real NOT NULL mapped to a non-nullable Single, so a new instance saves 0 here unless the
    ''' property is set.
    ''' </summary>
    <Column(Storage:="_單張價", DbType:="Real NOT NULL")> _
   Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set(ByVal value As Single)
            If ((Me._單張價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單張價 = value
                Me.SendPropertyChanged("單張價")
            End If
        End Set
    End Property

    <Column(Storage:="_付現金", DbType:="Bit")> _
   Public Property 付現金() As System.Nullable(Of Boolean)
        Get
            Return Me._付現金
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (_付現金.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._付現金 = value
                Me.SendPropertyChanged("付現金")
            End If
        End Set
    End Property

    <Column(Storage:="_付款廠代", DbType:="VarChar(8)")> _
   Public Property 付款廠代() As String
        Get
            Return Me._付款廠代
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款廠代, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款廠代 = value
                Me.SendPropertyChanged("付款廠代")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The non-nullable counterpart of X42序號B. Its column is NOT NULL, so an unassigned instance
    ''' writes 0.
    ''' </summary>
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
   Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
   Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Column(Storage:="_統計ID", DbType:="Int")> _
   Public Property 統計ID() As System.Nullable(Of Integer)
        Get
            Return Me._統計ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_統計ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    <Column(Storage:="_D11序號", DbType:="Int")> _
   Public Property D11序號() As System.Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_D11序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3) holds at most three single-byte characters. The property stores whatever string
    ''' it receives without checking or normalizing its case.
    ''' </summary>
    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
   Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    <Column(Storage:="_簡稱左", DbType:="NVarChar(12)")> _
   Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱左, value) = False) Then
                Me.SendPropertyChanging()
                Me._簡稱左 = value
                Me.SendPropertyChanged("簡稱左")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One of the few NOT NULL money amounts in the row. It is a Decimal like 採購量, not a Single
    ''' like the tax totals below.
    ''' </summary>
    <Column(Storage:="_訂金金額", DbType:="Money NOT NULL")> _
   Public Property 訂金金額() As Decimal
        Get
            Return Me._訂金金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._訂金金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂金金額 = value
                Me.SendPropertyChanged("訂金金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' For a non-nullable Date, &lt;&gt; is equivalent to the = ... = False pattern used elsewhere.
    ''' It compares ticks, so a value carrying a time of day counts as different from the same day
    ''' at midnight, even though the Date column keeps only the day.
    ''' </summary>
    <Column(Storage:="_訂金日期", DbType:="Date NOT NULL")> _
   Public Property 訂金日期() As Date
        Get
            Return Me._訂金日期
        End Get
        Set(ByVal value As Date)
            If (_訂金日期 <> value) Then
                Me.SendPropertyChanging()
                Me._訂金日期 = value
                Me.SendPropertyChanged("訂金日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed-length and, like 製程名稱, flagged CanBeNull:=False. It has to be set before
    ''' insert, and values shorter than four characters come back padded with spaces.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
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

    ''' <summary>
    ''' Integer NOT NULL, so a new instance records 0 here until a value is assigned. The nullable
    ''' 簽核日期 and the 簽核姓名 string are kept separately and are not filled in from this value.
    ''' </summary>
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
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

    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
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

    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
   Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (_簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 付款序號 also feeds the computed 已付 property below. Setting it raises PropertyChanged only for
    ''' "付款序號", not for "已付".
    ''' </summary>
    <Column(Storage:="_付款序號", DbType:="Int")> _
   Public Property 付款序號() As System.Nullable(Of Integer)
        Get
            Return Me._付款序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (_付款序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._付款序號 = value
                Me.SendPropertyChanged("付款序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Despite their names, 年 and 年月 are VarChar text of lengths 6 and 11, not date types. The
    ''' class never parses or validates them.
    ''' </summary>
    <Column(Storage:="_年", DbType:="VarChar(6)")> _
   Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年, value) = False) Then
                Me.SendPropertyChanging()
                Me._年 = value
                Me.SendPropertyChanged("年")
            End If
        End Set
    End Property

    <Column(Storage:="_年月", DbType:="VarChar(11)")> _
   Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me.SendPropertyChanging()
                Me._年月 = value
                Me.SendPropertyChanged("年月")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 匯率 is a nullable Single mapped to Real. No member of this class multiplies any amount by it;
    ''' the RMB amounts further down are stored exactly as assigned.
    ''' </summary>
    <Column(Storage:="_匯率", DbType:="Real")> _
   Public Property 匯率() As System.Nullable(Of Single)
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_匯率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Char is compared with = and sent to a one-character VarChar column. A new, unassigned
    ''' instance holds ChrW(0).
    ''' </summary>
    <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
   Public Property 分帳() As Char
        Get
            Return Me._分帳
        End Get
        Set(ByVal value As Char)
            If ((Me._分帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._分帳 = value
                Me.SendPropertyChanged("分帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Byte matches the nullable TinyInt. Nothing stands for NULL, and Equals keeps the
    ''' Nothing-to-value changes detectable.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt")> _
   Public Property 稅別() As System.Nullable(Of Byte)
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (_稅別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) allows three digits before the point and two after, so values range up to
    ''' 999.99. SQL Server rounds extra decimals when storing, so 5.125 comes back as 5.13, and
    ''' anything of 1000 or more is rejected.
    ''' </summary>
    <Column(Storage:="_稅率", DbType:="Decimal(5,2)")> _
   Public Property 稅率() As System.Nullable(Of Decimal)
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (_稅率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅率 = value
                Me.SendPropertyChanged("稅率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 未稅, 稅额 and 总额 are nullable Singles on Real columns. No member here checks that 未稅 plus 稅额
    ''' equals 总额, or that 稅额 matches 稅率.
    ''' </summary>
    <Column(Storage:="_未稅", DbType:="Real")> _
   Public Property 未稅() As System.Nullable(Of Single)
        Get
            Return Me._未稅
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_未稅.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未稅 = value
                Me.SendPropertyChanged("未稅")
            End If
        End Set
    End Property

    <Column(Storage:="_稅额", DbType:="Real")> _
   Public Property 稅额() As System.Nullable(Of Single)
        Get
            Return Me._稅额
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_稅额.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅额 = value
                Me.SendPropertyChanged("稅额")
            End If
        End Set
    End Property

    <Column(Storage:="_总额", DbType:="Real")> _
   Public Property 总额() As System.Nullable(Of Single)
        Get
            Return Me._总额
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_总额.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._总额 = value
                Me.SendPropertyChanged("总额")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 未稅RMB, 稅额RMB and 总额RMB are stored independently of their unsuffixed counterparts and of 匯率.
    ''' Each is a separate nullable Real column kept exactly as assigned.
    ''' </summary>
    <Column(Storage:="_未稅RMB", DbType:="Real")> _
   Public Property 未稅RMB() As System.Nullable(Of Single)
        Get
            Return Me._未稅RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_未稅RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未稅RMB = value
                Me.SendPropertyChanged("未稅RMB")
            End If
        End Set
    End Property

    <Column(Storage:="_稅额RMB", DbType:="Real")> _
   Public Property 稅额RMB() As System.Nullable(Of Single)
        Get
            Return Me._稅额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_稅额RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅额RMB = value
                Me.SendPropertyChanged("稅额RMB")
            End If
        End Set
    End Property

    <Column(Storage:="_总额RMB", DbType:="Real")> _
   Public Property 总额RMB() As System.Nullable(Of Single)
        Get
            Return Me._总额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (_总额RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._总额RMB = value
                Me.SendPropertyChanged("总额RMB")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Raised by SendPropertyChanging before every actual field write, always with the shared
    ''' empty-name arguments.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised by SendPropertyChanged after every actual field write, carrying the name of the
    ''' property that changed.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Overridable, so a subclass can extend it. An override that does not call this base version
    ''' stops PropertyChanging from reaching listeners, and a change tracker relying on that event
    ''' would then miss modifications.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates behind the PropertyChanging
        ' event. It is Nothing while no handler is attached, and then nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, this one allocates new arguments on each call. That way
    ''' every handler receives the exact property name, for example "採購量" after that property's
    ''' setter stores a new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Bindable(True) exposes the property to data binding, and RefreshProperties.Repaint asks
    ''' designers and property grids to redraw after it changes. The property has no Column
    ''' attribute, so LINQ to SQL neither saves it nor can translate it inside a query run against
    ''' the database. Because no event names 已付, bound consumers must re-read it after 付款序號 changes.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 已付() As Boolean
        Get
            ' Reads the raw field rather than the property, passing it and 0 to IsNull and
            ' comparing the result with 0. For example, a 付款序號 of 15 gives True, and a 付款序號 of 0
            ' gives False.
            Return IsNull(Me._付款序號, 0) <> 0
        End Get
    End Property
End Class
End Namespace
