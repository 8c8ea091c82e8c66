' Maps one row of the East.VD01訂單明細 object to an object through LINQ to SQL attributes. Each
' column is tied to a private field by its Storage setting, so reading rows fills the fields
' directly and skips the setters. Every setter writes only when the new value differs from the
' stored one. Nullable columns use String or Nullable(Of T), and non-null columns use value types
' or strings marked CanBeNull False. The last two properties have no column mapping and are worked
' out on each read from the stored customer code and short name.
Namespace DC69

    ''' <summary>
    ''' The name carries the East schema prefix, so queries go to that schema-qualified object.
    ''' Renaming the table or schema means editing this string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD01訂單明細")> _
    Public Class VD01訂單明細

        Private _年 As String
        ''' <summary>
        ''' Char(4) is fixed-length, so SQL Server pads shorter stored values with trailing spaces,
        ''' and "12" reads back as "12  ".
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(value As String)
                ' String.Equals compares ordinally and treats two Nothing values as equal, so
                ' Nothing over Nothing is skipped. Nothing versus an empty string counts as
                ' different and is written.
                If (Not String.Equals(Me._年, value)) Then _年 = value
            End Set
        End Property

        Private _年月 As String
        ''' <summary>
        ''' 年月 is Char(7) and 年月日 below is Char(10). Both pad like 年, so compare them with trailing
        ''' spaces allowed for.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(value As String)
                If (Not String.Equals(Me._年月, value)) Then _年月 = value
            End Set
        End Property

        Private _年月日 As String
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月日", DbType:="Char(10)")> _
        Public Property 年月日() As String
            Get
                Return Me._年月日
            End Get
            Set(value As String)
                If (Not String.Equals(Me._年月日, value)) Then _年月日 = value
            End Set
        End Property

        Private _服務業務 As Integer
        ''' <summary>
        ''' Int NOT NULL maps to a plain Integer, so an instance built in code starts at 0 rather
        ''' than Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(value As Integer)
                If (Me._服務業務 <> value) Then _服務業務 = value
            End Set
        End Property

        Private _服務姓名 As String
        ''' <summary>
        ''' CanBeNull False marks this column as non-nullable to LINQ to SQL, although the String
        ''' field itself can still hold Nothing. NVarChar(12) limits the stored value to 12
        ''' characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(value As String)
                If (Not String.Equals(Me._服務姓名, value)) Then _服務姓名 = value
            End Set
        End Property

        Private _客戶代號 As String
        ''' <summary>
        ''' VarChar is non-Unicode, so characters outside the database code page may not survive a
        ''' round trip. This field also feeds the computed 代號 and 客戶 properties at the end of the
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(value As String)
                If (Not String.Equals(Me._客戶代號, value)) Then _客戶代號 = value
            End Set
        End Property

        Private _客戶簡稱 As String
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(value As String)
                If (Not String.Equals(Me._客戶簡稱, value)) Then _客戶簡稱 = value
            End Set
        End Property

        Private _簡稱合 As String
        ''' <summary>
        ''' Unlike 客戶簡稱, this column has no NOT NULL, so Nothing is a valid stored value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12)")> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(value As String)
                If (Not String.Equals(Me._簡稱合, value)) Then _簡稱合 = value
            End Set
        End Property

        Private _產品系列 As String
        ''' <summary>
        ''' NVarChar(20) NOT NULL holds at most 20 Unicode characters and never NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 產品系列() As String
            Get
                Return Me._產品系列
            End Get
            Set(value As String)
                If (Not String.Equals(Me._產品系列, value)) Then _產品系列 = value
            End Set
        End Property


        Private _訂單分帳 As Integer
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(value As Integer)
                If (Me._訂單分帳 <> value) Then _訂單分帳 = value
            End Set
        End Property

        Private _帳款幣別 As Byte
        ''' <summary>
        ''' TinyInt maps to Byte, range 0 to 255. A number outside that range fails at the Byte
        ''' conversion in code, before anything reaches the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(value As Byte)
                If (Me._帳款幣別 <> value) Then _帳款幣別 = value
            End Set
        End Property

        Private _D11序號 As Integer
        ''' <summary>
        ''' D11序號 and X42序號 below are both non-null Int columns and start at 0 until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(value As Integer)
                If (Me._D11序號 <> value) Then _D11序號 = value
            End Set
        End Property

        Private _X42序號 As Integer
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(value As Integer)
                If (Me._X42序號 <> value) Then _X42序號 = value
            End Set
        End Property

        Private _產品編號 As String
        ''' <summary>
        ''' NVarChar(100) NOT NULL, the widest text column here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(value As String)
                If (Not String.Equals(Me._產品編號, value)) Then _產品編號 = value
            End Set
        End Property

        Private _訂單號碼 As String
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(value As String)
                If (Not String.Equals(Me._訂單號碼, value)) Then _訂單號碼 = value
            End Set
        End Property

        Private _數量 As Integer
        ''' <summary>
        ''' 數量 is a plain Integer, so a quantity is never Nothing, only 0 when unset.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(value As Integer)
                If (Me._數量 <> value) Then _數量 = value
            End Set
        End Property

        Private _單價 As Single
        ''' <summary>
        ''' Real maps to Single, a 32-bit float with about seven significant digits, so a price of
        ''' 12345.678 is held as roughly 12345.68. The Money columns after it use Decimal.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Real NOT NULL")> _
        Public Property 單價() As Single
            Get
                Return Me._單價
            End Get
            Set(value As Single)
                ' NaN never equals itself under <>, so assigning NaN always writes. Any other
                ' value writes only when it changes.
                If (Me._單價 <> value) Then _單價 = value
            End Set
        End Property


        Private _訂單金額 As Decimal
        ''' <summary>
        ''' Money maps to Decimal and keeps four fractional digits, so adding these amounts gives no
        ''' binary rounding error, unlike the Single-based columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money NOT NULL")> _
        Public Property 訂單金額() As Decimal
            Get
                Return Me._訂單金額
            End Get
            Set(value As Decimal)
                If (Me._訂單金額 <> value) Then _訂單金額 = value
            End Set
        End Property

        Private _退後金額 As Decimal
        ''' <summary>
        ''' 退後金額 and 退款金額 below use the same non-null Money mapping as 訂單金額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退後金額", DbType:="Money NOT NULL")> _
        Public Property 退後金額() As Decimal
            Get
                Return Me._退後金額
            End Get
            Set(value As Decimal)
                If (Me._退後金額 <> value) Then _退後金額 = value
            End Set
        End Property

        Private _退款金額 As Decimal
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")> _
        Public Property 退款金額() As Decimal
            Get
                Return Me._退款金額
            End Get
            Set(value As Decimal)
                If (Me._退款金額 <> value) Then _退款金額 = value
            End Set
        End Property


        Private _特徵特采 As Boolean
        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, and an instance built in code holds False until set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
        Public Property 特徵特采() As Boolean
            Get
                Return Me._特徵特采
            End Get
            Set(value As Boolean)
                If (Me._特徵特采 <> value) Then _特徵特采 = value
            End Set
        End Property

        Private _特徵代工 As Boolean
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
        Public Property 特徵代工() As Boolean
            Get
                Return Me._特徵代工
            End Get
            Set(value As Boolean)
                If (Me._特徵代工 <> value) Then _特徵代工 = value
            End Set
        End Property

        Private _訂配件 As Boolean
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂配件", DbType:="Bit NOT NULL")> _
        Public Property 訂配件() As Boolean
            Get
                Return Me._訂配件
            End Get
            Set(value As Boolean)
                If (Me._訂配件 <> value) Then _訂配件 = value
            End Set
        End Property


        Private _訂單日期 As Date
        ''' <summary>
        ''' SQL Date has no time of day, so any time part set on this value is dropped when saved
        ''' and comes back as midnight.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set(value As Date)
                If (Me._訂單日期 <> value) Then _訂單日期 = value
            End Set
        End Property


        Private _進度出貨 As Byte
        ''' <summary>
        ''' 進度出貨 and 營業稅別 are TinyInt columns mapped to Byte, with the same 0 to 255 range as 帳款幣別.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set(value As Byte)
                If (Me._進度出貨 <> value) Then _進度出貨 = value
            End Set
        End Property


        Private _營業稅別 As Byte
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(value As Byte)
                If (Me._營業稅別 <> value) Then _營業稅別 = value
            End Set
        End Property

        Private _營業稅率 As Decimal
        ''' <summary>
        ''' Decimal(5,2) allows three integer digits and two fractional digits, so the largest value
        ''' is 999.99. SQL Server rounds 5.125 to 5.13 when storing it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(value As Decimal)
                If (Me._營業稅率 <> value) Then _營業稅率 = value
            End Set
        End Property


        Private _分帳 As Nullable(Of Char)
        ''' <summary>
        ''' VarChar(1) maps to Nullable(Of Char), so a NULL column reads as Nothing and a filled one
        ''' as a single character.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")> _
        Public Property 分帳() As Nullable(Of Char)
            Get
                Return Me._分帳
            End Get
            Set(value As Nullable(Of Char))
                ' Nullable Equals checks HasValue before the value, so Nothing over Nothing is
                ' skipped and Nothing replaced by a character is written.
                If Not Me._分帳.Equals(value) Then _分帳 = value
            End Set
        End Property

        Private _幣別 As String
        ''' <summary>
        ''' VarChar(3) without NOT NULL, so Nothing is a valid stored value here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
        Public Property 幣別() As String
            Get
                Return Me._幣別
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._幣別, value)) Then Me._幣別 = value
            End Set
        End Property

        Private _匯率 As Nullable(Of Single)
        ''' <summary>
        ''' Real without NOT NULL maps to Nullable(Of Single), so a NULL column reads as Nothing
        ''' rather than 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._匯率.Equals(value) Then Me._匯率 = value
            End Set
        End Property

        Private _未稅 As Nullable(Of Single)
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Real")> _
        Public Property 未稅() As Nullable(Of Single)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As Nullable(Of Single))
                ' Writes only when HasValue or the value differs, as in 分帳.
                If Not Me._未稅.Equals(value) Then Me._未稅 = value
            End Set
        End Property

        Private _稅額 As Nullable(Of Single)
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Real")> _
        Public Property 稅額() As Nullable(Of Single)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._稅額.Equals(value) Then Me._稅額 = value
            End Set
        End Property

        Private _總額 As Nullable(Of Single)
        ''' <summary>
        ''' 總額 uses the same nullable Real mapping as 未稅 and 稅額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額", DbType:="Real")> _
        Public Property 總額() As Nullable(Of Single)
            Get
                Return Me._總額
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._總額.Equals(value) Then Me._總額 = value
            End Set
        End Property

        Private _未稅RMB As Nullable(Of Single)
        ''' <summary>
        ''' The RMB-suffixed columns use the same nullable Real mapping as 未稅, 稅額 and 總額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Real")> _
        Public Property 未稅RMB() As Nullable(Of Single)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._未稅RMB.Equals(value) Then Me._未稅RMB = value
            End Set
        End Property

        Private _稅額RMB As Nullable(Of Single)
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Real")> _
        Public Property 稅額RMB() As Nullable(Of Single)
            Get
                Return Me._稅額RMB
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._稅額RMB.Equals(value) Then Me._稅額RMB = value
            End Set
        End Property

        Private _總額RMB As Nullable(Of Single)
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額RMB", DbType:="Real")> _
        Public Property 總額RMB() As Nullable(Of Single)
            Get
                Return Me._總額RMB
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._總額RMB.Equals(value) Then Me._總額RMB = value
            End Set
        End Property

        Private _訂單RMB As Nullable(Of Single)
        ''' <summary>
        ''' 訂單RMB and 退款RMB are nullable Single columns, while 訂單金額 and 退款金額 are non-null Money
        ''' columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Real")> _
        Public Property 訂單RMB() As Nullable(Of Single)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._訂單RMB.Equals(value) Then Me._訂單RMB = value
            End Set
        End Property

        Private _退款RMB As Nullable(Of Single)
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款RMB", DbType:="Real")> _
        Public Property 退款RMB() As Nullable(Of Single)
            Get
                Return Me._退款RMB
            End Get
            Set(ByVal value As Nullable(Of Single))
                If Not Me._退款RMB.Equals(value) Then Me._退款RMB = value
            End Set
        End Property


        Private _ID As Nullable(Of Integer)
        ''' <summary>
        ''' No column in this class sets IsPrimaryKey, ID included, so LINQ to SQL has no identity
        ''' member for this type. Rows can be queried, but the DataContext will not insert, update
        ''' or delete them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If Not Me._ID.Equals(value) Then Me._ID = value
            End Set
        End Property


        ' ----------------

        Private _编号品名 As String
        ''' <summary>
        ''' The Storage string must match the field name character for character, here written with
        ''' 编号, or the mapping fails at run time.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._编号品名, value)) Then Me._编号品名 = value
            End Set
        End Property

        Private _訂單總量 As Nullable(Of Integer)
        ''' <summary>
        ''' Nullable Int, so a NULL total reads as Nothing rather than 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單總量", DbType:="Int")> _
        Public Property 訂單總量() As Nullable(Of Integer)
            Get
                Return Me._訂單總量
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If Not Me._訂單總量.Equals(value) Then Me._訂單總量 = value
            End Set
        End Property

        ''' <summary>
        ''' RefreshProperties Repaint asks designers such as a PropertyGrid to redraw when this
        ''' value changes. Bindable True lets it serve as a data-binding source.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 代號() As String
            Get
                ' There is no ColumnAttribute, so LINQ to SQL neither reads nor writes this
                ' property and cannot translate it inside a query. Each read passes the stored
                ' code to Data_東莞.Data_東莞_客戶代號_X, and nothing is cached.
                Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
            End Get
        End Property

        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Also unmapped and worked out on every read, this time from both the stored code
                ' and the short name fields.
                Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
            End Get
        End Property
    End Class

End Namespace
