' Maps four LINQ to SQL entity classes onto tables in the East schema. Two of them (VD24工單重做月份0
' and 月份1) carry both 年 and 年月; the other two (VD25工單重做年度0 and 年度1) carry 年 alone. Each pairs a 業務
' and a 跟單 integer code with a name and holds the nullable figures 笔数, 未稅總額, 未稅成本 and 未稅毛利. LINQ
' to SQL fills rows by writing the Storage fields directly, and each read of the unmapped 毛利率 then
' passes the row's 未稅總額 and 未稅成本 to Data_Module.Data_毛利率. No column is marked IsPrimaryKey, so
' LINQ to SQL can query these tables but will not insert, update or delete through them.
Namespace DC69
#Region " VD24工單重做 "

    ''' <summary>
    ''' The Table name includes the East schema, so GetTable(Of VD24工單重做月份0) selects from
    ''' East.VD24工單重做月份0; renaming the class does not change the table it reads.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.VD24工單重做月份0")> _
    Public Class VD24工單重做月份0
        ''' <summary>
        ''' These fields are the Storage targets named in the Column attributes below; if a field is
        ''' renamed without updating that Storage string, LINQ to SQL cannot find the member when it
        ''' builds the mapping.
        ''' </summary>
        Private _年 As String
        Private _年月 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        Private _跟單 As Integer
        Private _跟單姓名 As String
        ''' <summary>
        ''' 笔数 and the three amounts are Nullable because their columns allow NULL, while 業務 and 跟單
        ''' are plain Integer because their columns are NOT NULL.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)
        Private _未稅總額 As System.Nullable(Of Decimal)
        Private _未稅成本 As System.Nullable(Of Decimal)
        Private _未稅毛利 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' 年 is VarChar(6) and 年月 is VarChar(12); both are strings, so query filters and sorts on
        ''' them compare text, not numbers.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_年月", DbType:="VarChar(12)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' With Int NOT NULL, an unfilled 業務 reads 0, which cannot be told apart from a stored code
        ''' of 0.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The name is a separate column beside the 業務 code; nothing here checks that the two
        ''' belong together.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If ((Me._跟單 = value) = False) Then
                    Me._跟單 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._跟單姓名, value) = False) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 笔数 is a nullable Int, so a NULL count reaches code as Nothing rather than 0.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals treats two empty values as equal, so assigning
                ' Nothing over Nothing is skipped; for example, with 笔数 empty, assigning 5
                ' compares Nothing with 5, gets False, and stores 5.
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Money maps onto Decimal, and the Nullable wrapper lets a SQL NULL arrive as Nothing
        ''' instead of 0.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 毛利率 below does not read this stored value; it works only from 未稅總額 and 未稅成本.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bindable(True) marks the property for data binding, and RefreshProperties.Repaint asks a
        ''' property grid to repaint when it changes; LINQ to SQL ignores the property because it
        ''' has no Column attribute.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利率() As Integer
            Get
                ' The backing fields are passed rather than the properties, so the helper receives
                ' exactly what was materialized or last set; the value is recomputed on every
                ' read, and because no column backs it, it cannot appear inside a LINQ to SQL
                ' query expression.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Same columns and computed 毛利率 as VD24工單重做月份0 but read from East.VD24工單重做月份1; the two are
    ''' distinct types, so a row of one cannot be assigned to a variable of the other.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.VD24工單重做月份1")> _
    Public Class VD24工單重做月份1
        Private _年 As String
        Private _年月 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        Private _跟單 As Integer
        Private _跟單姓名 As String
        ''' <summary>
        ''' As in the 月份0 class, only 笔数 and the amounts can hold Nothing.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)
        Private _未稅總額 As System.Nullable(Of Decimal)
        Private _未稅成本 As System.Nullable(Of Decimal)
        Private _未稅毛利 As System.Nullable(Of Decimal)


        <System.Data.Linq.Mapping.Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 年月 is kept alongside 年 here too, so each row carries both the year and the longer
        ''' year-month text.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_年月", DbType:="VarChar(12)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If ((Me._跟單 = value) = False) Then
                    Me._跟單 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
         Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._跟單姓名, value) = False) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The setter compares the nullable count before assigning, as in the 月份0 class, so equal
        ''' values, including two empties, leave the field untouched.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_笔数", DbType:="Int")> _
         Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 未稅成本 is the second input to 毛利率, so a change here changes the next read of that
        ''' property.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The attribute order differs from the 月份0 class, which has no effect; the property is
        ''' again computed on each read and unknown to LINQ to SQL.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率() As Integer
            Get
                ' Uses the same helper and inputs as the other classes, so all four types report
                ' 毛利率 by one rule.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' A year-level counterpart of the 月份 classes: the same codes, names and figures, but no 年月
    ''' field or column, so each row is identified in data only by 年, 業務 and 跟單.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.VD25工單重做年度0")> _
    Public Class VD25工單重做年度0
        ''' <summary>
        ''' With 年月 absent, a query on this class that refers to 年月 will not compile, unlike queries
        ''' on the 月份 classes.
        ''' </summary>
        Private _年 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        Private _跟單 As Integer
        Private _跟單姓名 As String
        Private _笔数 As System.Nullable(Of Integer)
        Private _未稅總額 As System.Nullable(Of Decimal)
        Private _未稅成本 As System.Nullable(Of Decimal)
        Private _未稅毛利 As System.Nullable(Of Decimal)


        ''' <summary>
        ''' 年 keeps the VarChar(6) mapping used by the month classes, so year values compare the
        ''' same way across all four types.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' 業務 and 跟單 remain non-nullable codes, reading 0 until filled.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If ((Me._跟單 = value) = False) Then
                    Me._跟單 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._跟單姓名, value) = False) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The nullable count follows the same rule as elsewhere: Nothing stands for a SQL NULL,
        ''' and the setter stores only a differing value.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The total and the cost stay nullable here; 毛利率 receives them as they are, empty or not.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_未稅成本", DbType:="Money")> _
         Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅毛利", DbType:="Money")> _
         Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率() As Integer
            Get
                ' Receives this row's stored total and cost fields directly; the stored 未稅毛利 plays
                ' no part.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' The second year-level type, identical in shape to VD25工單重做年度0 but bound to East.VD25工單重做年度1.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.VD25工單重做年度1")> _
    Public Class VD25工單重做年度1
        Private _年 As String
        Private _業務 As Integer
        Private _業務姓名 As String
        Private _跟單 As Integer
        Private _跟單姓名 As String
        Private _笔数 As System.Nullable(Of Integer)
        Private _未稅總額 As System.Nullable(Of Decimal)
        Private _未稅成本 As System.Nullable(Of Decimal)
        ''' <summary>
        ''' Field set matches 年度0 exactly: no 年月, and nullable count and amounts.
        ''' </summary>
        Private _未稅毛利 As System.Nullable(Of Decimal)


        <System.Data.Linq.Mapping.Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If ((Me._跟單 = value) = False) Then
                    Me._跟單 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._跟單姓名, value) = False) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Money columns map onto Nullable(Of Decimal), keeping Decimal precision instead of
        ''' converting to Double.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅總額.Equals(value) = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅成本", DbType:="Money")> _
         Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅成本.Equals(value) = False) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_未稅毛利", DbType:="Money")> _
         Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅毛利.Equals(value) = False) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率() As Integer
            Get
                ' Computed from the fields on each read, so a later assignment to 未稅總額 or 未稅成本
                ' shows up in the next read without any stored ratio to update.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property
    End Class
#End Region

End Namespace
