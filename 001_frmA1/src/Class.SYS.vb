' Loads every row of the 系統設定 table into this class's setting fields, then derives a few run-time
' values from them. Get_ValueAll fetches all rows and calls subpp改變初值. It then routes each row
' through one Select Case keyed by its 序號 cast to SYE, converting the text in 資料 to the field's
' type. After the data context closes, it adjusts the lunch-break times, may replace and store the
' company name, and picks image and report folders, with caller arguments winning. It records
' whether those folders exist, the install folder and the internet check. Any exception stops the
' work there and is logged.
Partial Public Class SYS_Class
    ''' <summary>
    ''' Stored rows are applied first and the three arguments are consulted only afterwards, so a
    ''' non-empty argument always overrides the database value for the company name, image folder
    ''' and report folder. Passing Nothing or an empty string leaves the stored value in charge.
    ''' </summary>
    Public Sub Get_ValueAll(ByVal ss客戶抬頭 As String, ByVal ss本機圖檔位置 As String,
                            ByVal ss本機報表位置 As String)
        Try
            ' The context is needed only for the read. It is disposed at End Using, so the
            ' connection built from Vic.VFunction.ConnString is released before the folder and
            ' network checks below run.
            Using dc As New DC11系統設定DataContext(Vic.VFunction.ConnString)
                ''順便改變初值
                Dim ary() = (From r In dc.系統設定 Select r).ToArray
                ' Runs after the rows are fetched but before any of them is applied. Any field it
                ' sets is therefore still replaced by a matching stored row, and fields with no
                ' row keep whatever it set.
                Call subpp改變初值()

                ' Each row updates at most one field. A 序號 that matches no Case is skipped
                ' silently because there is no Case Else. With no rows at all the body never runs
                ' and every field keeps its earlier value.
                For as1 = 0 To ary.Length - 1
                    Dim row As DC11.系統設定 = ary(as1)
                    ' Casting a number to an enum does not check that it names a defined member.
                    ' An unknown 序號 therefore becomes an SYE value that simply falls through the
                    ' Select Case below.
                    Dim nn = CType(row.序號, SYE)

                    Select Case nn
                        ' Numeric conversions throw on text that is empty or not a number, such as
                        ' "" or "abc". The exception leaves the loop, so the remaining rows and
                        ' every step after End Using are skipped and only the Catch runs. CInt
                        ' also rounds ties to the even integer, so "2.5" becomes 2 and "3.5"
                        ' becomes 4.
                        Case SYE.客戶初值_客戶等級 : 客戶初值_客戶等級 = CInt(row.資料)
                        ' Text settings are copied as they are, with no trimming or validation. An
                        ' empty stored value therefore becomes an empty field rather than falling
                        ' back to any default.
                        Case SYE.客戶初值_付款方式 : 客戶初值_付款方式 = row.資料
                        ' The integer is cast straight to E0_結帳方式 without checking it against the
                        ' enum's members. An out-of-range number is kept as that number, and every
                        ' reader of the field sees it unchanged; the other enum settings below are
                        ' read the same way.
                        Case SYE.客戶初值_結帳方式 : 客戶初值_結帳方式 = CType(CInt(row.資料), E0_結帳方式)
                        Case SYE.客戶初值_發票方式 : 客戶初值_發票方式 = CType(CInt(row.資料), E0_發票方式)
                        Case SYE.客戶初值_營業稅別 : 客戶初值_營業稅別 = CType(CInt(row.資料), Vic.E0_營業稅別)
                        Case SYE.客戶初值_營業稅率 : 客戶初值_營業稅率 = CInt(row.資料)
                        Case SYE.客戶初值_傳檔網址 : 客戶初值_傳檔網址 = row.資料
                        Case SYE.客戶初值_送貨簽單 : 客戶初值_送貨簽單 = CInt(row.資料)
                        Case SYE.客戶初值_送貨方式 : 客戶初值_送貨方式 = CInt(row.資料)
                        Case SYE.客戶_廣播文字 : 客戶_廣播文字 = row.資料
                        Case SYE.客戶初值_新增代號 : 客戶初值_新增代號 = row.資料
                        ' CBool on text accepts "True" and "False" in any letter case. It also
                        ' accepts numeric text, where "0" gives False and any other number gives
                        ' True. Empty text throws, with the same effect on the loop as the numeric
                        ' conversions.
                        Case SYE.客戶888_出貨結帳 : 客戶888_出貨結帳 = CBool(row.資料)
                        Case SYE.客戶初值_帳單排序 : 客戶初值_帳單排序 = CInt(row.資料)
                        Case SYE.客戶_鎖定訂單稅別 : 客戶_鎖定訂單稅別 = CBool(row.資料)
                        ' Val never throws on text. It reads the leading number and stops at the
                        ' first character that cannot continue it, so "12abc" gives 12 and "abc"
                        ' or "" gives 0. It always treats "." as the decimal point, whatever the
                        ' regional settings.
                        Case SYE.客戶初值_貨運公司 : 客戶初值_貨運公司 = Val(row.資料)
                        Case SYE.客戶初值_帳款幣別 : 客戶初值_帳款幣別 = CType(CInt(row.資料), E0_幣別)

                        Case SYE.員工_查詢預設全部 : 員工_查詢預設全部 = CBool(row.資料)
                        Case SYE.員工_允許共用帳號 : 員工_允許共用帳號 = CBool(row.資料)

                        Case SYE.發送簡訊_帳號 : 發送簡訊_帳號 = row.資料
                        Case SYE.發送簡訊_密碼 : 發送簡訊_密碼 = row.資料
                        Case SYE.發送簡訊_首行 : 發送簡訊_首行 = row.資料
                        Case SYE.發送簡訊_通知密碼 : 發送簡訊_通知密碼 = row.資料

                        Case SYE.發送郵件_1寄件人 : 發送郵件_1寄件人 = row.資料
                        Case SYE.發送郵件_2SMTP : 發送郵件_2SMTP = row.資料
                        Case SYE.發送郵件_3PORT : 發送郵件_3PORT = CInt(row.資料)
                        Case SYE.發送郵件_4密碼 : 發送郵件_4密碼 = row.資料
                        Case SYE.發送郵件_5SSL : 發送郵件_5SSL = CBool(row.資料)
                        Case SYE.發送郵件_6標題 : 發送郵件_6標題 = row.資料
                        Case SYE.發送郵件_7副件 : 發送郵件_7副件 = row.資料

                        ' CByte limits the stored number to 0 through 255. Text such as "256" or
                        ' "-1" overflows and ends the load through the Catch before the enum cast
                        ' is reached.
                        Case SYE.廠商初值_發包方式 : 廠商初值_發包方式 = CType(CByte(row.資料), Vic.E0_發包方式)
                        Case SYE.廠商初值_營業稅別 : 廠商初值_營業稅別 = CType(CInt(row.資料), Vic.E0_營業稅別)
                        Case SYE.廠商初值_營業稅率 : 廠商初值_營業稅率 = CInt(row.資料)
                        Case SYE.廠商初值_付款方式 : 廠商初值_付款方式 = row.資料
                        Case SYE.廠商_付款銀行 : 廠商_付款銀行 = row.資料
                        Case SYE.廠商_支票簽收備註 : 廠商_支票簽收備註 = row.資料
                        Case SYE.廠商初值_帳款幣別 : 廠商初值_帳款幣別 = CType(CInt(row.資料), E0_幣別)

                        Case SYE.估價初值_估價方式 : 估價初值_估價方式 = CInt(row.資料)
                        Case SYE.估價初值_改變方式 : 估價初值_改變方式 = CBool(row.資料)
                        Case SYE.估價初值_改變稅別 : 估價初值_改變稅別 = CBool(row.資料)
                        Case SYE.估價初值_有效期限 : 估價初值_有效期限 = row.資料
                        Case SYE.估價_啟用簽核機制 : 估價_啟用簽核機制 = CBool(row.資料)
                        Case SYE.估價_直接報價模組 : 估價_直接報價模組 = CInt(row.資料)

                        Case SYE.其他_訂單查詢參數 : 其他_訂單查詢參數 = row.資料
                        Case SYE.其他_訂單排序參數 : 其他_訂單排序參數 = row.資料
                        Case SYE.其他_排班已使用中 : 其他_排班已使用中 = CBool(row.資料)
                        Case SYE.其他_簽核特定廠商 : 其他_簽核特定廠商 = row.資料
                        Case SYE.其他_每人小時工資 : 其他_每人小時工資 = row.資料
                        ' The text becomes a date through DateFromString, the same routine used
                        ' for the two lunch-break settings further down.
                        Case SYE.其他_印刷完工明細 : 其他_印刷完工明細 = DateFromString(row.資料)
                        Case SYE.其他_報表檔資料夾 : 其他_報表檔資料夾 = row.資料
                        Case SYE.其他_開啟帳款幣別 : 其他_開啟帳款幣別 = CBool(row.資料)


                        Case SYE.其他_訂單排序_印出_範例1 : 其他_訂單排序_印出_範例1 = row.資料
                        Case SYE.其他_訂單排序_印出_範例2 : 其他_訂單排序_印出_範例2 = row.資料
                        Case SYE.其他_訂單排序_印出_範例3 : 其他_訂單排序_印出_範例3 = row.資料
                        Case SYE.其他_訂單排序_印出_範例4 : 其他_訂單排序_印出_範例4 = row.資料
                        Case SYE.其他_訂單排序_印出_範例5 : 其他_訂單排序_印出_範例5 = row.資料
                        Case SYE.其他_訂單排序_印出_範例6 : 其他_訂單排序_印出_範例6 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱1 : 其他_訂單排序_印出_名稱1 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱2 : 其他_訂單排序_印出_名稱2 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱3 : 其他_訂單排序_印出_名稱3 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱4 : 其他_訂單排序_印出_名稱4 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱5 : 其他_訂單排序_印出_名稱5 = row.資料
                        Case SYE.其他_訂單排序_印出_名稱6 : 其他_訂單排序_印出_名稱6 = row.資料

                        Case SYE.其他_訂單排序_順序_範例1 : 其他_訂單排序_順序_範例1 = row.資料
                        Case SYE.其他_訂單排序_順序_範例2 : 其他_訂單排序_順序_範例2 = row.資料
                        Case SYE.其他_訂單排序_順序_範例3 : 其他_訂單排序_順序_範例3 = row.資料
                        Case SYE.其他_訂單排序_順序_範例4 : 其他_訂單排序_順序_範例4 = row.資料
                        Case SYE.其他_訂單排序_順序_範例5 : 其他_訂單排序_順序_範例5 = row.資料
                        Case SYE.其他_訂單排序_順序_範例6 : 其他_訂單排序_順序_範例6 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱1 : 其他_訂單排序_順序_名稱1 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱2 : 其他_訂單排序_順序_名稱2 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱3 : 其他_訂單排序_順序_名稱3 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱4 : 其他_訂單排序_順序_名稱4 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱5 : 其他_訂單排序_順序_名稱5 = row.資料
                        Case SYE.其他_訂單排序_順序_名稱6 : 其他_訂單排序_順序_名稱6 = row.資料

                        Case SYE.其他_產品排序_印出_範例1 : 其他_產品排序_印出_範例1 = row.資料
                        Case SYE.其他_產品排序_印出_範例2 : 其他_產品排序_印出_範例2 = row.資料
                        Case SYE.其他_產品排序_印出_範例3 : 其他_產品排序_印出_範例3 = row.資料
                        Case SYE.其他_產品排序_印出_範例4 : 其他_產品排序_印出_範例4 = row.資料
                        Case SYE.其他_產品排序_印出_範例5 : 其他_產品排序_印出_範例5 = row.資料
                        Case SYE.其他_產品排序_印出_範例6 : 其他_產品排序_印出_範例6 = row.資料
                        Case SYE.其他_產品排序_印出_名稱1 : 其他_產品排序_印出_名稱1 = row.資料
                        Case SYE.其他_產品排序_印出_名稱2 : 其他_產品排序_印出_名稱2 = row.資料
                        Case SYE.其他_產品排序_印出_名稱3 : 其他_產品排序_印出_名稱3 = row.資料
                        Case SYE.其他_產品排序_印出_名稱4 : 其他_產品排序_印出_名稱4 = row.資料
                        Case SYE.其他_產品排序_印出_名稱5 : 其他_產品排序_印出_名稱5 = row.資料
                        Case SYE.其他_產品排序_印出_名稱6 : 其他_產品排序_印出_名稱6 = row.資料

                        Case SYE.其他_產品排序_順序_範例1 : 其他_產品排序_順序_範例1 = row.資料
                        Case SYE.其他_產品排序_順序_範例2 : 其他_產品排序_順序_範例2 = row.資料
                        Case SYE.其他_產品排序_順序_範例3 : 其他_產品排序_順序_範例3 = row.資料
                        Case SYE.其他_產品排序_順序_範例4 : 其他_產品排序_順序_範例4 = row.資料
                        Case SYE.其他_產品排序_順序_範例5 : 其他_產品排序_順序_範例5 = row.資料
                        Case SYE.其他_產品排序_順序_範例6 : 其他_產品排序_順序_範例6 = row.資料
                        Case SYE.其他_產品排序_順序_名稱1 : 其他_產品排序_順序_名稱1 = row.資料
                        Case SYE.其他_產品排序_順序_名稱2 : 其他_產品排序_順序_名稱2 = row.資料
                        Case SYE.其他_產品排序_順序_名稱3 : 其他_產品排序_順序_名稱3 = row.資料
                        Case SYE.其他_產品排序_順序_名稱4 : 其他_產品排序_順序_名稱4 = row.資料
                        Case SYE.其他_產品排序_順序_名稱5 : 其他_產品排序_順序_名稱5 = row.資料
                        Case SYE.其他_產品排序_順序_名稱6 : 其他_產品排序_順序_名稱6 = row.資料

                        Case SYE.其他_出貨預設數量 : 其他_出貨預設數量 = CInt(row.資料)
                        Case SYE.其他_資料預載筆數 : 其他_資料預載筆數 = CInt(row.資料)
                        Case SYE.其他_改訂單數量連動出貨數量 : 其他_改訂單數量連動出貨數量 = CBool(row.資料)
                        Case SYE.其他_改訂單單價連動出貨單價 : 其他_改訂單單價連動出貨單價 = CBool(row.資料)
                        Case SYE.其他_出貨金額_要保留小數 : 其他_出貨金額_要保留小數 = CBool(row.資料)

                        Case SYE.合版_加工群組高度 : 合版_加工群組高度 = CInt(row.資料)
                        Case SYE.合版_加工群組寬度 : 合版_加工群組寬度 = CInt(row.資料)
                        Case SYE.合版_選單資料寬度 : 合版_選單資料寬度 = row.資料

                        Case SYE.合版_串接品名階數 : 合版_串接品名階數 = CInt(row.資料)

                        Case SYE.轉發_製程序號 : 轉發_製程序號 = CInt(row.資料)
                        Case SYE.轉發_價格序號 : 轉發_價格序號 = CInt(row.資料)
                        Case SYE.轉發_等級倍率s : 轉發_等級倍率s = row.資料

                        Case SYE.工單_付印初值 : 工單_付印初值 = CBool(row.資料)
                        Case SYE.工單_業績分組 : 工單_業績分組 = CInt(row.資料)
                        Case SYE.工單_編號下月 : 工單_編號下月 = CInt(row.資料)
                        Case SYE.工單_編號分組 : 工單_編號分組 = CInt(row.資料)
                        Case SYE.工單_編號編碼 : 工單_編號編碼 = CInt(row.資料)
                        Case SYE.工單_入庫工單修改流程 : 工單_入庫工單修改流程 = CBool(row.資料)
                        Case SYE.工單_入庫工單修改流程s : 工單_入庫工單修改流程s = row.資料
                        Case SYE.工單_入庫工單修改訂單 : 工單_入庫工單修改訂單 = CBool(row.資料)
                        Case SYE.工單_入庫工單新增流程 : 工單_入庫工單新增流程 = CBool(row.資料)
                        Case SYE.工單_入庫工單新增流程s : 工單_入庫工單新增流程s = row.資料
                        Case SYE.工單_印刷完工一律現場 : 工單_印刷完工一律現場 = CBool(row.資料)
                        Case SYE.工單_發內未發採購允許完工 : 工單_發內未發採購允許完工 = CBool(row.資料)
                        Case SYE.工單_發外未發採購允許完工 : 工單_發外未發採購允許完工 = CBool(row.資料)
                        Case SYE.工單_紙張未發採購允許送達 : 工單_紙張未發採購允許送達 = CBool(row.資料)
                        Case SYE.工單_流程未完允許入庫 : 工單_流程未完允許入庫 = CBool(row.資料)
                        Case SYE.工單_流程完工自動入庫 : 工單_流程完工自動入庫 = CBool(row.資料)
                        Case SYE.工單_庫存不足允許出貨 : 工單_庫存不足允許出貨 = CBool(row.資料)
                        Case SYE.工單_紙張送達修改規格 : 工單_紙張送達修改規格 = CBool(row.資料)
                        Case SYE.工單_完成可大於開單量 : 工單_完成可大於開單量 = CBool(row.資料)
                        Case SYE.工單_紙張完工一律送達 : 工單_紙張完工一律送達 = CBool(row.資料)
                        Case SYE.工單_庫存紙不足允許扣庫存紙 : 工單_庫存紙不足允許扣庫存紙 = CBool(row.資料)
                        Case SYE.工單_庫存材料不足允許扣庫存材料 : 工單_庫存材料不足允許扣庫存材料 = CBool(row.資料)

                        Case SYE.工單_報表裝訂邊 : 工單_報表裝訂邊 = CInt(row.資料)
                        Case SYE.工單_成本表裝訂邊 : 工單_成本表裝訂邊 = CInt(row.資料)

                        ' Same byte-range rule as 廠商初值_發包方式: the text must be a whole number from
                        ' 0 to 255 before it is cast to Vic.E2_紙張厚薄.
                        Case SYE.工單_印刷預設紙張厚薄 : 工單_印刷預設紙張厚薄 = CType(CByte(row.資料), Vic.E2_紙張厚薄)
                        Case SYE.工單_刀模價目參數 : 工單_刀模價目參數 = row.資料
                        Case SYE.工單_紙張轉採購自動送達 : 工單_紙張轉採購自動送達 = CBool(row.資料)
                        Case SYE.工單_紙張預設自動轉採購 : 工單_紙張預設自動轉採購 = CBool(row.資料)
                        Case SYE.工單_啟用成本寬鬆政策 : 工單_啟用成本寬鬆政策 = CBool(row.資料)
                        Case SYE.工單_業務姓名允許空白 : 工單_業務姓名允許空白 = CBool(row.資料)
                        ' The integer is cast to Vic.MathV.LengthUnitType unchecked. 參數_B1尺寸單位
                        ' further down is read the same way.
                        Case SYE.工單_成品尺寸預設單位 : 工單_成品尺寸預設單位 = CType(CInt(row.資料), Vic.MathV.LengthUnitType)
                        Case SYE.工單_製程聯結_材料 : 工單_製程聯結_材料 = row.資料

                        Case SYE.工單_預設啟始製程名稱 : 工單_預設啟始製程名稱 = row.資料
                        Case SYE.工單_訂單出庫自動開工單 : 工單_訂單出庫自動開工單 = CBool(row.資料)
                        Case SYE.工單_出庫存0模帶入未製量 : 工單_出庫存0模帶入未製量 = CBool(row.資料)
                        Case SYE.工單_浪紙1自動縮減2台分 : 工單_浪紙1自動縮減2台分 = CBool(row.資料)
                        Case SYE.工單_浪紙2自動縮減2台分 : 工單_浪紙2自動縮減2台分 = CBool(row.資料)
                        Case SYE.工單_製程聯結_報表 : 工單_製程聯結_報表 = row.資料

                        Case SYE.工單_面積成本_每張單價 : 工單_面積成本_每張單價 = CBool(row.資料)
                        Case SYE.工單_印刷模數_需要小數 : 工單_印刷模數_需要小數 = CBool(row.資料)

                        Case SYE.公版圖_內部網址 : 公版圖_內部網址 = row.資料
                        Case SYE.公版圖_取用分類 : 公版圖_取用分類 = CInt(row.資料)
                        Case SYE.公版圖_的附檔名 : 公版圖_的附檔名 = row.資料
                        Case SYE.公版圖_階層要分 : 公版圖_階層要分 = CInt(row.資料)
                        Case SYE.公版圖_階層資料 : 公版圖_階層資料 = CInt(row.資料)
                        Case SYE.公版圖_內部網址秀出 : 公版圖_內部網址秀出 = CBool(row.資料)

                        Case SYE.專用_代工工單只許民幣 : 專用_代工工單只許民幣 = CBool(row.資料)
                        Case SYE.專用_崇源主機網路位址 : 專用_崇源主機網路位址 = row.資料
                        Case SYE.專用_禁止訂單產品建檔 : 專用_禁止訂單產品建檔 = CBool(row.資料)
                        Case SYE.專用_複製崇源產品資料 : 專用_複製崇源產品資料 = CBool(row.資料)

                        Case SYE.自動完成_客戶簡稱 : 自動完成_客戶簡稱 = CBool(row.資料)
                        Case SYE.自動完成_廠商簡稱 : 自動完成_廠商簡稱 = CBool(row.資料)

                        Case SYE.預設取用_訂單號碼_今天日期 : 預設取用_訂單號碼_今天日期 = CBool(row.資料)
                        ' The Boolean texts "False" and "True" become 0 and 1, and any other text
                        ' goes through CInt. For example, "False" gives 0, "True" gives 1 and "3"
                        ' gives 3. Under the default binary compare these = tests are exact, so a
                        ' lower-case "true" reaches CInt and throws.
                        Case SYE.預設取用_訂單號碼_日期序號
                            '應該是 布林和整數會出錯
                            If row.資料 = "False" Then
                                預設取用_訂單號碼_日期序號 = 0
                            ElseIf row.資料 = "True" Then
                                預設取用_訂單號碼_日期序號 = 1
                            Else
                                預設取用_訂單號碼_日期序號 = CInt(row.資料)
                            End If

                        Case SYE.預設取用_開立出貨_訂單資料 : 預設取用_開立出貨_訂單資料 = CBool(row.資料)
                        Case SYE.預設取用_訂單產品_自動建立 : 預設取用_訂單產品_自動建立 = CBool(row.資料)
                        Case SYE.預設取用_訂單數量_強制單位 : 預設取用_訂單數量_強制單位 = CBool(row.資料)

                        Case SYE.材料_庫存_分類1 : 材料_庫存_分類1 = row.資料
                        Case SYE.材料_庫存_分類2 : 材料_庫存_分類2 = row.資料
                        Case SYE.材料_庫存_位置 : 材料_庫存_位置 = CInt(row.資料)
                        Case SYE.材料_庫存_啟用分類管理 : 材料_庫存_啟用分類管理 = CBool(row.資料)

                        Case SYE.大批訂單_分類 : 大批訂單_分類 = row.資料
                        Case SYE.大批訂單_客戶 : 大批訂單_客戶 = row.資料
                        Case SYE.大批訂單_訂單 : 大批訂單_訂單 = row.資料
                        Case SYE.大批訂單_業務 : 大批訂單_業務 = row.資料

                        Case SYE.出庫工單_材料_製程名稱 : 出庫工單_材料_製程名稱 = row.資料
                        Case SYE.出庫工單_材料_廠商代號 : 出庫工單_材料_廠商代號 = row.資料

                        Case SYE.產品尺寸_單位_是否公分 : 產品尺寸_單位_是否公分 = CBool(row.資料)
                        Case SYE.產品品名_鎖定_出貨關帳 : 產品品名_鎖定_出貨關帳 = CBool(row.資料)
                        Case SYE.產品分類_客戶類別_不許空白 : 產品分類_客戶類別_不許空白 = CBool(row.資料)
                        Case SYE.產品分類_分類業助_不許空白 : 產品分類_分類業助_不許空白 = CBool(row.資料)
                        Case SYE.產品資料_製程名稱_上光類別 : 產品資料_製程名稱_上光類別 = row.資料
                        Case SYE.產品資料_製程名稱_浪紙類別 : 產品資料_製程名稱_浪紙類別 = row.資料
                        Case SYE.產品選單_套用客戶_888 : 產品選單_套用客戶_888 = CBool(row.資料)
                        Case SYE.產品優先_取用_預設製程 : 產品優先_取用_預設製程 = CBool(row.資料)

                        Case SYE.價目_紙張參數1 : 價目_紙張參數1 = row.資料
                        Case SYE.價目_紙張參數2 : 價目_紙張參數2 = row.資料

                        Case SYE.報表_工單格式 : 報表_工單格式 = CInt(row.資料)
                        Case SYE.報表_出貨格式 : 報表_出貨格式 = CInt(row.資料)
                        Case SYE.報表_請款格式 : 報表_請款格式 = CInt(row.資料)
                        Case SYE.報表_請款中一刀 : 報表_請款中一刀 = CBool(row.資料)
                        Case SYE.報表_請款預留上裝訂邊 : 報表_請款預留上裝訂邊 = CBool(row.資料)
                        Case SYE.報表_付款排序 : 報表_付款排序 = CInt(row.資料)
                        Case SYE.報表_請款稅額0不印合計 : 報表_請款稅額0不印合計 = CBool(row.資料)
                        Case SYE.報表_排除已沖銷 : 報表_排除已沖銷 = CBool(row.資料)

                        Case SYE.印工_紙張_代紙 : 印工_紙張_代紙 = CBool(row.資料)
                        Case SYE.印工_紙張_扣庫存 : 印工_紙張_扣庫存 = CBool(row.資料)
                        Case SYE.印工_紙張_記帳 : 印工_紙張_記帳 = CBool(row.資料)
                        Case SYE.印工_印刷數量_車數 : 印工_印刷數量_車數 = CBool(row.資料)
                        Case SYE.印工_複製工單_最近工單填入_工單備註 : 印工_複製工單_最近工單填入_工單備註 = CBool(row.資料)
                        Case SYE.印工_複製工單_最近工單填入_規格描述 : 印工_複製工單_最近工單填入_規格描述 = CBool(row.資料)
                        Case SYE.印工_複製工單_包括_訂單號碼 : 印工_複製工單_包括_訂單號碼 = CBool(row.資料)
                        Case SYE.印工_紙張_寬鬆扣庫存 : 印工_紙張_寬鬆扣庫存 = CBool(row.資料)
                        Case SYE.印工_本機_裁刀專用 : 印工_本機_裁刀專用 = row.資料
                        Case SYE.印工_連動尺寸_成品付印來紙 : 印工_連動尺寸_成品付印來紙 = CBool(row.資料)
                        Case SYE.印工_工單_允許直接紙齊 : 印工_工單_允許直接紙齊 = CBool(row.資料)
                        Case SYE.印工_現場_允許改數量 : 印工_現場_允許改數量 = CBool(row.資料)
                        Case SYE.印工_現場_允許調別台 : 印工_現場_允許調別台 = CBool(row.資料)
                        Case SYE.印工_工單_啟用墨到標記 : 印工_工單_啟用墨到標記 = CBool(row.資料)
                        Case SYE.印工_估價單_字體 : 印工_估價單_字體 = row.資料
                        Case SYE.印工_工單_啟用客戶工號 : 印工_工單_啟用客戶工號 = CBool(row.資料)
                        Case SYE.印工_工單_出貨時提醒未完工 : 印工_工單_出貨時提醒未完工 = CBool(row.資料)
                        Case SYE.印工_紙張數量_張數 : 印工_紙張數量_張數 = CBool(row.資料)
                        Case SYE.印工_估價單_哲興_DerAdr : 印工_估價單_哲興_DerAdr = row.資料
                        Case SYE.印工_估價單_哲興_DerTel : 印工_估價單_哲興_DerTel = row.資料
                        Case SYE.印工_估價單_耘碩_DerAdr : 印工_估價單_耘碩_DerAdr = row.資料
                        Case SYE.印工_估價單_耘碩_DerTel : 印工_估價單_耘碩_DerTel = row.資料
                        Case SYE.印工_現場_使用畫面2 : 印工_現場_使用畫面2 = CBool(row.資料)
                        Case SYE.印工_工單_簡化印刷完工 : 印工_工單_簡化印刷完工 = CBool(row.資料)
                        Case SYE.印工_工單_搜尋筆數 : 印工_工單_搜尋筆數 = CInt(row.資料)

                        '東南亞辦事處的估價單 地址
                        Case SYE.印工_估價單_哲興_JapAdr : 印工_估價單_哲興_JapAdr = row.資料
                        Case SYE.印工_估價單_哲興_JapTel : 印工_估價單_哲興_JapTel = row.資料
                        Case SYE.印工_估價單_耘碩_JapAdr : 印工_估價單_耘碩_JapAdr = row.資料
                        Case SYE.印工_估價單_耘碩_JapTel : 印工_估價單_耘碩_JapTel = row.資料

                        Case SYE.印工_不記帳的製程 : 印工_不記帳的製程 = row.資料

                        '英文版的估價單 地址
                        Case SYE.印工_估價單_哲興_EngAdr : 印工_估價單_哲興_EngAdr = row.資料
                        Case SYE.印工_估價單_哲興_EngTel : 印工_估價單_哲興_EngTel = row.資料
                        Case SYE.印工_估價單_耘碩_EngAdr : 印工_估價單_耘碩_EngAdr = row.資料
                        Case SYE.印工_估價單_耘碩_EngTel : 印工_估價單_耘碩_EngTel = row.資料

                        Case SYE.印工_複製工單_跳過_留版記錄 : 印工_複製工單_跳過_留版記錄 = CBool(row.資料)
                        Case SYE.印工_開立工單_鎖定_稅別 : 印工_開立工單_鎖定_稅別 = CBool(row.資料)
                        Case SYE.印工_本機_製版專用 : 印工_本機_製版專用 = row.資料

                            ''''''''''''''東莞''''''''''''''''''''
                        Case SYE.東莞_運行_啟用連續記錄修改 : 東莞_運行_啟用連續記錄修改 = CBool(row.資料)
                        Case SYE.東莞_運行_啟用安全模式 : 東莞_運行_啟用安全模式 = CBool(row.資料)
                        Case SYE.東莞_運行_啟用訂單總額 : 東莞_運行_啟用訂單總額 = CBool(row.資料)
                        Case SYE.東莞_運行_啟用現場完工 : 東莞_運行_啟用現場完工 = CBool(row.資料)

                        Case SYE.東莞_需排程_製程 : 東莞_需排程_製程 = row.資料
                        Case SYE.東莞_需排程_班別 : 東莞_需排程_班別 = row.資料

                        Case SYE.東莞_制程01_面紙 : 東莞_制程01_面紙 = row.資料
                        Case SYE.東莞_制程02_底紙 : 東莞_制程02_底紙 = row.資料
                        Case SYE.東莞_制程03_膠片 : 東莞_制程03_膠片 = row.資料
                        Case SYE.東莞_制程04_坑紙 : 東莞_制程04_坑紙 = row.資料
                        Case SYE.東莞_制程05_正面印刷 : 東莞_制程05_正面印刷 = row.資料
                        Case SYE.東莞_制程06_背面印刷 : 東莞_制程06_背面印刷 = row.資料
                        Case SYE.東莞_制程07_正面上光 : 東莞_制程07_正面上光 = row.資料
                        Case SYE.東莞_制程08_背面上光 : 東莞_制程08_背面上光 = row.資料
                        Case SYE.東莞_制程09_裱紙 : 東莞_制程09_裱紙 = row.資料
                        Case SYE.東莞_制程10_軋盒 : 東莞_制程10_軋盒 = row.資料
                        Case SYE.東莞_制程11_外發 : 東莞_制程11_外發 = row.資料
                        Case SYE.東莞_制程12_腹膜 : 東莞_制程12_腹膜 = row.資料
                        Case SYE.東莞_制程13_燙印 : 東莞_制程13_燙印 = row.資料
                        Case SYE.東莞_制程14_擊凸 : 東莞_制程14_擊凸 = row.資料

                        ' CDec parses with the current culture's separators and keeps decimal
                        ' precision, so a rate such as "7.25" is stored exactly and not as a
                        ' binary floating-point approximation. Empty or non-numeric text throws
                        ' and ends the load.
                        Case SYE.東莞_中心匯率0_RMB : 東莞_中心匯率0_RMB = CDec(row.資料)
                        Case SYE.東莞_中心匯率1_USD : 東莞_中心匯率1_USD = CDec(row.資料)
                        Case SYE.東莞_中心匯率2_HKD : 東莞_中心匯率2_HKD = CDec(row.資料)
                        Case SYE.東莞_中心匯率3_TWD : 東莞_中心匯率3_TWD = CDec(row.資料)
                        Case SYE.東莞_中心匯率4_VND : 東莞_中心匯率4_VND = CDec(row.資料)

                        Case SYE.東莞_FTP圖庫_1FTP : 東莞_FTP圖庫_1FTP = row.資料
                        Case SYE.東莞_FTP圖庫_2Acc : 東莞_FTP圖庫_2Acc = row.資料
                        Case SYE.東莞_FTP圖庫_Pass : 東莞_FTP圖庫_Pass = row.資料
                        ' The port is kept as raw text here. 發送郵件_3PORT, by contrast, is converted
                        ' to an Integer, so a bad value in this row does not stop the load.
                        Case SYE.東莞_FTP圖庫_Port : 東莞_FTP圖庫_Port = row.資料

                        Case SYE.東莞_帶出01_面紙 : 東莞_帶出01_面紙 = row.資料
                        Case SYE.東莞_帶出02_底紙 : 東莞_帶出02_底紙 = row.資料
                        Case SYE.東莞_帶出03_膠片 : 東莞_帶出03_膠片 = row.資料
                        Case SYE.東莞_帶出04_坑紙 : 東莞_帶出04_坑紙 = row.資料
                        Case SYE.東莞_帶出05_正印 : 東莞_帶出05_正印 = row.資料
                        Case SYE.東莞_帶出06_背印 : 東莞_帶出06_背印 = row.資料
                        Case SYE.東莞_帶出07_正光 : 東莞_帶出07_正光 = row.資料
                        Case SYE.東莞_帶出08_背光 : 東莞_帶出08_背光 = row.資料
                        Case SYE.東莞_帶出09_裱紙 : 東莞_帶出09_裱紙 = row.資料
                        Case SYE.東莞_帶出10_軋盒 : 東莞_帶出10_軋盒 = row.資料
                        Case SYE.東莞_帶出11_外發 : 東莞_帶出11_外發 = row.資料
                        Case SYE.東莞_帶出12_腹膜 : 東莞_帶出12_腹膜 = row.資料
                        Case SYE.東莞_帶出13_燙印 : 東莞_帶出13_燙印 = row.資料
                        Case SYE.東莞_帶出14_擊凸 : 東莞_帶出14_擊凸 = row.資料

                        Case SYE.東莞_視窗01_產品 : 東莞_視窗01_產品 = row.資料
                        Case SYE.東莞_視窗02_配件 : 東莞_視窗02_配件 = row.資料
                        Case SYE.東莞_視窗03_訂單 : 東莞_視窗03_訂單 = row.資料
                        Case SYE.東莞_視窗04_待購 : 東莞_視窗04_待購 = row.資料
                        Case SYE.東莞_視窗05_待審 : 東莞_視窗05_待審 = row.資料
                        Case SYE.東莞_視窗06_待發 : 東莞_視窗06_待發 = row.資料
                        Case SYE.東莞_視窗07_已發 : 東莞_視窗07_已發 = row.資料

                        Case SYE.東莞_視窗B111待排製版 : 東莞_視窗B111待排製版 = row.資料
                        Case SYE.東莞_視窗B112待排裁纸 : 東莞_視窗B112待排裁纸 = row.資料
                        Case SYE.東莞_視窗B113待排印刷 : 東莞_視窗B113待排印刷 = row.資料
                        Case SYE.東莞_視窗B114待排上光 : 東莞_視窗B114待排上光 = row.資料
                        Case SYE.東莞_視窗B115待排燙金 : 東莞_視窗B115待排燙金 = row.資料
                        Case SYE.東莞_視窗B116待排轧盒 : 東莞_視窗B116待排轧盒 = row.資料
                        Case SYE.東莞_視窗B117待排裱紙 : 東莞_視窗B117待排裱紙 = row.資料
                        Case SYE.東莞_視窗B118待排裁工 : 東莞_視窗B118待排裁工 = row.資料
                        Case SYE.東莞_視窗B119待排腹膜 : 東莞_視窗B119待排腹膜 = row.資料
                        Case SYE.東莞_視窗B120待排击凸 : 東莞_視窗B120待排击凸 = row.資料
                        Case SYE.東莞_視窗B121待排压纹 : 東莞_視窗B121待排压纹 = row.資料
                        Case SYE.東莞_視窗B122待排打纸 : 東莞_視窗B122待排打纸 = row.資料
                        Case SYE.東莞_視窗B123待排全检 : 東莞_視窗B123待排全检 = row.資料
                        Case SYE.東莞_視窗B124待排组装 : 東莞_視窗B124待排组装 = row.資料
                        Case SYE.東莞_視窗B125待排其他 : 東莞_視窗B125待排其他 = row.資料

                        Case SYE.東莞_視窗B141已排製版 : 東莞_視窗B141已排製版 = row.資料
                        Case SYE.東莞_視窗B142已排裁纸 : 東莞_視窗B142已排裁纸 = row.資料
                        Case SYE.東莞_視窗B143已排印刷 : 東莞_視窗B143已排印刷 = row.資料
                        Case SYE.東莞_視窗B144已排上光 : 東莞_視窗B144已排上光 = row.資料
                        Case SYE.東莞_視窗B145已排燙金 : 東莞_視窗B145已排燙金 = row.資料
                        Case SYE.東莞_視窗B146已排轧盒 : 東莞_視窗B146已排轧盒 = row.資料
                        Case SYE.東莞_視窗B147已排裱紙 : 東莞_視窗B147已排裱紙 = row.資料
                        Case SYE.東莞_視窗B148已排裁工 : 東莞_視窗B148已排裁工 = row.資料
                        Case SYE.東莞_視窗B149已排腹膜 : 東莞_視窗B149已排腹膜 = row.資料
                        Case SYE.東莞_視窗B150已排击凸 : 東莞_視窗B150已排击凸 = row.資料
                        Case SYE.東莞_視窗B151已排压纹 : 東莞_視窗B151已排压纹 = row.資料
                        Case SYE.東莞_視窗B152已排打纸 : 東莞_視窗B152已排打纸 = row.資料
                        Case SYE.東莞_視窗B153已排全检 : 東莞_視窗B153已排全检 = row.資料
                        Case SYE.東莞_視窗B154已排组装 : 東莞_視窗B154已排组装 = row.資料
                        Case SYE.東莞_視窗B155已排其他 : 東莞_視窗B155已排其他 = row.資料

                        Case SYE.東莞_視窗B171現場製版 : 東莞_視窗B171現場製版 = row.資料
                        Case SYE.東莞_視窗B172現場裁纸 : 東莞_視窗B172現場裁纸 = row.資料
                        Case SYE.東莞_視窗B173現場印刷 : 東莞_視窗B173現場印刷 = row.資料
                        Case SYE.東莞_視窗B174現場上光 : 東莞_視窗B174現場上光 = row.資料
                        Case SYE.東莞_視窗B175現場燙金 : 東莞_視窗B175現場燙金 = row.資料
                        Case SYE.東莞_視窗B176現場轧盒 : 東莞_視窗B176現場轧盒 = row.資料
                        Case SYE.東莞_視窗B177現場裱紙 : 東莞_視窗B177現場裱紙 = row.資料
                        Case SYE.東莞_視窗B178現場裁工 : 東莞_視窗B178現場裁工 = row.資料
                        Case SYE.東莞_視窗B179現場腹膜 : 東莞_視窗B179現場腹膜 = row.資料
                        Case SYE.東莞_視窗B180現場击凸 : 東莞_視窗B180現場击凸 = row.資料
                        Case SYE.東莞_視窗B181現場压纹 : 東莞_視窗B181現場压纹 = row.資料
                        Case SYE.東莞_視窗B182現場打纸 : 東莞_視窗B182現場打纸 = row.資料
                        Case SYE.東莞_視窗B183現場全检 : 東莞_視窗B183現場全检 = row.資料
                        Case SYE.東莞_視窗B184現場组装 : 東莞_視窗B184現場组装 = row.資料
                        Case SYE.東莞_視窗B185現場其他 : 東莞_視窗B185現場其他 = row.資料

                        Case SYE.東莞_出貨標籤_格式1 : 東莞_出貨標籤_格式1 = row.資料
                        Case SYE.東莞_出貨標籤_格式2 : 東莞_出貨標籤_格式2 = row.資料
                        Case SYE.東莞_出貨標籤_格式3 : 東莞_出貨標籤_格式3 = row.資料
                        Case SYE.東莞_出貨標籤_格式4 : 東莞_出貨標籤_格式4 = row.資料
                        Case SYE.東莞_出貨標籤_格式5 : 東莞_出貨標籤_格式5 = row.資料

                        Case SYE.東莞_工單_打印份數 : 東莞_工單_打印份數 = CInt(row.資料)
                        Case SYE.東莞_製程備註_採購 : 東莞_製程備註_採購 = row.資料
                        Case SYE.東莞_製程備註_組裝 : 東莞_製程備註_組裝 = row.資料
                        Case SYE.東莞_滾班遺漏_通知 : 東莞_滾班遺漏_通知 = row.資料
                        Case SYE.東莞_現場完工_自動入庫 : 東莞_現場完工_自動入庫 = CBool(row.資料)
                        Case SYE.東莞_付款明細_同價改色 : 東莞_付款明細_同價改色 = CBool(row.資料)

                        Case SYE.紙箱_尺寸單位 : 紙箱_尺寸單位 = CType(CInt(row.資料), E0_紙箱尺寸單位)
                        Case SYE.紙箱_面積係數 : 紙箱_面積係數 = row.資料
                        Case SYE.紙箱_數量係數 : 紙箱_數量係數 = row.資料
                        ' Split on commas yields one entry per item with no trimming, so "A, B"
                        ' gives "A" and " B". An empty value gives an array holding one empty
                        ' string, not an empty array.
                        Case SYE.紙箱_客戶貴賓 : 紙箱_客戶貴賓 = row.資料.Split(","c)
                        Case SYE.紙箱_長大於寬 : 紙箱_長大於寬 = CBool(row.資料)

                        Case SYE.參數_A0公司代號 : 參數_A0公司代號 = row.資料
                        Case SYE.參數_A1公司統編 : 參數_A1公司統編 = row.資料
                        Case SYE.參數_A1公司名稱 : 參數_A1公司名稱 = row.資料
                        Case SYE.參數_A1第二名稱 : 參數_A1第二名稱 = row.資料
                        Case SYE.參數_A2公司電話 : 參數_A2公司電話 = row.資料
                        Case SYE.參數_A3傳真電話 : 參數_A3傳真電話 = row.資料
                        Case SYE.參數_A4郵遞區號 : 參數_A4郵遞區號 = row.資料
                        Case SYE.參數_A5公司地址 : 參數_A5公司地址 = row.資料
                        Case SYE.參數_A6電子信箱 : 參數_A6電子信箱 = row.資料
                        Case SYE.參數_A7公司網址 : 參數_A7公司網址 = row.資料
                        ' Coordinates go through Val, so bad text becomes 0 instead of aborting
                        ' the load. "121.53" is read as 121.53 on every machine because Val
                        ' ignores the regional decimal separator.
                        Case SYE.參數_A8公司x經度 : 參數_A8公司x經度 = Val(row.資料)
                        Case SYE.參數_A8公司y緯度 : 參數_A8公司y緯度 = Val(row.資料)
                        Case SYE.參數_A9出貨編碼 : 參數_A9出貨編碼 = CInt(row.資料)
                        Case SYE.參數_B1尺寸單位 : 參數_B1尺寸單位 = CType(CInt(row.資料), Vic.MathV.LengthUnitType)
                        ' Unlike 客戶初值_營業稅率 and 廠商初值_營業稅率, which go through CInt and lose any
                        ' fraction, this rate uses CDec. So "5.5" stays 5.5 here, while the two
                        ' CInt rates would hold 6.
                        Case SYE.參數_B2營業稅率 : 參數_B2營業稅率 = CDec(row.資料)
                        Case SYE.參數_B3標準規格 : 參數_B3標準規格 = row.資料
                        Case SYE.參數_B4變更單位 : 參數_B4變更單位 = CBool(row.資料)
                        Case SYE.參數_B5裝訂紙類 : 參數_B5裝訂紙類 = CBool(row.資料)
                        Case SYE.參數_B6帳單格式 : 參數_B6帳單格式 = CInt(row.資料)
                        Case SYE.參數_B6帳單前帳 : 參數_B6帳單前帳 = CBool(row.資料)
                        Case SYE.參數_B7帳單備註 : 參數_B7帳單備註 = row.資料
                        Case SYE.參數_B8臨時牌價 : 參數_B8臨時牌價 = row.資料
                        Case SYE.參數_B9圖檔路徑 : 參數_B9圖檔路徑 = row.資料

                        Case SYE.參數_C1基本數量 : 參數_C1基本數量 = CInt(row.資料)
                        Case SYE.參數_C2加工放損 : 參數_C2加工放損 = CInt(row.資料)
                        Case SYE.參數_C3單面放損 : 參數_C3單面放損 = CInt(row.資料)
                        Case SYE.參數_C4雙面放損 : 參數_C4雙面放損 = CInt(row.資料)
                        Case SYE.參數_C5續放比率 : 參數_C5續放比率 = CDec(row.資料)
                        Case SYE.參數_C6捨個位數 : 參數_C6捨個位數 = CBool(row.資料)
                        ' Both lunch-break times come from DateFromString. Values that land in
                        ' year 1 are moved forward after End Using.
                        Case SYE.參數_C7午休時間 : 參數_C7午休時間 = DateFromString(row.資料)
                        Case SYE.參數_C8午休結束 : 參數_C8午休結束 = DateFromString(row.資料)

                        Case SYE.參數_D1啟用權限 : 參數_D1啟用權限 = CInt(row.資料)
                        Case SYE.參數_D2隱藏功能 : 參數_D2隱藏功能 = CBool(row.資料)
                        Case SYE.參數_D3單一密碼 : 參數_D3單一密碼 = row.資料
                        Case SYE.參數_D4密碼長度 : 參數_D4密碼長度 = CInt(row.資料)
                        Case SYE.參數_D5密碼原則 : 參數_D5密碼原則 = CBool(row.資料)

                        Case SYE.參數A_E1決算幣別 : 參數A_E1決算幣別 = CType(CInt(row.資料), E0_幣別)
                        Case SYE.參數A_E2合版幣別 : 參數A_E2合版幣別 = CType(CInt(row.資料), E0_幣別)
                        Case SYE.參數A_E3業務分組 : 參數A_E3業務分組 = CBool(row.資料)
                        ' CInt rounds to an integer with ties going to the even neighbour, so
                        ' "1500.5" is stored as 1500 and "1501.5" as 1502.
                        Case SYE.參數A_E4免運費金額 : 參數A_E4免運費金額 = CInt(row.資料)
                        Case SYE.參數A_E5免運費大圖 : 參數A_E5免運費大圖 = CInt(row.資料)

                        Case SYE.參數A_F1待開資料夾 : 參數A_F1待開資料夾 = row.資料
                        Case SYE.參數A_F2已開資料夾 : 參數A_F2已開資料夾 = row.資料
                        Case SYE.參數A_F3問題資料夾 : 參數A_F3問題資料夾 = row.資料
                        Case SYE.參數A_F4待開Excel資料夾 : 參數A_F4待開Excel資料夾 = row.資料
                        Case SYE.參數A_F5已開Excel資料夾 : 參數A_F5已開Excel資料夾 = row.資料
                        Case SYE.參數A_F6檔案客戶代號 : 參數A_F6檔案客戶代號 = row.資料

                        Case SYE.參數A_G1產品自定1 : 參數A_G1產品自定1 = row.資料
                        Case SYE.參數A_G2產品自定2 : 參數A_G2產品自定2 = row.資料
                        Case SYE.參數A_G3產品自定3 : 參數A_G3產品自定3 = row.資料
                        Case SYE.參數A_G4產品自定4 : 參數A_G4產品自定4 = row.資料
                        Case SYE.參數A_G5產品自定5 : 參數A_G5產品自定5 = row.資料
                        Case SYE.參數A_G6產品自定6 : 參數A_G6產品自定6 = row.資料
                        Case SYE.參數A_G7產品自定7 : 參數A_G7產品自定7 = row.資料
                        Case SYE.參數A_G8產品自定8 : 參數A_G8產品自定8 = row.資料
                        Case SYE.參數A_G9產品自定9 : 參數A_G9產品自定9 = row.資料

                        Case SYE.參數A_H1合版倍率2 : 參數A_H1合版倍率2 = CDec(row.資料)
                        Case SYE.參數A_H2合版倍率3 : 參數A_H2合版倍率3 = CDec(row.資料)
                        Case SYE.參數A_H3合版倍率4 : 參數A_H3合版倍率4 = CDec(row.資料)
                        Case SYE.參數A_H4合版倍率5 : 參數A_H4合版倍率5 = CDec(row.資料)
                        Case SYE.參數A_H5合版倍率6 : 參數A_H5合版倍率6 = CDec(row.資料)

                        Case SYE.參數A_I1採購備註 : 參數A_I1採購備註 = row.資料
                        Case SYE.參數A_I2估價備註 : 參數A_I2估價備註 = row.資料
                        Case SYE.參數A_I3公版URL : 參數A_I3公版URL = row.資料

                        Case SYE.參數_C2加工放損列入計價 : 參數_C2加工放損列入計價 = CBool(row.資料)
                        Case SYE.參數_C3印刷放損列入計價 : 參數_C3印刷放損列入計價 = CBool(row.資料)

                        Case SYE.參數B_客戶自訂01 : 參數B_客戶自訂01 = row.資料
                        Case SYE.參數B_客戶自訂02 : 參數B_客戶自訂02 = row.資料
                        Case SYE.參數B_客戶自訂03 : 參數B_客戶自訂03 = row.資料
                        Case SYE.參數B_客戶自訂04 : 參數B_客戶自訂04 = row.資料

                        Case SYE.發票_三收_上邊界 : 發票_三收_上邊界 = CDec(row.資料)
                        Case SYE.發票_三收_印表機 : 發票_三收_印表機 = row.資料
                        Case SYE.發票_套表_上邊界 : 發票_套表_上邊界 = CDec(row.資料)
                        Case SYE.發票_套表_印表機 : 發票_套表_印表機 = row.資料

                        ' The insurance and pension rates keep every digit through CDec, for
                        ' example "5.17" stays 5.17. No scaling by 100 or other adjustment is done
                        ' here, so readers get the stored figure unchanged.
                        Case SYE.薪資_百率_平均眷口人數 : 薪資_百率_平均眷口人數 = CDec(row.資料)
                        Case SYE.薪資_百率_健康保險費率 : 薪資_百率_健康保險費率 = CDec(row.資料)
                        Case SYE.薪資_百率_普通保險費率 : 薪資_百率_普通保險費率 = CDec(row.資料)
                        Case SYE.薪資_百率_勞退提撥比率 : 薪資_百率_勞退提撥比率 = CDec(row.資料)
                        Case SYE.薪資_百率_就業保險費率 : 薪資_百率_就業保險費率 = CDec(row.資料)
                        Case SYE.薪資_百率_職災保險費率 : 薪資_百率_職災保險費率 = CDec(row.資料)

                        Case SYE.薪資_刷卡_晶片卡碼數
                            薪資_刷卡_晶片卡碼數 = CInt(row.資料)
                            ' Keeps the chip card code length between 8 and 20. For example, 5 or
                            ' 25 becomes 8, while 8, 12 and 20 are kept. The clamp runs right
                            ' after the conversion, but non-numeric text still throws inside CInt
                            ' before the check is reached.
                            If 薪資_刷卡_晶片卡碼數 < 8 OrElse 薪資_刷卡_晶片卡碼數 > 20 Then 薪資_刷卡_晶片卡碼數 = 8
                        Case SYE.薪資_刷卡_全勤獎策略 : 薪資_刷卡_全勤獎策略 = row.資料
                        Case SYE.薪資_刷卡_取用上班別 : 薪資_刷卡_取用上班別 = CInt(row.資料)

                        Case SYE.薪資_遲到_分鐘開扣 : 薪資_遲到_分鐘開扣 = CInt(row.資料)
                        Case SYE.薪資_遲到_扣薪方法 : 薪資_遲到_扣薪方法 = CInt(row.資料)
                        Case SYE.薪資_遲到_扣薪金額 : 薪資_遲到_扣薪金額 = CInt(row.資料)

                        ' Read as a plain integer with no range check, unlike 薪資_刷卡_晶片卡碼數, which
                        ' is clamped.
                        Case SYE.薪資_每月_第1天日期 : 薪資_每月_第1天日期 = CInt(row.資料)

                        Case SYE.薪資_特休_年資算法 : 薪資_特休_年資算法 = CInt(row.資料)

                        Case SYE.薪資_自動_員工代號 : 薪資_自動_員工代號 = row.資料
                        Case SYE.薪資_不給全勤_員工代號 : 薪資_不給全勤_員工代號 = row.資料
                        Case SYE.薪資_加班_分鐘開計 : 薪資_加班_分鐘開計 = CInt(row.資料)
                        ' E36_例假定義 is taken from the integer without checking that it is a defined
                        ' member, as with the other enum settings.
                        Case SYE.薪資_例假_例假定義 : 薪資_例假_例假定義 = CType(CInt(row.資料), E36_例假定義)

                        Case SYE.薪資_加班_倍率1 : 薪資_加班_倍率1 = CDec(row.資料)
                        Case SYE.薪資_加班_倍率2 : 薪資_加班_倍率2 = CDec(row.資料)
                        Case SYE.薪資_加班_倍率3 : 薪資_加班_倍率3 = CDec(row.資料)

                        Case SYE.薪資_欄位_扣繳5 : 薪資_欄位_扣繳5 = row.資料
                        Case SYE.薪資_欄位_扣繳6 : 薪資_欄位_扣繳6 = row.資料
                        Case SYE.薪資_欄位_扣繳7 : 薪資_欄位_扣繳7 = row.資料
                        Case SYE.薪資_欄位_扣繳8 : 薪資_欄位_扣繳8 = row.資料
                        Case SYE.薪資_欄位_津貼1 : 薪資_欄位_津貼1 = row.資料
                        Case SYE.薪資_欄位_津貼2 : 薪資_欄位_津貼2 = row.資料
                        Case SYE.薪資_欄位_津貼3 : 薪資_欄位_津貼3 = row.資料
                        Case SYE.薪資_欄位_津貼4 : 薪資_欄位_津貼4 = row.資料
                        Case SYE.薪資_欄位_津貼5 : 薪資_欄位_津貼5 = row.資料
                        Case SYE.薪資_欄位_津貼6 : 薪資_欄位_津貼6 = row.資料
                        Case SYE.薪資_欄位_津貼7 : 薪資_欄位_津貼7 = row.資料
                        Case SYE.薪資_欄位_津貼8 : 薪資_欄位_津貼8 = row.資料

                        Case SYE.薪資_計入加班費_全勤 : 薪資_計入加班費_全勤 = CBool(row.資料)
                        Case SYE.薪資_計入加班費_津貼1 : 薪資_計入加班費_津貼1 = CBool(row.資料)
                        Case SYE.薪資_計入加班費_津貼2 : 薪資_計入加班費_津貼2 = CBool(row.資料)
                        Case SYE.薪資_計入加班費_津貼3 : 薪資_計入加班費_津貼3 = CBool(row.資料)
                        Case SYE.薪資_計入加班費_津貼4 : 薪資_計入加班費_津貼4 = CBool(row.資料)

                        ' Folder settings such as these are stored as text only. Of all the folder
                        ' values, only the image and report folders are tested for existence in
                        ' this method.
                        Case SYE.合版_A1待傳出資料夾 : 合版_A1待傳出資料夾 = row.資料
                        Case SYE.合版_A2已傳出資料夾 : 合版_A2已傳出資料夾 = row.資料
                        Case SYE.合版_A3擱置資料夾 : 合版_A3擱置資料夾 = row.資料
                        Case SYE.合版_A4急件比率 : 合版_A4急件比率 = CInt(row.資料)
                        Case SYE.合版_A5急件配件 : 合版_A5急件配件 = CBool(row.資料)
                        Case SYE.合版_A6急件加工 : 合版_A6急件加工 = CBool(row.資料)
                        Case SYE.合版_A7託運資料夾 : 合版_A7託運資料夾 = row.資料
                        Case SYE.合版_A8排除送貨方式 : 合版_A8排除送貨方式 = row.資料

                    End Select
                Next
            End Using

            ' A value whose year is 1 gets 2000 years added, so it moves to year 2001 with the
            ' same month, day and time of day; 12:00 in year 1 becomes 12:00 in year 2001. The
            ' check runs after the loop, so it also covers a field that no row updated. 參數_C8午休結束
            ' gets the same rule on the next line, so two year-1 values end up in the same year.
            If 參數_C7午休時間.Year = 1 Then 參數_C7午休時間 = 參數_C7午休時間.AddYears(2000)
            If 參數_C8午休結束.Year = 1 Then 參數_C8午休結束 = 參數_C8午休結束.AddYears(2000)

            '更新Global Const
            If Not String.IsNullOrEmpty(ss客戶抬頭) Then
                ' Only a non-empty argument that differs from the loaded name causes a change, so
                ' repeat calls with the same name make no SetValue call. The field is updated
                ' first and then passed to SetValue with the number 2102 and Nothing as its third
                ' argument.
                If 參數_A1公司名稱 <> ss客戶抬頭 Then
                    參數_A1公司名稱 = ss客戶抬頭
                    Call SetValue(2102, (參數_A1公司名稱), Nothing)
                End If
            End If

            ' A non-empty ss本機圖檔位置 from the caller wins; otherwise the 參數_B9圖檔路徑 row loaded above
            ' is used. This step reads the field filled by the loop, so it must stay after it.
            If String.IsNullOrEmpty(ss本機圖檔位置) Then
                TOP_圖檔位置Path = 參數_B9圖檔路徑
            Else
                TOP_圖檔位置Path = ss本機圖檔位置
            End If
            ' An empty path is marked as missing without touching the file system. Otherwise
            ' DirectoryExists checks the folder once, returning False rather than throwing for a
            ' path that does not exist or cannot be reached. Nothing in this method refreshes the
            ' flag, so a folder created later still reads False until Get_ValueAll runs again.
            If String.IsNullOrEmpty(TOP_圖檔位置Path) Then
                TOP_圖檔位置Exists = False
            Else
                TOP_圖檔位置Exists = My.Computer.FileSystem.DirectoryExists(TOP_圖檔位置Path)
            End If

            ' Same precedence for reports: ss本機報表位置 first, then the 其他_報表檔資料夾 row.
            If String.IsNullOrEmpty(ss本機報表位置) Then
                TOP_報表位置Path = 其他_報表檔資料夾
            Else
                TOP_報表位置Path = ss本機報表位置
            End If
            ' Same existence rule as the image folder: an empty path gives False, otherwise the
            ' folder is looked up once here.
            If String.IsNullOrEmpty(TOP_報表位置Path) Then
                TOP_報表位置Exists = False
            Else
                TOP_報表位置Exists = My.Computer.FileSystem.DirectoryExists(TOP_報表位置Path)
            End If

            ' My.Application.Info.DirectoryPath is the folder holding the running application's
            ' assembly, independent of the current working directory.
            TOP_系統安裝位置Path = My.Application.Info.DirectoryPath

            ' The internet check runs last, after all folder values are set, so a failure here
            ' cannot leave those fields unassigned. If it throws, the Catch below logs it like any
            ' other error.
            TOP_是否網際網路 = Mai_是否暢通_網際網路()

        Catch ex As Exception
            ' Errors are logged and not rethrown, so the caller cannot tell a partial load from a
            ' complete one. Fields assigned before the failing step keep their new values, and the
            ' rest keep their previous ones, including the TOP_ path and flag fields.
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            ' Finally runs on both success and failure and sets Cursor.Current back to
            ' Cursors.Default. This method never sets another cursor itself, so a wait cursor
            ' shown by a caller before the call is cleared here.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
