' Writes and reads audit entries (creation, modification and deletion) for records across many
' tables, and keeps a table of per-record edit locks. Every method opens its own DC221 or DC11
' data context from VFunction.ConnString, does one lookup or write, and disposes it when the Using
' block ends. Callers name a table with E0_SQLTable and a record with either an integer serial or
' a string code, and most methods come in matching pairs for those two key kinds.
' SYS.東莞_運行_啟用連續記錄修改 decides both how Add_異動紀錄 writes and which viewer Show_vBas人員Label_* opens.
' The lock pair is meant to be used in order: Sub_編輯中_鎖定 before editing and Sub_編輯中_解除 afterwards,
' because a leftover lock row keeps blocking other users of that record.
Imports Vic

Public Module Lib_異動_鎖定
    ''' <summary>
    ''' Each member's integer is what the DC221 calls receive for the table, and Show_vBas人員Label_*
    ''' compares it with the stored 資料表 column, so changing an existing number would point old audit
    ''' rows at a different table. Members are not declared in numeric order, so a new member must
    ''' use a number that is checked as unused across the whole list. VB accepts duplicate enum
    ''' values without error, but two tables sharing one number would mix their audit rows.
    ''' </summary>
    Public Enum E0_SQLTable
        付款明細 = 10
        收款明細 = 11
        '------------------
        應付沖帳 = 12
        應付票據 = 13
        應收沖帳 = 14
        '------------------
        B0A製程科目 = 20
        '------------------
        B0C工單編號 = 21
        B1A一般牌價 = 22
        B1C工單一般明細 = 23
        B2A面積牌價 = 24
        B2C工單面積明細 = 25
        B3A紙張牌價 = 26
        B3C工單紙張明細 = 27
        B4A印刷基價 = 28
        B4A印刷牌價 = 29
        B4C工單印刷明細 = 30
        B5A裝訂牌價 = 31
        B5C工單裝訂明細 = 32
        B9C工單明細 = 33
        B0B估價編號 = 40
        B9B估價明細 = 46
        B0K特別費用 = 50
        BXB成本折數 = 100
        BXC成本級數 = 101
        BXD紙張成本 = 102
        BYA客戶計價 = 103
        BYB科目折數 = 104
        BYC牌價級數 = 105
        BYD印刷級數 = 106
        '------------------
        C1大圖工單 = 120
        C2大圖製程 = 121
        '------------------
        CA大圖機型 = 130
        CB製程科目 = 131
        '------------------
        E1錯單明細 = 150
        E2A錯誤責任 = 151
        E2B錯誤廠商 = 152
        '------------------
        L01規格尺寸 = 180
        L11來紙規格 = 181
        L12付印規格 = 182
        L13成品規格 = 183
        '------------------
        PA1主分類 = 200
        PA2合版產品 = 201
        PA3合版價格 = 202
        PA4面積價格 = 203
        PAM製程對應 = 209
        PAB加工對應 = 210

        PB1加工群組 = 211
        PB2一般計價 = 212
        PB3規格計價 = 213
        '------------------
        PP印品分類 = 220
        PO1折扣群組 = 221
        PO2折扣內容 = 222
        PW施工 = 230
        '------------------
        T11紙箱材質 = 251
        T12紙板進價 = 252
        T13機台代號 = 253
        T14箱型代號 = 254
        T15車輛代號 = 255
        T16紙箱料號 = 256
        T17紙箱流程 = 257
        T21紙箱價格 = 258
        T22噴墨價格 = 259
        T23工序價格 = 260
        T24會員價格 = 261
        T31訂單資料 = 262
        T32預交日期 = 263
        T33製造流程 = 264
        T34來料記錄 = 265
        T35完工記錄 = 266
        T36另計摘要 = 267
        T41出貨單據 = 268
        T42出貨明細 = 269
        '------------------
        Q0估價單 = 300
        Q1估價項目 = 301
        Q2估價明細 = 302
        '------------------
        X01人事資料 = 350
        X02分組人員 = 351
        X03業務分組 = 352
        '------------------
        X11客戶資料 = 360
        X12送貨地點 = 361
        X13客戶帳務 = 362
        X14客戶折扣 = 363
        '------------------
        X21廠商資料 = 370
        X23廠商帳務 = 371
        '------------------
        X41產品分類 = 400
        X42產品資料 = 401
        X43產品異動 = 402
        '------------------
        X91公司資料 = 410
        X92公司部門 = 411
        '------------------
        XL1客戶等級 = 430
        XL3貨幣匯率 = 431
        XL4加強提示 = 432
        '------------------
        I_D11訂單 = 451
        I_D41出貨單號 = 452
        I_D42出貨明細 = 453
        '------------------
        I_X42產品配件 = 454
        I_X42產品配方 = 455
        '------------------
        I_D21工單編號 = 456
        I_D22工單製作 = 457
        I_D39工單明細 = 458
        '------------------
        I_D46來料入庫 = 460
        I_D26採購單號 = 461
        I_D27採購條碼 = 462
        '------------------
        I_D18訂單高圖 = 463
        I_D19產品高圖 = 464
        '------------------
        A1庫存位置 = 500
        A2正式規格 = 501
        A3安全存量 = 502
        A4紙張異動 = 503
        B1紙張採購 = 520
        B2紙張對應 = 521
        '------------------
        O1訂單 = 600
        O2訂單明細 = 601
        O3A送貨地址 = 602
        O3B另計費用 = 603
        O3C備註說明 = 604
        OT傳檔 = 610
        OW訂單製作 = 620
        '------------------
        S1出貨單 = 630
        S2出貨明細 = 631
        V_出貨明細 = 633
        '------------------
        SS送貨方式 = 632
        '------------------
        H_D02機台 = 651
        H_D05配方 = 652
        H_D06配方 = 653
        H_PA2產品 = 654
        H_D11訂單 = 661
        H_D12另計 = 662

        H_D13製程 = 663

        H_D14擱置 = 664
        H_D15傳出 = 665

        ''' <summary>
        ''' 656 is declared after H_D15傳出 (665) and before H_PA4轉換 (657). Only the numeric value
        ''' matters to stored rows, not where the member appears in this list.
        ''' </summary>
        H_PA3價格 = 656
        H_PA4轉換 = 657
        H_D23裝箱 = 658
        '------------------
        M1商品材料 = 700
        M2廠商材料 = 701
        MPW配件加工 = 705
        ''' <summary>
        ''' 702 follows MPW配件加工 (705) in the source while keeping its place in the 700 block of
        ''' values.
        ''' </summary>
        M3材料組件 = 702

        MA1廠商詢價 = 710
        MA2詢價明細 = 711
        MO材料採購 = 720
        MS1倉庫 = 730
        MS2安全存量 = 731
        MS3材料異動 = 732
        '------------------
        印刷方式 = 800
        '------------------
        系統參數 = 810
        系統參數A = 811
        '------------------
        預設項目 = 830
        '------------------
        權限內容 = 840
        權限等級 = 841
    End Enum
    '<--------------------------------------------------->
    '顯式執行 加入異動紀錄表格
    '<--------------------------------------------------->
    Public Function Mod_異動紀錄(ByVal table As E0_SQLTable,
                           ByVal ssValueOld As String,
                           ByVal ssValueNew As String) As Boolean
        ' Passes the old and new values straight to the DC221 context and returns its Boolean
        ' unchanged. The context exists only for the length of this call.
        Dim bResult As Boolean = False
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            bResult = VDB.Mod_異動紀錄(table, ssValueOld, ssValueNew)
        End Using
        Return bResult
    End Function
    '< Record Add & Log Add >
    '判斷 e資料錄加入 與 異動紀錄ADD
    Public Function Add_異動紀錄(ByVal table As E0_SQLTable,
                           ByVal pkValue As String,
                           ByVal eeAction As E_DataAction,
                           Optional ByVal memo As String = "") As Boolean
        ' The global flag chooses between the DC221 methods Add_異動紀錄_連續 and Add_異動紀錄.
        ' Show_vBas人員Label_* checks the same flag to pick the multi-row or single-row viewer, so
        ' writing and viewing stay in the same mode as long as the flag does not change while the
        ' program runs. The memo defaults to an empty string.
        Dim bResult As Boolean = False
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            If SYS.東莞_運行_啟用連續記錄修改 Then
                bResult = VDB.Add_異動紀錄_連續(table, pkValue, eeAction, memo)
            Else
                bResult = VDB.Add_異動紀錄(table, pkValue, eeAction, memo)
            End If
        End Using
        Return bResult
    End Function
    '判斷 e資料錄加入 與 異動紀錄ADD
    Public Function Add_異動紀錄(ByVal table As E0_SQLTable,
                                 ByVal pkValue As Integer,
                                 ByVal eeAction As E_DataAction,
                                 Optional ByVal memo As String = "") As Boolean
        ' Integer-key twin of the string overload above. It uses the same flag and the same
        ' branching, and only the type of the key passed to DC221 differs.
        Dim bResult As Boolean = False
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            If SYS.東莞_運行_啟用連續記錄修改 Then
                bResult = VDB.Add_異動紀錄_連續(table, pkValue, eeAction, memo)
            Else
                bResult = VDB.Add_異動紀錄(table, pkValue, eeAction, memo)
            End If
        End Using
        Return bResult
    End Function
    '<--------------------------------------------------->
    '<異動紀錄 Show>
    '字首標明-建檔人員
    '字尾標明-修改人員 VVV
    '建檔:無資料提示-讀value
    '修改:無資料提示-讀value
    '<--------------------------------------------------->
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal nn序號 As Integer, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel, _
                             ByVal VicLabel修改電腦 As VicLabel, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel建檔日期 As VicLabel, _
                             ByVal VicLabel建檔電腦 As VicLabel)
        ' Both lookups share one context. When no entry is found, each label is set to an empty
        ' string, so text left over from a record shown earlier on the same form does not stay.
        ' Times are shown to the minute, with no seconds.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByInt = VDB.Get_異動_建檔(eeSQLTable, nn序號)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔日期.Text = ""
                VicLabel建檔電腦.Text = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                VicLabel建檔日期.Text = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
                VicLabel建檔電腦.Text = VMod_異動紀錄建檔.電腦
            End If
            ' The modification lookup is independent of the creation lookup, so a record can show
            ' a creator with empty modifier labels, or the reverse.
            Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
                VicLabel修改電腦.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
                VicLabel修改電腦.Text = VMod_異動紀錄修改.電腦
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal cc號碼 As String, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel, _
                             ByVal VicLabel修改電腦 As VicLabel, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel建檔日期 As VicLabel, _
                             ByVal VicLabel建檔電腦 As VicLabel)
        ' String-code version of the six-label overload. It reads V異動ByChar rows instead of
        ' V異動ByInt, and its blanking and formatting rules are the same.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByChar = VDB.Get_異動_建檔(eeSQLTable, cc號碼)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔日期.Text = ""
                VicLabel建檔電腦.Text = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                VicLabel建檔日期.Text = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
                VicLabel建檔電腦.Text = VMod_異動紀錄建檔.電腦
            End If
            Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
                VicLabel修改電腦.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
                VicLabel修改電腦.Text = VMod_異動紀錄修改.電腦
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal nn序號 As Integer, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel建檔日期 As VicLabel)
        ' Four-label variant with no computer-name labels. Each found entry fills a name label and
        ' a date label, and a missing entry blanks both.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByInt = VDB.Get_異動_建檔(eeSQLTable, nn序號)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔日期.Text = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                VicLabel建檔日期.Text = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
            End If
            Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal cc號碼 As String, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel建檔日期 As VicLabel)
        ' String-code version of the four-label variant.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByChar = VDB.Get_異動_建檔(eeSQLTable, cc號碼)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔日期.Text = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                VicLabel建檔日期.Text = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
            End If
            Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal nn序號 As Integer, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel)
        ' Fills only the modifier pair of labels. Creation labels the caller holds are not touched
        ' here.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal cc號碼 As String, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal VicLabel修改日期 As VicLabel)
        ' String-code version of the modifier-only overload, with the same blanking of both labels
        ' when no entry exists.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改日期.Text = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                VicLabel修改日期.Text = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
            End If
        End Using
    End Sub
    '特別 資料錄加入與異動紀錄ADD後 分開異動紀錄查詢方法集(無參數name:E0_Action)
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal nn序號 As Integer, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal 是否日期vv注釋 As Boolean)
        ' Puts the person's name in Text and the time in the label's vv注釋文字 only when 是否日期vv注釋 is
        ' True. Otherwise it clears vv注釋文字, so a time from an earlier record does not stay behind.
        ' The trailing Boolean parameter also keeps this signature distinct from the four-label
        ' overload.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByInt = VDB.Get_異動_建檔(eeSQLTable, nn序號)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔人員.vv注釋文字 = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                If 是否日期vv注釋 = True Then
                    VicLabel建檔人員.vv注釋文字 = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
                Else
                    VicLabel建檔人員.vv注釋文字 = ""
                End If
            End If
            Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改人員.vv注釋文字 = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                If 是否日期vv注釋 = True Then
                    VicLabel修改人員.vv注釋文字 = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
                Else
                    VicLabel修改人員.vv注釋文字 = ""
                End If
            End If
        End Using
    End Sub
    Public Sub Show_異動紀錄(ByVal eeSQLTable As E0_SQLTable, _
                             ByVal cc號碼 As String, _
                             ByVal VicLabel建檔人員 As VicLabel, _
                             ByVal VicLabel修改人員 As VicLabel, _
                             ByVal 是否日期vv注釋 As Boolean)
        ' String-code version of the name-plus-note overload, with identical clearing rules for
        ' both labels.
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            Dim VMod_異動紀錄建檔 As DC221.V異動ByChar = VDB.Get_異動_建檔(eeSQLTable, cc號碼)
            If VMod_異動紀錄建檔 Is Nothing Then
                VicLabel建檔人員.Text = ""
                VicLabel建檔人員.vv注釋文字 = ""
            Else
                VicLabel建檔人員.Text = VMod_異動紀錄建檔.姓名
                If 是否日期vv注釋 = True Then
                    VicLabel建檔人員.vv注釋文字 = VMod_異動紀錄建檔.時間.ToString("yyyy/MM/dd HH:mm")
                Else
                    VicLabel建檔人員.vv注釋文字 = ""
                End If
            End If
            Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
            If VMod_異動紀錄修改 Is Nothing Then
                VicLabel修改人員.Text = ""
                VicLabel修改人員.vv注釋文字 = ""
            Else
                VicLabel修改人員.Text = VMod_異動紀錄修改.姓名
                If 是否日期vv注釋 = True Then
                    VicLabel修改人員.vv注釋文字 = VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
                Else
                    VicLabel修改人員.vv注釋文字 = ""
                End If
            End If
        End Using
    End Sub
    '<--------------------------------------------------->
    '<異動紀錄 Check 建檔者>
    '無輸出錯誤提示-建檔者
    '<--------------------------------------------------->
    Public Function Show_異動紀錄_建檔姓名(ByVal eeSQLTable As E0_SQLTable, ByVal cc號碼 As String) As String
        ' A null or empty code returns "" without opening a connection, and a code with no
        ' creation entry also returns "". Callers therefore cannot tell a missing entry from a
        ' blank name.
        Dim vResult As String = ""
        If String.IsNullOrEmpty(cc號碼) = False Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄建檔 As DC221.V異動ByChar = VDB.Get_異動_建檔(eeSQLTable, cc號碼)
                If VMod_異動紀錄建檔 IsNot Nothing Then vResult = VMod_異動紀錄建檔.姓名
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_建檔姓名(ByVal eeSQLTable As E0_SQLTable, ByVal nn序號 As Integer?) As String
        ' With no serial (HasValue False), the method returns "" and does no database work.
        ' Otherwise it reads the creator name from the integer-keyed view.
        Dim vResult As String = ""
        If nn序號.HasValue = True Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄建檔 As DC221.V異動ByInt = VDB.Get_異動_建檔(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄建檔 IsNot Nothing Then vResult = VMod_異動紀錄建檔.姓名
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_建檔日期(ByVal eeSQLTable As E0_SQLTable, ByVal cc號碼 As String) As Date?
        ' Returns Nothing both when the code is null or empty and when no creation entry exists.
        ' Otherwise it returns the full stored time, not a formatted string.
        Dim vResult As Date? = Nothing
        If String.IsNullOrEmpty(cc號碼) = False Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄建檔 As DC221.V異動ByChar = VDB.Get_異動_建檔(eeSQLTable, cc號碼)
                If VMod_異動紀錄建檔 IsNot Nothing Then vResult = VMod_異動紀錄建檔.時間
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_建檔日期(ByVal eeSQLTable As E0_SQLTable, ByVal nn序號 As Integer?) As Date?
        ' The integer-key twin follows the same rules: Nothing when there is no serial or no
        ' entry.
        Dim vResult As Date? = Nothing
        If nn序號.HasValue = True Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄建檔 As DC221.V異動ByInt = VDB.Get_異動_建檔(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄建檔 IsNot Nothing Then vResult = VMod_異動紀錄建檔.時間
            End Using
        End If
        Return vResult
    End Function
    '<--------------------------------------------------->
    '<異動紀錄 Check 修改者 回傳數值>
    '無輸出錯誤提示-修改者
    '<--------------------------------------------------->
    Public Function Show_異動紀錄_修改姓名(ByVal eeSQLTable As E0_SQLTable, ByVal cc號碼 As String) As String
        ' Same pattern as the creator-name lookup, but it reads the modification entry.
        Dim vResult As String = ""
        If String.IsNullOrEmpty(cc號碼) = False Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
                If VMod_異動紀錄修改 IsNot Nothing Then vResult = VMod_異動紀錄修改.姓名
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_修改姓名(ByVal eeSQLTable As E0_SQLTable, ByVal nn序號 As Integer?) As String
        ' Integer-key modifier name. It returns "" for a missing serial or a missing entry.
        Dim vResult As String = ""
        If nn序號.HasValue = True Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄修改 IsNot Nothing Then vResult = VMod_異動紀錄修改.姓名
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_修改日期(ByVal eeSQLTable As E0_SQLTable, ByVal cc號碼 As String) As Date?
        ' Modification time by string code. It returns Nothing when there is no usable code or no
        ' entry.
        Dim vResult As Date? = Nothing
        If String.IsNullOrEmpty(cc號碼) = False Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄修改 As DC221.V異動ByChar = VDB.Get_異動_修改(eeSQLTable, cc號碼)
                If VMod_異動紀錄修改 IsNot Nothing Then vResult = VMod_異動紀錄修改.時間
            End Using
        End If
        Return vResult
    End Function
    Public Function Show_異動紀錄_修改日期(ByVal eeSQLTable As E0_SQLTable, ByVal nn序號 As Integer?) As Date?
        ' Modification time by serial, following the same Nothing rules.
        Dim vResult As Date? = Nothing
        If nn序號.HasValue = True Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄修改 IsNot Nothing Then vResult = VMod_異動紀錄修改.時間
            End Using
        End If
        Return vResult
    End Function
    '<--------------------------------------------------->
    '<異動紀錄 Check_2 修改者 & 刪除者 顯示人員與時間 >
    '無輸出錯誤提示-修改者 修改時間 刪除者 刪除時間
    '<--------------------------------------------------->
    Public Sub Show_異動紀錄_擱置作廢姓名時間( _
                                             ByVal VicLabel擱置人員 As VicLabel, _
                                             ByVal VicLabel作廢人員 As VicLabel, _
                                             ByVal eeSQLTable As E0_SQLTable, ByVal nn序號 As Integer?)
        ' Writes the modification entry to the hold label and the deletion entry to the void
        ' label, each as name, two spaces, then the time to the minute. If there is no serial or
        ' no entry, the label's existing text is left as it is, so the caller must clear it
        ' beforehand if a blank result is wanted.
        If nn序號.HasValue = True Then
            Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
                Dim VMod_異動紀錄修改 As DC221.V異動ByInt = VDB.Get_異動_修改(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄修改 IsNot Nothing Then
                    VicLabel擱置人員.Text = VFunction.IsNull(VMod_異動紀錄修改.姓名, "") + "  " + VMod_異動紀錄修改.時間.ToString("yyyy/MM/dd HH:mm")
                End If
                ' The deletion lookup runs even when no modification entry was found, so the two
                ' labels are filled independently.
                Dim VMod_異動紀錄刪除 As DC221.V異動ByInt = VDB.Get_異動_刪除(eeSQLTable, nn序號.Value)
                If VMod_異動紀錄刪除 IsNot Nothing Then
                    VicLabel作廢人員.Text = VFunction.IsNull(VMod_異動紀錄刪除.姓名, "") + "  " + VMod_異動紀錄刪除.時間.ToString("yyyy/MM/dd HH:mm")
                End If
            End Using
        End If
    End Sub
    Public Sub Show_vBas人員Label_Int(ByVal eeSQLTable As E0_SQLTable, _
                                      ByVal ee動作 As E_DataAction, _
                                      ByVal nn價目序號 As Integer)
        ' A zero serial beeps and returns without querying or opening any form.
        If nn價目序號 = 0 Then Console.Beep() : Exit Sub
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            ' In continuous mode, the multi-row form receives only the table and serial, and ee動作
            ' is not used. In single mode, the first row matching action, table and integer key is
            ' shown in the single-entry form, or a message box appears when none exists.
            If SYS.東莞_運行_啟用連續記錄修改 Then
                Dim A10系統45基底製程異動_多筆Form As New A10系統45基底製程異動_多筆(eeSQLTable, nn價目序號)
                A10系統45基底製程異動_多筆Form.ShowDialog()
            Else
                Dim VMod異動 = VDB.異動紀錄.FirstOrDefault(Function(r) r.動作 = ee動作 _
                               AndAlso r.資料表 = eeSQLTable _
                               AndAlso r.PKeyInt = nn價目序號)
                If VMod異動 Is Nothing Then
                    MsgBox("查 無 資 料 ...", MsgBoxStyle.OkOnly, "提示:")
                Else
                    Dim A10系統45基底製程異動Form As New A10系統45基底製程異動(VMod異動)
                    A10系統45基底製程異動Form.ShowDialog()
                End If
            End If
        End Using
    End Sub
    Public Sub Show_vBas人員Label_Str(ByVal eeSQLTable As E0_SQLTable, _
                                      ByVal ee動作 As E_DataAction, _
                                      ByVal ss編號 As String)
        ' A null or empty code beeps and returns, which mirrors the zero-serial check in the
        ' integer version.
        If String.IsNullOrEmpty(ss編號) = True Then Console.Beep() : Exit Sub
        Using VDB As New DC221加入異動紀錄DataContext(VFunction.ConnString)
            ' Same two-mode branching as the integer version, but the match is on PkeyChar instead
            ' of PKeyInt.
            If SYS.東莞_運行_啟用連續記錄修改 Then
                Dim A10系統45基底製程異動_多筆Form As New A10系統45基底製程異動_多筆(eeSQLTable, ss編號)
                A10系統45基底製程異動_多筆Form.ShowDialog()
            Else
                Dim VMod異動 = VDB.異動紀錄.FirstOrDefault(Function(r) r.動作 = ee動作 _
                                AndAlso r.資料表 = eeSQLTable _
                                AndAlso r.PkeyChar = ss編號)
                If VMod異動 Is Nothing Then
                    MsgBox("查 無 資 料 ...", MsgBoxStyle.OkOnly, "提示:")
                Else
                    Dim A10系統45基底製程異動Form As New A10系統45基底製程異動(VMod異動)
                    A10系統45基底製程異動Form.ShowDialog()
                End If
            End If
        End Using
    End Sub
    '<--------------------------------------------------->
    '<點選優先鎖定Function>
    '第一階段
    '輸出錯誤提示
    'true-已鎖定 'false-未鎖定
    '<--------------------------------------------------->
    Public Function Sub_編輯中_鎖定(ByVal ee資料表 As E0_編輯中, ByVal ss資料錄編號 As String, _
                                   ByVal ss操作項目 As String, _
                                   ByVal ss使用者名稱 As String) As Boolean
        '<------------------------------>
        Dim Mod編輯中 As DC11.X99編輯中
        ' True means the caller holds the lock for this table and record when the method returns.
        ' That happens when a fresh lock row is written, when the existing row belongs to the same
        ' user name or the same computer, or when the row is gone after the dialog is confirmed.
        Dim bResult As Boolean = False
        ' The lock key stores the E0_編輯中 member's name as text, so renaming a member changes the
        ' key and leaves existing lock rows unmatched.
        Dim ss資料表名稱 As String = ee資料表.ToString
        Dim vCompName As String = My.Computer.Name
        ' Keeps the stored computer name within 20 characters by taking the rightmost part, so a
        ' 25-character name loses its first 5. Two machines whose names share the same last 20
        ' characters would then count as the same computer in the ownership check below.
        If (vCompName.Length > 20) Then vCompName = Right(vCompName, 20)
        '---------------------------'
        Using DB11 As New DC11系統設定DataContext(VFunction.ConnString)
            ' At most one row is read for a table and record pair. If several exist,
            ' FirstOrDefault decides which one is compared.
            Dim Table鎖定中 = DB11.X99編輯中.FirstOrDefault(Function(r) r.資料表名稱 = ss資料表名稱 AndAlso r.資料錄編號 = ss資料錄編號)
            '-----------------------------------------------'
            If Table鎖定中 Is Nothing Then
                ' Writes a new lock row stamped with the user, Mai_現在時間, the operation and the
                ' trimmed computer name. If SubmitChanges throws, the error is logged and the
                ' result stays False.
                Try
                    Mod編輯中 = New DC11.X99編輯中
                    With Mod編輯中
                        .資料表名稱 = ss資料表名稱
                        .資料錄編號 = ss資料錄編號
                        .姓名 = ss使用者名稱
                        .時間 = Vic.Mai_Module.Mai_現在時間
                        .操作 = ss操作項目
                        .電腦 = vCompName
                    End With
                    DB11.X99編輯中.InsertOnSubmit(Mod編輯中)
                    DB11.SubmitChanges()
                    bResult = True
                Catch ex As Exception
                    App錯誤訊息.Write_錯誤訊息(ex)
                End Try
            Else
                Dim btttz As Boolean = True
                ' The query already filtered on these two fields, so the deciding check is the
                ' ownership test inside it.
                If Table鎖定中.資料表名稱 = ss資料表名稱 AndAlso Table鎖定中.資料錄編號 = ss資料錄編號 Then
                    ' Matching either the user name or the computer is enough to count as the
                    ' caller's own lock. Re-entering returns True without a new row and without
                    ' the dialog.
                    If Table鎖定中.姓名 = ss使用者名稱 OrElse Table鎖定中.電腦 = vCompName Then
                        btttz = False
                        bResult = True
                    End If
                End If
                If btttz = True Then
                    ' For a lock held by someone else, the holder is shown in a dialog. Only an OK
                    ' result leads to a fresh query, and a new row is inserted only if the lock
                    ' row no longer exists at that moment. If the row is still there or the dialog
                    ' is cancelled, the result is False.
                    Dim A10系統19秀出鎖定資料Form As New A10系統19秀出鎖定資料Form(Table鎖定中)
                    If A10系統19秀出鎖定資料Form.ShowDialog() = DialogResult.OK Then
                        Dim Table鎖定中_AA = DB11.X99編輯中.FirstOrDefault(Function(r) r.資料表名稱 = ss資料表名稱 AndAlso r.資料錄編號 = ss資料錄編號)
                        If Table鎖定中_AA Is Nothing Then
                            Try
                                Mod編輯中 = New DC11.X99編輯中
                                With Mod編輯中
                                    .資料表名稱 = ss資料表名稱
                                    .資料錄編號 = ss資料錄編號
                                    .姓名 = ss使用者名稱
                                    .時間 = Vic.Mai_Module.Mai_現在時間
                                    .操作 = ss操作項目
                                    .電腦 = vCompName
                                End With
                                DB11.X99編輯中.InsertOnSubmit(Mod編輯中)
                                DB11.SubmitChanges()
                                bResult = True
                            Catch ex As Exception
                                App錯誤訊息.Write_錯誤訊息(ex)
                            End Try
                        End If
                    End If
                End If
            End If
        End Using
        Return bResult
    End Function
    Public Function Sub_編輯中_解除(ByVal ee資料表 As E0_編輯中, ByVal ss資料錄編號 As String) As Boolean
        ' Deletes the lock row for the table and record whoever holds it, because no user or
        ' computer check is made. It returns False when no row exists, so a second release returns
        ' False, and also when the delete fails, in which case the exception is logged.
        Dim bResult As Boolean = False
        Dim ss資料表名稱 As String = ee資料表.ToString
        Using DB11 As New DC11系統設定DataContext(VFunction.ConnString)
            Dim 搜尋資料表 = DB11.X99編輯中.FirstOrDefault(Function(r) r.資料表名稱 = ss資料表名稱 AndAlso r.資料錄編號 = ss資料錄編號)
            If 搜尋資料表 IsNot Nothing Then
                Try
                    DB11.X99編輯中.DeleteOnSubmit(搜尋資料表)
                    DB11.SubmitChanges()
                    bResult = True
                Catch ex As Exception
                    App錯誤訊息.Write_錯誤訊息(ex)
                End Try
            End If
        End Using
        Return bResult
    End Function
    '<--------------------------------------------------->
End Module
