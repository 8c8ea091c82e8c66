' Copies a large set of configuration entries between this class and the 系統設定 data context, then
' works out the local picture and report folders. Set_ValueAll opens one DC11系統設定DataContext on
' ConnString, passes it to SetValue once per numeric key and matching member of SYS_Class, and
' calls SubmitChanges once at the end. The folder work comes after the context is closed. It reads
' 參數_B9圖檔路徑 and 其他_報表檔資料夾 as they stand after the whole SetValue block, so that block must run
' first. It then sets the TOP_ path and existence members that follow from those values.
Imports frm.A1.DC11
Imports Vic.VFunction

Partial Public Class SYS_Class
    ''' <summary>
    ''' The two arguments override the stored folders. Pass Nothing or an empty string for either
    ''' one to fall back to the stored member. Any other string, including one that is only
    ''' whitespace, is used as given and checked on disk.
    ''' </summary>
    Public Sub Set_ValueAll(ByVal ss本機圖檔位置 As String, ByVal ss本機報表位置 As String)
        ' One context is shared by all the SetValue calls and disposed when the block ends. If any
        ' call throws, Using still disposes the context, but SubmitChanges is never reached and
        ' the TOP_ members below keep their earlier values.
        Using mDC11 As New DC11系統設定DataContext(ConnString)
            With mDC11
                Dim iQuery = From r In .系統設定
                ' The calls are grouped by the member's name prefix, not sorted by key, so keys
                ' inside a group can be out of numeric order (1002 comes before 1001 here). Search
                ' by key, not by position, when adding or moving a setting. These nine calls pair
                ' the 客戶初值_ members with keys 1001 to 1009.
                Call SetValue(1002, 客戶初值_付款方式, mDC11)
                Call SetValue(1001, 客戶初值_客戶等級, mDC11)
                Call SetValue(1009, 客戶初值_送貨方式, mDC11)
                Call SetValue(1008, 客戶初值_送貨簽單, mDC11)
                Call SetValue(1004, 客戶初值_發票方式, mDC11)
                Call SetValue(1003, 客戶初值_結帳方式, mDC11)
                Call SetValue(1007, 客戶初值_傳檔網址, mDC11)
                Call SetValue(1005, 客戶初值_營業稅別, mDC11)
                Call SetValue(1006, 客戶初值_營業稅率, mDC11)

                ' The customer-related members continue here with keys 1901 to 1906.
                Call SetValue(10010, 客戶_廣播文字, mDC11)
                Call SetValue(1901, 客戶初值_新增代號, mDC11)
                Call SetValue(1902, 客戶888_出貨結帳, mDC11)
                Call SetValue(1903, 客戶初值_帳單排序, mDC11)
                Call SetValue(1904, 客戶_鎖定訂單稅別, mDC11)
                Call SetValue(1905, 客戶初值_貨運公司, mDC11)
                Call SetValue(1906, 客戶初值_帳款幣別, mDC11)

                ' The employee and SMS members use keys 1018 and 1911 to 1915. Key 1018 sits
                ' beside the 1911 block even though its number belongs to the 101x range.
                Call SetValue(1911, 員工_查詢預設全部, mDC11)
                Call SetValue(1018, 員工_允許共用帳號, mDC11)
                Call SetValue(1912, 發送簡訊_帳號, mDC11)
                Call SetValue(1913, 發送簡訊_密碼, mDC11)
                Call SetValue(1914, 發送簡訊_首行, mDC11)
                Call SetValue(1915, 發送簡訊_通知密碼, mDC11)
                ' Each numbered 發送郵件_ member maps to 1920 plus its digit, so 發送郵件_4密碼 is key 1924
                ' and 發送郵件_7副件 is key 1927.
                Call SetValue(1921, 發送郵件_1寄件人, mDC11)
                Call SetValue(1922, 發送郵件_2SMTP, mDC11)
                Call SetValue(1923, 發送郵件_3PORT, mDC11)
                Call SetValue(1924, 發送郵件_4密碼, mDC11)
                Call SetValue(1925, 發送郵件_5SSL, mDC11)
                Call SetValue(1926, 發送郵件_6標題, mDC11)
                Call SetValue(1927, 發送郵件_7副件, mDC11)

                ' The 廠商 members take keys 1011 to 1017 in order, which puts them directly after
                ' the customer block's 1001 to 1009 range.
                Call SetValue(1011, 廠商初值_發包方式, mDC11)
                Call SetValue(1012, 廠商初值_營業稅別, mDC11)
                Call SetValue(1013, 廠商初值_營業稅率, mDC11)
                Call SetValue(1014, 廠商初值_付款方式, mDC11)
                Call SetValue(1015, 廠商_付款銀行, mDC11)
                Call SetValue(1016, 廠商_支票簽收備註, mDC11)
                Call SetValue(1017, 廠商初值_帳款幣別, mDC11)

                ' The 估價 members take keys 1021 to 1026 in order.
                Call SetValue(1021, 估價初值_估價方式, mDC11)
                Call SetValue(1022, 估價初值_改變方式, mDC11)
                Call SetValue(1023, 估價初值_改變稅別, mDC11)
                Call SetValue(1024, 估價初值_有效期限, mDC11)
                Call SetValue(1025, 估價_啟用簽核機制, mDC11)
                Call SetValue(1026, 估價_直接報價模組, mDC11)

                ' The 其他_ members here use keys from 1031 to 1040 in mixed order. 其他_報表檔資料夾 (1039)
                ' is read again after the context closes, as the fallback report folder.
                Call SetValue(1036, 其他_每人小時工資, mDC11)
                Call SetValue(1033, 其他_訂單查詢參數, mDC11)
                Call SetValue(1037, 其他_訂單排序參數, mDC11)
                Call SetValue(1031, 其他_排班已使用中, mDC11)
                Call SetValue(1035, 其他_簽核特定廠商, mDC11)
                Call SetValue(1032, 其他_印刷完工明細, mDC11)
                Call SetValue(1039, 其他_報表檔資料夾, mDC11)
                Call SetValue(1040, 其他_開啟帳款幣別, mDC11)

                ' These order-sorting members use a four-block key scheme. 印出_範例 is 1040 plus n,
                ' 印出_名稱 is 1230 plus n, 順序_範例 is 1240 plus n, and 順序_名稱 is 1250 plus n. For
                ' example, 其他_訂單排序_順序_名稱4 is 1254.
                Call SetValue(1041, 其他_訂單排序_印出_範例1, mDC11)
                Call SetValue(1042, 其他_訂單排序_印出_範例2, mDC11)
                Call SetValue(1043, 其他_訂單排序_印出_範例3, mDC11)
                Call SetValue(1044, 其他_訂單排序_印出_範例4, mDC11)
                Call SetValue(1045, 其他_訂單排序_印出_範例5, mDC11)
                Call SetValue(1046, 其他_訂單排序_印出_範例6, mDC11)

                ' The 印出_名稱 block: 1231 to 1236, one key per numbered member.
                Call SetValue(1231, 其他_訂單排序_印出_名稱1, mDC11)
                Call SetValue(1232, 其他_訂單排序_印出_名稱2, mDC11)
                Call SetValue(1233, 其他_訂單排序_印出_名稱3, mDC11)
                Call SetValue(1234, 其他_訂單排序_印出_名稱4, mDC11)
                Call SetValue(1235, 其他_訂單排序_印出_名稱5, mDC11)
                Call SetValue(1236, 其他_訂單排序_印出_名稱6, mDC11)

                ' The 順序_範例 block: 1241 to 1246.
                Call SetValue(1241, 其他_訂單排序_順序_範例1, mDC11)
                Call SetValue(1242, 其他_訂單排序_順序_範例2, mDC11)
                Call SetValue(1243, 其他_訂單排序_順序_範例3, mDC11)
                Call SetValue(1244, 其他_訂單排序_順序_範例4, mDC11)
                Call SetValue(1245, 其他_訂單排序_順序_範例5, mDC11)
                Call SetValue(1246, 其他_訂單排序_順序_範例6, mDC11)

                ' The 順序_名稱 block: 1251 to 1256.
                Call SetValue(1251, 其他_訂單排序_順序_名稱1, mDC11)
                Call SetValue(1252, 其他_訂單排序_順序_名稱2, mDC11)
                Call SetValue(1253, 其他_訂單排序_順序_名稱3, mDC11)
                Call SetValue(1254, 其他_訂單排序_順序_名稱4, mDC11)
                Call SetValue(1255, 其他_訂單排序_順序_名稱5, mDC11)
                Call SetValue(1256, 其他_訂單排序_順序_名稱6, mDC11)

                ' The product-sorting members follow a regular decade scheme: 1260, 1270, 1280 and
                ' 1290 plus n for 印出_範例, 印出_名稱, 順序_範例 and 順序_名稱. For example, 其他_產品排序_順序_名稱3 gives
                ' 1290 + 3 = 1293.
                Call SetValue(1261, 其他_產品排序_印出_範例1, mDC11)
                Call SetValue(1262, 其他_產品排序_印出_範例2, mDC11)
                Call SetValue(1263, 其他_產品排序_印出_範例3, mDC11)
                Call SetValue(1264, 其他_產品排序_印出_範例4, mDC11)
                Call SetValue(1265, 其他_產品排序_印出_範例5, mDC11)
                Call SetValue(1266, 其他_產品排序_印出_範例6, mDC11)

                ' The 印出_名稱 block: 1271 to 1276.
                Call SetValue(1271, 其他_產品排序_印出_名稱1, mDC11)
                Call SetValue(1272, 其他_產品排序_印出_名稱2, mDC11)
                Call SetValue(1273, 其他_產品排序_印出_名稱3, mDC11)
                Call SetValue(1274, 其他_產品排序_印出_名稱4, mDC11)
                Call SetValue(1275, 其他_產品排序_印出_名稱5, mDC11)
                Call SetValue(1276, 其他_產品排序_印出_名稱6, mDC11)

                ' The 順序_範例 block: 1281 to 1286.
                Call SetValue(1281, 其他_產品排序_順序_範例1, mDC11)
                Call SetValue(1282, 其他_產品排序_順序_範例2, mDC11)
                Call SetValue(1283, 其他_產品排序_順序_範例3, mDC11)
                Call SetValue(1284, 其他_產品排序_順序_範例4, mDC11)
                Call SetValue(1285, 其他_產品排序_順序_範例5, mDC11)
                Call SetValue(1286, 其他_產品排序_順序_範例6, mDC11)

                ' The 順序_名稱 block: 1291 to 1296.
                Call SetValue(1291, 其他_產品排序_順序_名稱1, mDC11)
                Call SetValue(1292, 其他_產品排序_順序_名稱2, mDC11)
                Call SetValue(1293, 其他_產品排序_順序_名稱3, mDC11)
                Call SetValue(1294, 其他_產品排序_順序_名稱4, mDC11)
                Call SetValue(1295, 其他_產品排序_順序_名稱5, mDC11)
                Call SetValue(1296, 其他_產品排序_順序_名稱6, mDC11)

                ' Three of these members use keys 1047, 1048 and 1050. The two members about
                ' order-price linkage and shipment decimals use keys 1331 and 1332 instead.
                Call SetValue(1047, 其他_出貨預設數量, mDC11)
                Call SetValue(1048, 其他_資料預載筆數, mDC11)
                Call SetValue(1050, 其他_改訂單數量連動出貨數量, mDC11)
                Call SetValue(1331, 其他_改訂單單價連動出貨單價, mDC11)
                Call SetValue(1332, 其他_出貨金額_要保留小數, mDC11)

                ' The 合版 members use 1051 to 1054 and the 轉發 members use 1061 to 1063. Within each
                ' pair the higher key is sometimes listed first.
                Call SetValue(1052, 合版_加工群組高度, mDC11)
                Call SetValue(1051, 合版_加工群組寬度, mDC11)
                Call SetValue(1053, 合版_選單資料寬度, mDC11)
                Call SetValue(1054, 合版_串接品名階數, mDC11)
                Call SetValue(1062, 轉發_製程序號, mDC11)
                Call SetValue(1061, 轉發_價格序號, mDC11)
                Call SetValue(1063, 轉發_等級倍率s, mDC11)

                ' The 工單_ members use keys from 1068 up to 1090 and then continue from 1211 to
                ' 1228. This call and the next nine take 1071 to 1075 and 1079 to 1083.
                Call SetValue(1071, 工單_付印初值, mDC11)
                Call SetValue(1072, 工單_業績分組, mDC11)
                Call SetValue(1073, 工單_編號下月, mDC11)
                Call SetValue(1074, 工單_編號分組, mDC11)
                Call SetValue(1075, 工單_編號編碼, mDC11)
                Call SetValue(1081, 工單_入庫工單修改流程, mDC11)
                Call SetValue(1082, 工單_入庫工單修改流程s, mDC11)
                Call SetValue(1083, 工單_入庫工單修改訂單, mDC11)
                Call SetValue(1079, 工單_入庫工單新增流程, mDC11)
                Call SetValue(1080, 工單_入庫工單新增流程s, mDC11)

                ' More 工單_ switches, keyed 1068 to 1070, 1076 to 1078, 1084 to 1090 and 1211. The
                ' order here follows the member list, not the keys.
                Call SetValue(1084, 工單_印刷完工一律現場, mDC11)
                Call SetValue(1068, 工單_發內未發採購允許完工, mDC11)
                Call SetValue(1069, 工單_發外未發採購允許完工, mDC11)
                Call SetValue(1070, 工單_紙張未發採購允許送達, mDC11)
                Call SetValue(1077, 工單_流程未完允許入庫, mDC11)
                Call SetValue(1076, 工單_流程完工自動入庫, mDC11)
                Call SetValue(1078, 工單_庫存不足允許出貨, mDC11)
                Call SetValue(1085, 工單_紙張送達修改規格, mDC11)
                Call SetValue(1086, 工單_完成可大於開單量, mDC11)
                Call SetValue(1087, 工單_紙張完工一律送達, mDC11)
                Call SetValue(1088, 工單_庫存紙不足允許扣庫存紙, mDC11)
                Call SetValue(1089, 工單_庫存材料不足允許扣庫存材料, mDC11)
                Call SetValue(1090, 工單_報表裝訂邊, mDC11)
                Call SetValue(1211, 工單_成本表裝訂邊, mDC11)

                ' The 工單_ keys continue in order from 1212 to 1216.
                Call SetValue(1212, 工單_印刷預設紙張厚薄, mDC11)
                Call SetValue(1213, 工單_刀模價目參數, mDC11)
                Call SetValue(1214, 工單_紙張轉採購自動送達, mDC11)
                Call SetValue(1215, 工單_紙張預設自動轉採購, mDC11)
                Call SetValue(1216, 工單_啟用成本寬鬆政策, mDC11)

                ' 工單_ keys 1217 to 1222, in order.
                Call SetValue(1217, 工單_業務姓名允許空白, mDC11)
                Call SetValue(1218, 工單_成品尺寸預設單位, mDC11)
                Call SetValue(1219, 工單_製程聯結_材料, mDC11)
                Call SetValue(1220, 工單_預設啟始製程名稱, mDC11)
                Call SetValue(1221, 工單_訂單出庫自動開工單, mDC11)
                Call SetValue(1222, 工單_出庫存0模帶入未製量, mDC11)

                ' 工單_ keys 1224 to 1228, in order.
                Call SetValue(1224, 工單_浪紙1自動縮減2台分, mDC11)
                Call SetValue(1225, 工單_浪紙2自動縮減2台分, mDC11)
                Call SetValue(1226, 工單_製程聯結_報表, mDC11)
                Call SetValue(1227, 工單_面積成本_每張單價, mDC11)
                Call SetValue(1228, 工單_印刷模數_需要小數, mDC11)

                ' The 公版圖_ members take 1091 to 1096, listed in an order different from their
                ' keys.
                Call SetValue(1095, 公版圖_內部網址, mDC11)
                Call SetValue(1091, 公版圖_取用分類, mDC11)
                Call SetValue(1094, 公版圖_的附檔名, mDC11)
                Call SetValue(1092, 公版圖_階層要分, mDC11)
                Call SetValue(1093, 公版圖_階層資料, mDC11)
                Call SetValue(1096, 公版圖_內部網址秀出, mDC11)

                ' The 專用_ members take keys 1101 to 1104, with 1104 listed second.
                Call SetValue(1101, 專用_代工工單只許民幣, mDC11)
                Call SetValue(1104, 專用_崇源主機網路位址, mDC11)
                Call SetValue(1102, 專用_禁止訂單產品建檔, mDC11)
                Call SetValue(1103, 專用_複製崇源產品資料, mDC11)

                ' The auto-complete members take 1111 and 1112. The 預設取用_ members take 1113 to
                ' 1117, with 1117 placed right after 1113.
                Call SetValue(1111, 自動完成_客戶簡稱, mDC11)
                Call SetValue(1112, 自動完成_廠商簡稱, mDC11)
                Call SetValue(1113, 預設取用_訂單號碼_今天日期, mDC11)
                Call SetValue(1117, 預設取用_訂單號碼_日期序號, mDC11)
                Call SetValue(1114, 預設取用_開立出貨_訂單資料, mDC11)
                Call SetValue(1115, 預設取用_訂單產品_自動建立, mDC11)
                Call SetValue(1116, 預設取用_訂單數量_強制單位, mDC11)

                ' The 材料_庫存_ members take keys 1121 to 1124. The location member uses 1121 even
                ' though it is listed third.
                Call SetValue(1122, 材料_庫存_分類1, mDC11)
                Call SetValue(1123, 材料_庫存_分類2, mDC11)
                Call SetValue(1121, 材料_庫存_位置, mDC11)
                Call SetValue(1124, 材料_庫存_啟用分類管理, mDC11)

                ' The 大批訂單_ members take keys 1131 to 1134 in the order 1132, 1131, 1133, 1134.
                Call SetValue(1132, 大批訂單_分類, mDC11)
                Call SetValue(1131, 大批訂單_客戶, mDC11)
                Call SetValue(1133, 大批訂單_訂單, mDC11)
                Call SetValue(1134, 大批訂單_業務, mDC11)

                ' Keys 1143 to 1152 go to the 出庫工單, 產品尺寸, 產品品名, 產品分類, 產品資料, 產品選單 and 產品優先 members,
                ' in ascending order.
                Call SetValue(1143, 出庫工單_材料_製程名稱, mDC11)
                Call SetValue(1144, 出庫工單_材料_廠商代號, mDC11)

                Call SetValue(1145, 產品尺寸_單位_是否公分, mDC11)
                Call SetValue(1146, 產品品名_鎖定_出貨關帳, mDC11)
                Call SetValue(1147, 產品分類_客戶類別_不許空白, mDC11)
                Call SetValue(1148, 產品分類_分類業助_不許空白, mDC11)

                Call SetValue(1149, 產品資料_製程名稱_上光類別, mDC11)
                Call SetValue(1150, 產品資料_製程名稱_浪紙類別, mDC11)
                Call SetValue(1151, 產品選單_套用客戶_888, mDC11)
                Call SetValue(1152, 產品優先_取用_預設製程, mDC11)

                ' The two paper price parameters take keys 1171 and 1172.
                Call SetValue(1171, 價目_紙張參數1, mDC11)
                Call SetValue(1172, 價目_紙張參數2, mDC11)

                ' The 報表_ members take keys 1301 to 1308. The shipment and invoice formats are
                ' listed with their keys swapped relative to position (1303 before 1302).
                Call SetValue(1301, 報表_工單格式, mDC11)
                Call SetValue(1303, 報表_出貨格式, mDC11)
                Call SetValue(1302, 報表_請款格式, mDC11)
                Call SetValue(1304, 報表_請款中一刀, mDC11)
                Call SetValue(1305, 報表_請款預留上裝訂邊, mDC11)
                Call SetValue(1306, 報表_付款排序, mDC11)
                Call SetValue(1307, 報表_請款稅額0不印合計, mDC11)
                Call SetValue(1308, 報表_排除已沖銷, mDC11)

                ' The 印工_ members begin at 1401. The first four are listed with 1401 third.
                Call SetValue(1402, 印工_紙張_代紙, mDC11)
                Call SetValue(1403, 印工_紙張_扣庫存, mDC11)
                Call SetValue(1401, 印工_紙張_記帳, mDC11)
                Call SetValue(1404, 印工_印刷數量_車數, mDC11)

                ' The 印工_ keys continue from 1405 to 1436. The 哲興 and 耘碩 address and phone members
                ' come in sets of four: Der at 1419 to 1422, Jap at 1426 to 1429, and Eng at 1431
                ' to 1434.
                Call SetValue(1406, 印工_複製工單_最近工單填入_工單備註, mDC11)
                Call SetValue(1405, 印工_複製工單_最近工單填入_規格描述, mDC11)
                Call SetValue(1407, 印工_複製工單_包括_訂單號碼, mDC11)
                Call SetValue(1408, 印工_紙張_寬鬆扣庫存, mDC11)
                Call SetValue(1409, 印工_本機_裁刀專用, mDC11)
                Call SetValue(1410, 印工_連動尺寸_成品付印來紙, mDC11)
                Call SetValue(1411, 印工_工單_允許直接紙齊, mDC11)
                Call SetValue(1413, 印工_現場_允許改數量, mDC11)
                Call SetValue(1412, 印工_現場_允許調別台, mDC11)
                Call SetValue(1414, 印工_工單_啟用墨到標記, mDC11)
                Call SetValue(1415, 印工_估價單_字體, mDC11)
                Call SetValue(1416, 印工_工單_啟用客戶工號, mDC11)
                Call SetValue(1417, 印工_工單_出貨時提醒未完工, mDC11)
                Call SetValue(1418, 印工_紙張數量_張數, mDC11)
                Call SetValue(1419, 印工_估價單_哲興_DerAdr, mDC11)
                Call SetValue(1420, 印工_估價單_哲興_DerTel, mDC11)
                Call SetValue(1421, 印工_估價單_耘碩_DerAdr, mDC11)
                Call SetValue(1422, 印工_估價單_耘碩_DerTel, mDC11)
                Call SetValue(1423, 印工_現場_使用畫面2, mDC11)
                Call SetValue(1424, 印工_工單_簡化印刷完工, mDC11)
                Call SetValue(1425, 印工_工單_搜尋筆數, mDC11)
                Call SetValue(1426, 印工_估價單_哲興_JapAdr, mDC11)
                Call SetValue(1427, 印工_估價單_哲興_JapTel, mDC11)
                Call SetValue(1428, 印工_估價單_耘碩_JapAdr, mDC11)
                Call SetValue(1429, 印工_估價單_耘碩_JapTel, mDC11)
                Call SetValue(1430, 印工_不記帳的製程, mDC11)
                Call SetValue(1431, 印工_估價單_哲興_EngAdr, mDC11)
                Call SetValue(1432, 印工_估價單_哲興_EngTel, mDC11)
                Call SetValue(1433, 印工_估價單_耘碩_EngAdr, mDC11)
                Call SetValue(1434, 印工_估價單_耘碩_EngTel, mDC11)
                Call SetValue(1435, 印工_複製工單_跳過_留版記錄, mDC11)
                Call SetValue(1436, 印工_開立工單_鎖定_稅別, mDC11)

                ' The 東莞_運行_ switches take keys 1501, 1502, 1503 and 1506.
                Call SetValue(1501, 東莞_運行_啟用連續記錄修改, mDC11)
                Call SetValue(1502, 東莞_運行_啟用安全模式, mDC11)
                Call SetValue(1503, 東莞_運行_啟用訂單總額, mDC11)
                Call SetValue(1506, 東莞_運行_啟用現場完工, mDC11)
                ' Each 東莞_制程NN_ member maps to 1510 plus NN, for example 制程05 to 1515 and 制程14 to
                ' 1524. The matching 東莞_帶出NN_ member further down uses 1540 plus NN.
                Call SetValue(1511, 東莞_制程01_面紙, mDC11)
                Call SetValue(1512, 東莞_制程02_底紙, mDC11)
                Call SetValue(1513, 東莞_制程03_膠片, mDC11)
                Call SetValue(1514, 東莞_制程04_坑紙, mDC11)
                Call SetValue(1515, 東莞_制程05_正面印刷, mDC11)
                Call SetValue(1516, 東莞_制程06_背面印刷, mDC11)
                Call SetValue(1517, 東莞_制程07_正面上光, mDC11)
                Call SetValue(1518, 東莞_制程08_背面上光, mDC11)
                Call SetValue(1519, 東莞_制程09_裱紙, mDC11)
                Call SetValue(1520, 東莞_制程10_軋盒, mDC11)
                Call SetValue(1521, 東莞_制程11_外發, mDC11)
                Call SetValue(1522, 東莞_制程12_腹膜, mDC11)
                Call SetValue(1523, 東莞_制程13_燙印, mDC11)
                Call SetValue(1524, 東莞_制程14_擊凸, mDC11)

                ' The exchange-rate members take 1530 to 1533 for indexes 0 to 3. Index 4 uses
                ' 1538, because 1534 to 1537 belong to the FTP members that follow.
                Call SetValue(1530, 東莞_中心匯率0_RMB, mDC11)
                Call SetValue(1531, 東莞_中心匯率1_USD, mDC11)
                Call SetValue(1532, 東莞_中心匯率2_HKD, mDC11)
                Call SetValue(1533, 東莞_中心匯率3_TWD, mDC11)
                Call SetValue(1538, 東莞_中心匯率4_VND, mDC11)

                ' The four FTP members take keys 1534 to 1537.
                Call SetValue(1534, 東莞_FTP圖庫_1FTP, mDC11)
                Call SetValue(1535, 東莞_FTP圖庫_2Acc, mDC11)
                Call SetValue(1536, 東莞_FTP圖庫_Pass, mDC11)
                Call SetValue(1537, 東莞_FTP圖庫_Port, mDC11)

                ' 東莞_帶出NN_ maps to 1540 plus NN, so 帶出01 is 1541 and 帶出14 is 1554, parallel to the
                ' 制程 block.
                Call SetValue(1541, 東莞_帶出01_面紙, mDC11)
                Call SetValue(1542, 東莞_帶出02_底紙, mDC11)
                Call SetValue(1543, 東莞_帶出03_膠片, mDC11)
                Call SetValue(1544, 東莞_帶出04_坑紙, mDC11)
                Call SetValue(1545, 東莞_帶出05_正印, mDC11)
                Call SetValue(1546, 東莞_帶出06_背印, mDC11)
                Call SetValue(1547, 東莞_帶出07_正光, mDC11)
                Call SetValue(1548, 東莞_帶出08_背光, mDC11)
                Call SetValue(1549, 東莞_帶出09_裱紙, mDC11)
                Call SetValue(1550, 東莞_帶出10_軋盒, mDC11)
                Call SetValue(1551, 東莞_帶出11_外發, mDC11)
                Call SetValue(1552, 東莞_帶出12_腹膜, mDC11)
                Call SetValue(1553, 東莞_帶出13_燙印, mDC11)
                Call SetValue(1554, 東莞_帶出14_擊凸, mDC11)

                ' 東莞_視窗01 to 07 map to 1561 to 1567, which is 1560 plus the window number.
                Call SetValue(1561, 東莞_視窗01_產品, mDC11)
                Call SetValue(1562, 東莞_視窗02_配件, mDC11)
                Call SetValue(1563, 東莞_視窗03_訂單, mDC11)
                Call SetValue(1564, 東莞_視窗04_待購, mDC11)
                Call SetValue(1565, 東莞_視窗05_待審, mDC11)
                Call SetValue(1566, 東莞_視窗06_待發, mDC11)
                Call SetValue(1567, 東莞_視窗07_已發, mDC11)

                ' For the 東莞_視窗B members, the key is 1500 plus the three digits after B. For
                ' example, B111 gives 1611 and B125 gives 1625. The three blocks of fifteen start
                ' at B111, B141 and B171.
                Call SetValue(1611, 東莞_視窗B111待排製版, mDC11)
                Call SetValue(1612, 東莞_視窗B112待排裁纸, mDC11)
                Call SetValue(1613, 東莞_視窗B113待排印刷, mDC11)
                Call SetValue(1614, 東莞_視窗B114待排上光, mDC11)
                Call SetValue(1615, 東莞_視窗B115待排燙金, mDC11)
                Call SetValue(1616, 東莞_視窗B116待排轧盒, mDC11)
                Call SetValue(1617, 東莞_視窗B117待排裱紙, mDC11)
                Call SetValue(1618, 東莞_視窗B118待排裁工, mDC11)
                Call SetValue(1619, 東莞_視窗B119待排腹膜, mDC11)
                Call SetValue(1620, 東莞_視窗B120待排击凸, mDC11)
                Call SetValue(1621, 東莞_視窗B121待排压纹, mDC11)
                Call SetValue(1622, 東莞_視窗B122待排打纸, mDC11)
                Call SetValue(1623, 東莞_視窗B123待排全检, mDC11)
                Call SetValue(1624, 東莞_視窗B124待排组装, mDC11)
                Call SetValue(1625, 東莞_視窗B125待排其他, mDC11)

                ' The second block of fifteen: B141 to B155 give keys 1641 to 1655.
                Call SetValue(1641, 東莞_視窗B141已排製版, mDC11)
                Call SetValue(1642, 東莞_視窗B142已排裁纸, mDC11)
                Call SetValue(1643, 東莞_視窗B143已排印刷, mDC11)
                Call SetValue(1644, 東莞_視窗B144已排上光, mDC11)
                Call SetValue(1645, 東莞_視窗B145已排燙金, mDC11)
                Call SetValue(1646, 東莞_視窗B146已排轧盒, mDC11)
                Call SetValue(1647, 東莞_視窗B147已排裱紙, mDC11)
                Call SetValue(1648, 東莞_視窗B148已排裁工, mDC11)
                Call SetValue(1649, 東莞_視窗B149已排腹膜, mDC11)
                Call SetValue(1650, 東莞_視窗B150已排击凸, mDC11)
                Call SetValue(1651, 東莞_視窗B151已排压纹, mDC11)
                Call SetValue(1652, 東莞_視窗B152已排打纸, mDC11)
                Call SetValue(1653, 東莞_視窗B153已排全检, mDC11)
                Call SetValue(1654, 東莞_視窗B154已排组装, mDC11)
                Call SetValue(1655, 東莞_視窗B155已排其他, mDC11)

                ' The third block of fifteen: B171 to B185 give keys 1671 to 1685.
                Call SetValue(1671, 東莞_視窗B171現場製版, mDC11)
                Call SetValue(1672, 東莞_視窗B172現場裁纸, mDC11)
                Call SetValue(1673, 東莞_視窗B173現場印刷, mDC11)
                Call SetValue(1674, 東莞_視窗B174現場上光, mDC11)
                Call SetValue(1675, 東莞_視窗B175現場燙金, mDC11)
                Call SetValue(1676, 東莞_視窗B176現場轧盒, mDC11)
                Call SetValue(1677, 東莞_視窗B177現場裱紙, mDC11)
                Call SetValue(1678, 東莞_視窗B178現場裁工, mDC11)
                Call SetValue(1679, 東莞_視窗B179現場腹膜, mDC11)
                Call SetValue(1680, 東莞_視窗B180現場击凸, mDC11)
                Call SetValue(1681, 東莞_視窗B181現場压纹, mDC11)
                Call SetValue(1682, 東莞_視窗B182現場打纸, mDC11)
                Call SetValue(1683, 東莞_視窗B183現場全检, mDC11)
                Call SetValue(1684, 東莞_視窗B184現場组装, mDC11)
                Call SetValue(1685, 東莞_視窗B185現場其他, mDC11)

                ' The shipping-label formats 1 to 5 map to 1570 plus the format number.
                Call SetValue(1571, 東莞_出貨標籤_格式1, mDC11)
                Call SetValue(1572, 東莞_出貨標籤_格式2, mDC11)
                Call SetValue(1573, 東莞_出貨標籤_格式3, mDC11)
                Call SetValue(1574, 東莞_出貨標籤_格式4, mDC11)
                Call SetValue(1575, 東莞_出貨標籤_格式5, mDC11)

                ' The remaining 東莞_ members use 1581 to 1584, 1592 and 1593.
                Call SetValue(1581, 東莞_工單_打印份數, mDC11)
                Call SetValue(1582, 東莞_製程備註_採購, mDC11)
                Call SetValue(1583, 東莞_製程備註_組裝, mDC11)
                Call SetValue(1584, 東莞_滾班遺漏_通知, mDC11)
                Call SetValue(1592, 東莞_現場完工_自動入庫, mDC11)
                Call SetValue(1593, 東莞_付款明細_同價改色, mDC11)

                ' The 紙箱_ members take keys 1801 to 1805 in order.
                Call SetValue(1801, 紙箱_尺寸單位, mDC11)
                Call SetValue(1802, 紙箱_面積係數, mDC11)
                Call SetValue(1803, 紙箱_數量係數, mDC11)
                Call SetValue(1804, 紙箱_客戶貴賓, mDC11)
                Call SetValue(1805, 紙箱_長大於寬, mDC11)

                ' The 參數_A members mostly use 2101 to 2108. Five were given keys from the 216x
                ' range (2162 to 2166) and are listed beside related members instead of at the
                ' end.
                Call SetValue(2101, 參數_A0公司代號, mDC11)
                Call SetValue(2162, 參數_A1公司統編, mDC11)
                Call SetValue(2102, 參數_A1公司名稱, mDC11)
                Call SetValue(2165, 參數_A1第二名稱, mDC11)
                Call SetValue(2103, 參數_A2公司電話, mDC11)
                Call SetValue(2104, 參數_A3傳真電話, mDC11)
                Call SetValue(2105, 參數_A4郵遞區號, mDC11)
                Call SetValue(2106, 參數_A5公司地址, mDC11)
                Call SetValue(2107, 參數_A6電子信箱, mDC11)
                Call SetValue(2108, 參數_A7公司網址, mDC11)
                Call SetValue(2163, 參數_A8公司x經度, mDC11)
                Call SetValue(2164, 參數_A8公司y緯度, mDC11)
                Call SetValue(2166, 參數_A9出貨編碼, mDC11)

                ' The 參數_B members use 2109 to 2117. The B6 帳單格式 member uses 2161. 參數_B9圖檔路徑
                ' (2117) is read again below as the fallback picture folder.
                Call SetValue(2109, 參數_B1尺寸單位, mDC11)
                Call SetValue(2110, 參數_B2營業稅率, mDC11)
                Call SetValue(2111, 參數_B3標準規格, mDC11)
                Call SetValue(2112, 參數_B4變更單位, mDC11)
                Call SetValue(2113, 參數_B5裝訂紙類, mDC11)
                Call SetValue(2161, 參數_B6帳單格式, mDC11)
                Call SetValue(2114, 參數_B6帳單前帳, mDC11)
                Call SetValue(2115, 參數_B7帳單備註, mDC11)
                Call SetValue(2116, 參數_B8臨時牌價, mDC11)
                Call SetValue(2117, 參數_B9圖檔路徑, mDC11)

                ' The 參數_C members run 2118 to 2125 in order. Key = 2117 + n, so C1 is 2118 and C8
                ' is 2125.
                Call SetValue(2118, 參數_C1基本數量, mDC11)
                Call SetValue(2119, 參數_C2加工放損, mDC11)
                Call SetValue(2120, 參數_C3單面放損, mDC11)
                Call SetValue(2121, 參數_C4雙面放損, mDC11)
                Call SetValue(2122, 參數_C5續放比率, mDC11)
                Call SetValue(2123, 參數_C6捨個位數, mDC11)
                Call SetValue(2124, 參數_C7午休時間, mDC11)
                Call SetValue(2125, 參數_C8午休結束, mDC11)

                ' The 參數_D members map D1 to D5 onto 2126 to 2130.
                Call SetValue(2126, 參數_D1啟用權限, mDC11)
                Call SetValue(2127, 參數_D2隱藏功能, mDC11)
                Call SetValue(2128, 參數_D3單一密碼, mDC11)
                Call SetValue(2129, 參數_D4密碼長度, mDC11)
                Call SetValue(2130, 參數_D5密碼原則, mDC11)

                ' The 參數A_E members map E1 to E5 onto 2131 to 2135.
                Call SetValue(2131, 參數A_E1決算幣別, mDC11)
                Call SetValue(2132, 參數A_E2合版幣別, mDC11)
                Call SetValue(2133, 參數A_E3業務分組, mDC11)
                Call SetValue(2134, 參數A_E4免運費金額, mDC11)
                Call SetValue(2135, 參數A_E5免運費大圖, mDC11)

                ' The 參數A_F members map F1 to F6 onto 2136 to 2141.
                Call SetValue(2136, 參數A_F1待開資料夾, mDC11)
                Call SetValue(2137, 參數A_F2已開資料夾, mDC11)
                Call SetValue(2138, 參數A_F3問題資料夾, mDC11)
                Call SetValue(2139, 參數A_F4待開Excel資料夾, mDC11)
                Call SetValue(2140, 參數A_F5已開Excel資料夾, mDC11)
                Call SetValue(2141, 參數A_F6檔案客戶代號, mDC11)

                ' 參數A_Gn maps to 2141 plus n, so G1 is 2142 and G9 is 2150.
                Call SetValue(2142, 參數A_G1產品自定1, mDC11)
                Call SetValue(2143, 參數A_G2產品自定2, mDC11)
                Call SetValue(2144, 參數A_G3產品自定3, mDC11)
                Call SetValue(2145, 參數A_G4產品自定4, mDC11)
                Call SetValue(2146, 參數A_G5產品自定5, mDC11)
                Call SetValue(2147, 參數A_G6產品自定6, mDC11)
                Call SetValue(2148, 參數A_G7產品自定7, mDC11)
                Call SetValue(2149, 參數A_G8產品自定8, mDC11)
                Call SetValue(2150, 參數A_G9產品自定9, mDC11)

                ' 參數A_Hn maps to 2150 plus n. The multiplier number in each member name is one
                ' higher than its H index.
                Call SetValue(2151, 參數A_H1合版倍率2, mDC11)
                Call SetValue(2152, 參數A_H2合版倍率3, mDC11)
                Call SetValue(2153, 參數A_H3合版倍率4, mDC11)
                Call SetValue(2154, 參數A_H4合版倍率5, mDC11)
                Call SetValue(2155, 參數A_H5合版倍率6, mDC11)

                ' The 參數A_I members take keys 2156 to 2158.
                Call SetValue(2156, 參數A_I1採購備註, mDC11)
                Call SetValue(2157, 參數A_I2估價備註, mDC11)
                Call SetValue(2158, 參數A_I3公版URL, mDC11)

                ' These two pricing switches take 2159 and 2160. That makes the 21xx keys
                ' continuous up to 2166 once the A-block members listed earlier are counted.
                Call SetValue(2159, 參數_C2加工放損列入計價, mDC11)
                Call SetValue(2160, 參數_C3印刷放損列入計價, mDC11)

                ' The 發票_ members take keys 2221 to 2224.
                Call SetValue(2222, 發票_三收_上邊界, mDC11)
                Call SetValue(2221, 發票_三收_印表機, mDC11)
                Call SetValue(2223, 發票_套表_印表機, mDC11)
                Call SetValue(2224, 發票_套表_上邊界, mDC11)

                ' The 薪資_百率_ members take 2301 to 2306 in an order different from their keys. The
                ' remaining 薪資_ members continue from 2307 upward.
                Call SetValue(2306, 薪資_百率_平均眷口人數, mDC11)
                Call SetValue(2305, 薪資_百率_健康保險費率, mDC11)
                Call SetValue(2302, 薪資_百率_普通保險費率, mDC11)
                Call SetValue(2301, 薪資_百率_勞退提撥比率, mDC11)
                Call SetValue(2303, 薪資_百率_就業保險費率, mDC11)
                Call SetValue(2304, 薪資_百率_職災保險費率, mDC11)
                Call SetValue(2307, 薪資_刷卡_晶片卡碼數, mDC11)
                Call SetValue(2308, 薪資_刷卡_全勤獎策略, mDC11)
                Call SetValue(2309, 薪資_刷卡_取用上班別, mDC11)
                Call SetValue(2311, 薪資_遲到_分鐘開扣, mDC11)
                Call SetValue(2312, 薪資_遲到_扣薪方法, mDC11)
                Call SetValue(2314, 薪資_遲到_扣薪金額, mDC11)
                Call SetValue(2315, 薪資_每月_第1天日期, mDC11)
                Call SetValue(2316, 薪資_特休_年資算法, mDC11)
                Call SetValue(2317, 薪資_自動_員工代號, mDC11)
                Call SetValue(2318, 薪資_不給全勤_員工代號, mDC11)
                Call SetValue(2321, 薪資_加班_分鐘開計, mDC11)
                Call SetValue(2323, 薪資_例假_例假定義, mDC11)
                Call SetValue(2324, 薪資_加班_倍率1, mDC11)
                Call SetValue(2325, 薪資_加班_倍率2, mDC11)
                Call SetValue(2326, 薪資_加班_倍率3, mDC11)
                ' The 扣繳 and 津貼 column members share one key range. 津貼1 to 7 are 2330 to 2336, 扣繳5
                ' to 7 are 2337 to 2339, 津貼8 is 2340 and 扣繳8 is 2341.
                Call SetValue(2337, 薪資_欄位_扣繳5, mDC11)
                Call SetValue(2338, 薪資_欄位_扣繳6, mDC11)
                Call SetValue(2339, 薪資_欄位_扣繳7, mDC11)
                Call SetValue(2341, 薪資_欄位_扣繳8, mDC11)
                ' The 津貼 column members: 2330 to 2336, then 2340 for 津貼8.
                Call SetValue(2330, 薪資_欄位_津貼1, mDC11)
                Call SetValue(2331, 薪資_欄位_津貼2, mDC11)
                Call SetValue(2332, 薪資_欄位_津貼3, mDC11)
                Call SetValue(2333, 薪資_欄位_津貼4, mDC11)
                Call SetValue(2334, 薪資_欄位_津貼5, mDC11)
                Call SetValue(2335, 薪資_欄位_津貼6, mDC11)
                Call SetValue(2336, 薪資_欄位_津貼7, mDC11)
                Call SetValue(2340, 薪資_欄位_津貼8, mDC11)
                ' The 計入加班費_ members take 2350 for 全勤 and 2350 plus n for 津貼n.
                Call SetValue(2350, 薪資_計入加班費_全勤, mDC11)
                Call SetValue(2351, 薪資_計入加班費_津貼1, mDC11)
                Call SetValue(2352, 薪資_計入加班費_津貼2, mDC11)
                Call SetValue(2353, 薪資_計入加班費_津貼3, mDC11)
                Call SetValue(2354, 薪資_計入加班費_津貼4, mDC11)

                ' 合版_An maps to 2400 plus n, so A1 is 2401 and A8 is 2408.
                Call SetValue(2401, 合版_A1待傳出資料夾, mDC11)
                Call SetValue(2402, 合版_A2已傳出資料夾, mDC11)
                Call SetValue(2403, 合版_A3擱置資料夾, mDC11)
                Call SetValue(2404, 合版_A4急件比率, mDC11)
                Call SetValue(2405, 合版_A5急件配件, mDC11)
                Call SetValue(2406, 合版_A6急件加工, mDC11)
                Call SetValue(2407, 合版_A7託運資料夾, mDC11)
                Call SetValue(2408, 合版_A8排除送貨方式, mDC11)

                ' Runs once, after every SetValue call. Whatever changes the calls left on rows
                ' tracked by mDC11 are sent to the database together. None are written before this
                ' point, and an exception inside the block leaves them unsent.
                .SubmitChanges()
            End With
        End Using

        ' This runs after the context is disposed. It uses the member value as it stands once all
        ' the SetValue calls have run. For example, with ss本機圖檔位置 set to Nothing, the path becomes
        ' 參數_B9圖檔路徑, while any non-empty argument replaces it.
        If String.IsNullOrEmpty(ss本機圖檔位置) Then
            TOP_圖檔位置Path = Me.參數_B9圖檔路徑
        Else
            TOP_圖檔位置Path = ss本機圖檔位置
        End If

        ' An empty or Nothing path gives False without touching the file system. Otherwise the
        ' flag is whatever DirectoryExists reports for that path at this moment; it is not checked
        ' again later.
        If String.IsNullOrEmpty(TOP_圖檔位置Path) Then
            TOP_圖檔位置Exists = False
        Else
            TOP_圖檔位置Exists = My.Computer.FileSystem.DirectoryExists(TOP_圖檔位置Path)
        End If

        ' Uses the same rule as the picture folder: an empty or Nothing argument falls back to
        ' 其他_報表檔資料夾, and any other string is used as given.
        If String.IsNullOrEmpty(ss本機報表位置) Then
            TOP_報表位置Path = Me.其他_報表檔資料夾
        Else
            TOP_報表位置Path = ss本機報表位置
        End If

        ' The report-folder flag is derived the same way: False when the resolved path is empty,
        ' otherwise the DirectoryExists result at the time of this call.
        If String.IsNullOrEmpty(TOP_報表位置Path) Then
            TOP_報表位置Exists = False
        Else
            TOP_報表位置Exists = My.Computer.FileSystem.DirectoryExists(TOP_報表位置Path)
        End If
    End Sub

End Class
