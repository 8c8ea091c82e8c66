' DC價目DataContext: the price tables that 合版DataTier.Get價格表 / Get面積價格表 and this context's
' Get價格 / Get面積價格 read. A price table holds one row per quantity tier of an item and, per price
' level 1..16, [Pa] the one-side (unit) price, [Pb] the two-side price, [Pc] the base price
' (dbo.PA3合版價格); the area table [Pa] unit price, [Pb] base price, [Pc] total base price (dbo.PA4面積價格).
Partial Public Class DC價目DataContext

    ''' <summary>Tiers of item no at price level pno, ascending by 數量; 價格 is the two-side price for 雙面.</summary>
    Public Function Get價格表(ByVal no As Integer, ByVal pno As Byte, ByVal side As frm.A1.E3_價格區分) As List(Of A22價目.PricePA3)
        Dim lv As Integer = CInt(pno)
        Dim col As String = If(side = frm.A1.E3_價格區分.X1_雙面, "Pb", "Pa") & lv.ToString
        Dim sql As String = "SELECT 數量, " & col & " AS 價格, Pc" & lv.ToString & " AS 基本價 FROM dbo.PA3合版價格 WHERE PP序號 = {0} ORDER BY 數量"
        Return Me.ExecuteQuery(Of A22價目.PricePA3)(sql, no).ToList
    End Function

    ''' <summary>Area-price tiers of item no at price level pno, ascending by 數量.</summary>
    Public Function Get面積價格表(ByVal no As Integer, ByVal pno As Byte) As List(Of A22價目.PricePA4)
        Dim lv As String = CInt(pno).ToString
        Dim sql As String = "SELECT 數量, Pa" & lv & " AS 單價, Pb" & lv & " AS 基本價, Pc" & lv & " AS 總基本價 FROM dbo.PA4面積價格 WHERE PP序號 = {0} ORDER BY 數量"
        Return Me.ExecuteQuery(Of A22價目.PricePA4)(sql, no).ToList
    End Function
End Class
