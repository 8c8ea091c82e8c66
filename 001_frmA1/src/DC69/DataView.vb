' Maps six database tables or views in the East schema to LINQ to SQL entity classes, one class
' per table, so the client can query them through a DataContext. Each class pairs private backing
' fields with Column-attributed properties. When LINQ to SQL materializes a row, it writes
' directly into the field named by Storage, so the setters run only when code assigns values
' itself. Each class also has read-only computed properties that are not mapped to any column;
' they pass the stored fields to the Data_ helpers and return the results to bound controls. The
' classes differ mainly in which period, salesperson, 跟單, customer and 訂單分帳 columns they carry.
Imports System.Data.Linq 'ASC 使用 Client LINQ
Imports System.Data.Linq.Mapping

Namespace DC69

    ''' <summary>
    ''' This class has the fewest columns of the six: no customer, month, 跟單 or 訂單分帳 fields. No
    ''' member in any class here sets IsPrimaryKey, so LINQ to SQL cannot track these objects for
    ''' insert, update or delete, and query results serve only as values to read and display.
    ''' </summary>
    <Table(Name:="East.VD29工單業務年度1")> Public Class VD29工單業務年度1
        ''' <summary>
        ''' This is the backing field named in 年's Storage setting. LINQ to SQL finds it by that
        ''' string through reflection, so renaming the field without updating Storage breaks mapping
        ''' at runtime.
        ''' </summary>
        Private _年 As String
        ''' <summary>
        ''' The field is a plain Integer because the column is Int NOT NULL. If a NULL arrived in
        ''' this column, LINQ to SQL would fail to materialize the row rather than substitute 0.
        ''' </summary>
        Private _業務 As Integer
        Private _業務姓名 As String
        ''' <summary>
        ''' The field is a Boolean mapped from Bit NOT NULL. Before any assignment it holds False,
        ''' which is also what LINQ to SQL stores for a 0 bit.
        ''' </summary>
        Private _特徵重做 As Boolean
        ''' <summary>
        ''' The field is nullable because the Int column allows NULL. Rows with no count have
        ''' HasValue False, so callers must check it before reading Value.
        ''' </summary>
        Private _笔数 As System.Nullable(Of System.Int32)
        ''' <summary>
        ''' Money maps to Decimal. The field stays nullable so a NULL total remains distinct from 0
        ''' and reaches Data_毛利率 as Nothing.
        ''' </summary>
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        ''' <summary>
        ''' The field is stored as read and shown only through its own property. 毛利率 never reads it;
        ''' it works from the total and cost fields instead.
        ''' </summary>
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                ' The Column attribute gives no Name, so LINQ to SQL looks for a column spelled
                ' exactly like the property. Renaming 年, or any mapped property here, changes the
                ' column it expects.
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals accepts Nothing on either side, so this check never throws.
                ' Nothing against any set string counts as different, and the assignment goes
                ' ahead. No change notification is raised in either case.
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int NOT NULL is used in the DbType for schema creation and parameter typing. The Integer
        ''' type is what actually prevents an empty value on the client.
        ''' </summary>
        <Column(Storage:="_業務", DbType:="Int NOT NULL")> Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                ' This is the same skip-if-equal guard as the string setters. Assigning 5 over 5
                ' evaluates (True) = False, which is False, so the field is left untouched.
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The NVarChar(12) DbType is not enforced on the client. A longer String can be assigned
        ''' here without error, because neither the setter nor the mapping checks length.
        ''' </summary>
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property exposes the Bit column. It has no CanBeNull setting, but the Boolean type
        ''' already rules out an empty value.
        ''' </summary>
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The row count comes from the view as-is; no code here derives it from the other columns.
        ''' </summary>
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                ' Nullable.Equals treats two empty values as equal and an empty value against a
                ' set one as unequal. So assigning Nothing over Nothing is skipped, while
                ' assigning Nothing over 3 clears the field.
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The Money column is read into a nullable Decimal, which keeps full precision without the
        ''' rounding a floating type would introduce.
        ''' </summary>
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                ' The same nullable guard applies here, so the check works even when the current
                ' total is empty and there is no Value to read.
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This profit column is stored independently of the total and cost. The class never checks
        ''' that it agrees with them.
        ''' </summary>
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property has no Column attribute, so LINQ to SQL neither loads nor saves it, and
        ''' using it in a query translated to SQL is not supported. Bindable(True) offers it to data
        ''' binding, and RefreshProperties.Repaint asks designers to repaint when it changes.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' The value is recomputed on every read from the two fields, and nothing is
                ' cached. Either argument may be Nothing when the column was NULL, and it is
                ' passed through unchanged.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This class adds customer code, customer short name and 訂單分帳 to the VD29 set. 年 is still the
    ''' only period column, and there are no 跟單 columns.
    ''' </summary>
    <Table(Name:="East.VD23工單年度")> Public Class VD23工單年度
        Private _年 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        ''' <summary>
        ''' The customer code is the only string field whose column is declared CanBeNull:=False.
        ''' The other string columns keep the default, which permits NULL.
        ''' </summary>
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _特徵重做 As Boolean
        ''' <summary>
        ''' This field is a non-nullable Integer mapped from Int NOT NULL, following the same rule
        ''' as 業務.
        ''' </summary>
        Private _訂單分帳 As Integer
        Private _笔数 As System.Nullable(Of System.Int32)
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                ' Like every mapped getter here, this returns the field directly. The value is
                ' whatever LINQ to SQL wrote during materialization or the setter last stored.
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務", DbType:="Int NOT NULL")> Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' CanBeNull:=False tells LINQ to SQL the column never holds NULL, and it relies on that
        ''' when translating comparisons. The setter still accepts Nothing, since it only compares
        ''' and assigns.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The check is written as String.Equals(...) = False instead of Not
                ' String.Equals(...), but it behaves the same way, including with Nothing.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This exposes the Int NOT NULL 訂單分帳 column. No code here gives meaning to its values;
        ''' they are only carried for queries and display.
        ''' </summary>
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                ' The field is reassigned only when the value differs; an equal value leaves it as
                ' it is.
                If ((Me._訂單分帳 = value) = False) Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property is computed from _客戶代號 alone by Data_東莞_客戶代號_X. Because it is unmapped, a
        ''' Where or OrderBy on it cannot be translated to SQL.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                ' This reads the backing field rather than the property, so the result reflects
                ' the stored code even if a setter were later changed to transform values.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        ''' <summary>
        ''' The property passes the code together with the short name to Data_東莞_客戶簡稱_X. Changing
        ''' either field changes the arguments it sees on the next read.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' This is the same derivation as in VD29工單業務年度1. The classes share no base type,
                ' so any change to how 毛利率 is obtained must be repeated in each class.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This class has the widest key set: both 年 and 年月, salesperson and 跟單 number-and-name pairs,
    ''' customer code and short name, and 訂單分帳.
    ''' </summary>
    <Table(Name:="East.VD22工單月份")> Public Class VD22工單月份
        Private _年 As String
        ''' <summary>
        ''' The year-month string maps to VarChar(12), twice the declared width of the VarChar(6)
        ''' year. No code here checks its format.
        ''' </summary>
        Private _年月 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        ''' <summary>
        ''' The 跟單 number is Int NOT NULL like 業務, so it is a plain Integer, and a NULL from the
        ''' database would fail materialization.
        ''' </summary>
        Private _跟單 As Integer
        ''' <summary>
        ''' This is the name that pairs with 跟單. It has the same NVarChar(12) width as 業務姓名, and the
        ''' class does not check that the name matches the number.
        ''' </summary>
        Private _跟單姓名 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _訂單分帳 As Integer
        Private _特徵重做 As Boolean
        Private _笔数 As System.Nullable(Of System.Int32)
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The mapped column name is exactly 年月. Queries that filter or group by month in this
        ''' class use this property.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="VarChar(12)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年月, value)) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務", DbType:="Int NOT NULL")> Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The 跟單 property follows the same non-null Integer rules as 業務.
        ''' </summary>
        <Column(Storage:="_跟單", DbType:="Int NOT NULL")> Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                ' This is the Integer skip-if-equal guard: for example, setting 7 when the field
                ' already holds 7 does nothing.
                If ((Me._跟單 = value) = False) Then
                    Me._跟單 = value
                End If
            End Set
        End Property
        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals compare is ordinal and case-sensitive. Names that
                ' differ only in letter case count as different and are assigned.
                If Not (String.Equals(Me._跟單姓名, value)) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單分帳 = value) = False) Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The body is the same as VD23工單年度.代號. The value comes from the customer code field only.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                ' Both fields come from the same row, so the code and short name passed here
                ' always belong together.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' Empty total or cost values are passed through as Nothing, just as in the other
                ' classes.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This class carries year, 年月 and customer. The salesperson appears as the nullable 服務業務 with
    ''' 業務姓名, and there are no 業務, 跟單 or 訂單分帳 columns.
    ''' </summary>
    <Table(Name:="East.VD30工單客戶月份0")> Public Class VD30工單客戶月份0
        Private _年 As String
        Private _年月 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _特徵重做 As Boolean
        Private _笔数 As System.Nullable(Of System.Int32)
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        ''' <summary>
        ''' This field is nullable, unlike _業務 in the first three classes, because the Int column
        ''' allows NULL. A row without a salesperson gives HasValue False, not 0.
        ''' </summary>
        Private _服務業務 As System.Nullable(Of System.Int32)
        ''' <summary>
        ''' The field is declared after the money columns. Order does not matter, because LINQ to
        ''' SQL matches columns by name, not position.
        ''' </summary>
        Private _業務姓名 As String
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        <Column(Storage:="_年月", DbType:="VarChar(12)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年月, value)) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property exposes the nullable salesperson number. Callers comparing it with an
        ''' Integer 業務 from another class must handle the empty case.
        ''' </summary>
        <Column(Storage:="_服務業務", DbType:="Int")> Public Property 服務業務() As System.Nullable(Of System.Int32)
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                ' Nullable.Equals avoids reading Value, so replacing an empty 服務業務 with 12, or 12
                ' with Nothing, both assign without throwing.
                If (Me._服務業務.Equals(value) = False) Then
                    Me._服務業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        '計算欄位-----------------------------------------------------------------------------
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                ' The unmapped 代號, 客戶 and 毛利率 below read fields that LINQ to SQL has already
                ' filled, so they are valid as soon as a row is materialized.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' The gross figure comes from the stored total and cost. The stored 未稅毛利 column
                ' plays no part in it.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Member for member, this class is identical to VD30工單客戶月份0; only the mapped table name
    ''' differs. The two share no base type or interface, so code handling both must treat them as
    ''' separate types, and a column added to one view must be added here separately.
    ''' </summary>
    <Table(Name:="East.VD30工單客戶月份1")> Public Class VD30工單客戶月份1
        Private _年 As String
        Private _年月 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _特徵重做 As Boolean
        Private _笔数 As System.Nullable(Of System.Int32)
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        ''' <summary>
        ''' This nullable salesperson field has the same meaning and rules as in VD30工單客戶月份0.
        ''' </summary>
        Private _服務業務 As System.Nullable(Of System.Int32)
        Private _業務姓名 As String
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        <Column(Storage:="_年月", DbType:="VarChar(12)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年月, value)) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        <Column(Storage:="_服務業務", DbType:="Int")> Public Property 服務業務() As System.Nullable(Of System.Int32)
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._服務業務.Equals(value) = False) Then
                    ' The guard behaves as it does in the sibling class: two empty values are
                    ' equal, so the assignment is skipped.
                    Me._服務業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        '計算欄位-----------------------------------------------------------------------------
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                ' The customer-code derivation is repeated per class, so this copy must be edited
                ' along with the others.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' The computed margin follows the same rules as every other 毛利率 here: it is
                ' unmapped, recomputed on each read and returns an Integer.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This class is like the VD30 pair but without 年月, so 年 is its only period column. It keeps
    ''' the nullable 服務業務 and 業務姓名 instead of 業務 or 跟單.
    ''' </summary>
    <Table(Name:="East.VD31工單客戶年度0")> Public Class VD31工單客戶年度0
        Private _年 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _特徵重做 As Boolean
        Private _笔数 As System.Nullable(Of System.Int32)
        Private _未稅總額 As System.Nullable(Of System.Decimal)
        Private _未稅成本 As System.Nullable(Of System.Decimal)
        Private _未稅毛利 As System.Nullable(Of System.Decimal)
        ''' <summary>
        ''' The nullable salesperson number means rows with NULL in this column load with HasValue
        ''' False instead of failing.
        ''' </summary>
        Private _服務業務 As System.Nullable(Of System.Int32)
        Private _業務姓名 As String
        '---------------------------------------------------------------------------------------
        <Column(Storage:="_年", DbType:="VarChar(6)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._年, value)) Then
                    Me._年 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The customer code is declared NOT NULL with CanBeNull:=False, the same as in the other
        ''' customer-level classes.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
        <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) = False) Then
                    Me._特徵重做 = value
                End If
            End Set
        End Property
        <Column(Storage:="_笔数", DbType:="Int")> Public Property 笔数() As System.Nullable(Of System.Int32)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅總額", DbType:="Money")> Public Property 未稅總額() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅成本", DbType:="Money")> Public Property 未稅成本() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <Column(Storage:="_未稅毛利", DbType:="Money")> Public Property 未稅毛利() As System.Nullable(Of System.Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of System.Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property exposes 服務業務 as Nullable(Of Int32), matching the VD30 classes rather than
        ''' the Integer 業務 of the earlier ones.
        ''' </summary>
        <Column(Storage:="_服務業務", DbType:="Int")> Public Property 服務業務() As System.Nullable(Of System.Int32)
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As System.Nullable(Of System.Int32))
                If (Me._服務業務.Equals(value) = False) Then
                    Me._服務業務 = value
                End If
            End Set
        End Property
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not (String.Equals(Me._業務姓名, value)) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        '計算欄位-----------------------------------------------------------------------------
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
            Get
                ' This reads only the customer code field, like the other copies of 代號.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 客戶() As String
            Get
                ' The short name can be NULL in its column, so Data_東莞_客戶簡稱_X may receive Nothing
                ' as its second argument.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 毛利率() As Integer
            Get
                ' This is the last copy of the margin property. Like the others, it leaves any
                ' handling of a missing total or cost to Data_毛利率.
                Return Data_毛利率(_未稅總額, _未稅成本)
            End Get
        End Property
    End Class

End Namespace
