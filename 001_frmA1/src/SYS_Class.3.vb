' Applies installation-specific overrides to this class's setting fields, first by the software
' identifier and then by the connected database name. Values assigned here replace whatever the
' fields held, so a later assignment to the same fields would undo them.
Partial Public Class SYS_Class
    
    Private Sub subpp改變初值()
        ' This check is independent of the database name, so it applies even when no Case below
        ' matches.
        If Vic.Mai_Module.Mai_軟體識別 = "C" Then 工單_印刷預設紙張厚薄 = Vic.E2_紙張厚薄.中
        ' At most one branch runs, and only on an exact name match; any unlisted name leaves every
        ' field unchanged.
        Select Case Dim_Module.TOP_In資料庫名稱
            Case "利羽彩藝"
                工單_面積成本_每張單價 = True
            Case "東莞利羽"
                客戶初值_帳款幣別 = E0_幣別.人民幣
                廠商初值_帳款幣別 = E0_幣別.人民幣
                參數A_E1決算幣別 = E0_幣別.人民幣
                發送簡訊_首行 = "示範工作室 簡訊服務"
                工單_啟用成本寬鬆政策 = True
                東莞_滾班遺漏_通知 = "6608"
            Case "建明美術"
                客戶初值_客戶等級 = 1
                發送簡訊_首行 = "樣本工坊 簡訊服務"
            Case "建明印刷"
                預設取用_訂單號碼_日期序號 = 1
                估價_直接報價模組 = 1
            Case "哲興印刷"
                印工_紙張_扣庫存 = False
            Case "鈞隆印刷"
                印工_紙張_寬鬆扣庫存 = True
                印工_連動尺寸_成品付印來紙 = True
            Case "名冠印刷"
                印工_工單_啟用客戶工號 = True
                印工_工單_出貨時提醒未完工 = False
                印工_紙張數量_張數 = True
                印工_工單_簡化印刷完工 = True
                印工_工單_搜尋筆數 = 0
                印工_複製工單_跳過_留版記錄 = True
                印工_開立工單_鎖定_稅別 = True
            Case "旭利印刷"
                產品資料_製程名稱_上光類別 = "上光"
                產品資料_製程名稱_浪紙類別 = "浪紙,平板紙"
            Case "普林彩藝"
                工單_出庫存0模帶入未製量 = False
                其他_出貨金額_要保留小數 = True
            Case "孟勛廣告"
                產品選單_套用客戶_888 = True
                估價_直接報價模組 = 2
            Case "大掬印刷"
                其他_出貨金額_要保留小數 = True
            Case "承興印刷"
                ' These assignments go through Dim_Module.SYS rather than this instance's own
                ' fields, so they reach this object only when Dim_Module.SYS refers to it.
                Dim_Module.SYS.專用_禁止訂單產品建檔 = True
                Dim_Module.SYS.參數_A9出貨編碼 = 1
                Dim_Module.SYS.工單_印刷模數_需要小數 = True
        End Select
    End Sub


End Class
