' Maps two database tables or views, named in the Table attributes, onto LINQ to SQL entity
' classes that have the same shape: key-like integers, a text category, byte codes, money and
' decimal amounts, and optional cost fields. LINQ to SQL fills each column by writing straight
' into the private field named by the Column attribute's Storage, so loading rows never runs the
' property setters. The setters matter only to code that edits an instance after it is loaded.
' Each class also has computed, data-bindable string properties that turn a stored byte code into
' the name of an enum member for display.
Imports System.Data.Linq.Mapping

Namespace DC24

    'B1A一般牌價V
    <Table(Name:="dbo.B1A一般牌價V")> _
    Public Class B1A一般牌價V

        ''' <summary>
        ''' Backing fields are named by the Storage strings below and set directly by LINQ to SQL.
        ''' Renaming one without changing its Storage string breaks loading at run time, not at
        ''' compile time.
        ''' </summary>
        Private _一般序號 As Integer
        Private _製程序號 As Integer
        Private _工作類別 As String
        Private _單價依據 As Byte
        Private _銷售單價 As Decimal
        Private _基本量 As Integer
        Private _基本價 As Integer
        ''' <summary>
        ''' Nullable fields match columns declared without NOT NULL, and a database NULL arrives as
        ''' Nothing. The non-nullable fields above depend on the source never returning NULL,
        ''' otherwise reading that row fails.
        ''' </summary>
        Private _順序 As Nullable(Of Integer)
        Private _價目序號 As Nullable(Of Integer)
        Private _廠商代號 As String
        Private _起始數量 As Nullable(Of Decimal)
        Private _成本價 As Nullable(Of Decimal)
        Private _異動日期 As Nullable(Of Date)
        Private _成本基本量 As Nullable(Of Integer)
        Private _成本基本價 As Nullable(Of Integer)

        ''' <summary>
        ''' LINQ to SQL needs this parameterless constructor to create an empty instance before it
        ''' writes the stored fields.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_一般序號", DbType:="Int NOT NULL")> _
        Public Property 一般序號() As Integer
            Get
                Return Me._一般序號
            End Get
            Set(ByVal value As Integer)
                ' Assigns only when the value differs. Because the class raises no change
                ' notifications, the result is the same either way.
                If ((Me._一般序號 = value) = False) Then
                    Me._一般序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_製程序號", DbType:="Int NOT NULL")> _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程序號 = value) = False) Then
                    Me._製程序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_工作類別", DbType:="NVarChar(100)")> _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals treats two Nothing values as equal and does not throw
                ' when the current value is Nothing. The comparison is ordinal and case-sensitive.
                If (String.Equals(Me._工作類別, value) = False) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
        Public Property 單價依據() As Byte
            Get
                Return Me._單價依據
            End Get
            Set(ByVal value As Byte)
                If ((Me._單價依據 = value) = False) Then
                    Me._單價依據 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Money column arrives as Decimal with up to four decimal places, for example 12.3456.
        ''' </summary>
        <Column(Storage:="_銷售單價", DbType:="Money NOT NULL")> _
        Public Property 銷售單價() As Decimal
            Get
                Return Me._銷售單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._銷售單價 = value) = False) Then
                    Me._銷售單價 = value
                End If
            End Set
        End Property

        <Column(Storage:="_基本量", DbType:="Int NOT NULL")> _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本量 = value) = False) Then
                    Me._基本量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' In this class the base price is an Int column. In the area-price class the same-named
        ''' property is a SmallMoney Decimal, so code that moves values between the two classes must
        ''' convert.
        ''' </summary>
        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value) = False) Then
                    Me._基本價 = value
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable Equals counts two Nothing values as equal and Nothing against a value
                ' as different. With a current value of 5, setting Nothing differs and is
                ' assigned; setting Nothing over Nothing is skipped.
                If (Me._順序.Equals(value) = False) Then
                    Me._順序 = value
                End If
            End Set
        End Property

        <Column(Storage:="_價目序號", DbType:="Int")> _
        Public Property 價目序號() As Nullable(Of Integer)
            Get
                Return Me._價目序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._價目序號.Equals(value) = False) Then
                    Me._價目序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) holds at most ten integer digits and four fractional ones, for example
        ''' 1234567890.1234.
        ''' </summary>
        <Column(Storage:="_起始數量", DbType:="Decimal(14,4)")> _
        Public Property 起始數量() As Nullable(Of Decimal)
            Get
                Return Me._起始數量
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._起始數量.Equals(value) = False) Then
                    Me._起始數量 = value
                End If
            End Set
        End Property

        <Column(Storage:="_成本價", DbType:="Decimal(14,4)")> _
        Public Property 成本價() As Nullable(Of Decimal)
            Get
                Return Me._成本價
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._成本價.Equals(value) = False) Then
                    Me._成本價 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The SQL Date type has no time of day, so loaded values carry a midnight time component.
        ''' </summary>
        <Column(Storage:="_異動日期", DbType:="Date")> _
        Public Property 異動日期() As Nullable(Of Date)
            Get
                Return Me._異動日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._異動日期.Equals(value) = False) Then
                    Me._異動日期 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cost base quantity and cost base price are nullable Ints. They are independent of the
        ''' non-null selling-side 基本量 and 基本價, so a row can have selling figures but no cost
        ''' figures.
        ''' </summary>
        <Column(Storage:="_成本基本量", DbType:="Int")> _
        Public Property 成本基本量() As Nullable(Of Integer)
            Get
                Return Me._成本基本量
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._成本基本量.Equals(value) = False) Then
                    Me._成本基本量 = value
                End If
            End Set
        End Property

        <Column(Storage:="_成本基本價", DbType:="Int")> _
        Public Property 成本基本價() As Nullable(Of Integer)
            Get
                Return Me._成本基本價
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._成本基本價.Equals(value) = False) Then
                    Me._成本基本價 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL ignores it. It is recomputed from 單價依據 on every
        ''' read. Bindable exposes it to data binding, and RefreshProperties.Repaint asks a property
        ''' grid to repaint after a change.
        ''' </summary>
        <ComponentModel.Bindable(True), _
            ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 單價依據S() As String
            Get
                ' CType reinterprets the byte as the enum's underlying number, and ToString
                ' returns the matching member's name. A byte with no matching member, for example
                ' 7, comes back as the digits "7" instead of failing.
                Return CType(單價依據, Vic.E2_單價依據).ToString
            End Get
        End Property

    End Class

    'B2A面積牌價V
    <Table(Name:="dbo.B2A面積牌價V")> _
    Public Class B2A面積牌價V

        ''' <summary>
        ''' Same Storage-based loading as the first class. Here the identifying integer is 面積序號
        ''' rather than 一般序號, and there are two byte codes, 價別 and 單價依據.
        ''' </summary>
        Private _面積序號 As Integer
        Private _製程序號 As Integer
        Private _工作類別 As String
        ''' <summary>
        ''' Byte code that 面積價別S turns into an enum name. It is TinyInt NOT NULL, so it is always 0
        ''' to 255.
        ''' </summary>
        Private _價別 As Byte
        Private _單價依據 As Byte
        ''' <summary>
        ''' The SmallMoney columns arrive as Decimal. SmallMoney keeps four decimal places and a
        ''' range of roughly plus or minus 214,748.3647.
        ''' </summary>
        Private _銷售基價 As Decimal
        Private _基本價 As Decimal
        ''' <summary>
        ''' A non-null Decimal(14,4) area, so fractional values such as 0.2500 are kept exactly.
        ''' </summary>
        Private _基本面積 As Decimal
        Private _順序 As Nullable(Of Integer)
        Private _價目序號 As Nullable(Of Integer)
        Private _廠商代號 As String
        Private _起始數量 As Nullable(Of Decimal)
        Private _成本價 As Nullable(Of Decimal)
        Private _異動日期 As Nullable(Of Date)
        Private _成本基本價 As Nullable(Of Integer)
        ''' <summary>
        ''' Nullable Decimal(14,4) area paired with the nullable Int 成本基本價. Either may be Nothing on
        ''' its own.
        ''' </summary>
        Private _成本基本面積 As Nullable(Of Decimal)

        ''' <summary>
        ''' Parameterless constructor required by LINQ to SQL to create an instance before filling
        ''' its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_面積序號", DbType:="Int NOT NULL")> _
        Public Property 面積序號() As Integer
            Get
                Return Me._面積序號
            End Get
            Set(ByVal value As Integer)
                ' Assigns only on change, and no notification is raised in either case.
                If ((Me._面積序號 = value) = False) Then
                    Me._面積序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_製程序號", DbType:="Int NOT NULL")> _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程序號 = value) = False) Then
                    Me._製程序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_工作類別", DbType:="NVarChar(100)")> _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set(ByVal value As String)
                ' The static String.Equals lets a Nothing current value be compared without an
                ' exception.
                If (String.Equals(Me._工作類別, value) = False) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
        Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set(ByVal value As Byte)
                If ((Me._價別 = value) = False) Then
                    Me._價別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
        Public Property 單價依據() As Byte
            Get
                Return Me._單價依據
            End Get
            Set(ByVal value As Byte)
                If ((Me._單價依據 = value) = False) Then
                    Me._單價依據 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared SmallMoney, unlike the Money unit price in the first class. Both map to Decimal
        ''' here, but the database side keeps a smaller range.
        ''' </summary>
        <Column(Storage:="_銷售基價", DbType:="SmallMoney NOT NULL")> _
        Public Property 銷售基價() As Decimal
            Get
                Return Me._銷售基價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._銷售基價 = value) = False) Then
                    Me._銷售基價 = value
                End If
            End Set
        End Property

        <Column(Storage:="_基本價", DbType:="SmallMoney NOT NULL")> _
        Public Property 基本價() As Decimal
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._基本價 = value) = False) Then
                    Me._基本價 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable Decimal, so Nothing cannot be assigned. A NULL from the source would make
        ''' loading the row fail.
        ''' </summary>
        <Column(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL")> _
        Public Property 基本面積() As Decimal
            Get
                Return Me._基本面積
            End Get
            Set(ByVal value As Decimal)
                If ((Me._基本面積 = value) = False) Then
                    Me._基本面積 = value
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nothing over Nothing is treated as equal and skipped. Any switch between a value
                ' and Nothing is assigned.
                If (Me._順序.Equals(value) = False) Then
                    Me._順序 = value
                End If
            End Set
        End Property

        <Column(Storage:="_價目序號", DbType:="Int")> _
        Public Property 價目序號() As Nullable(Of Integer)
            Get
                Return Me._價目序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._價目序號.Equals(value) = False) Then
                    Me._價目序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_起始數量", DbType:="Decimal(14,4)")> _
        Public Property 起始數量() As Nullable(Of Decimal)
            Get
                Return Me._起始數量
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Nullable Decimal equality compares numeric value, so 1.0 and 1.0000 count as
                ' equal and the stored scale is kept.
                If (Me._起始數量.Equals(value) = False) Then
                    Me._起始數量 = value
                End If
            End Set
        End Property

        <Column(Storage:="_成本價", DbType:="Decimal(14,4)")> _
        Public Property 成本價() As Nullable(Of Decimal)
            Get
                Return Me._成本價
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._成本價.Equals(value) = False) Then
                    Me._成本價 = value
                End If
            End Set
        End Property

        <Column(Storage:="_異動日期", DbType:="Date")> _
        Public Property 異動日期() As Nullable(Of Date)
            Get
                Return Me._異動日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Equality on Nullable(Of Date) includes the time part, although values loaded
                ' from the Date column always carry midnight.
                If (Me._異動日期.Equals(value) = False) Then
                    Me._異動日期 = value
                End If
            End Set
        End Property

        <Column(Storage:="_成本基本價", DbType:="Int")> _
        Public Property 成本基本價() As Nullable(Of Integer)
            Get
                Return Me._成本基本價
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._成本基本價.Equals(value) = False) Then
                    Me._成本基本價 = value
                End If
            End Set
        End Property

        <Column(Storage:="_成本基本面積", DbType:="Decimal(14,4)")> _
        Public Property 成本基本面積() As Nullable(Of Decimal)
            Get
                Return Me._成本基本面積
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._成本基本面積.Equals(value) = False) Then
                    Me._成本基本面積 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Computed on each read from 單價依據 and not mapped to a column. The attributes only affect
        ''' binding and designer display.
        ''' </summary>
        <ComponentModel.Bindable(True), _
            ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 單價依據S() As String
            Get
                ' Uses the same enum and conversion as the first class, so the same byte yields
                ' the same name in both.
                Return CType(單價依據, Vic.E2_單價依據).ToString
            End Get
        End Property
        ''' <summary>
        ''' Computed from 價別 and not mapped to a column, so it is never part of a query's SQL.
        ''' </summary>
        <ComponentModel.Bindable(True), _
            ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 面積價別S() As String
            Get
                ' Casts the byte to Vic.E2_面積價別 and returns the member name. Values with no
                ' defined member come back as their decimal digits.
                Return CType(價別, Vic.E2_面積價別).ToString
            End Get
        End Property


    End Class


End Namespace
