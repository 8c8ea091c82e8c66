' Stand-in for an outside library that can't be had here: Microsoft.International.Formatters
' (Visual Studio International Pack), EastAsiaNumericFormatter.FormatWithCulture as frm.A1 calls it
' (format "L", zh-TW: amounts in Chinese capital numerals).
Imports System.Globalization
Imports System.Text

Namespace Microsoft.International.Formatters
    Public NotInheritable Class EastAsiaNumericFormatter
        Private Sub New()
        End Sub

        Private Const Digits As String = "零壹貳參肆伍陸柒捌玖"
        Private Shared ReadOnly SmallUnits As String() = {"", "拾", "佰", "仟"}
        Private Shared ReadOnly BigUnits As String() = {"", "萬", "億", "兆", "京"}

        ''' <summary>
        ''' "L" (capital numerals) of an integral value in the culture's script: zh-TW/zh-CN give e.g.
        ''' 1015 → "壹仟零拾伍", 15 → "拾伍" (拾 carries no 壹, like the library). Other formats fall
        ''' back to value.ToString(format).
        ''' </summary>
        Public Shared Function FormatWithCulture(ByVal format As String, ByVal value As Object, ByVal formatProvider As IFormatProvider, ByVal culture As CultureInfo) As String
            If value Is Nothing Then Return ""
            If Not String.Equals(format, "L", StringComparison.OrdinalIgnoreCase) OrElse culture Is Nothing OrElse Not culture.Name.StartsWith("zh", StringComparison.OrdinalIgnoreCase) Then
                Return String.Format(formatProvider, "{0:" & format & "}", value)
            End If
            Dim n As Decimal = Math.Truncate(Convert.ToDecimal(value, CultureInfo.InvariantCulture))
            If n = 0 Then Return "零"
            Dim sb As New StringBuilder()
            If n < 0 Then sb.Append("負") : n = -n
            Dim s = n.ToString("0", CultureInfo.InvariantCulture)
            Dim len = s.Length
            Dim pendingZero = False
            Dim groupHasDigit = False
            For i = 0 To len - 1
                Dim d = AscW(s(i)) - AscW("0"c)
                Dim pos = len - 1 - i
                Dim small = pos Mod 4, big = pos \ 4
                If d = 0 Then
                    If sb.Length > 0 Then pendingZero = True
                Else
                    If pendingZero Then sb.Append("零") : pendingZero = False
                    If Not (d = 1 AndAlso small = 1) Then sb.Append(Digits(d))
                    sb.Append(SmallUnits(small))
                    groupHasDigit = True
                End If
                If small = 0 Then
                    If groupHasDigit AndAlso big > 0 Then sb.Append(BigUnits(big))
                    groupHasDigit = False
                End If
            Next
            Return sb.ToString()
        End Function
    End Class
End Namespace
