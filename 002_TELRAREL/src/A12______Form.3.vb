' Builds the remote upload file name for an order from the user's selections, and keeps the form's
' Ret_ return values in step with the controls. Nearly every control event ends in subp更新檔名. That
' method copies control values into m_更名, reads back its generated name, enables ordering only for
' a usable name, and then recalculates fees. subp秀出樣式 reacts to a chosen last-level item: it fills
' the third list either from a bound source or from a comma-separated extra menu, sets the joined
' name and code, refills the processing data, and rebuilds the name. Delivery handlers fill and
' lock or unlock address fields by delivery type, and the public template picture is found through
' a URL built from configured list and group settings.
Imports OK.A22價目

Partial Public Class A12華山傳檔更名Form
    Inherits TELRAREL.frm最底層傳檔

#Region "加工項目"

    ''' <summary>
    ''' The picture box and the enlarge button both open the same full-size network image viewer.
    ''' </summary>
    Private Sub vvPictureBoxA_Click(sender As Object, e As EventArgs) Handles vvPictureBoxA.Click
        subp秀圖()
    End Sub

    Private Sub vvBtn放大圖片_Click(sender As Object, e As EventArgs) Handles vvBtn放大圖片.Click
        subp秀圖()
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, and CheckedChanged also fires on the button being
    ''' unchecked; the rdio.Checked test makes the work run once per switch.
    ''' </summary>
    Private Sub vvRdio1單面_CheckedChanged(sender As Object, e As EventArgs) _
              Handles vvRdio2雙面.CheckedChanged, vvRdio1單面.CheckedChanged
        Dim rdio As RadioButton = CType(sender, RadioButton)
        If rdio.Checked Then
            Me.Ret_雙面 = vvRdio2雙面.Checked
            If Not m_大分類 Is Nothing Then
                ' For categories not priced as 印單, the price category follows the sides: double
                ' gives 印刷 and single gives 無印刷. 印單 categories keep their price category.
                If Not m_大分類.價格區分 = frm.A1.E3_價格區分.印單 Then
                    If vvRdio2雙面.Checked Then
                        m_價格區分 = frm.A1.E3_價格區分.印刷
                    Else
                        m_價格區分 = frm.A1.E3_價格區分.無印刷
                    End If
                End If
            End If
            subp更新檔名()
        End If
    End Sub

    Private Sub vvListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vvListBox3.SelectedIndexChanged
        If Not m_大分類 Is Nothing AndAlso Not m_更名 Is Nothing Then
            With m_更名
                Dim sV As String
                ' A bound list, or an empty unbound list, clears the style and sets the mold size
                ' to "1M". Only an unbound list filled from the extra menu feeds its text into
                ' style or mold size, chosen by the category type, and the other one is cleared.
                ' Trim removes the 12-character left padding added in subp秀出樣式.
                If Me.vvListBox3.DataSource Is Nothing Then
                    If Me.vvListBox3.Items.Count > 0 Then
                        sV = Me.vvListBox3.Text.Trim
                        Select Case m_大分類.類型
                            Case frm.A1.E3_選單類型.樣式
                                .ssF1樣式 = sV
                                .ssF2模大 = ""
                            Case frm.A1.E3_選單類型.模大
                                .ssF2模大 = sV
                                .ssF1樣式 = ""
                        End Select
                    Else
                        .ssF1樣式 = ""
                        .ssF2模大 = "1M"
                    End If
                Else
                    .ssF1樣式 = ""
                    .ssF2模大 = "1M"
                End If
                Me.Ret_樣式 = .ssF1樣式
                Me.Ret_模大 = .ssF2模大
            End With
            subp更新檔名()
        End If
    End Sub

    Private Sub VicNumeric種數_ValueChanged(sender As Object, e As EventArgs) Handles VicNumeric種數.ValueChanged
        ' Changes are ignored until vIs完成Shown is true, so values set while the form is being
        ' filled do not rebuild the name.
        If Not Me.vIs完成Shown Then Return
        subp更新檔名()
    End Sub

    Private Sub vvListBox數量_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vvListBox數量.SelectedIndexChanged
        If Not Me.vIs完成Shown Then Return
        subp更新檔名()
    End Sub

    Private Sub vvKeyVicText數量_TextChanged(sender As Object, e As EventArgs) Handles vvKeyVicText數量.TextChanged
        If Not Me.vIs完成Shown Then Return
        subp更新檔名()
    End Sub

    Private Sub VicRich訂單說明_TextChanged(sender As Object, e As EventArgs) Handles VicRich訂單說明.TextChanged
        ' Unlike the other handlers, this one writes to m_更名 without a null check, so m_更名 must
        ' already be set when the note text changes.
        m_更名.ssC4訂單說明 = VicRich訂單說明.Text
        subp更新檔名()
    End Sub

    Private Sub VicSize尺寸_Validated(sender As Object, e As EventArgs) Handles VicSize尺寸.Validated
        subp更新檔名()
    End Sub

    Private Sub vvBtn加工項目_Click(sender As Object, e As EventArgs) Handles vvBtn加工項目.Click
        ' The dialog receives the current name, the mapping source, the simplified flag and the
        ' previously chosen sequence numbers. On OK, the returned checkbox list and its parallel
        ' sequence list replace the Ret_ values, and the selected sequences are recomputed before
        ' the name is rebuilt.
        Dim frm As C10傳檔11選加工項目Form = New C10傳檔11選加工項目Form(VicText更名.Text, m_bs對應, T_Module.T_是否_開啟簡体字, m_Lst已選加工的序)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.Ret_Lst序 = frm.Ret_Lst序
            Me.Ret_LstCHK = frm.Ret_LstCHK
            subp已選加工的序()
            subp更新檔名()
        End If
    End Sub

    Private Sub subp加工項目()
        ' The label's Tag holds a format string. For example, Tag "共 {0} 项" with 3 mapped items
        ' shows "共 3 项". The button is disabled when there are no items.
        vvLabel加工項目.Text = String.Format(vvLabel加工項目.Tag, m_bs對應.Count)
        vvBtn加工項目.Enabled = (m_bs對應.Count > 0)
        m_Lst已選加工的序.Clear()
        ' Previous choices are reset by unchecking the old checkboxes; the name is rebuilt only if
        ' such checkboxes exist.
        If Not Me.Ret_LstCHK Is Nothing Then
            Dim chk As CheckBox
            For Each chk In Me.Ret_LstCHK
                chk.Checked = False
            Next
            subp更新檔名()
        End If
    End Sub

    ''' <summary>
    ''' Joins the texts of checked boxes with "+". For example, checked "A" and "B" give "A+B", and
    ''' no checked box gives "".
    ''' </summary>
    Private Function func取出加工項目() As String
        Dim ss As String = ""
        If Not Me.Ret_LstCHK Is Nothing Then
            Dim chk As CheckBox
            For Each chk In Me.Ret_LstCHK
                If chk.Checked Then
                    If String.IsNullOrEmpty(ss) Then
                        ss = chk.Text
                    Else
                        ss = ss & "+" & chk.Text
                    End If
                End If
            Next
        End If
        Return ss
    End Function

    Private Sub subp已選加工的序()
        m_Lst已選加工的序.Clear()
        If Not Me.Ret_LstCHK Is Nothing Then
            Dim i As Integer
            Dim chk As CheckBox
            Dim nn As Integer
            ' Ret_Lst序 is read by the same index as Ret_LstCHK, so the two lists must be in the
            ' same order, and Ret_Lst序 must be at least as long.
            For i = 0 To Me.Ret_LstCHK.Count - 1
                chk = Me.Ret_LstCHK(i)
                If chk.Checked Then
                    nn = Me.Ret_Lst序(i)
                    m_Lst已選加工的序.Add(nn)
                End If
            Next
        End If
    End Sub

#End Region

    Private Sub subp更新檔名()
        ' Without a category or rename object, the name box shows a single space and nothing else
        ' is updated, fees included.
        If m_大分類 Is Nothing OrElse m_更名 Is Nothing Then
            VicText更名.Text = " "
            Return
        End If

        With m_更名
            .ssC3其他項目 = func取出加工項目()
            ' With no delivery method, only the place is used. If the method text already contains
            ' the place text, only the method is used; an empty place is always contained.
            ' Otherwise the two are joined, so method "快遞" and place "宅寄" give "快遞+宅寄".
            If String.IsNullOrEmpty(VicCombo送貨方式.Text) Then
                .ssC6送貨地點 = VicText送貨地點.Text
            Else
                If VicCombo送貨方式.Text.Contains(VicText送貨地點.Text) Then
                    .ssC6送貨地點 = VicCombo送貨方式.Text
                Else
                    .ssC6送貨地點 = VicCombo送貨方式.Text & "+" & VicText送貨地點.Text
                End If
            End If

            ' Categories allowing any quantity take the typed text; others take the selected list
            ' entry.
            If m_大分類.任意數量 Then
                .ssE3數量 = vvKeyVicText數量.Text.ToString
            Else
                .ssE3數量 = vvListBox數量.Text.Trim
            End If
            Me.Ret_數量 = .ssE3數量

            ' AndAlso binds tighter than OrElse, so the sides text is blank for 印單 pricing, or for
            ' unit "字" combined with the 單面印刷面數 price table.
            If m_大分類.價格區分 = frm.A1.E3_價格區分.印單 OrElse m_大分類.單位.Trim = "字" AndAlso m_大分類.價格表 = frm.A1.E3_價格表.單面印刷面數 Then
                .ssE2單雙面 = ""
            Else
                If T_Module.T_是否_開啟簡体字 Then
                    .ssE2單雙面 = IIf(vvRdio2雙面.Checked, "双面", "单面")
                Else
                    .ssE2單雙面 = IIf(vvRdio2雙面.Checked, "雙面", "單面")
                End If
            End If

            ' The size goes into the name only when the size control is enabled and its area is
            ' positive; otherwise it is blank.
            If VicSize尺寸.Enabled AndAlso VicSize尺寸.vArea平方米 > 0 Then
                .ssE5尺寸 = VicSize尺寸.Text
            Else
                .ssE5尺寸 = ""
            End If
            Me.Ret_尺寸 = .ssE5尺寸

            .ssE1種數 = VicNumeric種數.Value.ToString
            Me.Ret_種數 = VicNumeric種數.Value.ToString

            ' These return values are read only after every field above has been assigned for this
            ' pass.
            Me.Ret_品名規格 = .ssC1檔名品名 & " " & .Get品名規格
            Me.Ret_摘要 = .Get摘要
            Me.Ret_說明 = .ssC4訂單說明

            VicText更名.Text = .Get遠端檔名
            VicText更名.Refresh()
            ' The placeholder texts " " and " 尚未設定 尾階 ... " both begin with a space, so ordering
            ' stays disabled until a real name is generated.
            If String.IsNullOrEmpty(VicText更名.Text) OrElse VicText更名.Text.StartsWith(" ") Then
                vvBtn確定下單.Enabled = False
            Else
                vvBtn確定下單.Enabled = True
            End If

        End With

        subp計算費用(False)
    End Sub

    Private Sub subp連動秀圖()
        If Not m_Iss開始秀圖 Then Return
        ' The old picture is cleared first, so a non-template category shows nothing. Load
        ' failures are caught, and the cursor is restored in Finally.
        vvPictureBoxA.Image = Nothing
        If m_大分類 Is Nothing Then Return
        If m_大分類.公版 Then
            Try
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                Dim ss As String = CStr(subp傳出公圖全名())
                If Not String.IsNullOrEmpty(ss) Then
                    vvPictureBoxA.Load(ss)
                End If
            Catch ex As Exception
            Finally
                System.Windows.Forms.Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub

    Private Function subp傳出公圖全名() As Object
        Dim ssA As String = ""
        Dim ss As String = ""
        ' Configuration 公版圖_取用分類 0 to 3 picks which list's text names the picture; any other value
        ' leaves the name empty and the result "".
        Select Case SYS_系統設定.SYS.公版圖_取用分類
            Case 0
                ss = vvListBox大分類.Text
            Case 1
                ss = vvListBox1.Text
            Case 2
                ss = vvListBox2.Text
            Case 3
                ss = vvListBox3.Text
        End Select
        If Not String.IsNullOrEmpty(ss) Then
            Dim ss群組 As String = ""
            ' When hierarchy splitting is 1, a group prefix is taken from the group list's value
            ' or its text and joined with "/". For example, group "G1" and item "P5" give "G1/P5".
            If SYS_系統設定.SYS.公版圖_階層要分 = 1 Then
                If SYS_系統設定.SYS.公版圖_階層資料 = 1 Then
                    ss群組 = vvListBox群組.SelectedValue.ToString
                Else
                    ss群組 = vvListBox群組.Text
                End If
            End If
            If Not String.IsNullOrEmpty(ss群組) Then
                ss = ss群組 & "/" & ss
            End If
        End If
        If Not String.IsNullOrEmpty(ss) Then
            ssA = Module合版更名.Sub_傳檔_公版圖完整檔名(Rep_SYTAREX.TOP_公版URL, ss, SYS_系統設定.SYS.公版圖_的附檔名)
        End If
        Return ssA
    End Function

    Private Sub subp秀圖()
        Dim ss As String = CStr(subp傳出公圖全名())
        ' With no picture name, the form beeps instead of opening the viewer.
        If String.IsNullOrEmpty(ss) Then
            Console.Beep()
        Else
            Dim frm As Global.frm.A1.A10系統41秀出網路圖檔Form = New Global.frm.A1.A10系統41秀出網路圖檔Form(ss, False, T_Module.T_是否_開啟簡体字)
            frm.ShowDialog()
        End If
    End Sub

#Region "更名項目"

    Private Sub subp秀出樣式()
        Dim bA階層的SelectIndexChanged As Boolean = False

        ' Missing objects force the unbound branch with last-level number 0, so the third list is
        ' left empty. Level-5 items, or items without an extra menu, use the bound list.
        If m_尾階 Is Nothing OrElse m_大分類 Is Nothing OrElse m_更名 Is Nothing Then
            VicText更名.Text = " 尚未設定 尾階 ... "
            bA階層的SelectIndexChanged = False
            m_尾階序號 = 0
        Else
            Me.Ret_PP序號 = m_尾階.PP序號
            Me.Ret_免運費 = m_大分類.免運費
            Me.Ret_單位 = m_大分類.單位
            m_更名.ssE4單位 = m_大分類.單位
            m_尾階序號 = m_尾階.PP序號
            If m_尾階.PP階層.階層數 = 5 Then
                bA階層的SelectIndexChanged = True
            ElseIf String.IsNullOrEmpty(m_尾階.額外選單) Then
                bA階層的SelectIndexChanged = True
            Else
                bA階層的SelectIndexChanged = False
            End If
        End If

        If bA階層的SelectIndexChanged Then
            If Not m_大分類 Is Nothing AndAlso m_大分類.公版 AndAlso SYS_系統設定.SYS.公版圖_取用分類 = 3 Then
                vvLabel分類3.Text = "選擇圖號"
            Else
                vvLabel分類3.Text = "分類3"
            End If

            With vvListBox3
                .DataSource = m_bs分類(4)
                .DisplayMember = PP欄位.項目.ToString
                .ValueMember = PP欄位.序號.ToString
                If .Items.Count > 0 Then
                    ' The first item is not auto-selected while the list has focus, so the user's
                    ' current pick is not overridden.
                    If Not vvListBox3.Focused Then .SelectedIndex = 0
                End If
            End With

        Else
            If m_大分類 Is Nothing Then
                vvLabel分類3.Text = "分類3"
            Else
                If SYS_系統設定.SYS.公版圖_取用分類 = 3 AndAlso m_大分類.公版 Then
                    vvLabel分類3.Text = "選擇圖號"
                Else
                    ' Outside template picture mode, the label shows the name of the category's
                    ' menu type.
                    vvLabel分類3.Text = Vic.Func.EnumParse(Of frm.A1.E3_選單類型)(m_大分類.類型).ToString
                End If
            End If

            With vvListBox3
                .DataSource = Nothing
                .Items.Clear()

                If m_尾階序號 > 0 Then
                    ' Extra menu values are split on commas and padded left to 12 characters, so
                    ' "A4" becomes ten spaces then "A4". Selecting index 0 raises
                    ' vvListBox3_SelectedIndexChanged, which trims the value.
                    .Items.AddRange(m_尾階.額外選單.Split(","c))
                    Dim i As Integer
                    If .Items.Count > 0 Then
                        For i = 0 To .Items.Count - 1
                            .Items(i) = .Items(i).ToString.PadLeft(12)
                        Next
                        .SelectedIndex = 0
                    Else
                        .SelectedIndex = -1
                    End If
                End If
            End With
        End If

        m_更名.nnC5尾階序號 = m_尾階序號

        m_更名.ssC2串接名稱 = subp取出串接名稱(m_尾階序號)
        If m_尾階序號 > 0 Then
            ' The file name code comes from the last level only when a real last-level number
            ' exists; otherwise it is blank.
            m_更名.ssD1檔名代號 = m_尾階.檔名代號
        Else
            m_更名.ssD1檔名代號 = ""
        End If

        ' 秀加工項目
        If Not m_ds加工 Is Nothing Then
            Me.vIs暫停動作 = True
            m_ds加工.FillBy對應(m_尾階序號)
            Me.vIs暫停動作 = False
        End If

        subp更新檔名()
    End Sub

    ''' <summary>
    ''' Walks up from the row with the given number through v上一階, prepending "_" and the item each
    ''' step, and stops once the current row's level equals m_取至階層數. For example, C(level 3) to B(2)
    ''' to A(1) with stop level 1 gives "_B_C". A number of 0, or no matching row, gives "".
    ''' </summary>
    Private Function subp取出串接名稱(nn參考序號 As Integer) As String
        Dim r As PP階層 = Nothing
        Dim nn As Integer = nn參考序號
        Dim ssA As String = ""
        If nn > 0 Then
            Dim ss As String = ""
            r = m_Dc價目.PP階層.SingleOrDefault(Function(r1) r1.序號 = nn)
            If Not r Is Nothing Then
                Do
                    ss = "_" & r.項目 & ss
                    r = r.v上一階
                Loop Until r.階層數 = m_取至階層數
                ssA = ss
            End If
        End If
        Return ssA

    End Function
#End Region

#Region "選配詢問"
    Private Sub m_City_vCityChanged(sender As Object, e As CityEventArgs) Handles m_City.vCityChanged
        ' An empty area clears both the postal code and the area boxes.
        If String.IsNullOrEmpty(e.縣市鄉鎮) Then
            VicText郵遞區號.Text = ""
            VicText縣市鄉鎮.Text = ""
        Else
            VicText郵遞區號.Text = e.郵遞區號
            VicText縣市鄉鎮.Text = e.縣市鄉鎮
        End If
    End Sub

    Private Sub VicCombo送貨方式_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VicCombo送貨方式.SelectedIndexChanged
        If m_Dc訂單 Is Nothing Then Return
        If VicCombo送貨方式.SelectedIndex < 0 Then Return
        ' The selected value is the delivery-method number, stored in Ret_送貨方式. An unknown number
        ' clears every address field and locks editing.
        Dim nn序號 As Integer = CInt(VicCombo送貨方式.SelectedValue)
        Dim rX3 As OK.A3訂單.SS送貨方式
        Me.Ret_送貨方式 = nn序號
        rX3 = m_Dc訂單.Get送貨方式(nn序號)
        If rX3 Is Nothing Then
            subp編輯地址(False)
            VicText送貨地點.Text = ""
            VicText收件人.Text = ""
            VicText連絡電話.Text = ""
            VicText郵遞區號.Text = ""
            VicText縣市鄉鎮.Text = ""
            VicText送貨地址2.Text = ""
            Me.Ret_X12序號 = 0
        Else
            VicText送貨地點.Text = rX3.送貨地點E.ToString
            m_送貨地點 = rX3.送貨地點E
            ' 他寄 and 宅寄 unlock editing, which also clears the recipient. 自取 locks the fields and
            ' marks pickup. 自送 locks the fields and fills in the company's own contact details.
            Select Case m_送貨地點
                Case frm.A1.E1_送貨地點.他寄
                    subp編輯地址(True)
                Case frm.A1.E1_送貨地點.自取
                    subp編輯地址(False)
                    Me.Ret_X12序號 = 0
                    VicText收件人.Text = " (自取)"
                    VicText連絡電話.Text = ""
                    VicText郵遞區號.Text = ""
                    VicText縣市鄉鎮.Text = ""
                    VicText送貨地址2.Text = ""
                Case frm.A1.E1_送貨地點.宅寄
                    subp編輯地址(True)
                Case frm.A1.E1_送貨地點.自送
                    subp編輯地址(False)
                    Me.Ret_X12序號 = 0
                    VicText收件人.Text = " (送公司)"
                    VicText連絡電話.Text = T_Module.T_聯絡電話
                    VicText郵遞區號.Text = T_Module.T_郵遞區號
                    VicText縣市鄉鎮.Text = T_Module.T_縣市鄉鎮
                    VicText送貨地址2.Text = T_Module.T_公司地址
            End Select
        End If

        If Not m_更名 Is Nothing Then subp更新檔名()
    End Sub

    Private Sub vvBtn選擇收貨人_Click(sender As Object, e As EventArgs) Handles vvBtn選擇收貨人.Click
        Dim frm As A10系統414送貨選單FormC = New A10系統414送貨選單FormC(T_Module.T_客戶代號)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim r As OK.A12客戶.送貨Row = frm.Ret_送貨Row
            VicText收件人.Text = r.稱呼
            VicText連絡電話.Text = r.電話
            VicText郵遞區號.Text = r.郵遞區號
            VicText縣市鄉鎮.Text = r.縣市鄉鎮
            VicText送貨地址2.Text = r.送貨地址
            Me.Ret_X12序號 = r.序
            r = Nothing
            ' subp編輯地址(False) disables the selector button, so the next line re-enables it to
            ' allow choosing again. Cancelling unlocks manual entry and clears the recipient.
            subp編輯地址(False)
            vvBtn選擇收貨人.Enabled = True
        Else
            subp編輯地址(True)
        End If
    End Sub

    Private Sub subp編輯地址(ByVal IsEdit As Boolean)
        If IsEdit Then
            ' Editable mode resets Ret_X12序號 to 0, so no saved-recipient number stays attached to
            ' a typed address.
            Me.Ret_X12序號 = 0
            VicText收件人.Text = ""
            vvBtn選擇收貨人.Enabled = True
            VicCombo郵遞區號縣市.Visible = True
            VicCombo郵遞區號鄉鎮.Visible = True
            vvLabel縣市鄉鎮.Visible = False
            VicMaskControler1.vv遮罩模式 = Vic.EE_Vic遮罩模式.可編輯
        Else
            vvBtn選擇收貨人.Enabled = False
            VicCombo郵遞區號縣市.Visible = False
            VicCombo郵遞區號鄉鎮.Visible = False
            vvLabel縣市鄉鎮.Visible = True
            vvLabel縣市鄉鎮.Dock = DockStyle.Fill
            VicMaskControler1.vv遮罩模式 = Vic.EE_Vic遮罩模式.只唯讀
        End If
    End Sub

    Private Sub vvChk代寄_CheckedChanged(sender As Object, e As EventArgs) Handles vvChk代寄.CheckedChanged
        If vvChk代寄.Checked Then
            ' A configured value of 0 means no 代寄 method exists, so the box is unchecked again.
            ' That re-raises this handler, which takes the else branch and restores the default
            ' method. Setting SelectedValue raises the delivery method handler when the selection
            ' changes.
            If T_Module.T_送貨代寄 = 0 Then
                If T_Module.T_是否_開啟簡体字 Then
                    MsgBox("查无 送货名稱 < 代寄 > ", , "禁止操作:")
                Else
                    MsgBox("查無 送貨名稱 < 代寄 > ", , "禁止操作:")
                End If
                vvChk代寄.Checked = False
            Else
                VicCombo送貨方式.SelectedValue = T_Module.T_送貨代寄
            End If
        Else
            VicCombo送貨方式.SelectedValue = T_Module.T_送貨方式
        End If
    End Sub

#End Region

    Private Function subp轉簡字_合版幣別() As String
        Dim sV As String = "台幣"
        ' Simplified mode maps the configured currency to its simplified-character name. With
        ' simplified mode off, or for an unlisted currency, the result stays 台幣.
        If T_Module.T_是否_開啟簡体字 Then
            Select Case Rep_SYTAREX.TOP_合版幣別
                Case frm.A1.E0_幣別.人民幣
                    sV = "人民币"
                Case frm.A1.E0_幣別.日圓
                    sV = "日圆"
                Case frm.A1.E0_幣別.台幣
                    sV = "台币"
                Case frm.A1.E0_幣別.美金
                    sV = "美金"
                Case frm.A1.E0_幣別.英鎊
                    sV = "英镑"
                Case frm.A1.E0_幣別.港幣
                    sV = "港币"
                Case frm.A1.E0_幣別.歐元
                    sV = "欧元"
            End Select
        End If
        Return sV
    End Function

    Private Sub subp轉簡字Form()
        If Not T_Module.T_是否_開啟簡体字 Then Return
        vvLabel大分類.Text = "大分类"
        vvLabel分類1.Text = "分类1"
        vvLabel分類2.Text = "分类2"
        vvLabel分類3.Text = "分类3"
        VicNumeric種數.vv注釋文字 = "种"
        vvRdio2雙面.Text = "双面"
        vvRdio1單面.Text = "单面"
        vvLabel單雙面.Text = "单/双"
        vvKeyLabel數量單位.Text = "张"
        vvKeyLabel數量.Text = "订购数量"
        vvLabel數量.Text = "数量"

        vvBtn加工項目.Text = "加工项目"
        ' The Tag is the format string subp加工項目 uses for the count, so it must be set before that
        ' method runs for the count text to appear in simplified characters.
        vvLabel加工項目.Tag = "共 {0} 项"
        vvLabel加工項目.Text = "共 0 项"
        vvLabel加工項目.Text = "可加工项目"
        vvLabel群組.Text = "群组名称"
        vvBtn放大圖片.Text = "放大图片"

        VicRich訂單說明.vv標題文字 = "订单说明:"

        vvBtn選擇收貨人.Text = "选地址"
        Label6.Text = "地        址"
        Label3.Text = "电话"
        Label2.Text = "收件人"
        vvLabel縣市鄉鎮.Text = "县市乡镇"
        vvChk代寄.Text = "代寄"

        VicSize尺寸.vv標題文字 = "尺寸:"
        VicCombo送貨方式.vv標題文字 = "送货方式:"
        VicText郵遞區號.Text = "邮递区号"

        vvBtn計算費用.Text = "计算费用"
        Label7.Text = "税额"
        Label4.Text = "加工费"
        Label1.Text = "印刷费"

        vvBtn取消.Text = "取 消"
        vvBtn確定下單.Text = "确定下单"
    End Sub

End Class
