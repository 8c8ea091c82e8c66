' Shows a purchase form for a single material product and saves it as one order. Picking a product
' sets the unit price and minimum charge for the customer's price tier, and subp計算金額 recomputes
' the amount from them. The delivery-method combo and the receiver dialog fill the address fields,
' and subp編輯地址 locks or unlocks them. On OK the address is written, the user confirms, and an
' order, its line and its delivery address are saved together. A transfer record pointing at the
' saved order follows in a second submit.
Imports OK.A3訂單
Public Class A21採購商品材料Form
    Inherits frm最底層傳檔

    ''' <summary>
    ''' Minimum charge for the chosen product at the customer's price tier. subp計算金額 never lets the
    ''' amount fall below it, and it stays 0 until a product is picked.
    ''' </summary>
    Private m_基本價 As Decimal = 0
    ''' <summary>
    ''' One context serves the delivery-method combo, the method lookups and both SubmitChanges
    ''' calls in vbtnOK_Click.
    ''' </summary>
    Private m_dc訂單 As New OK.DC訂單DataContext(Vic.VFunction.ConnString)
    Private m_dc材料 As New DC材料DataContext(Vic.VFunction.ConnString)
    Private WithEvents m_City As New City_Class(Vic.VFunction.ConnString)
    ''' <summary>
    ''' Number of the saved delivery address. 0 means none is chosen, and it is reset whenever the
    ''' address becomes editable, self-pickup or company address.
    ''' </summary>
    Private Ret_X12序號 As Integer = 0
    ''' <summary>
    ''' Last delivery-method value selected in the combo, copied into the order line's 送貨方式.
    ''' </summary>
    Private Ret_送貨方式 As Integer = 0
    ''' <summary>
    ''' Refreshed in subpNewO1, so the order number, order date, due date and transfer date all
    ''' share one timestamp.
    ''' </summary>
    Private m_現在時間 As Date = Mai_現在時間()
    Private m_送貨地點 As frm.A1.E1_送貨地點 = frm.A1.E1_送貨地點.客戶自取

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Call subp轉簡字Form()
        ' Runs after subp轉簡字Form, so the configured currency replaces the simplified caption set
        ' there.
        Me.vv9Label幣別.Text = T_Module.T_合版幣別

        m_City.Set地址選單(VicText郵遞區號, VicCombo郵遞區號縣市, VicCombo郵遞區號鄉鎮)
        ' Also clears any caption subp轉簡字Form put in the zip box, so it starts empty in both
        ' scripts.
        VicText郵遞區號.Text = ""
        VicText郵遞區號.Location = VicCombo送貨方式.Location

        m_dc訂單.SetCombo送貨方式(VicCombo送貨方式)
        vvChk代寄.Checked = False
        ' Preselects the default delivery method and then makes the combo read-only. After this,
        ' the code only changes it through vvChk代寄.
        VicCombo送貨方式.SelectedValue = T_Module.T_送貨方式
        VicCombo送貨方式.vv遮罩模式 = Vic.EE_Vic遮罩模式.ReadOnly
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Form_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' subpNewO1 reads T_X11客戶傳檔, so without it the picker is not opened automatically.
        If T_Module.T_X11客戶傳檔 Is Nothing Then Exit Sub
        vvBtn指定商品_Click(Me, e)
    End Sub


    Private Sub vvBtn指定商品_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn指定商品.Click
        Dim vForm As New C10傳檔13指定材料Form(Vic.VFunction.ConnString, T_Module.T_價格序號, VicLabel採購料號.Text, T_Module.T_是否_開啟簡体字)

        If vForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            With vForm.Ret_M1商品材料
                VicLabel採購料號.Text = .料號
                ' Tag keeps the product's 序號, and vbtnOK_Click treats a Tag of 0 as no product
                ' chosen.
                VicLabel採購料號.Tag = .序號

                VicLabel品名規格.Text = .品名規格
                vv9Label單位.Text = .單位.Trim

                ' Tiers 1 to 16 pick the matching 單價N and 基本價N. Any other tier leaves the previous
                ' price and minimum unchanged. For example, with tier 3 and 單價3 = 12.50, the label
                ' shows "12.5".
                Select Case T_Module.T_價格序號
                    Case 1
                        VicLabel單價.Text = .單價1.ToString("#0.####")
                        m_基本價 = .基本價1
                    Case 2
                        VicLabel單價.Text = .單價2.ToString("#0.####")
                        m_基本價 = .基本價2
                    Case 3
                        VicLabel單價.Text = .單價3.ToString("#0.####")
                        m_基本價 = .基本價3
                    Case 4
                        VicLabel單價.Text = .單價4.ToString("#0.####")
                        m_基本價 = .基本價4
                    Case 5
                        VicLabel單價.Text = .單價5.ToString("#0.####")
                        m_基本價 = .基本價5
                    Case 6
                        VicLabel單價.Text = .單價6.ToString("#0.####")
                        m_基本價 = .基本價6
                    Case 7
                        VicLabel單價.Text = .單價7.ToString("#0.####")
                        m_基本價 = .基本價7
                    Case 8
                        VicLabel單價.Text = .單價8.ToString("#0.####")
                        m_基本價 = .基本價8
                    Case 9
                        VicLabel單價.Text = .單價9.ToString("#0.####")
                        m_基本價 = .基本價9
                    Case 10
                        VicLabel單價.Text = .單價10.ToString("#0.####")
                        m_基本價 = .基本價10
                    Case 11
                        VicLabel單價.Text = .單價11.ToString("#0.####")
                        m_基本價 = .基本價11
                    Case 12
                        VicLabel單價.Text = .單價12.ToString("#0.####")
                        m_基本價 = .基本價12
                    Case 13
                        VicLabel單價.Text = .單價13.ToString("#0.####")
                        m_基本價 = .基本價13
                    Case 14
                        VicLabel單價.Text = .單價14.ToString("#0.####")
                        m_基本價 = .基本價14
                    Case 15
                        VicLabel單價.Text = .單價15.ToString("#0.####")
                        m_基本價 = .基本價15
                    Case 16
                        VicLabel單價.Text = .單價16.ToString("#0.####")
                        m_基本價 = .基本價16
                End Select

            End With

            Call subp計算金額()
            vbtnOK.Enabled = True
        End If
    End Sub

    Private Sub VicNumeric數量_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VicNumeric數量.ValueChanged
        Call subp計算金額()
    End Sub

    ''' <summary>
    ''' Amount is unit price times quantity, raised to m_基本價 when lower, then rounded to 4 decimals
    ''' away from zero. For example, price 2.5, quantity 10 and minimum 30 give 25, shown as "30".
    ''' Quantity 600 gives 1500, shown as "1,500".
    ''' </summary>
    Private Sub subp計算金額()
        Dim i金額 As Decimal
        i金額 = VicLabel單價.ToDecimal * VicNumeric數量.Value
        If i金額 < m_基本價 Then i金額 = m_基本價
        VicLabel金額.Text = Decimal.Round(i金額, 4, MidpointRounding.AwayFromZero).ToString("#,0.####")
    End Sub

    Private Sub m_City_vCityChanged(ByVal sender As Object, ByVal e As CityEventArgs) Handles m_City.vCityChanged
        ' An empty county/town from the city selector clears both the zip and county fields.
        If String.IsNullOrEmpty(e.縣市鄉鎮) Then
            VicText郵遞區號.Text = ""
            VicText縣市鄉鎮.Text = ""
        Else
            VicText郵遞區號.Text = e.郵遞區號
            VicText縣市鄉鎮.Text = e.縣市鄉鎮
        End If
    End Sub

    Private Sub VicCombo送貨方式_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VicCombo送貨方式.SelectedIndexChanged
        If m_dc訂單 Is Nothing Then Exit Sub
        ' With no selection there is no value to look up, so the current address state is kept.
        If VicCombo送貨方式.SelectedIndex < 0 Then Exit Sub
        Dim i送貨方式 As Integer = VicCombo送貨方式.SelectedValue
        Ret_送貨方式 = i送貨方式
        Dim o送貨 As OK.A3訂單.SS送貨方式 = m_dc訂單.Get送貨方式(i送貨方式)
        ' An unknown method locks editing and clears every address field and the address number.
        If o送貨 Is Nothing Then
            Call subp編輯地址(False)
            VicText送貨地點.Text = ""
            VicText收件人.Text = ""
            VicText連絡電話.Text = ""
            VicText郵遞區號.Text = ""
            VicText縣市鄉鎮.Text = ""
            VicText送貨地址2.Text = ""
            Ret_X12序號 = 0
        Else
            VicText送貨地點.Text = o送貨.送貨地點E.ToString
            m_送貨地點 = o送貨.送貨地點E

            ' Mail and specified address unlock the fields, which clears the recipient and address
            ' number. Self-pickup and company address fill fixed values and lock the fields.
            Select Case m_送貨地點
                Case frm.A1.E1_送貨地點.郵寄
                    Call subp編輯地址(True)
                Case frm.A1.E1_送貨地點.客戶自取
                    Call subp編輯地址(False)
                    Ret_X12序號 = 0
                    VicText收件人.Text = " (自取)"
                    VicText連絡電話.Text = ""
                    VicText郵遞區號.Text = ""
                    VicText縣市鄉鎮.Text = ""
                    VicText送貨地址2.Text = ""
                Case frm.A1.E1_送貨地點.指定地址
                    Call subp編輯地址(True)
                Case frm.A1.E1_送貨地點.公司地址
                    Call subp編輯地址(False)
                    Ret_X12序號 = 0
                    VicText收件人.Text = " (送公司)"
                    VicText連絡電話.Text = T_Module.T_聯絡電話
                    VicText郵遞區號.Text = T_Module.T_郵遞區號
                    VicText縣市鄉鎮.Text = T_Module.T_縣市鄉鎮
                    VicText送貨地址2.Text = T_Module.T_公司地址

            End Select

        End If
    End Sub

    Private Sub vvBtn選擇收貨人_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn選擇收貨人.Click
        Dim vFrmC As New A10系統414送貨選單FormC(T_Module.T_客戶代號)
        ' On OK, copies the saved delivery row into the fields and keeps its number for the
        ' order's address. On cancel, the fields unlock for free entry.
        If vFrmC.ShowDialog = Windows.Forms.DialogResult.OK Then
            With vFrmC.Ret_送貨Row
                VicText收件人.Text = .稱呼
                VicText連絡電話.Text = .電話
                VicText郵遞區號.Text = .郵遞區號
                VicText縣市鄉鎮.Text = .縣市鄉鎮
                VicText送貨地址2.Text = .送貨地址
                Ret_X12序號 = .序
            End With
            Call subp編輯地址(False)
            ' subp編輯地址(False) disables this button, so it is re-enabled to let the user pick
            ' another saved address.
            vvBtn選擇收貨人.Enabled = True
        Else
            Call subp編輯地址(True)
        End If
    End Sub

    ''' <summary>
    ''' True allows free entry: it drops any previously chosen address number and recipient, and
    ''' shows the county/town combos. False hides the combos, fills the space with the county label
    ''' and makes the fields read-only.
    ''' </summary>
    Private Sub subp編輯地址(ByVal IsEdit As Boolean)
        If IsEdit Then
            Ret_X12序號 = 0
            VicText收件人.Text = ""
            vvBtn選擇收貨人.Enabled = True
            VicCombo郵遞區號縣市.Visible = True
            VicCombo郵遞區號鄉鎮.Visible = True
            vvLabel縣市鄉鎮.Visible = False
            VicMaskControler1.vv遮罩模式 = Vic.EE_Vic遮罩模式.Mask
        Else
            vvBtn選擇收貨人.Enabled = False
            VicCombo郵遞區號縣市.Visible = False
            VicCombo郵遞區號鄉鎮.Visible = False
            vvLabel縣市鄉鎮.Visible = True
            vvLabel縣市鄉鎮.Dock = DockStyle.Fill
            VicMaskControler1.vv遮罩模式 = Vic.EE_Vic遮罩模式.ReadOnly
        End If
    End Sub

    Private Sub vvChk代寄_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles vvChk代寄.CheckedChanged
        If vvChk代寄.Checked Then
            ' A value of 0 means no forwarding method is configured.
            If T_Module.T_送貨代寄 = 0 Then
                If T_Module.T_是否_開啟簡体字 Then
                    MsgBox("查无 送货名稱 < 代寄 > ", MsgBoxStyle.OkOnly, "禁止操作:")
                Else
                    MsgBox("查無 送貨名稱 < 代寄 > ", MsgBoxStyle.OkOnly, "禁止操作:")
                End If
                ' Unchecking fires this handler again with Checked False, which puts the combo
                ' back on the default method.
                vvChk代寄.Checked = False
            Else
                VicCombo送貨方式.SelectedValue = T_Module.T_送貨代寄
            End If
        Else
            VicCombo送貨方式.SelectedValue = T_Module.T_送貨方式
        End If
    End Sub

    Private Function subpNewO1() As OK.A3訂單.O1訂單
        m_現在時間 = Mai_現在時間()

        Dim oO1 As New OK.A3訂單.O1訂單

        With oO1

            ' The format gives two-digit year, month and day, an underscore, hour-minute-second,
            ' then the literal 傳.
            .訂單號碼 = m_現在時間.ToString("yyMMdd_HHmmss傳")
            .客戶代號 = T_Module.T_客戶代號
            ' The contact name is cut to its first 40 characters.
            If T_Module.T_X11客戶傳檔.接洽人員.Length > 40 Then
                .接洽人員 = T_Module.T_X11客戶傳檔.接洽人員.Substring(0, 40)
            Else
                .接洽人員 = T_Module.T_X11客戶傳檔.接洽人員
            End If

            .來源檔名 = "傳檔採購材料"
            .入單來源 = Rep_SYTAREX.TOP_本機_公司序號
            .服務業務 = T_Module.T_X11客戶傳檔.服務業務
            .助理業務 = T_Module.T_X11客戶傳檔.助理業務
            .訂單類別E = OK.A3訂單.E1_訂單類別.商品傳檔
            .訂單日期 = m_現在時間
            .會員等級 = T_Module.T_價格序號
            .稅別 = T_Module.T_X11客戶傳檔.營業稅別
            .送貨簽單 = T_Module.T_X11客戶傳檔.送貨簽單
            .發票方式 = T_Module.T_X11客戶傳檔.發票方式
            .結帳方式 = T_Module.T_X11客戶傳檔.結帳方式
            .支付方式 = T_Module.T_X11客戶傳檔.支付方式
            ' Starts from the shown amount rounded to whole units. For tax type 1 that amount is
            ' treated as tax-included and divided by (1 + rate), so 1050 at rate 0.05 becomes
            ' 1000.
            .未稅金額 = Decimal.Round(VicLabel金額.ToDecimal, 0, MidpointRounding.AwayFromZero)
            If T_Module.T_X11客戶傳檔.營業稅別 = 1 Then
                Dim i稅率 As Decimal = T_Module.T_X11客戶傳檔.營業稅率
                Dim I訂金 As Decimal = .未稅金額
                .未稅金額 = Decimal.Round(I訂金 / (1 + i稅率), 0, MidpointRounding.AwayFromZero)
            End If

        End With

        Return oO1
    End Function

    Private Function subpNewO2() As OK.A3訂單.O2訂單明細
        Dim oO2 As New OK.A3訂單.O2訂單明細

        With oO2
            ' 品名 is the part number and the spec joined by a space. 摘要 keeps at most the first 200
            ' characters of the note.
            .品名 = VicLabel採購料號.Text & " " & VicLabel品名規格.Text
            .摘要 = Strings.Left(VicRich訂單說明.Text, 200)
            .CM1序號 = VicLabel採購料號.Tag
            .不印單價 = T_Module.T_X11客戶傳檔.不印單價
            .送貨方式 = Ret_送貨方式
            .B單雙面 = False
            .D急件 = False
            .單價 = VicLabel單價.ToDecimal
            .數量 = VicNumeric數量.Value
            .計價數量 = VicNumeric數量.Value
            .金額 = VicLabel金額.ToDecimal
            .單位 = vv9Label單位.Text
            .C基本價 = m_基本價
            ' Relies on subpNewO1 having just refreshed m_現在時間, so it must be called after
            ' subpNewO1.
            .預交日期 = m_現在時間
        End With

        Return oO2
    End Function

    Private Sub vbtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vbtnOK.Click

        ' Setting DialogResult to None keeps the form open after a refused OK.
        If Me.VicLabel採購料號.Tag = 0 Then
            MsgBox("請指定商品 ...", MsgBoxStyle.OkOnly, "禁止操作:")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        Ret_X12序號 = Module合版更名.Sub_傳檔_寫入收貨地址(T_Module.T_客戶代號,
                                                    VicCombo送貨方式,
                                                    Me.VicText收件人,
                                                    Me.VicText連絡電話,
                                                    Me.VicText郵遞區號,
                                                    Me.VicText縣市鄉鎮,
                                                    Me.VicText送貨地址2)
        ' A negative result means the address was not written. The order is abandoned and the form
        ' stays open.
        If Ret_X12序號 < 0 Then
            Ret_X12序號 = 0
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If


        Dim vForm As New C10傳檔12確認下單Form(T_Module.T_是否_開啟簡体字)
        If vForm.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Me.DialogResult = Windows.Forms.DialogResult.None : Exit Sub
        End If
        Try
            Cursor.Current = Cursors.WaitCursor

            '新增訂單
            Dim oO1 As OK.A3訂單.O1訂單 = subpNewO1()
            Dim oO2 As OK.A3訂單.O2訂單明細 = subpNewO2()
            oO1.db訂單明細.Add(oO2)

            Dim oO3 As New OK.A3訂單.O3A送貨地址
            With oO3
                .X12序號 = Ret_X12序號
                .數量 = VicNumeric數量.Value
            End With

            oO2.db送貨地址.Add(oO3)
            m_dc訂單.O1訂單.InsertOnSubmit(oO1)
            m_dc訂單.SubmitChanges()

            '訂單資訊
            Dim oT傳 As New OK.A3訂單.OT傳檔
            With oT傳
                .日期 = m_現在時間
                .客戶代號 = T_Module.T_客戶代號
                .檔名 = oO2.品名
                .備註 = oO2.摘要
                .狀態E = OK.E1_傳檔狀態.已排入行事曆
                .O1序號 = oO1.序號
            End With
            m_dc訂單.OT傳檔.InsertOnSubmit(oT傳)
            m_dc訂單.SubmitChanges()

            If T_Module.T_是否_開啟簡体字 Then
                MsgBox(Space(6) & "您的采购单 < 已储存成功 > ...", MsgBoxStyle.OkOnly, "提示:")
            Else
                MsgBox(Space(6) & "您的採購單 < 已儲存成功 > ...", MsgBoxStyle.OkOnly, "提示:")
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ' The error is logged and the form closes without an OK result.
            Call App錯誤訊息.Write_錯誤訊息(ex)
            Me.DialogResult = Windows.Forms.DialogResult.None
            Me.Close()
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub subp轉簡字Form()
        ' Only relabels controls when simplified Chinese is enabled.
        If T_Module.T_是否_開啟簡体字 = False Then Exit Sub

        VicLabel品名規格.vv標題文字 = "品名规格:"
        VicLabel採購料號.vv標題文字 = "商品编号:"
        Me.vvBtn指定商品.Text = "指定商品"
        VicLabel單價.vv標題文字 = "单    价:"
        VicNumeric數量.vv標題文字 = "数    量:"
        vv9Label幣別.Text = "台币"
        ' This unit caption is replaced by the product's own unit once a product is picked.
        vv9Label單位.Text = "包"
        VicLabel金額.vv標題文字 = "金    额:"
        vbtnCancel.Text = "取 消"
        vbtnOK.Text = "确 定"
        VicRich訂單說明.vv標題文字 = "订单说明:"
        Me.vvBtn選擇收貨人.Text = "选地址"
        Me.Label6.Text = "地        址"
        Me.Label3.Text = "电话"
        Me.Label2.Text = "收件人"
        Me.vvLabel縣市鄉鎮.Text = "县市乡镇"
        Me.vvChk代寄.Text = "代寄"
        Me.VicCombo送貨方式.vv標題文字 = "送货方式:"
        Me.VicText郵遞區號.Text = "邮递区号"

        Me.Text = "采购商品"
    End Sub

End Class
