' Computes a 才-based count from a size: the area in 才 units is divided by 3, scaled by 100 and
' rounded as the carry mode asks.
Imports Vic.DataV
Imports Vic.MathV
Imports Vic

<HideModuleName()> _
Public Module EFunction
    Public Function 才數(ByVal size As VSize, Optional ByVal carry As E0_進位取捨 = E0_進位取捨.無條件進位) As Decimal
        If size.LengthUnit <> LengthUnitType.才 Then size = size.ConvertTo(LengthUnitType.才)
        Select Case carry
            Case E0_進位取捨.無條件捨
                Return Math.Floor(size.AreaValue / 3 * 100)
            Case E0_進位取捨.無條件進位
                ' An AreaValue of 1 gives 33.33..., so 34 here and 33 when floored.
                Return Math.Ceiling(size.AreaValue / 3 * 100)
            Case Else
                Return size.AreaValue / 3 * 100
        End Select
    End Function
    Public Function v才數(ByVal vsize As VicSize, Optional ByVal carry As E0_進位取捨 = E0_進位取捨.無條件進位) As Integer
        Return OK.才數(vsize.vSize, carry)
    End Function

End Module
