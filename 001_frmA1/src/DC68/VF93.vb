' Maps rows of Acc32.VF93月應收付 to plain objects for LINQ to SQL reads, with one column property per
' field plus a computed 毛利RMB. The class implements no change-notification interface, so edits are
' never announced. No column is marked as primary key, so LINQ to SQL loads rows of this type but
' will not insert, update or delete them.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC68
    <Table(Name:="Acc32.VF93月應收付")> _
    Partial Public Class VF93月應收付

        Private _年 As String

        Private _年月 As String

        Private _應付月份 As String

        Private _應收未稅RMB As Nullable(Of Double)

        Private _應收稅额RMB As Nullable(Of Double)

        Private _應收总额RMB As Nullable(Of Double)

        Private _應收已收RMB As Nullable(Of Double)

        Private _應收折讓RMB As Nullable(Of Double)

        Private _應收未收RMB As Nullable(Of Double)

        Private _應付未稅RMB As Single

        Private _應付稅额RMB As Single

        Private _應付总额RMB As Single

        Private _應付未付RMB As Single

        Private _應付已付RMB As Double

        Private _應付折讓RMB As Double

        ''' <summary>
        ''' VarChar(6) is variable length, so values come back without the space padding that Char
        ''' columns add.
        ''' </summary>
        <Column(Storage:="_年", DbType:="VarChar(6)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' No events depend on this guard, so it only skips a redundant write; assigning
                ' unconditionally would behave the same.
                If (String.Equals(Me._年, value) _
                            = False) Then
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
                If (String.Equals(Me._年月, value) _
                            = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length, so shorter values return padded with spaces to four characters.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) _
                            = False) Then
                    Me._應付月份 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float maps to Double. The column allows NULL, so the value is a nullable Double, and a
        ''' NULL stays distinct from 0.
        ''' </summary>
        <Column(Storage:="_應收未稅RMB", DbType:="Float")> _
        Public Property 應收未稅RMB() As Nullable(Of Double)
            Get
                Return Me._應收未稅RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                ' Nullable Equals treats two empty values as equal and one empty value as
                ' different.
                If (Me._應收未稅RMB.Equals(value) = False) Then
                    Me._應收未稅RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應收稅额RMB", DbType:="Float")> _
        Public Property 應收稅额RMB() As Nullable(Of Double)
            Get
                Return Me._應收稅额RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                If (Me._應收稅额RMB.Equals(value) = False) Then
                    Me._應收稅额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應收总额RMB", DbType:="Float")> _
        Public Property 應收总额RMB() As Nullable(Of Double)
            Get
                Return Me._應收总额RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                If (Me._應收总额RMB.Equals(value) = False) Then
                    Me._應收总额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應收已收RMB", DbType:="Float")> _
        Public Property 應收已收RMB() As Nullable(Of Double)
            Get
                Return Me._應收已收RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                If (Me._應收已收RMB.Equals(value) = False) Then
                    Me._應收已收RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應收折讓RMB", DbType:="Float")> _
        Public Property 應收折讓RMB() As Nullable(Of Double)
            Get
                Return Me._應收折讓RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                If (Me._應收折讓RMB.Equals(value) = False) Then
                    Me._應收折讓RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應收未收RMB", DbType:="Float")> _
        Public Property 應收未收RMB() As Nullable(Of Double)
            Get
                Return Me._應收未收RMB
            End Get
            Set(ByVal value As Nullable(Of Double))
                If (Me._應收未收RMB.Equals(value) = False) Then
                    Me._應收未收RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real NOT NULL arrives as a non-nullable Single. If the query ever returned NULL here,
        ''' LINQ to SQL would fail while materializing the row.
        ''' </summary>
        <Column(Storage:="_應付未稅RMB", DbType:="Real NOT NULL")> _
        Public Property 應付未稅RMB() As Single
            Get
                Return Me._應付未稅RMB
            End Get
            Set(ByVal value As Single)
                ' For NaN against NaN this guard is False, so the same NaN is simply written
                ' again, with no visible effect.
                If (Me._應付未稅RMB = value) = False Then
                    Me._應付未稅RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應付稅额RMB", DbType:="Real NOT NULL")> _
        Public Property 應付稅额RMB() As Single
            Get
                Return Me._應付稅额RMB
            End Get
            Set(ByVal value As Single)
                If (Me._應付稅额RMB = value) = False Then
                    Me._應付稅额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應付总额RMB", DbType:="Real NOT NULL")> _
        Public Property 應付总额RMB() As Single
            Get
                Return Me._應付总额RMB
            End Get
            Set(ByVal value As Single)
                If (Me._應付总额RMB = value) = False Then
                    Me._應付总额RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應付未付RMB", DbType:="Real NOT NULL")> _
        Public Property 應付未付RMB() As Single
            Get
                Return Me._應付未付RMB
            End Get
            Set(ByVal value As Single)
                If (Me._應付未付RMB = value) = False Then
                    Me._應付未付RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float NOT NULL gives a Double, unlike the Single used for the Real columns above.
        ''' </summary>
        <Column(Storage:="_應付已付RMB", DbType:="Float NOT NULL")> _
        Public Property 應付已付RMB() As Double
            Get
                Return Me._應付已付RMB
            End Get
            Set(ByVal value As Double)
                If (Me._應付已付RMB = value) = False Then
                    Me._應付已付RMB = value
                End If
            End Set
        End Property

        <Column(Storage:="_應付折讓RMB", DbType:="Float NOT NULL")> _
        Public Property 應付折讓RMB() As Double
            Get
                Return Me._應付折讓RMB
            End Get
            Set(ByVal value As Double)
                If (Me._應付折讓RMB = value) = False Then
                    Me._應付折讓RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not a column, so it is computed on every read and never sent to the database. Being
        ''' ReadOnly, bindings cannot write to it.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 毛利RMB() As Double
            Get
                ' The nullable receivable goes through Vic.VFunction.IsNull with 0R as its second
                ' argument, and then the Single payable is subtracted. The payable keeps its
                ' Single rounding: a stored 0.1 takes part as 0.100000001490116.
                Return Vic.VFunction.IsNull(_應收未稅RMB, 0R) - _應付未稅RMB
            End Get
        End Property
    End Class
End Namespace
