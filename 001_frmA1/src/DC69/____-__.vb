' Supplies four LINQ to SQL row types for the East views VD41工單打樣月份0, VD41工單打樣月份1, VD42工單打樣年度0 and
' VD42工單打樣年度1. The two VD41 classes carry both 年 and 年月, while the two VD42 classes carry only 年.
' Otherwise all four map the same columns (業務, 跟單, their 姓名 fields, 笔数 and three Money amounts)
' into private fields that LINQ to SQL fills directly through Storage. Each class adds an unmapped
' 毛利率, recomputed on every read by passing the current 未稅總額 and 未稅成本 to Data_Module.Data_毛利率. No
' class marks a primary key, so SubmitChanges cannot write any of them.
Imports System.Data.Linq.Mapping

Namespace DC69

    ''' <summary>
    ''' The 0 and 1 monthly classes declare the same members and differ only in their Table name.
    ''' They share no base type or interface, so code that handles rows from both views must treat
    ''' them as two unrelated types.
    ''' </summary>
    <Table(Name:="East.VD41工單打樣月份0")> _
    Public Class VD41工單打樣月份0

        Private _年 As String

        ''' <summary>
        ''' VarChar(6) is not padded, unlike the Char(4) 年 columns of the VD00, VD02 and VD05
        ''' classes, so the value comes back exactly as stored. Nothing here checks its length or
        ''' format.
        ''' </summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals compares ordinally and accepts Nothing on either side,
                ' so two Nothing values count as equal and no exception is thrown. A change in
                ' case only, such as "ab" to "AB", still counts as different and is stored.
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property

        Private _年月 As String

        ''' <summary>
        ''' This column is declared VarChar(12) here but Char(7) in the other files' 年月 columns, so
        ''' code that matches months across these classes must expect strings of either width.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="VarChar(12)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property

        Private _業務 As Integer

        ''' <summary>
        ''' Int NOT NULL maps to a plain Integer. If the view returned NULL here, LINQ to SQL would
        ''' throw while materializing the row, because an Integer field cannot hold Nothing.
        ''' </summary>
        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                ' The class raises no change notifications, so this equality guard only skips a
                ' redundant write and has no other visible effect.
                If Not (Me._業務 = value) Then
                    Me._業務 = value
                End If
            End Set
        End Property

        Private _業務姓名 As String

        ''' <summary>
        ''' NVarChar stores Unicode text of up to 12 characters, so names outside the database code
        ''' page stay intact. The setter does not enforce that length.
        ''' </summary>
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._業務姓名, value) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property

        Private _跟單 As Integer

        ''' <summary>
        ''' 跟單 mirrors 業務: it is another NOT NULL Int and has its own NVarChar(12) name column
        ''' below.
        ''' </summary>
        <Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If Not (Me._跟單 = value) Then
                    Me._跟單 = value
                End If
            End Set
        End Property

        Private _跟單姓名 As String

        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._跟單姓名, value) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property

        Private _笔数 As System.Nullable(Of Integer)

        ''' <summary>
        ''' 笔数 allows NULL, so a NULL in the view arrives as Nothing rather than 0. Callers that add
        ''' these values must decide how to treat Nothing; in VB, Nothing + 5 on Nullable(Of
        ''' Integer) gives Nothing.
        ''' </summary>
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals is True when both sides lack a value or both hold
                ' the same number, and False when only one has a value. For example, assigning
                ' Nothing over 5 stores Nothing.
                If Not Me._笔数.Equals(value) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        Private _未稅總額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Money maps to Decimal, so these amounts keep exact base-10 values with SQL Server's four
        ''' decimal places. The Float RMB columns in the VD05 and VD02 classes use binary rounding
        ''' instead.
        ''' </summary>
        <Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅總額.Equals(value) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property

        Private _未稅成本 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅成本.Equals(value) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property

        Private _未稅毛利 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' 未稅毛利 is stored as the view returns it. 毛利率 below does not read it; it derives the rate
        ''' from 未稅總額 and 未稅成本 alone.
        ''' </summary>
        <Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅毛利.Equals(value) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 毛利率 has no Column attribute, so LINQ to SQL neither fills it nor can translate it to
        ''' SQL. Using it in a query's Where or OrderBy fails at run time, so read it from
        ''' materialized rows. Bindable(True) marks it for data binding, and
        ''' RefreshProperties.Repaint tells a property grid to repaint when it changes.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利率() As Int32
            Get
                ' The getter reads the backing fields and passes both Nullable(Of Decimal) values
                ' as they are, Nothing included, to Data_Module.Data_毛利率. Whatever a Nothing or
                ' zero total yields is decided in that function. Nothing is cached, so a later
                ' change to either field shows on the next read.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' This class has the same member list as VD41工單打樣月份0 but points at the 1 view. LINQ to SQL
    ''' matches columns to members by name, so field order here has no effect.
    ''' </summary>
    <Table(Name:="East.VD41工單打樣月份1")> _
    Public Class VD41工單打樣月份1

        Private _年 As String

        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property

        Private _年月 As String

        <Column(Storage:="_年月", DbType:="VarChar(12)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property

        Private _業務 As Integer

        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If Not (Me._業務 = value) Then
                    Me._業務 = value
                End If
            End Set
        End Property

        Private _業務姓名 As String

        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._業務姓名, value) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property

        Private _跟單 As Integer

        <Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If Not (Me._跟單 = value) Then
                    Me._跟單 = value
                End If
            End Set
        End Property

        Private _跟單姓名 As String

        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._跟單姓名, value) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property

        Private _笔数 As System.Nullable(Of Integer)

        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._笔数.Equals(value) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 未稅總額 feeds 毛利率 below together with 未稅成本, and a Nothing in either is passed through
        ''' unchanged.
        ''' </summary>
        Private _未稅總額 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅總額.Equals(value) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property

        Private _未稅成本 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅成本.Equals(value) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property

        Private _未稅毛利 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅毛利.Equals(value) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The two attributes appear in the opposite order from the 0 class. Attribute order has no
        ''' effect on binding or on the property grid.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率() As Int32
            Get
                ' The calculation is the same as in the 0 class, so a row from either view with
                ' identical 未稅總額 and 未稅成本 gives the same 毛利率.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property


    End Class


    ''' <summary>
    ''' The yearly classes drop 年月, so 年 is the only period column on VD42 rows and they cannot be
    ''' grouped by month on the client.
    ''' </summary>
    <Table(Name:="East.VD42工單打樣年度0")> _
    Public Class VD42工單打樣年度0

        Private _年 As String

        ''' <summary>
        ''' This is the same VarChar(6) type as in the monthly classes, so a 年 from a VD41 row
        ''' compares directly with one from a VD42 row.
        ''' </summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property


        Private _業務 As Integer

        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If Not (Me._業務 = value) Then
                    Me._業務 = value
                End If
            End Set
        End Property

        Private _業務姓名 As String

        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._業務姓名, value) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property

        Private _跟單 As Integer

        <Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If Not (Me._跟單 = value) Then
                    Me._跟單 = value
                End If
            End Set
        End Property

        Private _跟單姓名 As String

        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._跟單姓名, value) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property

        Private _笔数 As System.Nullable(Of Integer)

        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._笔数.Equals(value) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        Private _未稅總額 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅總額.Equals(value) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 未稅成本 is the second input to 毛利率. Setting it through this property changes the next 毛利率
        ''' read, because the getter below reads _未稅成本 directly.
        ''' </summary>
        Private _未稅成本 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅成本.Equals(value) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property

        Private _未稅毛利 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅毛利.Equals(value) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Like the monthly 毛利率, this property is unmapped, so filter or sort on it only after the
        ''' rows are loaded, for example after AsEnumerable. LINQ to SQL has no SQL for it.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率() As Int32
            Get
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property

    End Class


    ''' <summary>
    ''' This yearly class differs from VD42工單打樣年度0 only in its Table name.
    ''' </summary>
    <Table(Name:="East.VD42工單打樣年度1")> _
    Public Class VD42工單打樣年度1

        Private _年 As String

        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property


        Private _業務 As Integer

        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If Not (Me._業務 = value) Then
                    Me._業務 = value
                End If
            End Set
        End Property

        Private _業務姓名 As String

        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._業務姓名, value) Then
                    Me._業務姓名 = value
                End If
            End Set
        End Property

        Private _跟單 As Integer

        <Column(Storage:="_跟單", DbType:="Int NOT NULL")> _
        Public Property 跟單() As Integer
            Get
                Return Me._跟單
            End Get
            Set(ByVal value As Integer)
                If Not (Me._跟單 = value) Then
                    Me._跟單 = value
                End If
            End Set
        End Property

        Private _跟單姓名 As String

        <Column(Storage:="_跟單姓名", DbType:="NVarChar(12)")> _
        Public Property 跟單姓名() As String
            Get
                Return Me._跟單姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._跟單姓名, value) Then
                    Me._跟單姓名 = value
                End If
            End Set
        End Property

        Private _笔数 As System.Nullable(Of Integer)

        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._笔数.Equals(value) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        Private _未稅總額 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅總額", DbType:="Money")> _
        Public Property 未稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅總額.Equals(value) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property

        Private _未稅成本 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅成本", DbType:="Money")> _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅成本.Equals(value) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property

        Private _未稅毛利 As System.Nullable(Of Decimal)

        <Column(Storage:="_未稅毛利", DbType:="Money")> _
        Public Property 未稅毛利() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._未稅毛利.Equals(value) Then
                    Me._未稅毛利 = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' The attribute order here matches the VD41 0 class rather than the other yearly class,
        ''' and either order behaves the same.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利率() As Int32
            Get
                ' Each get calls Data_Module.Data_毛利率 again from the two backing fields, so a grid
                ' that redraws often repeats the call.
                Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
            End Get
        End Property


    End Class
End Namespace
