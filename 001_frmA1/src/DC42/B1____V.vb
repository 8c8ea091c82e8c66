' Maps each row of the database object Paper.B1紙張採購V onto an instance through LINQ to SQL
' attributes, with one private storage field per column and a public property over it. Every
' mapped setter runs the same sequence: compare the incoming value with the stored one, call
' SendPropertyChanging, assign the field, then call SendPropertyChanged with the property's own
' name. A setter does nothing when the value is unchanged. Read-only unmapped properties at the
' end derive display text and a numeric code from the stored fields on each read, passing them to
' helpers and conversions defined outside this class.
Imports System.Data.Linq.Mapping

Imports System.ComponentModel
Namespace DC42
    ''' <summary>
    ''' LINQ to SQL builds its SELECT, INSERT, UPDATE and DELETE statements against this
    ''' schema-qualified name, so renaming the database object means changing this string as well; a
    ''' DataContext's GetTable(Of B1紙張採購V) yields instances of this class filled from that object.
    ''' </summary>
    <Table(Name:="Paper.B1紙張採購V")>
  Public Class B1紙張採購V
        Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "StorageField"
        ''' <summary>
        ''' Each field below is named in a Column attribute's Storage argument, so LINQ to SQL
        ''' writes loaded values straight into these fields rather than through the setters; loading
        ''' a row therefore raises no change events and does not mark the instance as modified.
        ''' </summary>
        Private _採購序號 As Int32
        ''' <summary>
        ''' String fields start as Nothing in a new instance, including those mapped to NOT NULL
        ''' columns, so code creating a row for insert must assign every such column first.
        ''' </summary>
        Private _客戶代號 As [String]
        Private _廠商代號 As [String]
        ''' <summary>
        ''' Byte fields mapped to TinyInt share the same 0 to 255 range, so any Byte value fits the
        ''' column without loss.
        ''' </summary>
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        ''' <summary>
        ''' A Nullable date holding Nothing is stored as SQL NULL; a DateTime with a value is
        ''' written as that value.
        ''' </summary>
        Private _採購日期 As System.Nullable(Of DateTime)
        Private _採購人員 As Int32
        Private _採購狀態 As Byte
        Private _送達日期 As System.Nullable(Of DateTime)
        Private _送達時間 As [String]
        Private _送達地點 As [String]
        Private _磅數 As [String]
        Private _紙別 As [String]
        Private _尺寸 As [String]
        Private _基重 As [String]
        ''' <summary>
        ''' Backs a Decimal(9,4) column, which holds at most five digits before the point and four
        ''' after, so 12345.6789 fits while 123456 cannot be stored.
        ''' </summary>
        Private _令重 As Decimal
        Private _價別 As Byte
        ''' <summary>
        ''' Boolean fields map to Bit columns; False is written as 0 and True as 1.
        ''' </summary>
        Private _捲筒 As Boolean
        Private _總長米數 As Int32
        Private _總平方米 As Decimal
        ''' <summary>
        ''' SmallMoney columns keep four decimal places within roughly plus or minus 214,748.3647, a
        ''' far narrower range than the .NET Decimal held here, so larger values cannot be stored in
        ''' these columns.
        ''' </summary>
        Private _成本單價1 As Decimal
        Private _成本牌價1 As Decimal
        ''' <summary>
        ''' Money columns use the same four decimal places as SmallMoney but a much wider range, so
        ''' amounts here may exceed what the SmallMoney price fields can hold.
        ''' </summary>
        Private _成本金額1 As Decimal
        Private _成本單價2 As Decimal
        Private _成本牌價2 As Decimal
        Private _成本金額2 As Decimal
        Private _成本單價3 As Decimal
        Private _成本牌價3 As Decimal
        Private _成本金額3 As Decimal
        Private _成本單價 As Decimal
        Private _成本牌價 As Decimal
        Private _成本金額 As Decimal
        Private _折扣 As Int32
        Private _張數 As Int32
        Private _單位 As Byte
        ''' <summary>
        ''' Backs a Char(4) column, which is fixed width: SQL Server pads shorter values with
        ''' trailing spaces, so "12" is read back as "12" followed by two spaces and will not
        ''' compare equal to the unpadded string.
        ''' </summary>
        Private _應付月份 As [String]
        Private _應付關帳 As Boolean
        Private _應付沖銷 As Boolean
        Private _備註 As [String]
        Private _工作說明 As [String]
        Private _客戶簡稱 As [String]
        Private _廠商簡稱 As [String]
        Private _統一編號 As [String]
        Private _發票抬頭 As [String]
        ''' <summary>
        ''' Nothing here means SQL NULL, which is why this field, unlike the TinyInt NOT NULL ones,
        ''' is a Nullable(Of Byte).
        ''' </summary>
        Private _結帳日 As System.Nullable(Of Byte)
        Private _採購姓名 As [String]
        ''' <summary>
        ''' 幣別S reads .Value on this field, so it needs a value whenever 幣別S is read.
        ''' </summary>
        Private _帳款幣別 As System.Nullable(Of Byte)
        Private _數量單位 As [String]
        Private _規格尺寸 As [String]
        Private _廠商寶號 As [String]
        Private _電話 As [String]
        Private _傳真 As [String]
        Private _接洽人員 As [String]
        Private _採購備註 As [String]
        Private _修改日期 As System.Nullable(Of DateTime)
        Private _修改人員 As [String]
        Private _記帳 As Boolean
        Private _簽核人員 As Int32
        Private _簽核日期 As System.Nullable(Of DateTime)
        Private _簽核姓名 As [String]
        Private _報價姓名 As [String]
        Private _交貨日 As System.Nullable(Of DateTime)
        Private _工單編號 As [String]
        Private _數量令張 As [String]
        Private _已對 As Boolean
        ''' <summary>
        ''' Converted to display text by 進度S below.
        ''' </summary>
        Private _進度 As Byte
        Private _到貨量 As Int32
        Private _在途量 As Int32
        Private _入庫量 As Int32
        Private _備品 As Int32
        Private _可付款 As Boolean
        Private _紙別序號 As Int32
        Private _基本價 As Int32
        Private _到貨金額 As Decimal
        Private _單張價 As Decimal
        Private _已付款 As Boolean
        ''' <summary>
        ''' Same VarChar(8) width as _廠商代號 but nullable, so it can hold Nothing where _廠商代號 cannot
        ''' be stored as NULL.
        ''' </summary>
        Private _付款廠代 As [String]

#End Region

        ''' <summary>
        ''' Leaves every field at its default (0, False or Nothing); LINQ to SQL needs a public
        ''' parameterless constructor to create instances while materializing query results before
        ''' it fills the storage fields.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' As the primary key, this value lets a DataContext's identity cache return the same
        ''' instance for the same key across queries, and it forms the WHERE clause of generated
        ''' UPDATE and DELETE statements. With no IsDbGenerated flag, the value assigned here is the
        ''' one sent on insert. 條碼號 is derived from it.
        ''' </summary>
        <Column(Storage:="_採購序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property 採購序號() As Int32
            Get
                Return Me._採購序號
            End Get
            Set(ByVal value As Int32)
                ' Value comparison: assigning 42 when the field already holds 42 skips both
                ' notifications, so rewriting an unchanged value never marks the row as modified.
                If ((Me._採購序號 = value) _
                            = False) Then
                    ' Must come before the assignment: a tracking DataContext copies the row's
                    ' original values when it receives this event, and raising it after the field
                    ' changes would record the new value as the original and lose the change.
                    Me.SendPropertyChanging()
                    Me._採購序號 = value
                    ' The literal must match the property name exactly; renaming the property
                    ' without updating this string would leave bound controls watching a name that
                    ' is never raised.
                    Me.SendPropertyChanged("採購序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar is a non-Unicode column, so characters outside the database code page may not
        ''' survive a round trip, unlike the NVarChar columns elsewhere in this class.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As [String]
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As [String])
                ' The shared String.Equals accepts Nothing on either side and compares ordinally
                ' and case-sensitively, so changing "ab" to "AB", or Nothing to an empty string,
                ' counts as a change and raises both events.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 廠商代號() As [String]
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) allows values up to 999.99; a third decimal place is rounded or rejected by
        ''' the database rather than by this property.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality compares numeric value, not scale: setting 5.00 when 5.0 is
                ' stored counts as no change, so no event fires and the stored 5.0 is kept.
                If ((Me._營業稅率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Date column holds no time of day, so any time part set here is dropped when the row is
        ''' saved and is missing when it is read back.
        ''' </summary>
        <Column(Storage:="_採購日期", DbType:="Date")> Public Property 採購日期() As System.Nullable(Of DateTime)
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                ' Nullable Equals treats two Nothing values as equal, so clearing an already empty
                ' date raises nothing, while changing Nothing to a date, or a date to Nothing,
                ' counts as a change.
                If (Me._採購日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Column(Storage:="_採購人員", DbType:="Int NOT NULL")> Public Property 採購人員() As Int32
            Get
                Return Me._採購人員
            End Get
            Set(ByVal value As Int32)
                If ((Me._採購人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 採購狀態S converts this byte to text on each read; setting it raises PropertyChanged only
        ''' under this property's name.
        ''' </summary>
        <Column(Storage:="_採購狀態", DbType:="TinyInt NOT NULL")> Public Property 採購狀態() As Byte
            Get
                Return Me._採購狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._採購狀態 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._採購狀態 = value
                    Me.SendPropertyChanged("採購狀態")
                End If
            End Set
        End Property

        <Column(Storage:="_送達日期", DbType:="Date")> Public Property 送達日期() As System.Nullable(Of DateTime)
            Get
                Return Me._送達日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._送達日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送達日期 = value
                    Me.SendPropertyChanged("送達日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar lengths count characters, not bytes, so at most eight characters of any script
        ''' fit here.
        ''' </summary>
        <Column(Storage:="_送達時間", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 送達時間() As [String]
            Get
                Return Me._送達時間
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._送達時間, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送達時間 = value
                    Me.SendPropertyChanged("送達時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Fourteen characters at most; longer text is not cut short here and cannot be stored in
        ''' the column.
        ''' </summary>
        <Column(Storage:="_送達地點", DbType:="NVarChar(14) NOT NULL", CanBeNull:=False)> Public Property 送達地點() As [String]
            Get
                Return Me._送達地點
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._送達地點, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送達地點 = value
                    Me.SendPropertyChanged("送達地點")
                End If
            End Set
        End Property

        <Column(Storage:="_磅數", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 磅數() As [String]
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Column(Storage:="_紙別", DbType:="NVarChar(14) NOT NULL", CanBeNull:=False)> Public Property 紙別() As [String]
            Get
                Return Me._紙別
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._紙別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別 = value
                    Me.SendPropertyChanged("紙別")
                End If
            End Set
        End Property

        <Column(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=False)> Public Property 尺寸() As [String]
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_基重", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 基重() As [String]
            Get
                Return Me._基重
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._基重, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基重 = value
                    Me.SendPropertyChanged("基重")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds four decimal places, more than the two in 營業稅率 and 總平方米.
        ''' </summary>
        <Column(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")> Public Property 令重() As Decimal
            Get
                Return Me._令重
            End Get
            Set(ByVal value As Decimal)
                If ((Me._令重 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._令重 = value
                    Me.SendPropertyChanged("令重")
                End If
            End Set
        End Property

        <Column(Storage:="_價別", DbType:="TinyInt NOT NULL")> Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set(ByVal value As Byte)
                If ((Me._價別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Boolean compares by value, so setting the current value again raises nothing.
        ''' </summary>
        <Column(Storage:="_捲筒", DbType:="Bit NOT NULL")> Public Property 捲筒() As Boolean
            Get
                Return Me._捲筒
            End Get
            Set(ByVal value As Boolean)
                If ((Me._捲筒 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._捲筒 = value
                    Me.SendPropertyChanged("捲筒")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Whole numbers only; no code in this class derives 總平方米 from this length or from any
        ''' other field.
        ''' </summary>
        <Column(Storage:="_總長米數", DbType:="Int NOT NULL")> Public Property 總長米數() As Int32
            Get
                Return Me._總長米數
            End Get
            Set(ByVal value As Int32)
                If ((Me._總長米數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總長米數 = value
                    Me.SendPropertyChanged("總長米數")
                End If
            End Set
        End Property

        <Column(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")> Public Property 總平方米() As Decimal
            Get
                Return Me._總平方米
            End Get
            Set(ByVal value As Decimal)
                If ((Me._總平方米 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總平方米 = value
                    Me.SendPropertyChanged("總平方米")
                End If
            End Set
        End Property

        ''' <summary>
        ''' First of three numbered price and amount trios, followed by an unnumbered trio; no
        ''' setter here recomputes any other property, so a caller changing one price or amount must
        ''' keep the related amounts consistent itself.
        ''' </summary>
        <Column(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")> Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")> Public Property 成本牌價1() As Decimal
            Get
                Return Me._成本牌價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價1 = value
                    Me.SendPropertyChanged("成本牌價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not computed from 成本單價1 or 成本牌價1 anywhere in this class; it changes only when assigned.
        ''' </summary>
        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")> Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")> Public Property 成本牌價2() As Decimal
            Get
                Return Me._成本牌價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價2 = value
                    Me.SendPropertyChanged("成本牌價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")> Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        <Column(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")> Public Property 成本牌價3() As Decimal
            Get
                Return Me._成本牌價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價3 = value
                    Me.SendPropertyChanged("成本牌價3")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Independent of the numbered trios above; setting 成本單價1 to 成本單價3 leaves this value as it
        ''' was.
        ''' </summary>
        <Column(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")> Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Column(Storage:="_成本牌價", DbType:="SmallMoney NOT NULL")> Public Property 成本牌價() As Decimal
            Get
                Return Me._成本牌價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價 = value
                    Me.SendPropertyChanged("成本牌價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' As with the numbered amounts, nothing here sums or copies other fields into this one.
        ''' </summary>
        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An integer column, so fractional values cannot be stored here.
        ''' </summary>
        <Column(Storage:="_折扣", DbType:="Int NOT NULL")> Public Property 折扣() As Int32
            Get
                Return Me._折扣
            End Get
            Set(ByVal value As Int32)
                If ((Me._折扣 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property

        <Column(Storage:="_張數", DbType:="Int NOT NULL")> Public Property 張數() As Int32
            Get
                Return Me._張數
            End Get
            Set(ByVal value As Int32)
                If ((Me._張數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        <Column(Storage:="_單位", DbType:="TinyInt NOT NULL")> Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set(ByVal value As Byte)
                If ((Me._單位 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable and fixed width; comparing a value read from the database with an unpadded
        ''' string of fewer than four characters raises change events even when the content looks
        ''' the same.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> Public Property 應付月份() As [String]
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Flags mapped to Bit NOT NULL default to False in a new instance and are never Nothing.
        ''' </summary>
        <Column(Storage:="_應付關帳", DbType:="Bit NOT NULL")> Public Property 應付關帳() As Boolean
            Get
                Return Me._應付關帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._應付關帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應付關帳 = value
                    Me.SendPropertyChanged("應付關帳")
                End If
            End Set
        End Property

        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> Public Property 應付沖銷() As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._應付沖銷 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL with CanBeNull False: this property is expected to hold a string, possibly
        ''' empty, rather than Nothing when the row is saved.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> Public Property 備註() As [String]
            Get
                Return Me._備註
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> Public Property 工作說明() As [String]
            Get
                Return Me._工作說明
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._工作說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No CanBeNull argument, so this column is nullable and Nothing is written as SQL NULL.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As [String]
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As [String]
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(20), non-Unicode like the other code columns.
        ''' </summary>
        <Column(Storage:="_統一編號", DbType:="VarChar(20)")> Public Property 統一編號() As [String]
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._統一編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")> Public Property 發票抬頭() As [String]
            Get
                Return Me._發票抬頭
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._發票抬頭, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing here is stored as SQL NULL.
        ''' </summary>
        <Column(Storage:="_結帳日", DbType:="TinyInt")> Public Property 結帳日() As System.Nullable(Of Byte)
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As System.Nullable(Of Byte))
                If (Me._結帳日.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        <Column(Storage:="_採購姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> Public Property 採購姓名() As [String]
            Get
                Return Me._採購姓名
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._採購姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購姓名 = value
                    Me.SendPropertyChanged("採購姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 幣別S calls .Value on this field, so 幣別S can be read only after this property holds a
        ''' value.
        ''' </summary>
        <Column(Storage:="_帳款幣別", DbType:="TinyInt")> Public Property 帳款幣別() As System.Nullable(Of Byte)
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

        <Column(Storage:="_數量單位", DbType:="NVarChar(20)")> Public Property 數量單位() As [String]
            Get
                Return Me._數量單位
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._數量單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量單位 = value
                    Me.SendPropertyChanged("數量單位")
                End If
            End Set
        End Property

        <Column(Storage:="_規格尺寸", DbType:="NVarChar(80)")> Public Property 規格尺寸() As [String]
            Get
                Return Me._規格尺寸
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._規格尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._規格尺寸 = value
                    Me.SendPropertyChanged("規格尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")> Public Property 廠商寶號() As [String]
            Get
                Return Me._廠商寶號
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._廠商寶號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商寶號 = value
                    Me.SendPropertyChanged("廠商寶號")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> Public Property 電話() As [String]
            Get
                Return Me._電話
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(32)")> Public Property 傳真() As [String]
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX) puts no practical length limit on this text, unlike the sized columns
        ''' elsewhere.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> Public Property 接洽人員() As [String]
            Get
                Return Me._接洽人員
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._接洽人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same unlimited length as 接洽人員 but NOT NULL, so it needs a string before saving.
        ''' </summary>
        <Column(Storage:="_採購備註", DbType:="NVarChar(MAX) NOT NULL", CanBeNull:=False)> Public Property 採購備註() As [String]
            Get
                Return Me._採購備註
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._採購備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購備註 = value
                    Me.SendPropertyChanged("採購備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime rounds to the nearest minute, so seconds set here do not survive a save
        ''' and reload, and a reloaded value may differ from the one assigned.
        ''' </summary>
        <Column(Storage:="_修改日期", DbType:="SmallDateTime")> Public Property 修改日期() As System.Nullable(Of DateTime)
            Get
                Return Me._修改日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._修改日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._修改日期 = value
                    Me.SendPropertyChanged("修改日期")
                End If
            End Set
        End Property

        <Column(Storage:="_修改人員", DbType:="NVarChar(12)")> Public Property 修改人員() As [String]
            Get
                Return Me._修改人員
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._修改人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._修改人員 = value
                    Me.SendPropertyChanged("修改人員")
                End If
            End Set
        End Property

        <Column(Storage:="_記帳", DbType:="Bit NOT NULL")> Public Property 記帳() As Boolean
            Get
                Return Me._記帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._記帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._記帳 = value
                    Me.SendPropertyChanged("記帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL, so a new instance holds 0 here until it is assigned.
        ''' </summary>
        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> Public Property 簽核人員() As Int32
            Get
                Return Me._簽核人員
            End Get
            Set(ByVal value As Int32)
                If ((Me._簽核人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Minute precision like 修改日期; a value read back may differ by seconds from the one
        ''' assigned.
        ''' </summary>
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> Public Property 簽核日期() As System.Nullable(Of DateTime)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> Public Property 簽核姓名() As [String]
            Get
                Return Me._簽核姓名
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._簽核姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核姓名 = value
                    Me.SendPropertyChanged("簽核姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_報價姓名", DbType:="NVarChar(14)")> Public Property 報價姓名() As [String]
            Get
                Return Me._報價姓名
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._報價姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Date-only column like 採購日期; the time of day is dropped when the row is saved.
        ''' </summary>
        <Column(Storage:="_交貨日", DbType:="Date")> Public Property 交貨日() As System.Nullable(Of DateTime)
            Get
                Return Me._交貨日
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._交貨日.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._交貨日 = value
                    Me.SendPropertyChanged("交貨日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(12) NOT NULL: up to twelve non-Unicode characters.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> Public Property 工單編號() As [String]
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as free text rather than a number, so no arithmetic is done on it here.
        ''' </summary>
        <Column(Storage:="_數量令張", DbType:="NVarChar(30)")> Public Property 數量令張() As [String]
            Get
                Return Me._數量令張
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._數量令張, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量令張 = value
                    Me.SendPropertyChanged("數量令張")
                End If
            End Set
        End Property

        <Column(Storage:="_已對", DbType:="Bit NOT NULL")> Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已對 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 進度S passes this byte to a helper each time it is read.
        ''' </summary>
        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> Public Property 進度() As Byte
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
        ''' The quantity properties below are independent integers; no code in this class checks or
        ''' keeps any relation among them.
        ''' </summary>
        <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> Public Property 到貨量() As Int32
            Get
                Return Me._到貨量
            End Get
            Set(ByVal value As Int32)
                If ((Me._到貨量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._到貨量 = value
                    Me.SendPropertyChanged("到貨量")
                End If
            End Set
        End Property

        <Column(Storage:="_在途量", DbType:="Int NOT NULL")> Public Property 在途量() As Int32
            Get
                Return Me._在途量
            End Get
            Set(ByVal value As Int32)
                If ((Me._在途量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._在途量 = value
                    Me.SendPropertyChanged("在途量")
                End If
            End Set
        End Property

        <Column(Storage:="_入庫量", DbType:="Int NOT NULL")> Public Property 入庫量() As Int32
            Get
                Return Me._入庫量
            End Get
            Set(ByVal value As Int32)
                If ((Me._入庫量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._入庫量 = value
                    Me.SendPropertyChanged("入庫量")
                End If
            End Set
        End Property

        <Column(Storage:="_備品", DbType:="Int NOT NULL")> Public Property 備品() As Int32
            Get
                Return Me._備品
            End Get
            Set(ByVal value As Int32)
                If ((Me._備品 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._備品 = value
                    Me.SendPropertyChanged("備品")
                End If
            End Set
        End Property

        <Column(Storage:="_可付款", DbType:="Bit NOT NULL")> Public Property 可付款() As Boolean
            Get
                Return Me._可付款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可付款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._可付款 = value
                    Me.SendPropertyChanged("可付款")
                End If
            End Set
        End Property

        <Column(Storage:="_紙別序號", DbType:="Int NOT NULL")> Public Property 紙別序號() As Int32
            Get
                Return Me._紙別序號
            End Get
            Set(ByVal value As Int32)
                If ((Me._紙別序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別序號 = value
                    Me.SendPropertyChanged("紙別序號")
                End If
            End Set
        End Property

        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> Public Property 基本價() As Int32
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Int32)
                If ((Me._基本價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL, so it defaults to 0 in a new instance.
        ''' </summary>
        <Column(Storage:="_到貨金額", DbType:="Money NOT NULL")> Public Property 到貨金額() As Decimal
            Get
                Return Me._到貨金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._到貨金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._到貨金額 = value
                    Me.SendPropertyChanged("到貨金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money column, four decimal places.
        ''' </summary>
        <Column(Storage:="_單張價", DbType:="Money NOT NULL")> Public Property 單張價() As Decimal
            Get
                Return Me._單張價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單張價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單張價 = value
                    Me.SendPropertyChanged("單張價")
                End If
            End Set
        End Property

        <Column(Storage:="_已付款", DbType:="Bit NOT NULL")> Public Property 已付款() As Boolean
            Get
                Return Me._已付款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已付款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已付款 = value
                    Me.SendPropertyChanged("已付款")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable VarChar(8), same width as 廠商代號.
        ''' </summary>
        <Column(Storage:="_付款廠代", DbType:="VarChar(8)")> Public Property 付款廠代() As [String]
            Get
                Return Me._付款廠代
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._付款廠代, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款廠代 = value
                    Me.SendPropertyChanged("付款廠代")
                End If
            End Set
        End Property

#Region "INotifyPropertyChanged Members"
        ''' <summary>
        ''' VB backs each event with a hidden delegate field, here PropertyChangingEvent, that stays
        ''' Nothing until a handler attaches.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' One shared instance carries String.Empty as the property name, so a PropertyChanging
        ''' handler cannot tell which property is about to change; reusing it avoids allocating
        ''' event args on every setter call.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Called by every mapped setter before the field changes; an override must still raise
        ''' PropertyChanging, or a tracking DataContext never records original values and the change
        ''' may not be saved.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Skips raising the event when no handler is attached, for example on an instance
            ' never handed to a tracking DataContext or bound to a control.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called after each assignment with the setter's literal property name; an override must
        ''' keep that order.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Allocates new arguments per call because each notice carries its own property
                ' name, unlike the shared changing arguments.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
#End Region


        ''' <summary>
        ''' The read-only properties below have no Column attribute, so LINQ to SQL neither loads
        ''' nor saves them; each is recomputed on every read, and no setter raises PropertyChanged
        ''' under their names. RefreshProperties(Repaint) and Bindable(True) affect only designers
        ''' and property grids.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 代號() As String
            Get
                ' Passes only the stored 廠商代號 to the external helper, so its result follows that
                ' field alone.
                Return Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 廠商() As String
            Get
                ' Depends on both 廠商代號 and 廠商簡稱; either field may be Nothing when it reaches the
                ' helper, 廠商簡稱 because its column is nullable.
                Return Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 幣別S() As String
            Get
                ' Reading .Value on a Nullable that holds Nothing throws
                ' InvalidOperationException, so this property can be read only when 帳款幣別 has a
                ' value; otherwise the byte is converted to EI_中心幣別 and its ToString text is
                ' returned.
                Return CType(Me._帳款幣別.Value, EI_中心幣別).ToString
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 採購狀態S() As String
            Get
                ' Converts the stored byte to E1_採購狀態 with CType and returns its ToString text;
                ' the field is a plain Byte, so this never meets Nothing.
                Return CType(_採購狀態, E1_採購狀態).ToString
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 進度S() As String
            Get
                ' Text comes entirely from the external helper given the current byte.
                Return Data_進度東莞(Me._進度)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> Public ReadOnly Property 條碼號() As Integer
            Get
                ' Adds a fixed offset to the key: 採購序號 12345 gives 800012345. Int32 tops out at
                ' 2147483647, so under VB's default overflow checking a 採購序號 above 1347483647
                ' makes this addition throw OverflowException.
                Return 800000000 + Me._採購序號
            End Get
        End Property
    End Class
End Namespace
