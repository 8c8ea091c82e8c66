' Maps one row of the East.VA16工單組裝 table to a LINQ to SQL entity and reports each field change to
' listeners such as a DataContext or data-bound controls. Each mapped property keeps its value in
' a private field of the same name with a leading underscore. Its setter compares the old and new
' values, and only on a real difference it raises PropertyChanging, stores the value, then raises
' PropertyChanged with the property's name. Four read-only properties at the end are worked out on
' every read from those fields, three of them by passing fields to the Data_ helper functions, and
' none of the four is mapped to a column.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Attribute
Imports System.Data.SqlClient
Imports System.Data.Linq

Namespace DC64
    ''' <summary>
    ''' No Column attribute below gives a Name, so LINQ to SQL takes each column name from the
    ''' property name. Renaming a property therefore changes which column of this table it maps to.
    ''' </summary>
    <Table(Name:="East.VA16工單組裝")>
    Public Class VA16工單組裝
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' A single args object with an empty property name is shared by all instances and passed
        ''' for every PropertyChanging event, so no allocation happens per change. Handlers learn
        ''' only that the object is about to be modified, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL writes loaded values straight into the Storage fields named in the Column
        ''' attributes and bypasses the setters. Loading a row therefore raises no change events.
        ''' </summary>
        Private _D39序號 As Integer

        Private _工單編號 As String

        Private _工單組別 As Integer

        Private _D11序號 As Nullable(Of Integer)

        Private _D13序號 As Integer

        Private _製程順序 As Integer

        ''' <summary>
        ''' TinyInt columns map to Byte here, so both sides hold only 0 to 255. Converting a larger
        ''' Integer into this type throws an OverflowException before the setter ever runs.
        ''' </summary>
        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _發包方式 As Byte

        Private _進度管理 As Boolean

        Private _項目順序 As Nullable(Of Integer)

        Private _項目 As String

        Private _計價公式 As Byte

        Private _摘要 As String

        Private _數量 As String

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _營業稅別 As Nullable(Of Byte)

        Private _營業稅率 As Nullable(Of Decimal)

        Private _帳款幣別 As Nullable(Of Byte)

        Private _完成日期 As Nullable(Of Date)

        Private _完成數量 As Integer

        ''' <summary>
        ''' Unit prices are Single (SQL Real) while the matching amounts are Decimal (SQL Money).
        ''' Single keeps about seven significant digits, so a price with more digits is rounded on
        ''' assignment, while an amount keeps its exact decimal value.
        ''' </summary>
        Private _成本單價1 As Single

        Private _成本金額1 As Decimal

        Private _成本單價2 As Single

        Private _成本金額2 As Decimal

        Private _成本單價3 As Single

        Private _成本金額3 As Decimal

        Private _注意事項 As String

        Private _付款備註 As String

        Private _進度 As Byte

        Private _成本單價 As Single

        Private _成本金額 As Decimal

        Private _指送 As String

        Private _已對 As Boolean

        Private _應付月份 As String

        Private _應付沖銷 As Boolean

        Private _配件分類 As String

        Private _產品編號 As String

        Private _X42序號 As Nullable(Of Integer)

        Private _X42序號B As Nullable(Of Integer)

        Private _順序 As Nullable(Of Integer)

        Private _訂單量 As Nullable(Of Integer)

        Private _損耗量 As Nullable(Of Integer)

        Private _D13採購量 As Nullable(Of Integer)

        Private _檢驗方式 As String

        Private _送貨樓層 As String

        Private _採購人員 As Integer

        Private _採購姓名 As String

        Private _採購日期 As Nullable(Of Date)

        Private _應到日期 As Nullable(Of Date)

        Private _訂單號碼 As String

        Private _訂單數量 As Nullable(Of Integer)

        Private _庫存數量 As Integer

        Private _出庫存 As Integer

        Private _採購量 As Integer

        Private _在途量 As Integer

        Private _到貨量 As Integer

        Private _未到量 As Nullable(Of Integer)

        Private _入庫量 As Integer

        Private _基本價 As Integer

        Private _訂配件 As Nullable(Of Boolean)

        Private _轉採購 As Nullable(Of Boolean)

        Private _產品型式 As String

        Private _對應數量 As String

        Private _損耗比率 As String

        Private _損耗至少 As Nullable(Of Integer)

        Private _損耗大於 As Nullable(Of Integer)

        Private _採購金額 As Decimal

        Private _高图 As String

        Private _低图 As String

        Private _ID As Nullable(Of Integer)

        Private _编号品名 As String

        Private _製作量 As Integer

        Private _产品类別 As String

        Private _現場注意 As String

        Private _轉發外 As Boolean

        Private _訂單ID As Nullable(Of Integer)

        Private _D47序號 As Integer

        Private _旗標採購 As Boolean

        Private _旗標排程 As Boolean

        ''' <summary>
        ''' The constructor sets no defaults. Integer, Byte, Single and Decimal fields start at
        ''' zero, Booleans start at False, and every String and Nullable field starts at Nothing.
        ''' 工單編號 and 製程名稱 are mapped as not nullable, so a new row needs both assigned before it is
        ''' inserted.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' This is the primary key LINQ to SQL uses for identity tracking, keeping one object per
        ''' key within a DataContext. IsDbGenerated is not set, so the database does not supply the
        ''' key and an inserted row must carry its own value. Changing the key of an object the
        ''' context already tracks is rejected when changes are submitted.
        ''' </summary>
        <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property D39序號 As Integer
            Get
                Return Me._D39序號
            End Get
            Set(value As Integer)
                ' Plain Integer comparison. Assigning the same number again raises no events, so
                ' the DataContext does not mark the row as changed and bound controls are not
                ' refreshed.
                If ((Me._D39序號 = value) =
                            False) Then
                    ' PropertyChanging must fire before the field is overwritten. A DataContext
                    ' tracking this entity copies its original values when it sees this event; if
                    ' the field were assigned first, the copy would already hold the new value and
                    ' the edit would not be detected.
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    ' The string passed here must match the property name exactly. Binding
                    ' listeners look the name up, and a mismatch leaves bound controls showing the
                    ' old value.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The mapping says VarChar(12) and not nullable, but the setter checks neither the length
        ''' nor Nothing. A longer string or Nothing is left to the database to reject when changes
        ''' are submitted.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)>
        Public Property 工單編號 As String
            Get
                Return Me._工單編號
            End Get
            Set(value As String)
                ' The shared String.Equals makes an ordinal, case-sensitive comparison. It treats
                ' two Nothing values as equal but Nothing and "" as different, so assigning ""
                ' over Nothing raises both events. Changing "A1" to "a1" also counts as a change.
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")>
        Public Property 工單組別 As Integer
            Get
                Return Me._工單組別
            End Get
            Set(value As Integer)
                ' The same equality guard runs in every value-type setter. Only an actual
                ' difference reaches SendPropertyChanging, so repeated assignments from a form
                ' leave the entity unchanged.
                If ((Me._工單組別 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Int column. Nothing here means NULL in the row and is kept distinct from 0.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int")>
        Public Property D11序號 As Nullable(Of Integer)
            Get
                Return Me._D11序號
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable.Equals returns True when both sides lack a value or both hold equal
                ' values. Replacing Nothing with 0, or 0 with Nothing, therefore counts as a
                ' change and raises both events.
                If Me._D11序號.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike D11序號, this column is Int NOT NULL, so the row always carries a number here, and
        ''' a new object starts with 0.
        ''' </summary>
        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")>
        Public Property D13序號 As Integer
            Get
                Return Me._D13序號
            End Get
            Set(value As Integer)
                If ((Me._D13序號 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No range check is made here; zero and negative values are accepted and stored as given.
        ''' </summary>
        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")>
        Public Property 製程順序 As Integer
            Get
                Return Me._製程順序
            End Get
            Set(value As Integer)
                If ((Me._製程順序 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>
        Public Property 製程大綱 As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(value As Byte)
                If ((Me._製程大綱 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) counts Unicode characters, so up to eight characters fit. Like 工單編號, this
        ''' column is mapped as not nullable, but the setter still lets Nothing through.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 製程名稱 As String
            Get
                Return Me._製程名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>
        Public Property 發包方式 As Byte
            Get
                Return Me._發包方式
            End Get
            Set(value As Byte)
                If ((Me._發包方式 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Bit NOT NULL column maps to Boolean, and a new object starts with False.
        ''' </summary>
        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")>
        Public Property 進度管理 As Boolean
            Get
                Return Me._進度管理
            End Get
            Set(value As Boolean)
                ' Boolean equality guard. Assigning the value the field already holds raises
                ' nothing.
                If ((Me._進度管理 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        <Column(Storage:="_項目順序", DbType:="Int")>
        Public Property 項目順序 As Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(value As Nullable(Of Integer))
                ' Same nullable rule as D11序號: Nothing to a number, or a number to Nothing, is a
                ' change.
                If Me._項目順序.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Without CanBeNull, LINQ to SQL lets this String column hold NULL, which reads back as
        ''' Nothing rather than as an empty string.
        ''' </summary>
        <Column(Storage:="_項目", DbType:="NVarChar(10)")>
        Public Property 項目 As String
            Get
                Return Me._項目
            End Get
            Set(value As String)
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>
        Public Property 計價公式 As Byte
            Get
                Return Me._計價公式
            End Get
            Set(value As Byte)
                ' The guard compares Byte values directly; 0 is a real value here, not a marker
                ' for "unset".
                If ((Me._計價公式 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Free text of up to 160 characters; the setter does not trim or check the length.
        ''' </summary>
        <Column(Storage:="_摘要", DbType:="NVarChar(160)")>
        Public Property 摘要 As String
            Get
                Return Me._摘要
            End Get
            Set(value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Although stored as text (NVarChar(20)), this is kept as a String, and the class never
        ''' parses it into a number.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="NVarChar(20)")>
        Public Property 數量 As String
            Get
                Return Me._數量
            End Get
            Set(value As String)
                If (String.Equals(Me._數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The same field also feeds the computed 代號 and 廠商 properties at the end, which read the
        ''' field directly. This setter raises PropertyChanged only under the name 廠商代號.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>
        Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This field is passed, together with _廠商代號, to the helper behind the read-only 廠商
        ''' property.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
        Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt")>
        Public Property 營業稅別 As Nullable(Of Byte)
            Get
                Return Me._營業稅別
            End Get
            Set(value As Nullable(Of Byte))
                ' A nullable TinyInt: Nothing, 0 and 255 are three different values to the guard.
                If Me._營業稅別.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) holds three integer digits and two decimal places, so values run from
        ''' -999.99 to 999.99. For example, 5 or 17.5 fit, 1000 does not, and a third decimal place
        ''' is beyond the column's scale.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")>
        Public Property 營業稅率 As Nullable(Of Decimal)
            Get
                Return Me._營業稅率
            End Get
            Set(value As Nullable(Of Decimal))
                ' Nullable(Of Decimal).Equals compares the values, so 5.0 and 5.00 count as equal
                ' and no event fires. Nothing against 0 is still a change.
                If Me._營業稅率.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt")>
        Public Property 帳款幣別 As Nullable(Of Byte)
            Get
                Return Me._帳款幣別
            End Get
            Set(value As Nullable(Of Byte))
                If Me._帳款幣別.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A SQL Date column stores no time of day. Nullable(Of Date).Equals compares the full
        ''' value, though, so assigning today's date with a time attached over a loaded value
        ''' (midnight) counts as a change even if the stored date stays the same.
        ''' </summary>
        <Column(Storage:="_完成日期", DbType:="Date")>
        Public Property 完成日期 As Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set(value As Nullable(Of Date))
                If Me._完成日期.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")>
        Public Property 完成數量 As Integer
            Get
                Return Me._完成數量
            End Get
            Set(value As Integer)
                ' Int NOT NULL; a new object starts at 0 until it is assigned.
                If ((Me._完成數量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real NOT NULL maps to Single, with the precision limits noted at the field.
        ''' </summary>
        <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")>
        Public Property 成本單價1 As Single
            Get
                Return Me._成本單價1
            End Get
            Set(value As Single)
                ' Single equality compares exact values, but NaN never equals itself. Assigning
                ' Single.NaN therefore raises both events every time, even when the field already
                ' holds NaN.
                If ((Me._成本單價1 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SQL money keeps four decimal places; digits past the fourth are not kept by the column.
        ''' </summary>
        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")>
        Public Property 成本金額1 As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set(value As Decimal)
                ' Decimal.Compare ignores scale. With 12.5 stored, assigning 12.50 returns 0, so
                ' no event fires and the field keeps the representation 12.5.
                If (Decimal.Compare(Me._成本金額1, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價2", DbType:="Real NOT NULL")>
        Public Property 成本單價2 As Single
            Get
                Return Me._成本單價2
            End Get
            Set(value As Single)
                ' Second price column; Single comparison as for 成本單價1.
                If ((Me._成本單價2 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")>
        Public Property 成本金額2 As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set(value As Decimal)
                ' Second amount column; the scale-insensitive comparison also applies here.
                If (Decimal.Compare(Me._成本金額2, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價3", DbType:="Real NOT NULL")>
        Public Property 成本單價3 As Single
            Get
                Return Me._成本單價3
            End Get
            Set(value As Single)
                If ((Me._成本單價3 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")>
        Public Property 成本金額3 As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set(value As Decimal)
                ' Third amount column; an assignment differing only in trailing zeros raises no
                ' events.
                If (Decimal.Compare(Me._成本金額3, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The longest text column in the row, at up to 200 characters.
        ''' </summary>
        <Column(Storage:="_注意事項", DbType:="NVarChar(200)")>
        Public Property 注意事項 As String
            Get
                Return Me._注意事項
            End Get
            Set(value As String)
                If (String.Equals(Me._注意事項, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._注意事項 = value
                    Me.SendPropertyChanged("注意事項")
                End If
            End Set
        End Property

        <Column(Storage:="_付款備註", DbType:="NVarChar(100)")>
        Public Property 付款備註 As String
            Get
                Return Me._付款備註
            End Get
            Set(value As String)
                If (String.Equals(Me._付款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")>
        Public Property 進度 As Byte
            Get
                Return Me._進度
            End Get
            Set(value As Byte)
                ' TinyInt progress value. The read-only 進度S property passes this field on, but it
                ' gets no notification of its own when the field changes.
                If ((Me._進度 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價", DbType:="Real NOT NULL")>
        Public Property 成本單價 As Single
            Get
                Return Me._成本單價
            End Get
            Set(value As Single)
                If ((Me._成本單價 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class computes any amount from its price or keeps the unnumbered and
        ''' numbered pairs in step. Each value is stored exactly as assigned.
        ''' </summary>
        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")>
        Public Property 成本金額 As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(value As Decimal)
                If (Decimal.Compare(Me._成本金額, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        <Column(Storage:="_指送", DbType:="NVarChar(30)")>
        Public Property 指送 As String
            Get
                Return Me._指送
            End Get
            Set(value As String)
                If (String.Equals(Me._指送, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        <Column(Storage:="_已對", DbType:="Bit NOT NULL")>
        Public Property 已對 As Boolean
            Get
                Return Me._已對
            End Get
            Set(value As Boolean)
                ' A Bit NOT NULL flag; a new object starts with False.
                If ((Me._已對 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length, and SQL Server pads shorter values with trailing spaces. "01"
        ''' saved comes back as "01  ", so assigning the unpadded "01" to a loaded entity counts as
        ''' a change under the ordinal comparison.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")>
        Public Property 應付月份 As String
            Get
                Return Me._應付月份
            End Get
            Set(value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")>
        Public Property 應付沖銷 As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set(value As Boolean)
                ' A Bit NOT NULL flag; assigning its current value raises nothing.
                If ((Me._應付沖銷 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        <Column(Storage:="_配件分類", DbType:="NVarChar(16)")>
        Public Property 配件分類 As String
            Get
                Return Me._配件分類
            End Get
            Set(value As String)
                If (String.Equals(Me._配件分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._配件分類 = value
                    Me.SendPropertyChanged("配件分類")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds up to 100 characters; the setter does not trim it, so surrounding spaces make the
        ''' value differ.
        ''' </summary>
        <Column(Storage:="_產品編號", DbType:="NVarChar(100)")>
        Public Property 產品編號 As String
            Get
                Return Me._產品編號
            End Get
            Set(value As String)
                If (String.Equals(Me._產品編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <Column(Storage:="_X42序號", DbType:="Int")>
        Public Property X42序號 As Nullable(Of Integer)
            Get
                Return Me._X42序號
            End Get
            Set(value As Nullable(Of Integer))
                ' A nullable Int; NULL in the row loads as Nothing.
                If Me._X42序號.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <Column(Storage:="_X42序號B", DbType:="Int")>
        Public Property X42序號B As Nullable(Of Integer)
            Get
                Return Me._X42序號B
            End Get
            Set(value As Nullable(Of Integer))
                ' A separate nullable column from X42序號; no code here ties the two together.
                If Me._X42序號B.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")>
        Public Property 順序 As Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(value As Nullable(Of Integer))
                If Me._順序.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單量", DbType:="Int")>
        Public Property 訂單量 As Nullable(Of Integer)
            Get
                Return Me._訂單量
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable Int, unlike the non-nullable Int columns further down; Nothing here is
                ' not 0.
                If Me._訂單量.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._訂單量 = value
                    Me.SendPropertyChanged("訂單量")
                End If
            End Set
        End Property

        <Column(Storage:="_損耗量", DbType:="Int")>
        Public Property 損耗量 As Nullable(Of Integer)
            Get
                Return Me._損耗量
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable Int, so Nothing and 0 are different values and switching between them
                ' raises events.
                If Me._損耗量.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._損耗量 = value
                    Me.SendPropertyChanged("損耗量")
                End If
            End Set
        End Property

        <Column(Storage:="_D13採購量", DbType:="Int")>
        Public Property D13採購量 As Nullable(Of Integer)
            Get
                Return Me._D13採購量
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable Int; the guard uses Nullable.Equals like the other nullable columns.
                If Me._D13採購量.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._D13採購量 = value
                    Me.SendPropertyChanged("D13採購量")
                End If
            End Set
        End Property

        <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")>
        Public Property 檢驗方式 As String
            Get
                Return Me._檢驗方式
            End Get
            Set(value As String)
                If (String.Equals(Me._檢驗方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檢驗方式 = value
                    Me.SendPropertyChanged("檢驗方式")
                End If
            End Set
        End Property

        <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")>
        Public Property 送貨樓層 As String
            Get
                Return Me._送貨樓層
            End Get
            Set(value As String)
                If (String.Equals(Me._送貨樓層, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨樓層 = value
                    Me.SendPropertyChanged("送貨樓層")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL, while the neighbouring 採購姓名 is a separate NVarChar(12) text column;
        ''' nothing here keeps the two in step.
        ''' </summary>
        <Column(Storage:="_採購人員", DbType:="Int NOT NULL")>
        Public Property 採購人員 As Integer
            Get
                Return Me._採購人員
            End Get
            Set(value As Integer)
                If ((Me._採購人員 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        <Column(Storage:="_採購姓名", DbType:="NVarChar(12)")>
        Public Property 採購姓名 As String
            Get
                Return Me._採購姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._採購姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購姓名 = value
                    Me.SendPropertyChanged("採購姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_採購日期", DbType:="Date")>
        Public Property 採購日期 As Nullable(Of Date)
            Get
                Return Me._採購日期
            End Get
            Set(value As Nullable(Of Date))
                ' Nullable Date; Nothing is NULL, and any difference in time of day also counts as
                ' a change.
                If Me._採購日期.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Column(Storage:="_應到日期", DbType:="Date")>
        Public Property 應到日期 As Nullable(Of Date)
            Get
                Return Me._應到日期
            End Get
            Set(value As Nullable(Of Date))
                ' Same Date rules as 採購日期; no ordering between the two dates is checked.
                If Me._應到日期.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._應到日期 = value
                    Me.SendPropertyChanged("應到日期")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單號碼", DbType:="NVarChar(30)")>
        Public Property 訂單號碼 As String
            Get
                Return Me._訂單號碼
            End Get
            Set(value As String)
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int, separate from the text column 訂單號碼 above.
        ''' </summary>
        <Column(Storage:="_訂單數量", DbType:="Int")>
        Public Property 訂單數量 As Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(value As Nullable(Of Integer))
                If Me._訂單數量.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._訂單數量 = value
                    Me.SendPropertyChanged("訂單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL. The columns from here through 入庫量, except 未到量, start at 0 and accept
        ''' negatives; none is derived from another by this class.
        ''' </summary>
        <Column(Storage:="_庫存數量", DbType:="Int NOT NULL")>
        Public Property 庫存數量 As Integer
            Get
                Return Me._庫存數量
            End Get
            Set(value As Integer)
                If ((Me._庫存數量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._庫存數量 = value
                    Me.SendPropertyChanged("庫存數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This field is also added into BOM製作量加庫存 at the end, which reads it on each call.
        ''' </summary>
        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")>
        Public Property 出庫存 As Integer
            Get
                Return Me._出庫存
            End Get
            Set(value As Integer)
                If ((Me._出庫存 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property

        <Column(Storage:="_採購量", DbType:="Int NOT NULL")>
        Public Property 採購量 As Integer
            Get
                Return Me._採購量
            End Get
            Set(value As Integer)
                If ((Me._採購量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._採購量 = value
                    Me.SendPropertyChanged("採購量")
                End If
            End Set
        End Property

        <Column(Storage:="_在途量", DbType:="Int NOT NULL")>
        Public Property 在途量 As Integer
            Get
                Return Me._在途量
            End Get
            Set(value As Integer)
                If ((Me._在途量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._在途量 = value
                    Me.SendPropertyChanged("在途量")
                End If
            End Set
        End Property

        <Column(Storage:="_到貨量", DbType:="Int NOT NULL")>
        Public Property 到貨量 As Integer
            Get
                Return Me._到貨量
            End Get
            Set(value As Integer)
                If ((Me._到貨量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._到貨量 = value
                    Me.SendPropertyChanged("到貨量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The one nullable Int in this group: Nothing is stored as NULL and differs from 0.
        ''' </summary>
        <Column(Storage:="_未到量", DbType:="Int")>
        Public Property 未到量 As Nullable(Of Integer)
            Get
                Return Me._未到量
            End Get
            Set(value As Nullable(Of Integer))
                If Me._未到量.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._未到量 = value
                    Me.SendPropertyChanged("未到量")
                End If
            End Set
        End Property

        <Column(Storage:="_入庫量", DbType:="Int NOT NULL")>
        Public Property 入庫量 As Integer
            Get
                Return Me._入庫量
            End Get
            Set(value As Integer)
                If ((Me._入庫量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._入庫量 = value
                    Me.SendPropertyChanged("入庫量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Held as Integer rather than Money, so only whole numbers can be stored.
        ''' </summary>
        <Column(Storage:="_基本價", DbType:="Int NOT NULL")>
        Public Property 基本價 As Integer
            Get
                Return Me._基本價
            End Get
            Set(value As Integer)
                If ((Me._基本價 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Column(Storage:="_訂配件", DbType:="Bit")>
        Public Property 訂配件 As Nullable(Of Boolean)
            Get
                Return Me._訂配件
            End Get
            Set(value As Nullable(Of Boolean))
                ' A nullable Boolean has three states: Nothing, False and True. Going from Nothing
                ' to False is a change and raises both events.
                If Me._訂配件.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._訂配件 = value
                    Me.SendPropertyChanged("訂配件")
                End If
            End Set
        End Property

        <Column(Storage:="_轉採購", DbType:="Bit")>
        Public Property 轉採購 As Nullable(Of Boolean)
            Get
                Return Me._轉採購
            End Get
            Set(value As Nullable(Of Boolean))
                ' Same three-state rule as 訂配件.
                If Me._轉採購.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._轉採購 = value
                    Me.SendPropertyChanged("轉採購")
                End If
            End Set
        End Property

        <Column(Storage:="_產品型式", DbType:="NVarChar(16)")>
        Public Property 產品型式 As String
            Get
                Return Me._產品型式
            End Get
            Set(value As String)
                If (String.Equals(Me._產品型式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(10) text; the class keeps it as a String and does no numeric conversion.
        ''' </summary>
        <Column(Storage:="_對應數量", DbType:="VarChar(10)")>
        Public Property 對應數量 As String
            Get
                Return Me._對應數量
            End Get
            Set(value As String)
                If (String.Equals(Me._對應數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應數量 = value
                    Me.SendPropertyChanged("對應數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Also VarChar(10) text with no parsing or range check here.
        ''' </summary>
        <Column(Storage:="_損耗比率", DbType:="VarChar(10)")>
        Public Property 損耗比率 As String
            Get
                Return Me._損耗比率
            End Get
            Set(value As String)
                If (String.Equals(Me._損耗比率, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗比率 = value
                    Me.SendPropertyChanged("損耗比率")
                End If
            End Set
        End Property

        <Column(Storage:="_損耗至少", DbType:="Int")>
        Public Property 損耗至少 As Nullable(Of Integer)
            Get
                Return Me._損耗至少
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable Int, compared with Nullable.Equals.
                If Me._損耗至少.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._損耗至少 = value
                    Me.SendPropertyChanged("損耗至少")
                End If
            End Set
        End Property

        <Column(Storage:="_損耗大於", DbType:="Int")>
        Public Property 損耗大於 As Nullable(Of Integer)
            Get
                Return Me._損耗大於
            End Get
            Set(value As Nullable(Of Integer))
                If Me._損耗大於.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._損耗大於 = value
                    Me.SendPropertyChanged("損耗大於")
                End If
            End Set
        End Property

        <Column(Storage:="_採購金額", DbType:="Money NOT NULL")>
        Public Property 採購金額 As Decimal
            Get
                Return Me._採購金額
            End Get
            Set(value As Decimal)
                ' Money NOT NULL; the scale-insensitive Decimal.Compare guard applies here too.
                If (Decimal.Compare(Me._採購金額, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._採購金額 = value
                    Me.SendPropertyChanged("採購金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(2) fits at most two characters; the setter does not cut longer strings.
        ''' </summary>
        <Column(Storage:="_高图", DbType:="NVarChar(2)")>
        Public Property 高图 As String
            Get
                Return Me._高图
            End Get
            Set(value As String)
                If (String.Equals(Me._高图, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._高图 = value
                    Me.SendPropertyChanged("高图")
                End If
            End Set
        End Property

        <Column(Storage:="_低图", DbType:="NVarChar(2)")>
        Public Property 低图 As String
            Get
                Return Me._低图
            End Get
            Set(value As String)
                If (String.Equals(Me._低图, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._低图 = value
                    Me.SendPropertyChanged("低图")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Despite its name, this is an ordinary nullable column, not the key; identity comes from
        ''' D39序號.
        ''' </summary>
        <Column(Storage:="_ID", DbType:="Int")>
        Public Property ID As Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(value As Nullable(Of Integer))
                If Me._ID.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <Column(Storage:="_编号品名", DbType:="NVarChar(100)")>
        Public Property 编号品名 As String
            Get
                Return Me._编号品名
            End Get
            Set(value As String)
                If (String.Equals(Me._编号品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._编号品名 = value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL. It is also summed into BOM製作量加庫存.
        ''' </summary>
        <Column(Storage:="_製作量", DbType:="Int NOT NULL")>
        Public Property 製作量 As Integer
            Get
                Return Me._製作量
            End Get
            Set(value As Integer)
                If ((Me._製作量 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._製作量 = value
                    Me.SendPropertyChanged("製作量")
                End If
            End Set
        End Property

        <Column(Storage:="_产品类別", DbType:="NVarChar(16)")>
        Public Property 产品类別 As String
            Get
                Return Me._产品类別
            End Get
            Set(value As String)
                If (String.Equals(Me._产品类別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._产品类別 = value
                    Me.SendPropertyChanged("产品类別")
                End If
            End Set
        End Property

        <Column(Storage:="_現場注意", DbType:="NVarChar(100)")>
        Public Property 現場注意 As String
            Get
                Return Me._現場注意
            End Get
            Set(value As String)
                If (String.Equals(Me._現場注意, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._現場注意 = value
                    Me.SendPropertyChanged("現場注意")
                End If
            End Set
        End Property

        <Column(Storage:="_轉發外", DbType:="Bit NOT NULL")>
        Public Property 轉發外 As Boolean
            Get
                Return Me._轉發外
            End Get
            Set(value As Boolean)
                ' A Bit NOT NULL flag; a new object starts with False.
                If ((Me._轉發外 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單ID", DbType:="Int")>
        Public Property 訂單ID As Nullable(Of Integer)
            Get
                Return Me._訂單ID
            End Get
            Set(value As Nullable(Of Integer))
                ' A nullable Int; Nothing maps to NULL.
                If Me._訂單ID.Equals(value) = False Then
                    Me.SendPropertyChanging()
                    Me._訂單ID = value
                    Me.SendPropertyChanged("訂單ID")
                End If
            End Set
        End Property

        <Column(Storage:="_D47序號", DbType:="Int NOT NULL")>
        Public Property D47序號 As Integer
            Get
                Return Me._D47序號
            End Get
            Set(value As Integer)
                ' Int NOT NULL; a new object starts at 0.
                If ((Me._D47序號 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property

        <Column(Storage:="_旗標採購", DbType:="Bit NOT NULL")>
        Public Property 旗標採購 As Boolean
            Get
                Return Me._旗標採購
            End Get
            Set(value As Boolean)
                ' A Bit NOT NULL flag with the usual equality guard.
                If ((Me._旗標採購 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._旗標採購 = value
                    Me.SendPropertyChanged("旗標採購")
                End If
            End Set
        End Property

        <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")>
        Public Property 旗標排程 As Boolean
            Get
                Return Me._旗標排程
            End Get
            Set(value As Boolean)
                ' The last mapped column, also Bit NOT NULL. The read-only properties below have
                ' no Column attribute, so LINQ to SQL neither loads nor saves them.
                If ((Me._旗標排程 = value) =
                            False) Then
                    Me.SendPropertyChanging()
                    Me._旗標排程 = value
                    Me.SendPropertyChanged("旗標排程")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VB generates the hidden fields PropertyChangedEvent and PropertyChangingEvent for these
        ''' events, and the Send methods test those fields.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Overridable, so a subclass can add work before each change. An override that skips the
        ''' base call stops PropertyChanging from reaching any listener, including a DataContext.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' The event is raised only when a handler is attached; otherwise the call does
            ' nothing.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                ' Every property passes the same shared empty-name args object.
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called only after the field is assigned, so handlers that read the property see the new
        ''' value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new args object is built on each call, carrying the name given by the setter.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Bindable(True) offers this computed value to data binding, and RefreshProperties.Repaint
        ''' asks a property grid to repaint when it changes.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 代號 As String
            Get
                ' Reads the field rather than the property and passes it to Data_東莞_廠商代號_X on
                ' every read. Nothing is cached, so each read calls the helper again.
                Return Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 廠商 As String
            Get
                ' Passes both _廠商代號 and _廠商簡稱, so the result can depend on either field. It is
                ' recomputed on each read.
                Return Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 進度S As String
            Get
                ' Passes the raw Byte from _進度 on each read; the returned string is not stored.
                Return Data_進度東莞(Me._進度)
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property BOM製作量加庫存 As Integer
            Get
                ' Sums two Integer fields. For example, 製作量 120 and 出庫存 30 give 150, and negatives
                ' pass through, so 120 plus -30 gives 90. With VB's default overflow checking, a
                ' sum above Integer.MaxValue throws an OverflowException instead of wrapping.
                Return Me._製作量 + Me._出庫存
            End Get
        End Property

    End Class

End Namespace
