' Maps rows of Acc32.VF35應收月份併 through LINQ to SQL attributes. Each object carries a year, a
' year-month, a month key, a combined short name, a row count and RMB amount totals, plus a Money
' refund amount. LINQ to SQL populates the private fields named by each Storage setting directly,
' so the setters matter only for values assigned by other code. With no primary-key column, the
' type cannot be written back through SubmitChanges. Nothing here is derived: every property
' returns its field unchanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC68

    <Table(Name:="Acc32.VF35應收月份併")> _
    Public Class VF35應收月份併

        Private _年 As String

        Private _年月 As String

        Private _應收月份 As String

        Private _簡稱合 As String

        Private _笔数 As System.Nullable(Of Integer)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅额RMB As System.Nullable(Of Double)

        Private _总额RMB As System.Nullable(Of Double)

        Private _已收RMB As System.Nullable(Of Double)

        Private _折讓RMB As System.Nullable(Of Double)

        Private _未收RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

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

        ''' <summary>
        ''' Char(7) is fixed width, so SQL Server pads shorter stored values with trailing spaces.
        ''' Comparing 年月 in .NET code may therefore need Trim.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(7)")> _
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
        ''' 應收月份 is declared NOT NULL with CanBeNull:=False. 年 and 年月, by contrast, map nullable
        ''' columns and may load as Nothing.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me._應收月份 = value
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
        ''' A NULL count loads as Nothing, not 0, so code summing 笔数 must supply a default, e.g.
        ''' GetValueOrDefault().
        ''' </summary>
        <Column(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals is true for two Nothing values or two equal numbers.
                ' Only a real change, including Nothing to 0, reassigns the field.
                If (Me._笔数.Equals(value) = False) Then
                    Me._笔数 = value
                End If
            End Set
        End Property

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

        <Column(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Decimal comparison ignores scale, so assigning 3.0 over 3.00 is skipped and the
                ' stored value keeps scale 2.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

    End Class

End Namespace
