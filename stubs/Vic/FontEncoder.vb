' Stand-in for the maker's library (namespace VicComponent): FontEncoder, text → character string
' of a Code 128 barcode font, written from its callers in frm.A1.
' Font mapping (as in the common Code 128 fonts, e.g. Libre Barcode 128): symbol values 0–94 are
' characters 32–126, values 95–106 are characters 195–206 (Start A = 203, Start B = 204,
' Start C = 205, Stop = 206).
Namespace VicComponent
    Public Class FontEncoder
        Private Const CodeC As Integer = 99, CodeB As Integer = 100, StartB As Integer = 104, StartC As Integer = 105, StopCode As Integer = 106

        Private Shared Function Sym(ByVal value As Integer) As Char
            Return ChrW(If(value < 95, value + 32, value + 100))
        End Function

        ''' <summary>
        ''' Encodes data (printable ASCII) as Code 128 with check symbol and stop. codeSet 0 picks the
        ''' sets itself (C for runs of 4+ digits, B otherwise); 2 forces B, 3 forces C (digits only).
        ''' </summary>
        Public Function Code128(ByVal data As String, ByVal codeSet As Integer, ByVal flag As Boolean) As String
            If String.IsNullOrEmpty(data) Then Return ""
            Dim values As New List(Of Integer)
            Dim i = 0
            Dim inC As Boolean? = Nothing
            While i < data.Length
                Dim digits = 0
                While i + digits < data.Length AndAlso Char.IsDigit(data(i + digits)) AndAlso AscW(data(i + digits)) < 128
                    digits += 1
                End While
                Dim useC As Boolean
                If codeSet = 3 Then
                    useC = digits >= 2
                ElseIf codeSet = 2 Then
                    useC = False
                Else
                    useC = (digits >= 4) OrElse (digits >= 2 AndAlso inC.HasValue AndAlso inC.Value)
                End If
                If useC Then
                    If Not inC.HasValue Then
                        values.Add(StartC)
                    ElseIf Not inC.Value Then
                        values.Add(CodeC)
                    End If
                    inC = True
                    Dim pairs = digits \ 2
                    For k = 0 To pairs - 1
                        values.Add(CInt(data.Substring(i, 2)))
                        i += 2
                    Next
                Else
                    If Not inC.HasValue Then
                        values.Add(StartB)
                    ElseIf inC.Value Then
                        values.Add(CodeB)
                    End If
                    inC = False
                    Dim c = AscW(data(i))
                    If c < 32 OrElse c > 126 Then Throw New ArgumentException("Code 128 (set B) takes printable ASCII only.", NameOf(data))
                    values.Add(c - 32)
                    i += 1
                End If
            End While
            Dim check = values(0)
            For k = 1 To values.Count - 1
                check += k * values(k)
            Next
            values.Add(check Mod 103)
            values.Add(StopCode)
            Return New String(values.Select(Function(v) Sym(v)).ToArray())
        End Function
    End Class

    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module Extension系統
    End Module
End Namespace
