' Adds hand-written database operations to the LINQ to SQL price data context. The
' product-shelving, disable, item, data-type and file-code updaters each change one column for one
' product number and return the affected-row count from ExecuteCommand. Get價格 and Get面積價格 pick a
' row from a quantity-tiered table, either the exact quantity or the nearest lower tier. The
' freight helpers look up per-product coefficient rows and turn them into a piece count or a loss
' quantity.
Option Strict On
Imports System.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports frm.A1

Partial Public Class DC價目DataContext


    ''' <summary>
    ''' True marks the product as taken down and False as put up, which is how the paired 上架 and 下架
    ''' wrappers share one stored procedure.
    ''' </summary>
    Public Sub UpdatePP下架(ByVal ppNo As Integer)
        vsp_Update印品上下架(ppNo, True)
    End Sub

    Public Sub UpdatePP上架(ByVal ppNo As Integer)
        vsp_Update印品上下架(ppNo, False)
    End Sub

    ''' <summary>
    ''' The L wrappers do the same through the separate vsp_Update印品上下架L procedure.
    ''' </summary>
    Public Sub UpdatePP下架L(ByVal ppNo As Integer)
        vsp_Update印品上下架L(ppNo, True)
    End Sub

    Public Sub UpdatePP上架L(ByVal ppNo As Integer)
        vsp_Update印品上下架L(ppNo, False)
    End Sub


    Public Function UpdatePP停用(ByVal ppno As Integer, ByVal is停用 As Boolean) As Integer
        ' The Boolean is stored as 1 or 0 in the 停用 column.
        Dim n停用 As Integer = CInt(IIf(is停用, 1, 0))
        Dim sqlupdate As String
        ' The inner join limits the update to 序號 values that also have a PA2合版產品 row.
        ' ExecuteCommand sends the {0} and {1} arguments as SQL parameters.
        sqlupdate = "UPDATE dbo.PP印品分類 SET 停用 = {1} FROM  PP印品分類 INNER JOIN PA2合版產品 ON PP印品分類.序號 = PA2合版產品.PP序號 WHERE 序號 = {0}"
        Try
            Return ExecuteCommand(sqlupdate, ppno, n停用)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function UpdatePP停用L(ByVal ppno As Integer, ByVal is停用 As Boolean) As Integer
        Dim n停用 As Integer = CInt(IIf(is停用, 1, 0))
        Dim sqlupdate As String
        sqlupdate = "UPDATE dbo.PP印品分類 SET 停用 = {1} WHERE (序號 = {0})"
        ' Here the numbers are written into the SQL text before the call, so ExecuteCommand gets
        ' no parameters.
        sqlupdate = String.Format(sqlupdate, ppno, n停用)
        Try
            Return ExecuteCommand(sqlupdate)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function UpdatePP項目L(ByVal ppno As Integer, ByVal ss項目 As String) As Integer
        Dim sqlupdate As String
        sqlupdate = "UPDATE dbo.PP印品分類 SET 項目 = {1} WHERE (序號 = {0})"
        Try
            ' A Nothing item is sent as an empty string.
            Return ExecuteCommand(sqlupdate, ppno, If(ss項目, ""))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function UpdatePP資料型態L(ByVal ppno As Integer, ByVal nn資料型態 As Integer) As Integer
        Dim sqlupdate As String
        sqlupdate = "UPDATE dbo.PP印品分類 SET 資料型態 = {1} WHERE (序號 = {0})"
        sqlupdate = String.Format(sqlupdate, ppno, nn資料型態)
        Try
            Return ExecuteCommand(sqlupdate)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function UpdatePA2檔名代號L(ByVal ppno As Integer, ByVal ss檔名代號 As String) As Integer
        Dim sqlupdate As String
        sqlupdate = "UPDATE dbo.PA2合版產品  SET 檔名代號 = {1} WHERE (PP序號 = {0})"
        Try
            Return ExecuteCommand(sqlupdate, ppno, If(ss檔名代號, ""))
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    Public Function Get價格(ByVal no As Integer, ByVal pno As Byte, ByVal side As E3_價格區分, ByVal qty As Integer, ByVal isAny As Boolean, ByVal ePrice As E3_價格表) As Integer
        Dim pr = Get價格表(no, pno, side)
        If pr Is Nothing Then
            Return 0
        End If
        Dim rr As A22價目.PricePA3
        If isAny Then
            ' isAny takes the largest tier not above qty: tiers 100, 500 and 1000 with qty 700
            ' give the 500 row.
            rr = pr.Where(Function(r) r.數量 <= qty).OrderBy(Function(r) r.數量).LastOrDefault
        Else
            rr = pr.Where(Function(r) r.數量 = qty).SingleOrDefault
        End If
        If Not rr.價格.HasValue Then
            Return 0
        End If
        If ePrice = E3_價格表.p單價 Then
            If side = E3_價格區分.p包裝 AndAlso rr.基本價.HasValue Then
                ' Unit-price mode multiplies by qty and rounds away from zero. For packaging, the
                ' base price is a floor: 0.35 × 700 = 245, raised to a base of 300.
                Return CInt(Math.Round(Math.Max(rr.價格.Value * qty, rr.基本價.Value), 0, MidpointRounding.AwayFromZero))
            Else
                Return CInt(Math.Round(rr.價格.Value * qty, 0, MidpointRounding.AwayFromZero))
            End If
        Else
            If side = E3_價格區分.p包裝 AndAlso rr.基本價.HasValue Then
                ' In whole-table mode the tier price is returned as is, still floored by the base
                ' price for packaging.
                Return CInt(Math.Max(rr.價格.Value, rr.基本價.Value))
            Else
                Return CInt(rr.價格.Value)
            End If
        End If
    End Function


    Public Function Get面積價格(ByVal no As Integer, ByVal pno As Byte, ByVal qty As Integer, ByVal isAny As Boolean) As OK.A22價目.PricePA4
        Dim pr = Get面積價格表(no, pno)
        If pr Is Nothing Then
            Return Nothing
        End If
        Dim rr As A22價目.PricePA4
        If isAny Then
            rr = pr.Where(Function(r) r.數量 <= qty).OrderBy(Function(r) r.數量).LastOrDefault
        Else
            rr = pr.Where(Function(r) r.數量 = qty).SingleOrDefault
        End If
        ' Nothing comes back when no tier matches.
        Return rr
    End Function


    Public Function Get轉發件數(ByVal ppNo As Integer, ByVal qty As Integer) As Integer
        Dim nnPA1PP As Integer = VPP明細.SingleOrDefault(Function(r) r.PP序號 = ppNo).PA1PP
        ' The coefficient row is found through the product's PA1PP number, not through ppNo
        ' itself.
        Dim ssdr = PA8轉發係數.SingleOrDefault(Function(r) r.PP序號 = nnPA1PP)
        If ssdr Is Nothing Then
            Return 0
        End If

        Dim nnHei As Integer? = GetPP規格面積(ppNo)
        Dim nnWei As Decimal = CDec(Val(GetPP磅數(ppNo)))
        With ssdr
            ' A zero per-piece weight returns 0 before it could be used as a divisor.
            If .每件公斤 = 0D Then
                Return 0

            End If
            ' Paper weight plus accessory weight is multiplied by qty, then divided by the
            ' per-piece weight and rounded up to whole pieces.
            Return CInt(Math.Ceiling(CDec(
                (nnWei * .磅數係數 * nnHei * .規格係數 / 25.4 / 25.4 * 0.00071117 / 500 / 2.2 + .配件公斤) * qty / .每件公斤)))
        End With
    End Function

#Region "轉發放數"


    ''' <summary>
    ''' Returns the 放損量 of the first PA7 row whose 數量 equals qty exactly, or 0 when none does.
    ''' </summary>
    Public Function Get轉發放數(ByVal ppNo As Integer, ByVal qty As Integer) As Integer
        Dim splst As List(Of A22價目.PA7廠商成本)
        Dim nn損量 As Integer = 0
        splst = (From r In PA7廠商成本 Where r.PP序號 = ppNo Select r).ToList
        For i As Integer = 0 To splst.Count - 1
            If splst(i).數量 = qty Then
                nn損量 = splst(i).放損量
                Exit For
            End If
        Next
        Return nn損量
    End Function

#End Region


End Class
