' Maps one row of the East.VA17工單其他 table to an object for LINQ to SQL and reports every edit to
' listeners. Each Column attribute ties a public property to a private field through Storage, so
' the data context fills the fields directly when it loads a row, and the setters run only for
' later edits. Every setter follows the same order: compare with the stored value, raise
' PropertyChanging, store, then raise PropertyChanged with the property's name. This lets the
' context track changes and lets bound controls refresh. Three read-only properties at the end
' build display text from stored fields through Data_東莞 and Data_進度東莞, and are mapped to no
' column.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC64
    ''' <summary>
    ''' The table name is given explicitly, East prefix included, so LINQ to SQL uses it as written
    ''' in generated SQL and renaming the class does not change the mapping.
    ''' </summary>
    <Table(Name:="East.VA17工單其他")>
    Public Class VA17工單其他
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared argument object is reused for every PropertyChanging event on every instance.
        ''' Its property name is empty, so a PropertyChanging listener learns only that some
        ''' property of the sender is about to change, not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL reads and writes these backing fields through each Column's Storage setting.
        ''' Writing to one directly from code skips both change events, so the data context may not
        ''' notice that edit.
        ''' </summary>
        Private _D39序號 As Integer

        Private _工單編號 As String

        Private _工單組別 As Integer

        Private _D13序號 As Integer

        Private _製程順序 As Integer

        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _發包方式 As Byte

        Private _進度管理 As Boolean

        ''' <summary>
        ''' A Nullable field like this maps to a column that allows NULL; Nothing held here is
        ''' written as NULL, and a NULL read from the row becomes Nothing.
        ''' </summary>
        Private _項目順序 As System.Nullable(Of Integer)

        Private _項目 As String

        Private _計價公式 As Byte

        Private _摘要 As String

        ''' <summary>
        ''' The value is held as text, matching its NVarChar(20) column, so any arithmetic on it
        ''' must parse it first.
        ''' </summary>
        Private _數量 As String

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _營業稅別 As System.Nullable(Of Byte)

        Private _營業稅率 As System.Nullable(Of Decimal)

        Private _帳款幣別 As System.Nullable(Of Byte)

        Private _完成日期 As System.Nullable(Of Date)

        Private _完成數量 As Integer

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

        Private _採購人員 As Integer

        Private _採購姓名 As String

        Private _採購日期 As System.Nullable(Of Date)

        Private _應到日期 As System.Nullable(Of Date)

        Private _現場注意 As String

        Private _D47序號 As Integer

        ''' <summary>
        ''' LINQ to SQL's change tracker subscribes to this event on objects it tracks. It uses the
        ''' notification to learn that an edit is starting while the old value is still in place.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' This event carries the property's name, which data binding uses to refresh only the
        ''' matching bound value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Leaves every field at its default: strings Nothing, numbers 0, booleans False, nullables
        ''' Nothing. 工單編號 and 製程名稱 map to NOT NULL columns, so they need values before the row is
        ''' inserted.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' D39序號 is the only property marked as primary key, and LINQ to SQL uses it to identify
        ''' the object. It is not marked IsDbGenerated, so the value in the field is the one sent on
        ''' insert, and a key changed on an object already tracked is refused when changes are
        ''' submitted.
        ''' </summary>
        <Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property D39序號 As Integer
            Get
                Return Me._D39序號
            End Get

            Set(value As Integer)
                ' "(a = b) = False" is a plain inequality test. Assigning the value already stored
                ' raises nothing; for example, setting 5 over 5 leaves the tracker and any
                ' bindings untouched.
                If ((Me._D39序號 = value) _
                            = False) Then
                    ' Changing must fire before the field is overwritten so the tracker can still
                    ' see the old value. Swapping this line with the store could make the new
                    ' value look like the original, and the edit would then go undetected on
                    ' submit.
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    ' Changed fires only after the store, so a handler that reads the property
                    ' back sees the new value.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False matches the NOT NULL column, but the setter itself still accepts
        ''' Nothing and does not check the 12-character limit in DbType.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)>
        Public Property 工單編號 As String
            Get
                Return Me._工單編號
            End Get

            Set(value As String)
                ' The shared two-argument String.Equals accepts Nothing on either side and
                ' compares ordinally. Nothing against Nothing counts as equal (no events), Nothing
                ' against "A" is unequal, and "ab" against "AB" is unequal, so those cases raise
                ' both events.
                If (String.Equals(Me._工單編號, value) _
                            = False) Then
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
                If ((Me._工單組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")>
        Public Property D13序號 As Integer
            Get
                Return Me._D13序號
            End Get

            Set(value As Integer)
                If ((Me._D13序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")>
        Public Property 製程順序 As Integer
            Get
                Return Me._製程順序
            End Get

            Set(value As Integer)
                If ((Me._製程順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt holds 0 to 255, the same range as Byte, so every Byte value fits this column and
        ''' no range check is needed here.
        ''' </summary>
        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>
        Public Property 製程大綱 As Byte
            Get
                Return Me._製程大綱
            End Get

            Set(value As Byte)
                If ((Me._製程大綱 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar stores Unicode and its length counts characters, so up to eight characters fit,
        ''' CJK characters included.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 製程名稱 As String
            Get
                Return Me._製程名稱
            End Get

            Set(value As String)
                If (String.Equals(Me._製程名稱, value) _
                            = False) Then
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
                If ((Me._發包方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")>
        Public Property 進度管理 As Boolean
            Get
                Return Me._進度管理
            End Get

            Set(value As Boolean)
                If ((Me._進度管理 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        <Column(Storage:="_項目順序", DbType:="Int")>
        Public Property 項目順序 As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get

            Set(value As System.Nullable(Of Integer))
                ' Nullable values are compared with Equals because VB's = on Nullable operands
                ' yields Nothing when either side is Nothing, and If treats that as False. Equals
                ' gives Nothing vs Nothing = True (no events) and Nothing vs 3 = False (events),
                ' so clearing or first setting the value is reported.
                If (Me._項目順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <Column(Storage:="_項目", DbType:="NVarChar(10)")>
        Public Property 項目 As String
            Get
                Return Me._項目
            End Get

            Set(value As String)
                If (String.Equals(Me._項目, value) _
                            = False) Then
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
                If ((Me._計價公式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Column(Storage:="_摘要", DbType:="NVarChar(160)")>
        Public Property 摘要 As String
            Get
                Return Me._摘要
            End Get

            Set(value As String)
                If (String.Equals(Me._摘要, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="NVarChar(20)")>
        Public Property 數量 As String
            Get
                Return Me._數量
            End Get

            Set(value As String)
                If (String.Equals(Me._數量, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>
        Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get

            Set(value As String)
                If (String.Equals(Me._廠商代號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
        Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get

            Set(value As String)
                If (String.Equals(Me._廠商簡稱, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt")>
        Public Property 營業稅別 As System.Nullable(Of Byte)
            Get
                Return Me._營業稅別
            End Get

            Set(value As System.Nullable(Of Byte))
                If (Me._營業稅別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) keeps two decimal places and at most three digits before the point. A value
        ''' of 5 comes back as 5.00, and 999.99 is the largest that fits.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2)")>
        Public Property 營業稅率 As System.Nullable(Of Decimal)
            Get
                Return Me._營業稅率
            End Get

            Set(value As System.Nullable(Of Decimal))
                ' Decimal equality ignores scale, so replacing 5.0 with 5.00 counts as no change
                ' and raises no events.
                If (Me._營業稅率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt")>
        Public Property 帳款幣別 As System.Nullable(Of Byte)
            Get
                Return Me._帳款幣別
            End Get

            Set(value As System.Nullable(Of Byte))
                If (Me._帳款幣別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Date column type has no time part. A time of day assigned here stays in memory until
        ''' the row is saved and reloaded, and then only the date remains.
        ''' </summary>
        <Column(Storage:="_完成日期", DbType:="Date")>
        Public Property 完成日期 As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get

            Set(value As System.Nullable(Of Date))
                If (Me._完成日期.Equals(value) = False) Then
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
                If ((Me._完成數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")>
        Public Property 成本單價1 As Single
            Get
                Return Me._成本單價1
            End Get

            Set(value As Single)
                ' Single values are compared exactly, so two results that differ only in the last
                ' bit count as a change. NaN never equals itself, so assigning NaN raises both
                ' events every time.
                If ((Me._成本單價1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money keeps four decimal places. A Decimal with more places held here returns rounded to
        ''' four after a save and reload.
        ''' </summary>
        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")>
        Public Property 成本金額1 As Decimal
            Get
                Return Me._成本金額1
            End Get

            Set(value As Decimal)
                ' As with the tax rate, a value equal apart from trailing zeros, such as 12.5
                ' against 12.50, is not treated as a change.
                If ((Me._成本金額1 = value) _
                            = False) Then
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
                If ((Me._成本單價2 = value) _
                            = False) Then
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
                If ((Me._成本金額2 = value) _
                            = False) Then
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
                If ((Me._成本單價3 = value) _
                            = False) Then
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
                If ((Me._成本金額3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        <Column(Storage:="_注意事項", DbType:="NVarChar(200)")>
        Public Property 注意事項 As String
            Get
                Return Me._注意事項
            End Get

            Set(value As String)
                If (String.Equals(Me._注意事項, value) _
                            = False) Then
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
                If (String.Equals(Me._付款備註, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 進度S also reads this field. The setter raises PropertyChanged only under the name 進度,
        ''' never under 進度S.
        ''' </summary>
        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")>
        Public Property 進度 As Byte
            Get
                Return Me._進度
            End Get

            Set(value As Byte)
                If ((Me._進度 = value) _
                            = False) Then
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
                If ((Me._成本單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")>
        Public Property 成本金額 As Decimal
            Get
                Return Me._成本金額
            End Get

            Set(value As Decimal)
                If ((Me._成本金額 = value) _
                            = False) Then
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
                If (String.Equals(Me._指送, value) _
                            = False) Then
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
                If ((Me._已對 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed-length. A shorter string is padded with spaces by the column, so a
        ''' value read back can differ from the one assigned and would then fail the String.Equals
        ''' test against it.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")>
        Public Property 應付月份 As String
            Get
                Return Me._應付月份
            End Get

            Set(value As String)
                If (String.Equals(Me._應付月份, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit maps directly to Boolean. Like the other NOT NULL value types, it can never be
        ''' Nothing, and a new object starts at False.
        ''' </summary>
        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")>
        Public Property 應付沖銷 As Boolean
            Get
                Return Me._應付沖銷
            End Get

            Set(value As Boolean)
                If ((Me._應付沖銷 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        <Column(Storage:="_採購人員", DbType:="Int NOT NULL")>
        Public Property 採購人員 As Integer
            Get
                Return Me._採購人員
            End Get

            Set(value As Integer)
                If ((Me._採購人員 = value) _
                            = False) Then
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
                If (String.Equals(Me._採購姓名, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._採購姓名 = value
                    Me.SendPropertyChanged("採購姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column keeps only the date; as with 完成日期, the setter compares the full in-memory
        ''' value, time included.
        ''' </summary>
        <Column(Storage:="_採購日期", DbType:="Date")>
        Public Property 採購日期 As System.Nullable(Of Date)
            Get
                Return Me._採購日期
            End Get

            Set(value As System.Nullable(Of Date))
                If (Me._採購日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Column(Storage:="_應到日期", DbType:="Date")>
        Public Property 應到日期 As System.Nullable(Of Date)
            Get
                Return Me._應到日期
            End Get

            Set(value As System.Nullable(Of Date))
                If (Me._應到日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應到日期 = value
                    Me.SendPropertyChanged("應到日期")
                End If
            End Set
        End Property

        <Column(Storage:="_現場注意", DbType:="NVarChar(100)")>
        Public Property 現場注意 As String
            Get
                Return Me._現場注意
            End Get

            Set(value As String)
                If (String.Equals(Me._現場注意, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._現場注意 = value
                    Me.SendPropertyChanged("現場注意")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This field is an ordinary NOT NULL column and is not part of the key; IsPrimaryKey
        ''' appears only on D39序號.
        ''' </summary>
        <Column(Storage:="_D47序號", DbType:="Int NOT NULL")>
        Public Property D47序號 As Integer
            Get
                Return Me._D47序號
            End Get

            Set(value As Integer)
                If ((Me._D47序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field VB creates for the PropertyChanging
        ''' event, and it is Nothing until something subscribes. It is Overridable, so an override
        ''' that skips this call would hide edits from the change tracker.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new argument object is built on each call because it carries the name. Setters pass
        ''' the name as a string literal, so a renamed property needs its literal changed too, or
        ''' listeners matching on the name stop reacting.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' This property has no Column attribute, so LINQ to SQL neither loads nor saves it.
        ''' Data_東莞.Data_東莞_廠商代號_X recomputes it from _廠商代號 on every read, and the 廠商代號 setter
        ''' raises PropertyChanged only under its own name, not this one.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 代號 As String
            Get
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        ''' <summary>
        ''' Derived on every read from two fields, _廠商代號 and _廠商簡稱. A change to either setter raises
        ''' PropertyChanged only under that setter's name, never under 廠商.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 廠商 As String
            Get
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        ''' <summary>
        ''' Computed on each read from the stored 進度 byte through Data_進度東莞. It is not mapped to a
        ''' column, so it plays no part in queries or saved changes.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 進度S As String
            Get
                Return Data_進度東莞(Me._進度)
            End Get
        End Property

    End Class

End Namespace
