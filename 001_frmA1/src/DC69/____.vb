' Gives LINQ to SQL a row type for East.VD02訂單日期. Its mapped columns run from the Char period
' strings 年, 年月 and 年月日 through Money amounts and Float RMB amounts, and all are filled directly
' into private fields through Storage. Two unmapped properties, 代號 and 客戶, are computed on each
' read. Both pass 客戶代號 to a function of Data_東莞, and 客戶 also passes 客戶簡稱. No primary key is
' declared, so SubmitChanges cannot write these rows.
Imports System.Data.Linq.Mapping

Namespace DC69

    <Table(Name:="East.VD02訂單日期")> _
    Public Class VD02訂單日期

        Private _年 As String

        <Column(Storage:="_年", DbType:="Char(4)")> _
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

        <Column(Storage:="_年月", DbType:="Char(7)")> _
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

        Private _年月日 As String

        ''' <summary>
        ''' Char(10) is the widest of the three period columns. Because it is fixed-width Char,
        ''' shorter stored values come back padded with trailing spaces.
        ''' </summary>
        <Column(Storage:="_年月日", DbType:="Char(10)")> _
        Public Property 年月日() As String
            Get
                Return Me._年月日
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月日, value) Then
                    Me._年月日 = value
                End If
            End Set
        End Property

        Private _服務姓名 As String

        <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._服務姓名, value) Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        Private _客戶代號 As String

        ''' <summary>
        ''' CanBeNull:=False tells LINQ to SQL that the column holds no NULL. The String property
        ''' still accepts Nothing from code, because the setter does not check.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶代號, value) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        Private _客戶簡稱 As String

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._客戶簡稱, value) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        Private _產品系列 As String

        ''' <summary>
        ''' 產品系列 allows up to 20 Unicode characters, wider than the 12 allowed for 客戶簡稱 and 服務姓名.
        ''' </summary>
        <Column(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 產品系列() As String
            Get
                Return Me._產品系列
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._產品系列, value) Then
                    Me._產品系列 = value
                End If
            End Set
        End Property

        Private _訂單分帳 As Integer

        ''' <summary>
        ''' 訂單分帳 is a NOT NULL Int, separate from the nullable Char 分帳 below, and this class does
        ''' not relate the two.
        ''' </summary>
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If Not (Me._訂單分帳 = value) Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property

        Private _營業稅率 As Decimal

        ''' <summary>
        ''' Decimal(5,2) holds -999.99 to 999.99 with two decimals. Decimal &lt;&gt; ignores scale,
        ''' so assigning 5.0 when the field holds 5.00 is skipped and the field keeps 5.00.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._營業稅率 <> value) Then
                    Me._營業稅率 = value
                End If
            End Set
        End Property

        Private _帳款幣別 As Byte

        ''' <summary>
        ''' TinyInt maps to Byte, which holds 0 to 255. A NULL could not load into this non-nullable
        ''' field.
        ''' </summary>
        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If (Me._帳款幣別 <> value) Then
                    Me._帳款幣別 = value
                End If
            End Set
        End Property

        Private _分帳 As System.Nullable(Of Char)

        ''' <summary>
        ''' VarChar(1) maps to Nullable(Of Char), which holds one character or Nothing; Nothing
        ''' stands for a database NULL.
        ''' </summary>
        <Column(Storage:="_分帳", DbType:="VarChar(1)")> _
        Public Property 分帳() As System.Nullable(Of Char)
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If Not Me._分帳.Equals(value) Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        Private _幣別 As String

        ''' <summary>
        ''' 幣別 is a VarChar(3) text column, independent of the Byte 帳款幣別, and nothing here links or
        ''' checks the two.
        ''' </summary>
        <Column(Storage:="_幣別", DbType:="VarChar(3)")> _
        Public Property 幣別() As String
            Get
                Return Me._幣別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._幣別, value) Then
                    Me._幣別 = value
                End If
            End Set
        End Property

        Private _匯率 As System.Nullable(Of Single)

        ''' <summary>
        ''' Real maps to Single, which keeps about seven significant digits, so 匯率 may differ
        ''' slightly from its decimal text. It is Nothing when the column is NULL.
        ''' </summary>
        <Column(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As System.Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As System.Nullable(Of Single))
                If Not Me._匯率.Equals(value) Then
                    Me._匯率 = value
                End If
            End Set
        End Property

        Private _訂單筆數 As System.Nullable(Of Integer)

        <Column(Storage:="_訂單筆數", DbType:="Int")> _
        Public Property 訂單筆數() As System.Nullable(Of Integer)
            Get
                Return Me._訂單筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._訂單筆數.Equals(value) Then
                    Me._訂單筆數 = value
                End If
            End Set
        End Property

        Private _訂單數量 As System.Nullable(Of Integer)

        <Column(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._訂單數量.Equals(value) Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        Private _訂單金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' 訂單金額, 退款金額 and 退後金額 are held as given, and this class does not subtract or check one
        ''' against another.
        ''' </summary>
        <Column(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._訂單金額.Equals(value) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        Private _退款金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._退款金額.Equals(value) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        Private _退後金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_退後金額", DbType:="Money")> _
        Public Property 退後金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退後金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Not Me._退後金額.Equals(value) Then
                    Me._退後金額 = value
                End If
            End Set
        End Property

        Private _訂單RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' The RMB amounts are Double from Float columns, unlike the Decimal Money amounts above,
        ''' so the RMB figures carry binary rounding and the Money figures do not.
        ''' </summary>
        <Column(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not Me._訂單RMB.Equals(value) Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        Private _未稅RMB As System.Nullable(Of Double)

        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not Me._未稅RMB.Equals(value) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        Private _稅額RMB As System.Nullable(Of Double)

        <Column(Storage:="_稅額RMB", DbType:="Float")> _
        Public Property 稅額RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not Me._稅額RMB.Equals(value) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        Private _總額RMB As System.Nullable(Of Double)

        <Column(Storage:="_總額RMB", DbType:="Float")> _
        Public Property 總額RMB() As System.Nullable(Of Double)
            Get
                Return Me._總額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not Me._總額RMB.Equals(value) Then
                    Me._總額RMB = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' 代號 is not mapped, so it is computed on the client each time it is read and cannot be
        ''' used inside a LINQ to SQL query. Bindable and RefreshProperties only inform data binding
        ''' and the property grid.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Only the raw 客戶代號 field goes in. Data_東莞.Data_東莞_客戶代號_X decides what it returns
                ' for that value, including Nothing.
                Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' The getter passes both 客戶代號 and 客戶簡稱, so the result can depend on either.
                ' Nothing is cached, so a change to either field through its setter shows on the
                ' next read.
                Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
            End Get
        End Property


    End Class

End Namespace
