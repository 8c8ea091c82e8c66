Imports Vic

Namespace A22價目
Partial Public Class 加工DataTier
    ''' <summary>
    ''' Drops from the mapping list (PAB對應, filled by FillBy對應) the options whose group limits do not
    ''' admit the product: 磅數限制 against its paper weight wt, 規格限制 against its size area spc (mm²).
    ''' A limit reads "min-max" (or "min~max"); an empty side is open, a single number is the minimum;
    ''' a limit that holds no number, or a product value of 0, admits every option. The dropped rows
    ''' leave the list only: they are accepted as removed, so no save deletes them.
    ''' </summary>
    Private Sub Check對應加工(ByVal wt As Integer, ByVal spc As Integer)
        For Each r As Ds加工.PAB對應Row In ds加工.PAB對應.Select()
            Dim ok As Boolean = True
            If Not r.Is磅數限制Null AndAlso wt > 0 Then ok = InLimit(r.磅數限制, wt)
            If ok AndAlso Not r.Is規格限制Null AndAlso spc > 0 Then ok = InLimit(r.規格限制, spc)
            If Not ok Then
                r.Delete()
                r.AcceptChanges()
            End If
        Next
    End Sub

    Private Shared Function InLimit(ByVal limit As String, ByVal value As Integer) As Boolean
        Dim parts() As String = limit.Split(New Char() {"-"c, "~"c})
        Dim lo As String = parts(0).Trim
        Dim hi As String = If(parts.Length > 1, parts(1).Trim, "")
        If lo <> "" AndAlso IsNumeric(lo) AndAlso value < Val(lo) Then Return False
        If hi <> "" AndAlso IsNumeric(hi) AndAlso value > Val(hi) Then Return False
        Return True
    End Function
End Class
End Namespace
