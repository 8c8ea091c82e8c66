' Maps rows of Acc32.VG35應付月份併 through LINQ to SQL attributes. Each object holds a year, a
' year-month, a month key, the short name 簡稱左, a nullable row count, and nullable RMB amounts 未稅,
' 稅额, 总额, 未付, 已付 and 折讓. The shape parallels VF35應收月份併 with four differences: the name column is
' 簡稱左, paid and unpaid columns replace the received ones, there is no Money refund column, and 年
' and 年月 are VarChar rather than Char. Rows are filled straight into the Storage fields, and with
' no primary key they stay out of SubmitChanges updates.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC68

    <Table(Name:="Acc32.VG35應付月份併")> _
    Public Class VG35應付月份併

        Private _年 As String

        Private _年月 As String

        Private _應付月份 As String

        Private _簡稱左 As String

        Private _笔数 As System.Nullable(Of Integer)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅额RMB As System.Nullable(Of Double)

        Private _总额RMB As System.Nullable(Of Double)

        Private _未付RMB As System.Nullable(Of Double)

        Private _已付RMB As System.Nullable(Of Double)

        Private _折讓RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' VarChar(6) keeps values unpadded, so a 4-character year comes back as exactly 4
        ''' characters, unlike the Char(4) 年 of the VF classes.
        ''' </summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> _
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

        <Column(Storage:="_年月", DbType:="VarChar(11)")> _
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
        ''' 應付月份 has neither NOT NULL nor CanBeNull:=False, so a NULL loads as Nothing. VF35's 應收月份,
        ''' by contrast, is declared required.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me._應付月份 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 簡稱左 is the only column this class declares as required.
        ''' </summary>
        <Column(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱左() As String
            Get
                Return Me._簡稱左
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱左, value) = False) Then
                    Me._簡稱左 = value
                End If
            End Set
        End Property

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

        ''' <summary>
        ''' 未付RMB and 已付RMB are independent fields; nothing here relates them to each other or to
        ''' 总额RMB.
        ''' </summary>
        <Column(Storage:="_未付RMB", DbType:="Float")> _
        Public Property 未付RMB() As System.Nullable(Of Double)
            Get
                Return Me._未付RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未付RMB.Equals(value) = False) Then
                    Me._未付RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_已付RMB", DbType:="Float")> _
        Public Property 已付RMB() As System.Nullable(Of Double)
            Get
                Return Me._已付RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._已付RMB.Equals(value) = False) Then
                    Me._已付RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_折讓RMB", DbType:="Float")> _
        Public Property 折讓RMB() As System.Nullable(Of Double)
            Get
                Return Me._折讓RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Assigning the same value, or Nothing over Nothing, leaves the field untouched.
                ' Changing Nothing to 0 does reassign, because those Nullables are unequal.
                If (Me._折讓RMB.Equals(value) = False) Then
                    Me._折讓RMB = value
                End If
            End Set
        End Property

    End Class

End Namespace
