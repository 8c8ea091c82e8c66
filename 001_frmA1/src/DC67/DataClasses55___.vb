' Declares two LINQ to SQL entity classes mapped onto tables in the East schema, Tb37機台月份 and
' Tb38機台年度. They share the same columns, except that only Tb37機台月份 carries 月份S. Each column is a
' private field exposed through a property whose Column attribute names that field as Storage, so
' LINQ to SQL reads and writes the field directly when it loads rows. Code that uses the property
' goes through a setter that assigns only when the new value differs. Neither class holds any
' other state or calls any other code here.
Imports System.Data.Linq.Mapping

Namespace DC67

    <Table(Name:="East.Tb37機台月份")> _
    Partial Public Class Tb37機台月份
        ''' <summary>
        ''' Backing field for 年度S; because the Column attribute's Storage points here, query results
        ''' are written straight into this field without running the setter.
        ''' </summary>
        Private _年度S As String
        Private _月份S As String
        Private _廠商簡稱 As String
        ''' <summary>
        ''' Nullable because the Int column allows NULL, so Nothing means the row has no value,
        ''' which is not the same as zero.
        ''' </summary>
        Private _完工數量 As System.Nullable(Of Integer)
        ''' <summary>
        ''' Money maps to Decimal, so monetary totals keep their exact fractional digits instead of
        ''' rounding as a Double could.
        ''' </summary>
        Private _完工金額 As System.Nullable(Of Decimal)
        Private _印刷版數 As System.Nullable(Of Integer)
        Private _分鐘數 As System.Nullable(Of Integer)

        ''' <summary>
        ''' LINQ to SQL needs a parameterless constructor to create one instance per row before it
        ''' fills the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年度S", DbType:="VarChar(8)")> _
        Public Property 年度S() As String
            Get
                Return Me._年度S
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side, so setting Nothing on a
                ' field that is already Nothing is a no-op rather than an exception; the
                ' comparison is ordinal and case-sensitive, so replacing "A" with "a" still
                ' assigns.
                If (String.Equals(Me._年度S, value) = False) Then
                    Me._年度S = value
                End If
            End Set
        End Property

        <Column(Storage:="_月份S", DbType:="VarChar(10)")> _
        Public Property 月份S() As String
            Get
                Return Me._月份S
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._月份S, value) = False) Then
                    Me._月份S = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared NOT NULL with CanBeNull False, so the database rejects an inserted row whose
        ''' 廠商簡稱 is still Nothing; set it before inserting.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property

        <Column(Storage:="_完工數量", DbType:="Int")> _
        Public Property 完工數量() As System.Nullable(Of Integer)
            Get
                Return Me._完工數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals treats two Nothing values as equal and Nothing versus any
                ' number, zero included, as different; for example, changing Nothing to 0 assigns,
                ' while setting 5 over 5 does not.
                If (Me._完工數量.Equals(value) = False) Then
                    Me._完工數量 = value
                End If
            End Set
        End Property

        <Column(Storage:="_完工金額", DbType:="Money")> _
        Public Property 完工金額() As System.Nullable(Of Decimal)
            Get
                Return Me._完工金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._完工金額.Equals(value) = False) Then
                    Me._完工金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_印刷版數", DbType:="Int")> _
        Public Property 印刷版數() As System.Nullable(Of Integer)
            Get
                Return Me._印刷版數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._印刷版數.Equals(value) = False) Then
                    Me._印刷版數 = value
                End If
            End Set
        End Property

        <Column(Storage:="_分鐘數", DbType:="Int")> _
        Public Property 分鐘數() As System.Nullable(Of Integer)
            Get
                Return Me._分鐘數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._分鐘數.Equals(value) = False) Then
                    Me._分鐘數 = value
                End If
            End Set
        End Property
    End Class

    <Table(Name:="East.Tb38機台年度")> _
    Partial Public Class Tb38機台年度
        ''' <summary>
        ''' Same column set as Tb37機台月份 but without 月份S, so nothing in this mapping separates months
        ''' within one 年度S.
        ''' </summary>
        Private _年度S As String
        Private _廠商簡稱 As String
        Private _完工數量 As System.Nullable(Of Integer)
        Private _完工金額 As System.Nullable(Of Decimal)
        Private _印刷版數 As System.Nullable(Of Integer)
        Private _分鐘數 As System.Nullable(Of Integer)

        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_年度S", DbType:="VarChar(8)")> _
        Public Property 年度S() As String
            Get
                Return Me._年度S
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年度S, value) = False) Then
                    Me._年度S = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NOT NULL rule as in Tb37機台月份; a new instance keeps Nothing here until a value is
        ''' assigned.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property

        <Column(Storage:="_完工數量", DbType:="Int")> _
        Public Property 完工數量() As System.Nullable(Of Integer)
            Get
                Return Me._完工數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._完工數量.Equals(value) = False) Then
                    Me._完工數量 = value
                End If
            End Set
        End Property

        <Column(Storage:="_完工金額", DbType:="Money")> _
        Public Property 完工金額() As System.Nullable(Of Decimal)
            Get
                Return Me._完工金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._完工金額.Equals(value) = False) Then
                    Me._完工金額 = value
                End If
            End Set
        End Property

        <Column(Storage:="_印刷版數", DbType:="Int")> _
        Public Property 印刷版數() As System.Nullable(Of Integer)
            Get
                Return Me._印刷版數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._印刷版數.Equals(value) = False) Then
                    Me._印刷版數 = value
                End If
            End Set
        End Property

        <Column(Storage:="_分鐘數", DbType:="Int")> _
        Public Property 分鐘數() As System.Nullable(Of Integer)
            Get
                Return Me._分鐘數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._分鐘數.Equals(value) = False) Then
                    Me._分鐘數 = value
                End If
            End Set
        End Property

    End Class
End Namespace
