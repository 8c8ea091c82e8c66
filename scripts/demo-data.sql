-- Demo rows for a run on this machine (scripts/start.sh loads them into 華山彩印 through the SQL Server stand-in).
-- Each INSERT adds its row only when it is not there yet, so the file can be loaded at every start.
-- Customer DEMO01 / password 1234; uploads go to ftp://127.0.0.1 (pyftpdlib user demo / demo);
-- template pictures come from http://127.0.0.1:8000/ (python3 -m http.server).

INSERT INTO [dbo].[XL1客戶等級] ([價格序號], [等級代碼], [等級名稱], [是否會員], [加工免費], [啟用等級], [啟用超額], [超額提醒], [超額鎖定], [提醒文字], [出貨備註], [順序])
SELECT 1, N'DM', N'一般客戶', 0, 0, 1, 0, 0, 0, N'', N'', 1
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[XL1客戶等級] WHERE [等級代碼] = N'DM')
GO
INSERT INTO [POrder].[SS送貨方式] ([名稱], [送貨地點], [收款], [單獨打包], [運費到付], [順序], [停用])
SELECT N'宅配', 0, 0, 0, 0, 1, 0 WHERE NOT EXISTS (SELECT 1 FROM [POrder].[SS送貨方式] WHERE [名稱] = N'宅配')
GO
INSERT INTO [POrder].[SS送貨方式] ([名稱], [送貨地點], [收款], [單獨打包], [運費到付], [順序], [停用])
SELECT N'自取', 1, 0, 0, 0, 2, 0 WHERE NOT EXISTS (SELECT 1 FROM [POrder].[SS送貨方式] WHERE [名稱] = N'自取')
GO
INSERT INTO [POrder].[SS送貨方式] ([名稱], [送貨地點], [收款], [單獨打包], [運費到付], [順序], [停用])
SELECT N'代寄', 0, 0, 0, 0, 3, 0 WHERE NOT EXISTS (SELECT 1 FROM [POrder].[SS送貨方式] WHERE [名稱] = N'代寄')
GO
INSERT INTO [dbo].[X11客戶資料] ([客戶代號], [客戶簡稱], [客戶寶號], [電話], [接洽人員], [郵遞區號], [縣市鄉鎮], [公司地址],
    [營業稅別], [帳款幣別], [結帳方式], [營業稅率], [客戶等級], [送貨方式], [檔名前導], [查貨密碼], [傳檔網址], [傳檔帳號], [傳檔密碼], [大圖人員])
SELECT 'DEMO01', N'示範客戶', N'示範客戶有限公司', '02-1234-5678', N'王小明', '100', N'台北市中正區', N'重慶南路一段1號',
    1, 0, 2, 0.05, (SELECT MIN([序]) FROM [dbo].[XL1客戶等級] WHERE [等級代碼] = N'DM'),
    (SELECT MIN([序號]) FROM [POrder].[SS送貨方式] WHERE [名稱] = N'宅配'), N'D', '1234', N'ftp://127.0.0.1', 'demo', 'demo', 0
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[X11客戶資料] WHERE [客戶代號] = 'DEMO01')
GO
INSERT INTO [dbo].[X12送貨地點] ([客戶代號], [稱呼], [簡稱], [電話], [接洽人], [郵遞區號], [縣市鄉鎮], [送貨地址], [順序])
SELECT 'DEMO01', N'示範客戶門市', N'門市', '02-8765-4321', N'李小華', '100', N'台北市中正區', N'博愛路2號', 1
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[X12送貨地點] WHERE [客戶代號] = 'DEMO01' AND [簡稱] = N'門市')
GO
INSERT INTO [Account].[收款明細] ([客戶代號], [收款日期], [金額], [備註])
SELECT N'DEMO01', GETDATE(), 5000, N'示範預收' WHERE NOT EXISTS (SELECT 1 FROM [Account].[收款明細] WHERE [客戶代號] = N'DEMO01')
GO
INSERT INTO [dbo].[X31郵遞區號縣市] ([縣市]) SELECT N'台北市' WHERE NOT EXISTS (SELECT 1 FROM [dbo].[X31郵遞區號縣市] WHERE [縣市] = N'台北市')
GO
INSERT INTO [dbo].[X32郵遞區號鄉鎮] ([郵遞區號], [縣市], [鄉鎮]) SELECT N'100', N'台北市', N'中正區' WHERE NOT EXISTS (SELECT 1 FROM [dbo].[X32郵遞區號鄉鎮] WHERE [郵遞區號] = N'100')
GO
-- 2158: base URL of the template pictures; 1094: their extension; 2132: currency of the gang-run prices (2 = 台幣)
INSERT INTO [VPublic].[系統設定] ([序號], [資料]) SELECT 2158, N'http://127.0.0.1:8000/' WHERE NOT EXISTS (SELECT 1 FROM [VPublic].[系統設定] WHERE [序號] = 2158)
GO
INSERT INTO [VPublic].[系統設定] ([序號], [資料]) SELECT 1094, N'jpg' WHERE NOT EXISTS (SELECT 1 FROM [VPublic].[系統設定] WHERE [序號] = 1094)
GO
INSERT INTO [VPublic].[系統設定] ([序號], [資料]) SELECT 2132, N'0' WHERE NOT EXISTS (SELECT 1 FROM [VPublic].[系統設定] WHERE [序號] = 2132)
GO
-- a finished good the customer can buy (A21採購商品材料Form): on sale, tier-1 price 120, base price 100
INSERT INTO [Stock].[M1商品材料] ([料號], [品名規格], [單位], [備註], [上架], [可銷售], [單價1], [基本價1])
SELECT N'P001', N'名片收納盒', N'個', N'示範商品', 1, 1, 120, 100 WHERE NOT EXISTS (SELECT 1 FROM [Stock].[M1商品材料] WHERE [料號] = N'P001')
GO
-- a small gang-run catalog for the rename/order dialog (A12華山傳檔更名Form): group 名片 > main level 一般名片
-- (PA1主分類: sold by 盒, price table 單價, printed) > product 銅版紙300磅 (PA2合版產品, file code M) with prices for
-- 1, 2 and 5 boxes (PA3合版價格, tier 1: one side Pa1, both sides Pb1, base price Pc1)
-- The group carries a PA1主分類 row too (大圖 0, 公版 0): PP印品.大圖/公版 are parent(PA1_PP) values, and the order
-- dialog's group list (A11: bs 發佈 Filter "大圖 = 0") shows only nodes that have one.
INSERT INTO [dbo].[PP印品分類] ([項目], [資料型態], [停用], [階層], [父階層], [Order])
SELECT N'名片', 0, 0, N'/1/', N'/', 1 WHERE NOT EXISTS (SELECT 1 FROM [dbo].[PP印品分類] WHERE [階層] = N'/1/')
GO
INSERT INTO [dbo].[PP印品分類] ([項目], [資料型態], [停用], [階層], [父階層], [Order])
SELECT N'一般名片', 0, 0, N'/1/1/', N'/1/', 1 WHERE NOT EXISTS (SELECT 1 FROM [dbo].[PP印品分類] WHERE [階層] = N'/1/1/')
GO
INSERT INTO [dbo].[PP印品分類] ([項目], [資料型態], [停用], [階層], [父階層], [Order])
SELECT N'銅版紙300磅', 0, 0, N'/1/1/1/', N'/1/1/', 1 WHERE NOT EXISTS (SELECT 1 FROM [dbo].[PP印品分類] WHERE [階層] = N'/1/1/1/')
GO
INSERT INTO [dbo].[PA1主分類] ([PP序號], [單位], [任意數量], [價格表], [價格區分], [類型], [免運費], [說明], [點數], [價格位數], [價格取捨], [公版], [大圖])
SELECT P.[序號], N'盒', 0, 0, 0, 0, 0, N'示範名片', 0, 0, 0, 0, 0 FROM [dbo].[PP印品分類] AS P
WHERE P.[階層] IN (N'/1/', N'/1/1/') AND NOT EXISTS (SELECT 1 FROM [dbo].[PA1主分類] AS A WHERE A.[PP序號] = P.[序號])
GO
INSERT INTO [dbo].[PA2合版產品] ([PP序號], [檔名代號], [計價參考], [說明], [免運費金額])
SELECT P.[序號], N'M', 0, N'銅版紙300磅', 0 FROM [dbo].[PP印品分類] AS P
WHERE P.[階層] = N'/1/1/1/' AND NOT EXISTS (SELECT 1 FROM [dbo].[PA2合版產品] AS A WHERE A.[PP序號] = P.[序號])
GO
INSERT INTO [dbo].[PA3合版價格] ([PP序號], [數量], [Pa1], [Pb1], [Pc1])
SELECT P.[序號], 1, 300, 500, 300 FROM [dbo].[PP印品分類] AS P
WHERE P.[階層] = N'/1/1/1/' AND NOT EXISTS (SELECT 1 FROM [dbo].[PA3合版價格] AS A WHERE A.[PP序號] = P.[序號] AND A.[數量] = 1)
GO
INSERT INTO [dbo].[PA3合版價格] ([PP序號], [數量], [Pa1], [Pb1], [Pc1])
SELECT P.[序號], 2, 550, 900, 300 FROM [dbo].[PP印品分類] AS P
WHERE P.[階層] = N'/1/1/1/' AND NOT EXISTS (SELECT 1 FROM [dbo].[PA3合版價格] AS A WHERE A.[PP序號] = P.[序號] AND A.[數量] = 2)
GO
INSERT INTO [dbo].[PA3合版價格] ([PP序號], [數量], [Pa1], [Pb1], [Pc1])
SELECT P.[序號], 5, 1200, 2000, 300 FROM [dbo].[PP印品分類] AS P
WHERE P.[階層] = N'/1/1/1/' AND NOT EXISTS (SELECT 1 FROM [dbo].[PA3合版價格] AS A WHERE A.[PP序號] = P.[序號] AND A.[數量] = 5)
GO
-- a shipment of this month for DEMO01 (S02出貨記錄Form lists the month's shipments by 應收月份, yyMM)
INSERT INTO [POrder].[S1出貨單] ([客戶代號], [出貨日期], [出貨時間], [送貨方式], [送貨簽單], [出貨進度], [折讓], [代收金額], [代收處理], [手續費], [已列印], [稅率], [收件人], [應收月份])
SELECT 'DEMO01', GETDATE(), '10:00', 0, 0, 0, 0, 0, 0, 0, 0, 0.05, N'示範收件人', RIGHT(CONVERT(char(6), GETDATE(), 112), 4)
WHERE NOT EXISTS (SELECT 1 FROM [POrder].[S1出貨單] WHERE [客戶代號] = 'DEMO01' AND [收件人] = N'示範收件人' AND [應收月份] = RIGHT(CONVERT(char(6), GETDATE(), 112), 4))
GO
