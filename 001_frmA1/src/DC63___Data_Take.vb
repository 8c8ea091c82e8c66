' Extends the order data context with wrappers that run stored recalculation procedures, plus
' order lookups and number generators. Each array overload walks its keys in order. The single-key
' overloads recalculate from the bottom up: component rows first, then delivery lines, then the
' order or shipment header. The other functions compute charge and refund amounts, check whether
' an order has shipped or been reconciled, and create order and shipment numbers by scanning the
' numbers already stored.
Partial Public Class DC63東莞訂單DataContext
	'--------------------------------------------------------------------------------
	'調整D11金額
	'
	Sub Take_寫入_調整D11訂單(ByVal ArrD11序號() As Integer)
		Dim D11序號 As Integer = 0
		For j As Integer = 0 To ArrD11序號.Count - 1
			D11序號 = ArrD11序號(j)
			Take_寫入_調整D11訂單(D11序號)
		Next
	End Sub
	''' <summary>
	''' Recalculates one order in four steps: each of its D13 rows, then share unit prices, then a
	''' scaling of some shares, then the order totals. The steps must run in this order because each
	''' one reads what the previous one wrote.
	''' </summary>
	Sub Take_寫入_調整D11訂單(ByVal nnD11序號 As Integer)
		Dim 序號D11 = nnD11序號
		Dim D13序號() As Integer = (From r In D13配方 Where r.D11序號 = 序號D11 Select 序 = r.序).ToArray
		Dim D13序 = 0
		For Each D13序 In D13序號
			Lsp_調整D13生產(D13序)
		Next
		Lsp_UpdateD13持分單價(序號D11)
		' Only rows with a positive share price whose 對應數量 contains "1/" are scaled.
		Dim rsD13配方() = (From r In D13配方 Where r.D11序號 = 序號D11 AndAlso r.持分單價 > 0 AndAlso r.對應數量.Contains("1/") Select r).ToArray
		Dim rsD13 As DC63.D13配方
		For Each rsD13 In rsD13配方
			' Reloads the row so the multiplication starts from the price the procedure wrote, not
			' from a stale cached value.
			Refresh(System.Data.Linq.RefreshMode.OverwriteCurrentValues, rsD13)
			Dim NN倍數 = rsD13.對應數量
			' Substring(2) takes the text after the first two characters. For example, "1/3" gives
			' 3, so a share price of 10 becomes 30. A tail that is not a number makes CInt throw.
			Dim N倍數 As Integer = CInt(NN倍數.Substring(2))
			rsD13.持分單價 = rsD13.持分單價 * N倍數
			' Changes are submitted once per row, so rows already scaled stay saved if a later row
			' fails.
			SubmitChanges()
		Next
		Lsp_調整D11訂單(序號D11)
	End Sub
	'--------------------------------------------------------------------------------
	'調整D12應出
	'
	Sub Take_寫入_調整D12應出(ByVal ArrD12序號() As Integer)
		Dim D12序號 As Integer = 0
		For j As Integer = 0 To ArrD12序號.Count - 1
			D12序號 = ArrD12序號(j)
			Take_寫入_調整D12應出(D12序號)
		Next
	End Sub
	Sub Take_寫入_調整D12應出(ByVal nnD12序號 As Integer)
		Dim 序號D12 = nnD12序號
		' A missing key does nothing. More than one match makes SingleOrDefault throw.
		Dim D12 = (From r In D12應出 Where r.序 = 序號D12).SingleOrDefault
		If D12 IsNot Nothing Then
			Lsp_調整D12應出(序號D12)
			' The order is recalculated after its delivery line, so its totals include the new
			' figures.
			Lsp_調整D11訂單(D12.D11序號)
		End If
	End Sub
	'--------------------------------------------------------------------------------
	'調整D13成品
	'
	Sub Take_寫入_調整D13配方(ByVal ArrD13序號() As Integer)
		Dim D13序號 As Integer = 0
		For j As Integer = 0 To ArrD13序號.Count - 1
			D13序號 = ArrD13序號(j)
			Take_寫入_調整D13配方(D13序號)
		Next
	End Sub
	Sub Take_寫入_調整D13配方(ByVal nnD13序號 As Integer)
		Dim 序號D13 = nnD13序號
		Dim D13 = (From r In D13配方 Where r.序 = 序號D13).SingleOrDefault
		If D13 IsNot Nothing Then
			' The order key is read before the procedure runs and is then used for the order
			' recalculation.
			Dim nnD11序號 = D13.D11序號
			Lsp_調整D13生產(序號D13)
			Lsp_調整D11訂單(nnD11序號)
		End If
	End Sub
	'-----------------------------------------------------------------------------------------------
	'調整 D41出貨
	Sub Take_寫入_調整D41出貨(ByVal Arr出貨單號() As Integer)
		Dim 出貨單號 As Integer = 0
		For j As Integer = 0 To Arr出貨單號.Count - 1
			出貨單號 = Arr出貨單號(j)
			' This overload calls the shipment procedure directly and does not recalculate each
			' delivery line first, as the single-key overload does.
			Lsp_調整D41出貨(出貨單號)
		Next
	End Sub
	Sub Take_寫入_調整D41出貨(ByVal nn出貨單號 As Integer)
		Dim 出貨單號 = nn出貨單號
		Dim qq = (From r In D42出貨明細 Where r.出貨單號 = 出貨單號 Select r.D11序號, r.D12序號).ToArray
		Dim 序號D12 As Integer = 0
		For j As Integer = 0 To qq.Count - 1
			序號D12 = qq(j).D12序號
			' Every delivery line on the shipment is recalculated before the shipment header on
			' the next step.
			Lsp_調整D12應出(序號D12)
		Next
		Lsp_調整D41出貨(出貨單號)
	End Sub
	'-----------------------------------------------------------------------------------------------
	Sub Take_寫入_調整D42出貨(ByVal nnD42序號 As Integer)
		Dim 序號D42 = nnD42序號
		Dim 出貨單明細 = (From r In D42出貨明細 Where r.序 = 序號D42).SingleOrDefault
		If 出貨單明細 IsNot Nothing Then
			' Reloads the line so the delivery and shipment keys come from the database.
			Refresh(System.Data.Linq.RefreshMode.OverwriteCurrentValues, 出貨單明細)
			Lsp_調整D12應出(出貨單明細.D12序號)
			Lsp_調整D41出貨(出貨單明細.出貨單號)
		End If
	End Sub
	'-----------------------------------------------------------------------------------------------
	'調整 D42另計
	Function Take_調整D42另計_傳出_退款金額(ByVal nn請款金額 As Decimal, ByVal nnD11退款金額 As Decimal, nnD11小計 As Decimal) As Decimal
		Take_調整D42另計_傳出_退款金額 = 0
		' Any non-positive input returns 0, which also avoids dividing by zero. Example: charge
		' 500, subtotal 1000, refund 200 gives 500/1000*200 = 100.
		If nn請款金額 > 0 AndAlso nnD11退款金額 > 0 AndAlso nnD11小計 > 0 Then
			Take_調整D42另計_傳出_退款金額 = nn請款金額 / nnD11小計 * nnD11退款金額
		End If
		Exit Function
	End Function
	'修訂:2019-12-16  调整码数不足，客户承担请款金额
	Function Take_調整D42另計_傳出_請款金額(ByVal nn請款數量 As Integer, ByVal nn請款單價 As Decimal, ByVal nn基本價 As Integer) As Decimal
		Take_調整D42另計_傳出_請款金額 = 0
		' Example: quantity 3 at unit price 20 gives 60. With a base price of 100, the result is
		' raised to 100.
		Take_調整D42另計_傳出_請款金額 = nn請款數量 * nn請款單價
		If nn基本價 > Take_調整D42另計_傳出_請款金額 Then
			Take_調整D42另計_傳出_請款金額 = nn基本價
		End If
	End Function
	'-----------------------------------------------------------------------------------------------
	'訂單是否已出貨
	Function Take_訂單_是否已出貨(ByVal nnD11序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
		Take_訂單_是否已出貨 = False
		Dim 序號D11 = nnD11序號
		' Any shipment line that points at the order counts as shipped. The message shows the
		' shipment number of the first line found.
		Dim D42 = (From r In D42出貨明細 Where r.D11序號 = 序號D11).FirstOrDefault
		If D42 IsNot Nothing Then
			Take_訂單_是否已出貨 = True
			If Take_訂單_是否已出貨 = True Then
				If IssShow = True Then
                       Dim SSmsg As String = "订单 已出货 < " & D42.出貨單號.ToString & " > .....< 请勿 " & ss動作 & " >"
                       MsgBox(SSmsg, , "禁止操作:")
                   End If
			End If
		End If
		Exit Function
	End Function
	'-----------------------------------------------------------------------------------------------
	'訂單是否已對帳
	Function Take_訂單_是否已對帳(ByVal nnD11序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
		Take_訂單_是否已對帳 = False
		Dim 序號D11 = nnD11序號
           Dim D42 = (From r In D42出貨明細 Where r.D11序號 = 序號D11).FirstOrDefault
           If D42 IsNot Nothing Then
               ' Only this first line is reloaded and checked. A positive 結帳筆號 means the line is
               ' reconciled.
               Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, D42)
               If D42.結帳筆號 > 0 Then
                   Take_訂單_是否已對帳 = True
                   If Take_訂單_是否已對帳 = True Then
                       If IssShow = True Then
                           Dim SSmsg As String = "财务 已对账 < " & D42.出貨單號.ToString & " > .....< 请勿 " & ss動作 & " >"
                           MsgBox(SSmsg, , "禁止操作:")
                       End If
                   End If
               End If
           End If
		Exit Function
	End Function
	'-----------------------------------------------------------------------------------------------
	'訂單_客戶代號
	Function Take_訂單_客戶代號(ByVal nnD11序號 As Integer) As String
		Dim rsD11訂單 As DC63.D11訂單
		Take_訂單_客戶代號 = String.Empty
		Dim 序號D11 = nnD11序號
		' An empty string is returned when no order has this key.
		rsD11訂單 = (From r In D11訂單 Where r.序 = 序號D11).SingleOrDefault
		If rsD11訂單 IsNot Nothing Then
			Take_訂單_客戶代號 = rsD11訂單.客戶代號
		End If
	End Function
	'-----------------------------------------------------------------------------------------------
	'訂單號碼
	Function Take_新訂單號碼() As String
		Dim ss訂單號碼 = ""
		Dim NewT = Vic.Mai_Module.Mai_現在時間.ToString("yyyyMMdd")
		' Tries the day's date followed by 0001, 0002 and so on, one query per candidate, and
		' stops at the first number not in use. For example, if 0001 and 0002 exist, it returns
		' ...0003.
		For ii As Integer = 1 To 9999
			ss訂單號碼 = NewT & ii.ToString("0000")
			Dim rsD11訂單 = (From r In D11訂單 Where r.訂單號碼 = ss訂單號碼).FirstOrDefault
			If rsD11訂單 Is Nothing Then
				Exit For
			End If
		Next
		Take_新訂單號碼 = ss訂單號碼
	End Function
	'-----------------------------------------------------------------------------------------------
	'Is Exist訂單產品
	Function Take_IsExist訂單產品(ByVal nnX42 As Integer) As Boolean
		Take_IsExist訂單產品 = False
		Dim 序號X42 = nnX42
		Dim dd = (From r In D11訂單 Where r.X42序號 = 序號X42).FirstOrDefault
		Take_IsExist訂單產品 = Not (dd Is Nothing)
	End Function
	'-----------------------------------------------------------------------------------------------
	'Is Exist訂單配件
	Function Take_IsExist訂單配件(ByVal nnX42 As Integer) As Boolean
		Take_IsExist訂單配件 = False
		Dim 序號X42 = nnX42
		Dim dd = (From r In D13配方 Where r.X42序號B = 序號X42).FirstOrDefault
		Take_IsExist訂單配件 = Not (dd Is Nothing)
	End Function
	'-----------------------------------------------------------------------------------------------
	Function New出貨單號X(ByVal ss客代 As String) As String
		New出貨單號X = ""
		' The prefix is the customer's account code from Data_東莞 followed by the current
		' four-digit year.
		Dim ss前置 = Data_東莞.Data_東莞_客戶分帳_X(ss客代) & Vic.Mai_Module.Mai_現在時間.Year.ToString
		Dim NewT = (From r In D41出貨單號 Where r.出貨單號X Like ss前置 & "*").OrderByDescending(Function(r) r.出貨單號X).Select(Function(r) r.出貨單號X)
		If NewT.Count > 0 Then
			' Takes the highest existing number and reads the last five of its first ten
			' characters as the serial. For example, a serial of 00041 becomes 42 and is written
			' as 00042. Val turns text that is not a number into 0.
			Dim tt年 = Left(NewT.First, 10)
			Dim N流水號 As Integer = CInt(Val(Right(tt年, 5))) + 1
			New出貨單號X = ss前置 & N流水號.ToString("00000")
		Else
			New出貨單號X = String.Concat(ss前置, "00001")
		End If
	End Function
End Class
