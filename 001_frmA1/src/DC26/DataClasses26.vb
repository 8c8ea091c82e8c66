' Maps four database views of work-order figures onto plain classes that LINQ to SQL fills through
' the private storage fields named in each Column attribute. VTE1 and VTE5 hold monthly rows per
' 業務 or per 工務, VTE3 holds rows per month and VTE4 per year. All four classes share the same count
' and two money columns. Only VTE3 and VTE4 add read-only derived properties, for display and
' binding, that format the period and compute 毛利 and 毛利率 from the stored money fields. No column
' in any class is marked IsPrimaryKey, so a DataContext can query these rows but will not track
' them for updates.
Imports System.Data.Linq.Mapping

Namespace DC26

    ''' <summary>
    ''' Each row pairs a 年月 period with the integer 業務 column, plus a work-order count and untaxed
    ''' amount and cost.
    ''' </summary>
    <Table(Name:="dbo.VTE1工單業務業績")> _
    Public Class VTE1工單業務業績
        ''' <summary>
        ''' Mapped as VarChar(8); the 年月S property in VTE3 reads only its first four characters.
        ''' </summary>
        Private _年月 As String

        Private _工單數 As System.Nullable(Of Integer)

        ''' <summary>
        ''' The column is NOT NULL, so it maps to a plain Integer; the other numeric columns are
        ''' Nullable so a NULL from the view loads as an empty value instead of failing.
        ''' </summary>
        Private _業務 As Integer

        Private _未稅金額 As System.Nullable(Of Decimal)

        Private _未稅成本 As System.Nullable(Of Decimal)


        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年月", DbType:="VarChar(8)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals handles Nothing on either side, so assigning Nothing
                ' over Nothing is skipped; the class raises no change events, so this guard only
                ' avoids a redundant write.
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property

        <Column(Storage:="_工單數", DbType:="Int")> _
        Public Property 工單數() As System.Nullable(Of Integer)
            Get
                Return Me._工單數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals treats two empty values as equal but an empty value and 0 as
                ' different, so replacing NULL with 0 still assigns.
                If (Me._工單數.Equals(value) = False) Then
                    Me._工單數 = value
                End If
            End Set
        End Property

        <Column(Storage:="_業務", DbType:="Int NOT NULL")> _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) _
                            = False) Then
                    Me._業務 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅成本", DbType:="Money")> _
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

    End Class
    ''' <summary>
    ''' One row per month, carrying both 年 and 年月, with computed properties for display binding
    ''' layered on the mapped columns.
    ''' </summary>
    <Table(Name:="dbo.VTE3工單月結業績")> _
    Public Class VTE3工單月結業績
        Private _年 As String

        Private _年月 As String

        Private _工單數 As System.Nullable(Of Integer)

        Private _未稅金額 As System.Nullable(Of Decimal)

        Private _未稅成本 As System.Nullable(Of Decimal)


        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年", DbType:="VarChar(4)")> _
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

        <Column(Storage:="_年月", DbType:="VarChar(8)")> _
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
#Region "派生屬性"

        ''' <summary>
        ''' Bindable(True) exposes the computed value to data-binding designers, and Repaint asks a
        ''' property grid to redraw when it changes; neither attribute is a Column, so LINQ to SQL
        ''' ignores these properties.
        ''' </summary>
        <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 年月S As String
            Get
                ' Takes characters 0-1 as the two-digit year and 2-3 as the month, e.g. "2403"
                ' gives "2024-03". 年月 must be non-Nothing and at least four characters, or
                ' Substring throws.
                Return "20" & Me._年月.Substring(0, 2) & "-" & Me._年月.Substring(2, 2)
            End Get
        End Property

        <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利 As Integer
            Get
                ' Subtracting two Nullable(Of Decimal) values yields an empty result if either is
                ' empty. The Decimal is then narrowed to Integer with half-to-even rounding, e.g.
                ' 1250.75 - 800.25 = 450.50 gives 450, while 451.50 gives 452.
                Return Me._未稅金額 - Me._未稅成本
            End Get
        End Property

        <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利率 As Integer
            Get
                ' Passes the raw nullable fields to the shared Data_毛利率 helper, so whatever
                ' handling it gives an empty amount or cost applies here unchanged.
                Return Data_毛利率(Me._未稅金額, Me._未稅成本)
            End Get
        End Property
#End Region


        <Column(Storage:="_工單數", DbType:="Int")> _
        Public Property 工單數() As System.Nullable(Of Integer)
            Get
                Return Me._工單數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._工單數.Equals(value) = False) Then
                    Me._工單數 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅成本", DbType:="Money")> _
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

    End Class
    ''' <summary>
    ''' One row per year, keyed only by 年, so it offers 年S in place of 年月S.
    ''' </summary>
    <Table(Name:="dbo.VTE4工單年結業績")> _
    Public Class VTE4工單年結業績
        Private _年 As String

        Private _工單數 As System.Nullable(Of Integer)

        Private _未稅金額 As System.Nullable(Of Decimal)

        Private _未稅成本 As System.Nullable(Of Decimal)


        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年", DbType:="VarChar(4)")> _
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

#Region "派生屬性"
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), ComponentModel.Bindable(True)> _
        Public ReadOnly Property 年S As String
            Get
                ' Prefixes the stored value, e.g. "24" gives "2024"; & treats Nothing as an empty
                ' string, so a NULL 年 yields just "20" instead of throwing.
                Return "20" & Me._年
            End Get
        End Property

        <ComponentModel.Bindable(True), ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利 As Integer
            Get
                ' Same lifted subtraction and half-to-even narrowing to Integer as the monthly 毛利
                ' in VTE3.
                Return Me._未稅金額 - Me._未稅成本
            End Get
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), ComponentModel.Bindable(True)> _
        Public ReadOnly Property 毛利率 As Integer
            Get
                ' Uses the same Data_毛利率 helper as VTE3, so monthly and yearly margin rates are
                ' computed by one routine.
                Return Data_毛利率(Me._未稅金額, Me._未稅成本)
            End Get
        End Property
#End Region


        <Column(Storage:="_工單數", DbType:="Int")> _
        Public Property 工單數() As System.Nullable(Of Integer)
            Get
                Return Me._工單數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._工單數.Equals(value) = False) Then
                    Me._工單數 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅成本", DbType:="Money")> _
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

    End Class
    ''' <summary>
    ''' Same shape as VTE1 but grouped by the integer 工務 column; it defines no derived properties,
    ''' so callers needing 毛利 must compute it from 未稅金額 and 未稅成本 themselves.
    ''' </summary>
    <Table(Name:="dbo.VTE5工單工務業績")> _
    Public Class VTE5工單工務業績
        Private _年月 As String

        Private _工單數 As System.Nullable(Of Integer)

        Private _工務 As Integer

        Private _未稅金額 As System.Nullable(Of Decimal)

        Private _未稅成本 As System.Nullable(Of Decimal)


        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年月", DbType:="VarChar(8)")> _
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

        <Column(Storage:="_工單數", DbType:="Int")> _
        Public Property 工單數() As System.Nullable(Of Integer)
            Get
                Return Me._工單數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._工單數.Equals(value) = False) Then
                    Me._工單數 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL column, hence a plain Integer compared with = in the setter rather than
        ''' Nullable.Equals.
        ''' </summary>
        <Column(Storage:="_工務", DbType:="Int NOT NULL")> _
        Public Property 工務() As Integer
            Get
                Return Me._工務
            End Get
            Set(ByVal value As Integer)
                If ((Me._工務 = value) _
                            = False) Then
                    Me._工務 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_未稅成本", DbType:="Money")> _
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

    End Class

End Namespace
