' Maps rows of Acc32.VF37應收年度併 through LINQ to SQL attributes, one object per row. Each holds a
' year, a combined short name, a nullable row count, nullable RMB totals and a Money refund
' amount. Its columns match those of VF35應收月份併 minus 年月 and 應收月份, with the same names and types.
' Rows load straight into the Storage fields, and without a primary key they cannot be written
' back through SubmitChanges.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC68

    ''' <summary>
    ''' The table name, including the Acc32 schema, must match the database object exactly. A
    ''' mismatch surfaces as a SqlException only when the first query runs.
    ''' </summary>
    <Table(Name:="Acc32.VF37應收年度併")> _
    Public Class VF37應收年度併

        Private _年 As String

        Private _簡稱合 As String

        Private _笔数 As System.Nullable(Of Integer)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅额RMB As System.Nullable(Of Double)

        Private _总额RMB As System.Nullable(Of Double)

        Private _已收RMB As System.Nullable(Of Double)

        Private _折讓RMB As System.Nullable(Of Double)

        Private _未收RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' 年 is Char(4) here but VarChar(6) in the VG classes. Values from the two families can
        ''' therefore differ in trailing padding when compared in .NET code.
        ''' </summary>
        <Column(Storage:="_年", DbType:="Char(4)")> _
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

        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱合, value) = False) Then
                    Me._簡稱合 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' VB arithmetic with a Nothing Nullable yields Nothing: 笔数 + 1 is Nothing when 笔数 is
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_笔数", DbType:="Int")> _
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
        ''' The RMB amounts are Double from SQL Float, so they carry binary rounding: 0.1 + 0.2 does
        ''' not equal 0.3 exactly.
        ''' </summary>
        <Column(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未稅RMB.Equals(value) = False) Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_稅额RMB", DbType:="Float")> _
        Public Property 稅额RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._稅额RMB.Equals(value) = False) Then
                    Me._稅额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_总额RMB", DbType:="Float")> _
        Public Property 总额RMB() As System.Nullable(Of Double)
            Get
                Return Me._总额RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._总额RMB.Equals(value) = False) Then
                    Me._总额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_已收RMB", DbType:="Float")> _
        Public Property 已收RMB() As System.Nullable(Of Double)
            Get
                Return Me._已收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._已收RMB.Equals(value) = False) Then
                    Me._已收RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_折讓RMB", DbType:="Float")> _
        Public Property 折讓RMB() As System.Nullable(Of Double)
            Get
                Return Me._折讓RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._折讓RMB.Equals(value) = False) Then
                    Me._折讓RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_未收RMB", DbType:="Float")> _
        Public Property 未收RMB() As System.Nullable(Of Double)
            Get
                Return Me._未收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未收RMB.Equals(value) = False) Then
                    Me._未收RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' SQL Server Money keeps four decimal places, and Decimal holds it exactly, unlike the
        ''' Double RMB columns above.
        ''' </summary>
        <Column(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

    End Class

End Namespace
