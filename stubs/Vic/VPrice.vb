' Stand-in for the maker's library (namespace V): VPrice, an 8-step price ladder, written from its
' callers in OK.
Imports System.Globalization

Namespace V
    ''' <summary>Eight prices (P1..P8); as text "p1,p2,…,p8".</summary>
    Public Class VPrice
        Private m_prices As Decimal()

        ''' <summary>True when no prices were set or parsed.</summary>
        Public ReadOnly Property IsNull As Boolean
            Get
                Return m_prices Is Nothing
            End Get
        End Property

        Public Sub Set價格(ByVal p1 As Decimal, ByVal p2 As Decimal, ByVal p3 As Decimal, ByVal p4 As Decimal,
                         ByVal p5 As Decimal, ByVal p6 As Decimal, ByVal p7 As Decimal, ByVal p8 As Decimal)
            m_prices = {p1, p2, p3, p4, p5, p6, p7, p8}
        End Sub

        ''' <summary>Price at 0-based step index (0 when not set).</summary>
        Public Function Get價格(ByVal index As Integer) As Decimal
            If m_prices Is Nothing OrElse index < 0 OrElse index >= m_prices.Length Then Return 0D
            Return m_prices(index)
        End Function

        ''' <summary>From the stored text; empty text gives a price with IsNull = True.</summary>
        Public Shared Function Parse(ByVal text As String) As VPrice
            Dim p As New VPrice()
            If String.IsNullOrWhiteSpace(text) Then Return p
            Dim parts = text.Split(","c)
            Dim arr(7) As Decimal
            For i = 0 To Math.Min(parts.Length, 8) - 1
                Decimal.TryParse(parts(i).Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, arr(i))
            Next
            p.m_prices = arr
            Return p
        End Function

        Public Overrides Function ToString() As String
            If m_prices Is Nothing Then Return ""
            Return String.Join(",", m_prices.Select(Function(d) d.ToString("0.####", CultureInfo.InvariantCulture)))
        End Function
    End Class
End Namespace
