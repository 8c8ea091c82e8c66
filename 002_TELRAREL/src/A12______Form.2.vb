' Lets a user pick a product through linked category lists, rename an uploaded file, enter a
' delivery address, price the order and confirm it. The caller must run vSetData before showing
' the form: it stores the two data tiers, binds the lists through subp填入資料 and seeds m_更名 with the
' parts of the new name. Form_Shown then sets vIs完成Shown and runs subp主階 and subp尾階, which refresh
' the controls that depend on the current selection. The CurrentItemChanged handlers rerun that
' chain later and use flags to block re-entry. A confirmed order is returned through the Ret_
' fields and DialogResult OK.
Imports OK
Imports frm

Partial Public Class A12華山傳檔更名Form
	Inherits frm最底層傳檔

#Region " Vars "

#End Region

	Public Sub vSetData(ByVal ds合版 As A22價目.合版DataTier, ByVal ds加工 As A22價目.加工DataTier, ByVal ss全名檔名 As String)

		m_ds合版 = ds合版
		m_ds加工 = ds加工

		m_City.Set地址選單(VicText郵遞區號, VicCombo郵遞區號縣市, VicCombo郵遞區號鄉鎮)
		VicText郵遞區號.Text = ""
		' The postal-code box is moved onto the delivery-method combo's position, so the two share
		' one spot.
		VicText郵遞區號.Location = VicCombo送貨方式.Location

		m_Dc訂單.SetCombo送貨方式(VicCombo送貨方式)
		subp填入資料()

		vvChk代寄.Checked = False
		VicCombo送貨方式.SelectedValue = T_Module.T_送貨方式
		VicCombo送貨方式.vv遮罩模式 = Vic.EE_Vic遮罩模式.開啟

		m_價格區分 = A1.E3_價格區分.未定唷

		m_更名 = New Class合版更名(m_尾階序號)
		m_更名.ssA1客戶前導 = T_Module.T_客戶前導
		m_更名.ssA2美工前導 = T_Module.T_美工前導
		m_更名.ssB1客戶簡稱 = T_Module.T_客戶簡稱

		' For "C:\x\卡片-A.ai", Name is "卡片-A.ai" and Extension ".ai", so the item name is "卡片-A"
		' before func減號to底線 rewrites it. A file with no extension keeps its whole name.
		Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(ss全名檔名)
		Me.Text = fi.Name
		m_更名.ss副檔名 = fi.Extension
		m_更名.ssC1檔名品名 = fi.Name.Substring(0, fi.Name.Length - fi.Extension.Length)
		m_更名.ssC1檔名品名 = m_更名.func減號to底線(m_更名.ssC1檔名品名)

		subp秀出樣式()
		subp更新檔名()
	End Sub

	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		subp轉簡字Form()

		Me.vv9Label幣別.Text = subp轉簡字_合版幣別()

		Me.vvPanel計算費用.Visible = Not T_Module.T_不秀金額
		Me.SplitContainer6.Panel2Collapsed = Not T_Module.T_是否_計算加工費

		Me.Refresh()
	End Sub

	Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		' 	 這程式 會 save 所以 load 不能準備事情

		Cursor.Current = Cursors.WaitCursor
		Me.Refresh()

		' Set before subp主階 and subp尾階 run, because subpDgv取回2 and both CurrentItemChanged
		' handlers do nothing until it is true.
		vIs完成Shown = True

		subp主階()
		subp尾階()

		VicNumeric種數.Value = 1

		VicCombo送貨方式_SelectedIndexChanged(Me, New EventArgs)

		' Moving the group source to 1 and back to 0 after m_Iss開始秀圖 is set makes the first
		' group's position change again, so handlers bound to that source run with the flag on.
		m_bs分類(0).Position = 1
		m_Iss開始秀圖 = True
		m_bs分類(0).Position = 0

		' subpDgv取回1 must come first, because subpDgv取回2 exits while m_Dict is empty.
		subpDgv取回1()
		subpDgv取回2()

		Cursor.Current = Cursors.Default
	End Sub

#Region " 確定下單 /  計算費用 "

	Private Sub vvBtn取消_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn取消.Click
		' Clears the returned names so a cancelled dialog carries none back.
		Ret_新檔紀錄 = ""
		Ret_新檔全名 = ""

		Me.Close()
	End Sub

	Private Sub vvBtn確定下單_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn確定下單.Click

		' An empty name or one that starts with a space is rejected with only a beep.
		If (String.IsNullOrEmpty(VicText更名.Text) OrElse VicText更名.Text.StartsWith(" ")) Then
			Console.Beep() : Exit Sub
		End If

		' The address is written before the remaining checks run. A negative result stores 0 and
		' stops.
		Ret_X12序號 = Sub_傳檔_寫入收貨地址(T_Module.T_客戶代號, VicCombo送貨方式, Me.VicText收件人, Me.VicText連絡電話, Me.VicText郵遞區號, Me.VicText縣市鄉鎮, Me.VicText送貨地址2)
		If Ret_X12序號 < 0 Then Ret_X12序號 = 0 : Exit Sub

		Ret_新檔全名 = Me.VicText更名.Text
		Ret_新檔紀錄 = Sub_傳檔_OT檔名(Me.VicText更名.Text)
		' The record name is checked against the customer code and the current time, so the same
		' name twice on one day is refused.
		If Sub_傳檔_OT檔名是否重複(T_Module.T_客戶代號, TOP_Module.Mai_現在時間(), Ret_新檔紀錄) Then
			If T_Module.T_是否_開啟簡体字 Then
				MsgBox("同一天 < 档名 > 请勿重复 !!", MsgBoxStyle.Critical, "禁止操作:")
			Else
				MsgBox("同一天 < 檔名 > 請勿重複 !!", MsgBoxStyle.Critical, "禁止操作:")
			End If
			Exit Sub
		End If

		If Me.VicSize尺寸.Enabled AndAlso Ret_尺寸.Length = 0 Then
			If T_Module.T_是否_開啟簡体字 Then
				MsgBox("请输入 尺寸 以便计价 !!", MsgBoxStyle.Critical, "禁止操作:")
			Else
				MsgBox("請輸入 尺寸 以便計價 !!", MsgBoxStyle.Critical, "禁止操作:")
			End If
			Exit Sub
		End If

		' An empty total means fees are not shown. The fees are computed now, and the user has to
		' click again to confirm.
		If Not T_Module.T_不秀金額 AndAlso Me.vv91Label總計.Text.Length = 0 Then
			If T_Module.T_是否_開啟簡体字 Then
				MsgBox("请确认 费用 后  再按一次 [ 确定下单 ]  谢谢 !!", MsgBoxStyle.Critical, "禁止操作:")
			Else
				MsgBox("請確認 費用 後  再按一次 [ 確定下單 ]  謝謝 !!", MsgBoxStyle.Critical, "禁止操作:")
			End If

			Me.subp計算費用(True)
			Exit Sub
		End If

		' Limit on the full new name.
		If Ret_新檔全名.Length > 230 Then
			If T_Module.T_是否_開啟簡体字 Then
				MsgBox("档名请勿超过 230 个字...", MsgBoxStyle.Critical, "禁止操作:")
			Else
				MsgBox("檔名請勿超過 230 個字...", MsgBoxStyle.Critical, "禁止操作:")
			End If
			Exit Sub
		End If

		' Only OK in the final confirmation dialog closes this form with OK.
		Dim dd As New C10傳檔12確認下單Form(T_Module.T_是否_開啟簡体字)
		If dd.ShowDialog <> DialogResult.OK Then Exit Sub

		Me.DialogResult = Windows.Forms.DialogResult.OK

		Me.Close()
	End Sub

	''' <summary>
	''' Setting format: the field before the first "=" is the group splitter distance, and each
	''' later field is "key,v1..v7". For example, "150=3,10,20,30,40,50,60,70" gives m_DictTit 150
	''' and key 3 → {10,…,70}. A duplicate key, a short field or non-numeric text throws.
	''' </summary>
	Private Sub subpDgv取回1()
		m_Dict.Clear()
		If SYS_系統設定.SYS.合版_選單資料寬度.Contains("=") = False Then Exit Sub

		Dim ss As String = SYS_系統設定.SYS.合版_選單資料寬度
		Dim aRecord() As String = ss.Split("="c)

		m_DictTit = CInt(aRecord(0))
		For L = 1 To aRecord.Length - 1
			Dim tt() As String = aRecord(L).Split(","c)

			Dim Key As Integer = CInt(tt(0))
			Dim value() As Integer = {CInt(tt(1)), _
																CInt(tt(2)), _
																CInt(tt(3)), _
																CInt(tt(4)), _
																CInt(tt(5)), _
																CInt(tt(6)), _
																CInt(tt(7))}
			m_Dict.Add(Key, value)
		Next
	End Sub

	''' <summary>
	''' Uses the layout of the current group's 序號 and applies only elements 0, 1 and 5, each plus
	''' 30. With the example above, the 大分類 splitter becomes 40.
	''' </summary>
	Private Sub subpDgv取回2()
		If Me.vIs完成Shown = False Then Exit Sub
		If m_ds合版 Is Nothing Then Exit Sub
		If m_ds合版.Current分類Row(A22價目.E_分類.群組) Is Nothing Then Exit Sub
		If Me.m_Dict.Count = 0 Then Exit Sub
		If m_DictTit = 0 Then Exit Sub

		Dim rr合版 As A22價目.PP分類Row = m_ds合版.Current分類Row(A22價目.E_分類.群組)
		Dim ikey As Integer = rr合版.序號
		If Me.m_Dict.ContainsKey(ikey) Then
			Dim value() As Integer = m_Dict(ikey)

			Me.vvSplitContainer1群組.SplitterDistance = m_DictTit
			Me.vvSplitContainer2大分類.SplitterDistance = value(0) + 30
			Me.vvSplitContainer3分類1.SplitterDistance = value(1) + 30
			Me.vvSplitContainer5分類3.SplitterDistance = value(5) + 30
		End If
	End Sub

#Region " 計算費用 "

	Private Sub vvBtn計算費用_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn計算費用.Click
		subp計算費用(True)
	End Sub

	''' <summary>
	''' True computes the fees and fills the labels, and False blanks them. With 加稅, tax is rounded
	''' away from zero: 1000+250 at a rate of 0.05 gives 62.5 → 63, so the total is 1313.
	''' </summary>
	Private Sub subp計算費用(ByVal isSeek費用 As Boolean)
		If isSeek費用 = True Then
			Dim fA2顯示 As New A10系統14顯示等待狀態Form
			If T_Module.T_是否_開啟簡体字 Then
				fA2顯示.Show("计算费用 请稍后 ...")
			Else
				fA2顯示.Show("計算費用 請稍候 ...")
			End If
			Dim iPrint金額 As Integer = subp取得印刷費()
			Dim iFind金額 As Integer = subp取得加工費()

			Dim i稅額 As Integer = 0
			If T_營業稅別 = Vic.E0_營業稅別.加稅 Then
				i稅額 = Convert.ToInt32(Math.Round((iPrint金額 + iFind金額) * T_營業稅率, 0, MidpointRounding.AwayFromZero))
			End If

			Dim i總計 As Integer = iPrint金額 + iFind金額 + i稅額
			vv91Label印刷費.Text = iPrint金額
			vv91Label加工費.Text = iFind金額
			vv91Label稅額.Text = i稅額
			vv91Label總計.Text = i總計
			fA2顯示.Close()

		Else                  ' 	        isSeek費用 = False
			vv91Label印刷費.Text = ""
			vv91Label加工費.Text = ""
			vv91Label稅額.Text = ""
			vv91Label總計.Text = ""
		End If ' 	        isSeek費用 = True Then
	End Sub

	''' <summary>
	''' Val turns non-numeric text into 0. The price is element 1 of the array that comes back.
	''' </summary>
	Private Function subp取得印刷費() As Integer
		Dim i總價 As Integer = 0

		Dim iCount As Integer = CInt(Val(Me.m_更名.ssE3數量))
		Dim i種數 As Integer = CInt(Val(Me.m_更名.ssE1種數))
		Dim i模大 As Integer = CInt(Val(Me.m_更名.ssF2模大))


		Dim objAry() As Object = Sub_傳檔_印刷費_金額(Me.m_ds合版, m_Dc訂單, Me.m_價格區分, _
																								 T_Module.T_客戶代號, _
																								 T_Module.T_價格序號, _
																								 Me.m_尾階序號, _
																								 iCount, i種數, i模大, _
																								 Me.VicSize尺寸)

		i總價 = objAry(1)

		Return i總價
	End Function

	''' <summary>
	''' Ret_LstCHK and Ret_Lst序 are read in parallel by index. Only checked boxes with a positive id
	''' are priced. A missing mapping is skipped, and more than one mapping with the same 序 makes
	''' SingleOrDefault throw.
	''' </summary>
	Private Function subp取得加工費() As Integer
		Dim i總價 As Integer = 0
		If T_Module.T_是否_計算加工費 = False Then Return i總價
		If Me.Ret_LstCHK Is Nothing Then Return i總價

		' 有 設定 要計價 items
		Dim iCount As Integer = CInt(Val(Me.m_更名.ssE3數量))
		Dim chk As CheckBox

		Dim ak加工編號 As Integer

		For L = 0 To Ret_LstCHK.Count - 1
			chk = Ret_LstCHK(L)
			If chk.Checked Then
				ak加工編號 = Ret_Lst序(L)
				If ak加工編號 > 0 Then
					Dim rr加工對應 As A22價目.PAB加工對應 = (From r In Me.m_Dc價目.PAB加工對應
																					Where r.序 = ak加工編號).SingleOrDefault
					If rr加工對應 Is Nothing Then GoTo Label_Nxet
					i總價 += Sub_傳檔_加工費_金額(Me.m_Dc價目, Me.m_尾階序號, iCount, rr加工對應.項目, rr加工對應.PB序號, rr加工對應.對應PB)
				End If ' 			  ak加工編號 > 0
			End If ' 	  chk.Checked

Label_Nxet:
		Next ' L = 0 To Ret_LstCHK.Count - 1

		Return i總價
	End Function

#End Region ' 計算費用

	Private Sub subp填入資料()
		Cursor = Cursors.WaitCursor

		' The same mapping source is exposed through Ret_Bs加工對應.
		m_bs對應 = Me.m_ds加工.BindingSource對應
		Me.Ret_Bs加工對應 = Me.m_bs對應

		' ==============================  set data binding   

		For i As Integer = 0 To CInt(A22價目.E_分類.印機)
			' Sources are added in enum order from 0, so an index into m_bs分類 equals its E_分類
			' value.
			m_bs分類.Add(Me.m_ds合版.BindingSource分類(CType(i, A22價目.E_分類)))
		Next  ' i As Integer = 0 To CInt(A22價目.E_分類.印機)

		With Me.vvListBox群組
			.DataSource = Me.m_bs分類(0)
			.DisplayMember = A22價目.PP欄位.項目.ToString
			.ValueMember = A22價目.PP欄位.序號.ToString
		End With ' Me.vvListBox群組

		With Me.vvListBox大分類
			.DataSource = Me.m_bs分類(A22價目.E_分類.大分類)
			.DisplayMember = A22價目.PP欄位.項目.ToString
			.ValueMember = A22價目.PP欄位.序號.ToString
		End With ' Me.vvListBox大分類
		With Me.vvListBox1
			.DataSource = Me.m_bs分類(A22價目.E_分類.分類1)
			.DisplayMember = A22價目.PP欄位.項目.ToString
			.ValueMember = A22價目.PP欄位.序號.ToString
		End With ' Me.vvListBox1
		With Me.vvListBox2
			.DataSource = Me.m_bs分類(A22價目.E_分類.分類2)
			.DisplayMember = A22價目.PP欄位.項目.ToString
			.ValueMember = A22價目.PP欄位.序號.ToString
		End With ' Me.vvListBox2
		' Keeps only major categories whose 大圖 is 0.
		Me.m_bs分類(A22價目.E_分類.大分類).Filter = " 大圖 = 0 " ' 大分類不含大圖 


		Cursor = Cursors.Default

	End Sub

	Private Sub m_ds合版_主階CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ds合版.主階CurrentItemChanged
		If Me.vIs完成Shown = False Then Exit Sub
		' A change that arrives while the previous one is still running only beeps.
		If m_主階ing Then Console.Beep() : Exit Sub
		Cursor.Current = Cursors.WaitCursor
		m_主階ing = True

		' A main-level change reruns the tail level too, then restores that group's splitter
		' layout.
		subp主階()
		subp尾階()
		m_主階ing = False

		subpDgv取回2()
		Cursor.Current = Cursors.Default
	End Sub

	Private Sub m_ds合版_尾階CurrentItemChanged(ByVal e As A22價目.PA2尾階EventArgs) Handles m_ds合版.尾階CurrentItemChanged
		' Ignored while the group or major-category list has focus, and before the form has been
		' shown.
		If Me.vvListBox群組.Focused Then Exit Sub
		If Me.vvListBox大分類.Focused Then Exit Sub
		If Me.vIs完成Shown = False Then Exit Sub
		If m_尾階ing Then Exit Sub
		Cursor.Current = Cursors.WaitCursor
		m_尾階ing = True

		subp尾階()

		m_尾階ing = False
		Cursor.Current = Cursors.Default
	End Sub

	Private Sub subp主階()
		m_大分類 = Sub_傳檔_主階Changed(m_ds合版, Me.vvRdio1單面, Me.vvRdio2雙面, Me.vvListBox數量, Me.VicSize尺寸)

		' Ret_大圖 is reset on every main-level change. The picture panel shows only when the major
		' category is 公版.
		Ret_大圖 = False
		If m_大分類 Is Nothing Then
			Me.vvPanel秀圖圖片.Visible = False
		Else
			Me.vvPanel秀圖圖片.Visible = m_大分類.公版
		End If ' m_大分類 Is Nothing Then

	End Sub

	Private Sub subp尾階()
		m_尾階 = Sub_傳檔_尾階Changed(m_ds合版, _
												 Me.vvRdio1單面, Me.vvRdio2雙面, _
												 Me.vvListBox數量, Me.VicSize尺寸, Me.vvLabel訊息說明, _
												 Me.vvKeyPanel數量, Me.vvKeyLabel數量單位)

		subp秀出樣式()
		subp加工項目()

		' With a major category, the list and quantity handlers are invoked directly so that
		' controls depending on them refresh. Typed quantity is reprocessed only when 任意數量 allows
		' it.
		If Me.m_大分類 IsNot Nothing Then
			vvListBox3_SelectedIndexChanged(Me, New EventArgs)
			Me.vvListBox數量_SelectedIndexChanged(Me, New EventArgs)
			If Me.m_大分類.任意數量 Then
				Me.vvKeyVicText數量_TextChanged(Me, New EventArgs)
			End If	' Me.m_大分類.任意數量
		End If ' Me.m_大分類 IsNot Nothing

		subp連動秀圖()
	End Sub

#End Region

End Class
