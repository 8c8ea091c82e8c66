' Gives LINQ to SQL a row type for East.VD05訂單業務月份N. It maps 年 and 年月 as fixed-width Char columns,
' 服務姓名 as Unicode text, and five nullable Float amounts. Rows load straight into the private
' fields through Storage, and because there is no primary key, SubmitChanges cannot write these
' rows.
Imports System.Data.Linq.Mapping

Namespace DC69

    <Table(Name:="East.VD05訂單業務月份N")> _
    Public Class VD05訂單業務月份N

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

        ''' <summary>
        ''' Char(7) pads shorter values with trailing spaces, so comparing against 年月 strings from
        ''' the VarChar(12) columns of the VD41 classes may need trimming.
        ''' </summary>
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

        Private _訂單RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Float maps to Double, a binary type, so amounts such as 0.1 and 0.2 are not exact. For
        ''' example, 0.1 + 0.2 gives 0.30000000000000004, which compares unequal to 0.3, so round
        ''' before comparing or displaying.
        ''' </summary>
        <Column(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Nullable(Of Double).Equals relies on Double.Equals, which treats NaN as equal to
                ' NaN, so reassigning NaN is skipped. Assigning Nothing over a number is stored.
                If Not Me._訂單RMB.Equals(value) Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        Private _退款RMB As System.Nullable(Of Double)

        <Column(Storage:="_退款RMB", DbType:="Float")> _
        Public Property 退款RMB() As System.Nullable(Of Double)
            Get
                Return Me._退款RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Not Me._退款RMB.Equals(value) Then
                    Me._退款RMB = value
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

        ''' <summary>
        ''' This class does not compute or check any relation between 未稅RMB, 稅額RMB and 總額RMB; each
        ''' is held exactly as the view returns it.
        ''' </summary>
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


    End Class

End Namespace
