' Maps one row of the SQL Server table East.VA11工單紙張 to an object that LINQ to SQL can load, track
' and write back. Each mapped property has a private field, and its Column attribute names that
' field as Storage. Every mapped setter follows the same path: compare the new value with the
' field, and only when they differ raise PropertyChanging, store the value, then raise
' PropertyChanged with the property's name. The context listens to PropertyChanging to snapshot
' the row before its first edit, so those three steps must stay in that order for SubmitChanges to
' see an update. Four read-only properties at the end are not mapped; they build display text from
' stored fields each time they are read and raise no notifications of their own.
Option Explicit On
Option Infer Off
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC64
    ''' <summary>
    ''' The Table attribute names a schema-qualified table, so the DataContext must point at a
    ''' database where East.VA11工單紙張 exists. Implementing both notification interfaces lets LINQ to
    ''' SQL wait for the first change before copying a row's original values, instead of copying
    ''' every row it loads.
    ''' </summary>
    <Table(Name:="East.VA11工單紙張")> Public Class VA11工單紙張
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Key field of the row. The mapping has no IsDbGenerated flag, so LINQ to SQL sends
        ''' whatever this field holds on insert; a new object left at its default inserts key 0.
        ''' </summary>
        Private _D39序號 As Integer
        ''' <summary>
        ''' String fields start as Nothing. The setter never checks them against the NOT NULL and
        ''' length rules in the Column attributes, so a Nothing or over-long value is only refused
        ''' when the database receives it.
        ''' </summary>
        Private _工單編號 As String
        Private _工單組別 As Integer
        ''' <summary>
        ''' Nullable fields match nullable columns one to one: Nothing here is a database NULL, not
        ''' zero, and it survives a save and reload as Nothing.
        ''' </summary>
        Private _D11序號 As Integer?
        Private _D13序號 As Integer
        Private _製程順序 As Integer
        ''' <summary>
        ''' Byte fields back TinyInt columns, so both sides hold only 0 through 255.
        ''' </summary>
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As Integer?
        Private _項目 As String
        Private _計價公式 As Byte
        Private _摘要 As String
        ''' <summary>
        ''' Held as a String to match its NVarChar(20) column; nothing in this class parses or
        ''' checks it as a number.
        ''' </summary>
        Private _數量 As String
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _營業稅別 As Byte?
        Private _營業稅率 As Decimal?
        Private _帳款幣別 As Byte?
        Private _完成日期 As Date?
        Private _完成數量 As Integer
        ''' <summary>
        ''' Single fields back Real columns, which are the same 4-byte floating type, so values
        ''' round-trip unchanged; the amount fields beside them use Decimal to match Money.
        ''' </summary>
        Private _成本單價1 As Single
        Private _成本金額1 As Decimal
        Private _成本單價2 As Single
        Private _成本金額2 As Decimal
        Private _成本單價3 As Single
        Private _成本金額3 As Decimal
        Private _注意事項 As String
        Private _付款備註 As String
        Private _現場注意 As String
        Private _進度 As Byte
        Private _成本單價 As Single
        Private _成本金額 As Decimal
        Private _指送 As String
        Private _已對 As Boolean
        ''' <summary>
        ''' Backs a Char(4) column. SQL Server pads shorter values with spaces, so "12" saved here
        ''' reads back as "12" followed by two spaces. Assigning "12" again after a reload then
        ''' counts as a change.
        ''' </summary>
        Private _應付月份 As String
        Private _應付沖銷 As Boolean
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _來紙尺寸 As String
        Private _張數 As Integer?
        Private _基重 As String
        ''' <summary>
        ''' Nullable Decimal fields backed by SmallMoney can only keep values from -214,748.3648 to
        ''' 214,748.3647 with four decimal places, a much smaller range than Decimal itself.
        ''' </summary>
        Private _令重 As Decimal?
        Private _價別 As Byte?
        Private _成本牌價1 As Decimal?
        Private _成本牌價2 As Decimal?
        Private _成本牌價3 As Decimal?
        Private _採購序號 As Integer?
        Private _裁切開數 As Integer?
        Private _裁成張數 As Integer?
        Private _付印尺寸 As String
        Private _折扣 As Integer?
        Private _出庫存 As Integer
        Private _採購量 As Integer
        Private _採購金額 As Decimal
        Private _採購日期 As Date?
        Private _高图 As String
        Private _低图 As String
        Private _用版識別 As Byte
        Private _材料客供 As Boolean
        Private _ID As Integer?
        Private _X42序號B As Integer?
        Private _D47序號 As Integer
        Private _統計ID As Integer?
        Private _IDA As Integer?
        Private _旗標採購 As Boolean
        Private _旗標排程 As Boolean
        ''' <summary>
        ''' Raised from SendPropertyChanging before any mapped field changes; LINQ to SQL subscribes
        ''' when the object is attached to a DataContext.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' Raised after a mapped field has changed, carrying the property's exact name so bound
        ''' controls can refresh that value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' event, so no arguments object is allocated per edit. Listeners learn only which object
        ''' is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' A parameterless constructor lets LINQ to SQL create the object while reading rows.
        ''' Fields start at their type defaults: 0 for numbers, False for Boolean and Nothing for
        ''' strings and nullables.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Primary key, so LINQ to SQL uses it to identify the row in updates and deletes and in
        ''' its identity cache. Changing it on an object the context already tracks is refused by
        ''' LINQ to SQL.
        ''' </summary>
        <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                ' The early comparison keeps a repeated assignment silent. Setting 5 when the
                ' field already holds 5 raises neither event, so no snapshot is taken and bound
                ' controls are not asked to refresh.
                If ((Me._D39序號 = value) = False) Then
                    ' Must run before the field is overwritten. This is the signal on which the
                    ' context copies the row's current values, and after the assignment the old
                    ' value would already be gone.
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    ' The name passed here must match the property name exactly. Binding code
                    ' looks properties up by this text, so a rename without updating the string
                    ' leaves bound controls stale.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' VarChar stores non-Unicode text, unlike the NVarChar columns below, so the database
        ''' collation decides which characters this column can keep.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side and compares ordinally
                ' with case. "ab" replacing "AB" counts as a change, and so does "" replacing
                ' Nothing.
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> Public Property 工單組別() As Integer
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
        ''' Nullable values are compared with Equals rather than =. In VB, = with a Nothing operand
        ''' yields Nothing instead of True or False; Equals treats two Nothings as equal and Nothing
        ''' against 3 as different.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int")> Public Property D11序號() As Integer?
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer?)
                ' With the field holding Nothing and value Nothing, Equals returns True and
                ' nothing is raised; with the field at Nothing and value 0, it returns False and
                ' both events fire.
                If (Me._D11序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property
        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> Public Property D13序號() As Integer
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
        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> Public Property 製程順序() As Integer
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
        ''' <summary>
        ''' Stored as a TinyInt code; this class never checks which values are meaningful, so any
        ''' Byte from 0 to 255 is accepted.
        ''' </summary>
        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> Public Property 製程大綱() As Byte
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
        ''' <summary>
        ''' The column allows 8 characters, but the setter stores longer text without complaint. The
        ''' limit is enforced only when SubmitChanges sends the row.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 製程名稱() As String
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
        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> Public Property 發包方式() As Byte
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
        ''' <summary>
        ''' Boolean fields map to Bit NOT NULL columns and start as False in a new object.
        ''' </summary>
        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> Public Property 進度管理() As Boolean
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
        <Column(Storage:="_項目順序", DbType:="Int")> Public Property 項目順序() As Integer?
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As Integer?)
                If (Me._項目順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property
        <Column(Storage:="_項目", DbType:="NVarChar(10)")> Public Property 項目() As String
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
        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> Public Property 計價公式() As Byte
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
        ''' Largest text column in the row at 160 characters. As with the other strings, the setter
        ''' does not trim or cut values to fit.
        ''' </summary>
        <Column(Storage:="_摘要", DbType:="NVarChar(160)")> Public Property 摘要() As String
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
        <Column(Storage:="_數量", DbType:="NVarChar(20)")> Public Property 數量() As String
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
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號() As String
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
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String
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
        <Column(Storage:="_營業稅別", DbType:="TinyInt")> Public Property 營業稅別() As Byte?
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte?)
                If (Me._營業稅別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal(5,2) holds at most three digits before the point and two after, so 999.99 is the
        ''' largest value. Because Decimal equality ignores trailing zeros, setting 5.00 over 5.0
        ''' raises no events.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")> Public Property 營業稅率() As Decimal?
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal?)
                If (Me._營業稅率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property
        <Column(Storage:="_帳款幣別", DbType:="TinyInt")> Public Property 帳款幣別() As Byte?
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte?)
                If (Me._帳款幣別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The Date column keeps only the calendar day. A time part set here is dropped on save, so
        ''' a reloaded value shows midnight and differs from the one assigned.
        ''' </summary>
        <Column(Storage:="_完成日期", DbType:="Date")> Public Property 完成日期() As Date?
            Get
                Return Me._完成日期
            End Get
            Set(ByVal value As Date?)
                If (Me._完成日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property
        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> Public Property 完成數量() As Integer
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
        ''' <summary>
        ''' Single comparison follows IEEE rules: NaN never equals itself, so assigning NaN over NaN
        ''' still raises both events. Assigning 0 over -0 raises none.
        ''' </summary>
        <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")> Public Property 成本單價1() As Single
            Get
                Return Me._成本單價1
            End Get
            Set(ByVal value As Single)
                If ((Me._成本單價1 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Money maps to Decimal with four decimal places. Setting 1.50 over 1.5 compares equal and
        ''' raises nothing, while any difference in the fourth decimal place does raise both events.
        ''' </summary>
        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> Public Property 成本金額1() As Decimal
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
        <Column(Storage:="_成本單價2", DbType:="Real NOT NULL")> Public Property 成本單價2() As Single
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
        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> Public Property 成本金額2() As Decimal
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
        <Column(Storage:="_成本單價3", DbType:="Real NOT NULL")> Public Property 成本單價3() As Single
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
        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> Public Property 成本金額3() As Decimal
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
        <Column(Storage:="_注意事項", DbType:="NVarChar(200)")> Public Property 注意事項() As String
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
        <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> Public Property 付款備註() As String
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
        <Column(Storage:="_現場注意", DbType:="NVarChar(100)")> Public Property 現場注意() As String
            Get
                Return Me._現場注意
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._現場注意, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._現場注意 = value
                    Me.SendPropertyChanged("現場注意")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Its raw Byte is also the input to 進度S below, but changing it raises a notification only
        ''' under the name 進度.
        ''' </summary>
        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> Public Property 進度() As Byte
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
        <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> Public Property 成本單價() As Single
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
        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> Public Property 成本金額() As Decimal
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
        <Column(Storage:="_指送", DbType:="NVarChar(30)")> Public Property 指送() As String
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
        <Column(Storage:="_已對", DbType:="Bit NOT NULL")> Public Property 已對() As Boolean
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
        ''' <summary>
        ''' Property over the padded Char(4) field. String.Equals does not ignore trailing spaces,
        ''' so padded and unpadded forms of the same text count as different.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> Public Property 應付月份() As String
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
        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> Public Property 應付沖銷() As Boolean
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
        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property
        <Column(Storage:="_紙別名稱", DbType:="NVarChar(100)")> Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property
        <Column(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來紙尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Mapped as a nullable Int. A count of 0 and an absent value stay distinct here, unlike
        ''' the NOT NULL Int columns, which always hold a number.
        ''' </summary>
        <Column(Storage:="_張數", DbType:="Int")> Public Property 張數() As Integer?
            Get
                Return Me._張數
            End Get
            Set(ByVal value As Integer?)
                If (Me._張數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property
        <Column(Storage:="_基重", DbType:="NVarChar(8)")> Public Property 基重() As String
            Get
                Return Me._基重
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._基重, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基重 = value
                    Me.SendPropertyChanged("基重")
                End If
            End Set
        End Property
        ''' <summary>
        ''' SmallMoney column behind a nullable Decimal. A value beyond the SmallMoney range is
        ''' stored here without error and fails only when saved.
        ''' </summary>
        <Column(Storage:="_令重", DbType:="SmallMoney")> Public Property 令重() As Decimal?
            Get
                Return Me._令重
            End Get
            Set(ByVal value As Decimal?)
                If (Me._令重.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._令重 = value
                    Me.SendPropertyChanged("令重")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The raw Byte code behind 價別S. Leaving it as Nothing is allowed by the column but affects
        ''' that display property.
        ''' </summary>
        <Column(Storage:="_價別", DbType:="TinyInt")> Public Property 價別() As Byte?
            Get
                Return Me._價別
            End Get
            Set(ByVal value As Byte?)
                If (Me._價別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property
        ''' <summary>
        ''' One of three parallel SmallMoney values. Each is stored and notified on its own; this
        ''' class keeps no rule tying them to each other or to the Real and Money cost fields above.
        ''' </summary>
        <Column(Storage:="_成本牌價1", DbType:="SmallMoney")> Public Property 成本牌價1() As Decimal?
            Get
                Return Me._成本牌價1
            End Get
            Set(ByVal value As Decimal?)
                If (Me._成本牌價1.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價1 = value
                    Me.SendPropertyChanged("成本牌價1")
                End If
            End Set
        End Property
        <Column(Storage:="_成本牌價2", DbType:="SmallMoney")> Public Property 成本牌價2() As Decimal?
            Get
                Return Me._成本牌價2
            End Get
            Set(ByVal value As Decimal?)
                If (Me._成本牌價2.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價2 = value
                    Me.SendPropertyChanged("成本牌價2")
                End If
            End Set
        End Property
        <Column(Storage:="_成本牌價3", DbType:="SmallMoney")> Public Property 成本牌價3() As Decimal?
            Get
                Return Me._成本牌價3
            End Get
            Set(ByVal value As Decimal?)
                If (Me._成本牌價3.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本牌價3 = value
                    Me.SendPropertyChanged("成本牌價3")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable Int with no relationship mapping. Linking it to any other table is left to the
        ''' queries that use it.
        ''' </summary>
        <Column(Storage:="_採購序號", DbType:="Int")> Public Property 採購序號() As Integer?
            Get
                Return Me._採購序號
            End Get
            Set(ByVal value As Integer?)
                If (Me._採購序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購序號 = value
                    Me.SendPropertyChanged("採購序號")
                End If
            End Set
        End Property
        <Column(Storage:="_裁切開數", DbType:="Int")> Public Property 裁切開數() As Integer?
            Get
                Return Me._裁切開數
            End Get
            Set(ByVal value As Integer?)
                If (Me._裁切開數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property
        <Column(Storage:="_裁成張數", DbType:="Int")> Public Property 裁成張數() As Integer?
            Get
                Return Me._裁成張數
            End Get
            Set(ByVal value As Integer?)
                If (Me._裁成張數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裁成張數 = value
                    Me.SendPropertyChanged("裁成張數")
                End If
            End Set
        End Property
        <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property
        <Column(Storage:="_折扣", DbType:="Int")> Public Property 折扣() As Integer?
            Get
                Return Me._折扣
            End Get
            Set(ByVal value As Integer?)
                If (Me._折扣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL Int, so a new object sends 0 here on insert unless it is set.
        ''' </summary>
        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> Public Property 出庫存() As Integer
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
        <Column(Storage:="_採購量", DbType:="Int NOT NULL")> Public Property 採購量() As Integer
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
        ''' <summary>
        ''' Money NOT NULL amount kept separately from 採購量 and the cost fields; nothing in this
        ''' class computes it from them.
        ''' </summary>
        <Column(Storage:="_採購金額", DbType:="Money NOT NULL")> Public Property 採購金額() As Decimal
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._採購金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購金額 = value
                    Me.SendPropertyChanged("採購金額")
                End If
            End Set
        End Property
        <Column(Storage:="_採購日期", DbType:="Date")> Public Property 採購日期() As Date?
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As Date?)
                If (Me._採購日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NVarChar(2) column: at most two characters reach the database.
        ''' </summary>
        <Column(Storage:="_高图", DbType:="NVarChar(2)")> Public Property 高图() As String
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
        <Column(Storage:="_低图", DbType:="NVarChar(2)")> Public Property 低图() As String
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
        <Column(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> Public Property 用版識別() As Byte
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
        <Column(Storage:="_材料客供", DbType:="Bit NOT NULL")> Public Property 材料客供() As Boolean
            Get
                Return Me._材料客供
            End Get
            Set(ByVal value As Boolean)
                If ((Me._材料客供 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Despite its name this is not the key; it is a plain nullable Int column, while D39序號
        ''' carries IsPrimaryKey.
        ''' </summary>
        <Column(Storage:="_ID", DbType:="Int")> Public Property ID() As Integer?
            Get
                Return Me._ID
            End Get
            Set(ByVal value As Integer?)
                If (Me._ID.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable Int with no relationship mapping, so loading the row does not load anything it
        ''' might refer to.
        ''' </summary>
        <Column(Storage:="_X42序號B", DbType:="Int")> Public Property X42序號B() As Integer?
            Get
                Return Me._X42序號B
            End Get
            Set(ByVal value As Integer?)
                If (Me._X42序號B.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL Int with no key or relationship mapping; a new object inserts 0 unless it is
        ''' set.
        ''' </summary>
        <Column(Storage:="_D47序號", DbType:="Int NOT NULL")> Public Property D47序號() As Integer
            Get
                Return Me._D47序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D47序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property
        <Column(Storage:="_統計ID", DbType:="Int")> Public Property 統計ID() As Integer?
            Get
                Return Me._統計ID
            End Get
            Set(ByVal value As Integer?)
                If (Me._統計ID.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._統計ID = value
                    Me.SendPropertyChanged("統計ID")
                End If
            End Set
        End Property
        <Column(Storage:="_IDA", DbType:="Int")> Public Property IDA() As Integer?
            Get
                Return Me._IDA
            End Get
            Set(ByVal value As Integer?)
                If (Me._IDA.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDA = value
                    Me.SendPropertyChanged("IDA")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Boolean columns like this start as False in a new object and always save as 0 or 1.
        ''' </summary>
        <Column(Storage:="_旗標採購", DbType:="Bit NOT NULL")> Public Property 旗標採購() As Boolean
            Get
                Return Me._旗標採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._旗標採購 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._旗標採購 = value
                    Me.SendPropertyChanged("旗標採購")
                End If
            End Set
        End Property
        <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")> Public Property 旗標排程() As Boolean
            Get
                Return Me._旗標排程
            End Get
            Set(ByVal value As Boolean)
                If ((Me._旗標排程 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._旗標排程 = value
                    Me.SendPropertyChanged("旗標排程")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Overridable, so a subclass can add work before every mapped change. An override that
        ''' skips the base call stops the context from snapshotting rows before edits.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Checks the event's implicit delegate field so the shared arguments are passed only
            ' when someone is subscribed.
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        ''' <summary>
        ''' Builds new arguments on each call because, unlike the changing event, each notification
        ''' carries a different property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Not mapped, since it has no Column attribute, so LINQ to SQL neither loads nor saves it.
        ''' Its value is worked out again on every read, and no PropertyChanged is raised under this
        ''' name when 廠商代號 changes.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                ' Passes the raw field, which may be Nothing for a row without a value, straight
                ' to the helper; the text returned is whatever that helper makes of it.
                Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 廠商() As String
            Get
                ' Depends on two fields at once, so a change to either 廠商代號 or 廠商簡稱 can change the
                ' result, yet neither setter raises a notification naming 廠商.
                Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 進度S() As String
            Get
                ' Passes the stored Byte, which is always present because the column is NOT NULL,
                ' so this read never works on a missing value.
                Return Data_Module.Data_進度東莞(_進度)
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 價別S() As String
            Get
                ' Converts the nullable code to the enum and returns its name. If 價別 is Nothing,
                ' the conversion reads the missing value and throws InvalidOperationException. A
                ' code with no matching enum member, for example 200, comes back as the digits
                ' "200".
                Return CType(Me.價別, Vic.E2_紙張價別).ToString
            End Get
        End Property
    End Class
End Namespace
