-- Database schema of the program (SQL Server, T-SQL), loaded through the SQL Server stand-in (stubs/SqlServer).
-- One database (華山彩印 / 崇源彩印); batches separated by GO.
-- Tables: every table and view that a LINQ to SQL mapping, a typed-DataSet TableAdapter or SQL text of
-- 001_frmA1, 003_OK and 002_TELRAREL names, with the union of the columns the mappings use (widest type where
-- mappings differ; identity and primary keys as the mappings say). Views whose definition cannot be worked out
-- from the code stand as tables (marked). Routines: those the code calls, bodies worked out from the callers.
-- No data rows.

-- ===== Schemas (dbo exists already) =====

CREATE SCHEMA [Acc32]
GO

CREATE SCHEMA [Account]
GO

CREATE SCHEMA [Box]
GO

CREATE SCHEMA [East]
GO

CREATE SCHEMA [Gra]
GO

CREATE SCHEMA [POrder]
GO

CREATE SCHEMA [PWork]
GO

CREATE SCHEMA [Paper]
GO

CREATE SCHEMA [Sender]
GO

CREATE SCHEMA [Stock]
GO

CREATE SCHEMA [Tax]
GO

CREATE SCHEMA [VPublic]
GO

CREATE SCHEMA [Wag]
GO


-- ===== Tables (columns: union of the LINQ to SQL mappings and TableAdapter SQL) =====

CREATE TABLE [dbo].[B0A製程科目] (
    [製程序號] int IDENTITY(1,1) NOT NULL,
    [製程順序] int NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [計價公式] tinyint NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商分類] nvarchar(8) NULL,
    [進度管理] bit NOT NULL,
    [折數依據] tinyint NOT NULL,
    [工作說明] nvarchar(MAX) NULL,
    [請款備註] nvarchar(MAX) NULL,
    [指送地點] nvarchar(200) NULL,
    [預設廠商] nvarchar(8) NULL,
    CONSTRAINT [PK_B0A製程科目] PRIMARY KEY ([製程序號])
)
GO

CREATE TABLE [dbo].[B0B1估價另計] (
    [序] int IDENTITY(1,1) NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [項目] nvarchar(50) NULL,
    [摘要] nvarchar(50) NULL,
    [單價] smallmoney NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    CONSTRAINT [PK_B0B1估價另計] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B0B2估價合版] (
    [估價編號] varchar(12) NOT NULL,
    [送貨地址] tinyint NOT NULL,
    [貨運公司] int NOT NULL,
    [送貨方式] nvarchar(50) NULL,
    CONSTRAINT [PK_B0B2估價合版] PRIMARY KEY ([估價編號])
)
GO

CREATE TABLE [dbo].[B0B估價編號] (
    [估價編號] varchar(12) NOT NULL,
    [估價日期] smalldatetime NOT NULL,
    [客戶代號] nvarchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [業務姓名] nvarchar(8) NULL,
    [分機號碼] nchar(4) NULL,
    [組別] nchar(1) NOT NULL DEFAULT (N''),
    [產品編號] nvarchar(50) NOT NULL,
    [品名名稱] nvarchar(100) NULL,
    [規格描述] nvarchar(200) NULL,
    [估價數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [估價單價] money NOT NULL,
    [估價金額] money NOT NULL,
    [成品規格] nvarchar(14) NULL,
    [成品尺寸] nvarchar(18) NULL,
    [有效期限] nvarchar(12) NULL,
    [估價備註] nvarchar(MAX) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [交易備註] nvarchar(MAX) NULL,
    [列印製程] bit NOT NULL,
    [列印摘要] bit NOT NULL,
    [列印數量] bit NOT NULL,
    [列印單價] bit NOT NULL,
    [列印金額] bit NOT NULL,
    [列印均價] bit NOT NULL,
    [列印合計] bit NOT NULL DEFAULT ((0)),
    [牌價等級] nvarchar(8) NOT NULL,
    [狀態] int NOT NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [已作廢] bit NOT NULL DEFAULT ((0)),
    [售價估] bit NOT NULL DEFAULT ((0)),
    [長mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [寬mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [高mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    [送貨方式] int NOT NULL DEFAULT ((0)),
    [X12序號] int NOT NULL DEFAULT ((0)),
    [已訂] bit NOT NULL DEFAULT ((0)),
    [出貨備註] nvarchar(200) NULL,
    [已印] bit NOT NULL DEFAULT ((0)),
    [產品型式] nvarchar(16) NULL,
    CONSTRAINT [PK_B0B估價編號] PRIMARY KEY ([估價編號])
)
GO

-- mappings differ, widest kept: 工單編號: varchar(12)/nvarchar(12); 工單日期: date/smalldatetime; 客戶代號: varchar(8)/nvarchar(8); 估價編號: varchar(12)/nvarchar(12); 出貨日期: date/smalldatetime; 訂單號碼: nvarchar(20)/nvarchar(14)
CREATE TABLE [dbo].[B0C工單編號] (
    [工單編號] nvarchar(12) NOT NULL,
    [工單類別] tinyint NOT NULL DEFAULT ((0)),
    [工單名稱] nvarchar(100) NULL,
    [工單日期] smalldatetime NOT NULL,
    [客戶代號] nvarchar(8) NULL,
    [組別] nchar(1) NOT NULL DEFAULT (N''),
    [業務] int NOT NULL DEFAULT ((0)),
    [工務] int NOT NULL DEFAULT ((0)),
    [未稅總額] money NOT NULL DEFAULT ((0)),
    [未稅成本] money NOT NULL DEFAULT ((0)),
    [未稅毛利] money NOT NULL DEFAULT ((0)),
    [未稅利率] decimal(5,2) NOT NULL DEFAULT ((0)),
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [付印時間] smalldatetime NULL,
    [付印數量] int NOT NULL DEFAULT ((0)),
    [看印人員] nvarchar(20) NULL,
    [印版來源] nvarchar(30) NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [估價編號] nvarchar(12) NULL,
    [狀態] int NOT NULL,
    [原始成本] money NULL,
    [開單成本] money NULL,
    [付款成本] money NULL,
    [出貨日期] smalldatetime NULL,
    [應收月份] char(4) NULL,
    [印版期限] tinyint NOT NULL DEFAULT ((0)),
    [刀模期限] tinyint NOT NULL DEFAULT ((0)),
    [訂單號碼] nvarchar(20) NULL,
    [應收稅別] tinyint NOT NULL DEFAULT ((0)),
    [應收稅率] decimal(5,2) NOT NULL DEFAULT ((0)),
    [付印數量s] nvarchar(100) NOT NULL DEFAULT (N''),
    [用版方式] nvarchar(20) NULL,
    [刀模方式] nvarchar(20) NULL,
    [印刷色樣] nvarchar(20) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [裝訂方式] nvarchar(50) NULL,
    [封面頁數] int NOT NULL DEFAULT ((0)),
    [彩色頁數] int NOT NULL DEFAULT ((0)),
    [雙色頁數] int NOT NULL DEFAULT ((0)),
    [單色頁數] int NOT NULL DEFAULT ((0)),
    [營業稅別] tinyint NOT NULL DEFAULT ((0)),
    [接洽人員] nvarchar(40) NULL,
    [業務姓名] nvarchar(8) NULL,
    [工務姓名] nvarchar(8) NULL,
    [品名名稱] nvarchar(60) NULL,
    [規格描述] nvarchar(120) NULL,
    [工單數量] int NOT NULL DEFAULT ((0)),
    [單位] nvarchar(4) NULL,
    [成品規格] nvarchar(14) NULL,
    [成品尺寸] nvarchar(18) NULL,
    [扉頁紙張序號] int NOT NULL DEFAULT ((0)),
    [請款備註] nvarchar(30) NULL,
    [估價備註] nvarchar(MAX) NULL,
    [排程備註] nvarchar(MAX) NULL,
    [交易備註] nvarchar(MAX) NULL,
    [列印明細] bit NOT NULL DEFAULT ((0)),
    [發票號碼] nvarchar(15) NULL,
    [出貨方式] nvarchar(8) NULL,
    [送貨稱呼] nvarchar(40) NULL,
    [送貨電話] nvarchar(32) NULL,
    [送貨接洽人] nvarchar(14) NULL,
    [郵遞區號] nvarchar(6) NULL,
    [縣市鄉鎮] nvarchar(12) NULL,
    [送貨地址] nvarchar(60) NULL,
    [送貨備註] nvarchar(MAX) NULL,
    [預交日期] smalldatetime NOT NULL DEFAULT (getdate()),
    [出貨數量] decimal(14,4) NOT NULL DEFAULT ((0)),
    [紙張來源] tinyint NOT NULL DEFAULT ((0)),
    [印後版務] nvarchar(8) NULL,
    [留版紀錄] nvarchar(MAX) NULL,
    [錯誤原因] nvarchar(MAX) NULL,
    [工單來源] nvarchar(12) NULL,
    [無版] bit NOT NULL DEFAULT ((0)),
    [墨客] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_B0C工單編號] PRIMARY KEY ([工單編號])
)
GO

-- mappings differ, widest kept: 銷售單價: money/decimal(14,4)
CREATE TABLE [dbo].[B1A一般牌價] (
    [一般序號] int IDENTITY(1,1) NOT NULL,
    [製程序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [銷售單價] decimal(19,4) NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_B1A一般牌價] PRIMARY KEY ([一般序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[B1A一般牌價V] (
    [一般序號] int NOT NULL,
    [製程序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [銷售單價] money NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [順序] int NULL,
    [價目序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [起始數量] decimal(14,4) NULL,
    [成本價] decimal(14,4) NULL,
    [異動日期] date NULL,
    [成本基本量] int NULL,
    [成本基本價] int NULL
)
GO

CREATE TABLE [dbo].[B1B估價一般明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9B序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [開單數量] int NOT NULL,
    [M1序號] int NOT NULL,
    CONSTRAINT [PK_B1B估價一般明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B1C工單一般明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9C序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [開單數量] int NOT NULL,
    [MO序號] int NOT NULL,
    [M1序號] int NOT NULL,
    CONSTRAINT [PK_B1C工單一般明細] PRIMARY KEY ([序])
)
GO

-- mappings differ, widest kept: 銷售基價: decimal(14,4)/smallmoney; 基本價: decimal(14,4)/smallmoney
CREATE TABLE [dbo].[B2A面積牌價] (
    [面積序號] int IDENTITY(1,1) NOT NULL,
    [製程序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [價別] tinyint NOT NULL,
    [單價依據] tinyint NOT NULL,
    [銷售基價] decimal(14,4) NOT NULL,
    [基本價] decimal(14,4) NOT NULL,
    [基本面積] decimal(14,4) NOT NULL,
    [順序] int NULL,
    [版費] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_B2A面積牌價] PRIMARY KEY ([面積序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[B2A面積牌價V] (
    [面積序號] int NOT NULL,
    [製程序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [價別] tinyint NOT NULL,
    [單價依據] tinyint NOT NULL,
    [銷售基價] smallmoney NOT NULL,
    [基本價] smallmoney NOT NULL,
    [基本面積] decimal(14,4) NOT NULL,
    [順序] int NULL,
    [價目序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [起始數量] decimal(14,4) NULL,
    [成本價] decimal(14,4) NULL,
    [異動日期] date NULL,
    [成本基本價] int NULL,
    [成本基本面積] decimal(14,4) NULL
)
GO

CREATE TABLE [dbo].[B2B估價面積明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9B序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [面積尺寸] nvarchar(18) NULL,
    [價別] tinyint NOT NULL,
    [單價依據] tinyint NOT NULL,
    [成本基價1] smallmoney NOT NULL,
    [成本基價2] smallmoney NOT NULL,
    [成本基價3] smallmoney NOT NULL,
    [參考基價] smallmoney NOT NULL,
    [基本價] smallmoney NOT NULL,
    [基本面積] decimal(14,4) NOT NULL,
    [開單數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    CONSTRAINT [PK_B2B估價面積明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B2C工單面積明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9C序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [面積尺寸] nvarchar(18) NULL,
    [價別] tinyint NOT NULL,
    [單價依據] tinyint NOT NULL,
    [成本基價1] smallmoney NOT NULL,
    [成本基價2] smallmoney NOT NULL,
    [成本基價3] smallmoney NOT NULL,
    [參考基價] smallmoney NOT NULL,
    [基本價] smallmoney NOT NULL,
    [基本面積] decimal(14,4) NOT NULL,
    [開單數量] int NULL,
    [單位] nvarchar(4) NULL,
    [MO序號] int NOT NULL,
    [M1序號] int NOT NULL,
    [訂料尺寸] nvarchar(18) NULL,
    [訂料數量] int NULL,
    CONSTRAINT [PK_B2C工單面積明細] PRIMARY KEY ([序])
)
GO

-- mappings differ, widest kept: 單價: decimal(14,4)/money; 牌價: decimal(14,4)/money
CREATE TABLE [dbo].[B3A紙張牌價] (
    [紙張序號] int IDENTITY(1,1) NOT NULL,
    [製程序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裝訂紙類] tinyint NOT NULL,
    [條數] decimal(5,1) NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [單價] decimal(19,4) NOT NULL,
    [牌價] decimal(19,4) NULL,
    [折扣比] int NOT NULL,
    [單位] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_B3A紙張牌價] PRIMARY KEY ([紙張序號])
)
GO

CREATE TABLE [dbo].[B3B估價紙張明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9B序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [捲筒] bit NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [總長米數] int NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [參考牌價] smallmoney NOT NULL,
    [實際牌價] smallmoney NOT NULL,
    [折扣] int NOT NULL,
    [單位] tinyint NOT NULL,
    CONSTRAINT [PK_B3B估價紙張明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B3C工單紙張明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9C序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [捲筒] bit NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [總長米數] int NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [參考牌價] smallmoney NOT NULL,
    [實際牌價] smallmoney NOT NULL,
    [折扣] int NOT NULL,
    [單位] tinyint NOT NULL,
    [採購序號] int NOT NULL,
    [裁切開數] int NOT NULL,
    [裁成張數] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    CONSTRAINT [PK_B3C工單紙張明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B4A印刷基價] (
    [印刷序號] int NOT NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [計價基數] int NOT NULL,
    [每令售價] money NOT NULL,
    [基本量] int NOT NULL,
    CONSTRAINT [PK_B4A印刷基價] PRIMARY KEY ([印刷序號], [牌價等級])
)
GO

-- mappings differ, widest kept: 每令售價: money/int
CREATE TABLE [dbo].[B4A印刷牌價] (
    [印刷序號] int IDENTITY(1,1) NOT NULL,
    [製程序號] int NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [付印規格] nvarchar(14) NULL,
    [計價基數] int NOT NULL,
    [每令售價] money NOT NULL,
    [基本量] int NOT NULL,
    [底價] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_B4A印刷牌價] PRIMARY KEY ([印刷序號])
)
GO

CREATE TABLE [dbo].[B4B估價印刷明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9B序號] int NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [成品規格] nvarchar(14) NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] int NOT NULL,
    [計價基數] int NOT NULL,
    [基本量] int NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [印刷正數] int NOT NULL,
    [加工放損] int NOT NULL,
    [印刷放損] int NOT NULL,
    [總台數] decimal(9,3) NOT NULL,
    [總組數] int NOT NULL,
    [總版數] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NOT NULL,
    [張數] int NOT NULL,
    [單位] tinyint NOT NULL,
    [版到] bit NULL,
    [起始台號] int NOT NULL,
    [台號編台] nvarchar(30) NOT NULL,
    [付印頁數] smallmoney NOT NULL,
    CONSTRAINT [PK_B4B估價印刷明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B4C工單印刷明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9C序號] int NOT NULL DEFAULT ((0)),
    [紙張厚薄] tinyint NOT NULL,
    [成品規格] nvarchar(14) NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] int NOT NULL,
    [計價基數] int NOT NULL,
    [基本量] int NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [印刷正數] int NOT NULL DEFAULT ((0)),
    [加工放損] int NOT NULL,
    [印刷放損] int NOT NULL,
    [總台數] decimal(9,3) NOT NULL DEFAULT ((0)),
    [總組數] int NOT NULL DEFAULT ((0)),
    [總版數] int NOT NULL DEFAULT ((0)),
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NOT NULL,
    [張數] int NOT NULL DEFAULT ((0)),
    [單位] tinyint NOT NULL DEFAULT ((0)),
    [版到] bit NULL,
    [起始台號] int NOT NULL,
    [台號編台] nvarchar(30) NOT NULL,
    [付印頁數] smallmoney NOT NULL DEFAULT ((0)),
    [印刷序號] int NOT NULL DEFAULT ((0)),
    [工單編號] nvarchar(12) NOT NULL DEFAULT (N''),
    [開立時間] smalldatetime NOT NULL DEFAULT (getdate()),
    [製程順序] int NULL,
    [製程大綱] tinyint NOT NULL DEFAULT ((0)),
    [製程名稱] nvarchar(8) NULL,
    [發包方式] tinyint NOT NULL DEFAULT ((0)),
    [折數依據] tinyint NOT NULL DEFAULT ((0)),
    [進度管理] bit NOT NULL DEFAULT ((0)),
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [參考售價] int NOT NULL DEFAULT ((0)),
    [每令售價] int NOT NULL DEFAULT ((0)),
    [廠商代號] nvarchar(8) NULL,
    [營業稅別] tinyint NOT NULL DEFAULT ((0)),
    [每令成本] int NULL,
    [印刷色序] nvarchar(30) NULL,
    [計價數量] int NOT NULL DEFAULT ((0)),
    [頁數] int NOT NULL DEFAULT ((0)),
    [台數] decimal(9,3) NOT NULL DEFAULT ((0)),
    [組數] int NOT NULL DEFAULT ((0)),
    [版數] int NOT NULL DEFAULT ((0)),
    [用紙令數] decimal(14,4) NOT NULL DEFAULT ((0)),
    [參考金額] int NOT NULL DEFAULT ((0)),
    [成本金額] int NOT NULL DEFAULT ((0)),
    [自訂金額] int NOT NULL DEFAULT ((0)),
    [請款備註] nvarchar(30) NULL,
    [付款備註] nvarchar(30) NULL,
    [限期完工] smalldatetime NULL,
    [完成日期] smalldatetime NULL,
    [完成數量] decimal(14,4) NOT NULL DEFAULT ((0)),
    [工作說明] nvarchar(30) NULL,
    [應付月份] char(4) NULL,
    [進度] tinyint NOT NULL DEFAULT ((0)),
    [狀態] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_B4C工單印刷明細] PRIMARY KEY ([序])
)
GO

-- mappings differ, widest kept: 裝訂方式: nvarchar(14)/nvarchar(50); 每台售價: decimal(14,4)/smallmoney
CREATE TABLE [dbo].[B5A裝訂牌價] (
    [裝訂序號] int IDENTITY(1,1) NOT NULL,
    [製程序號] int NOT NULL,
    [裝訂方式] nvarchar(50) NULL,
    [裝訂紙類] tinyint NOT NULL,
    [每台售價] decimal(14,4) NOT NULL,
    [基本價] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_B5A裝訂牌價] PRIMARY KEY ([裝訂序號])
)
GO

CREATE TABLE [dbo].[B5B估價裝訂明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9B序號] int NOT NULL,
    [裝訂方式] nvarchar(50) NULL,
    [裝訂紙類] tinyint NOT NULL,
    [基本價] int NOT NULL,
    [台數] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [開單數量] int NOT NULL,
    CONSTRAINT [PK_B5B估價裝訂明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B5C工單裝訂明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9C序號] int NOT NULL,
    [裝訂方式] nvarchar(50) NULL,
    [裝訂紙類] tinyint NOT NULL,
    [基本價] int NOT NULL,
    [台數] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [開單數量] int NOT NULL,
    CONSTRAINT [PK_B5C工單裝訂明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B9A群組估價] (
    [序] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(50) NOT NULL,
    [樣式] tinyint NOT NULL,
    [順序] int NOT NULL,
    CONSTRAINT [PK_B9A群組估價] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B9A群組明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [B9A] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [工作類別] nvarchar(100) NULL,
    CONSTRAINT [PK_B9A群組明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[B9B估價明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(30) NULL,
    [付款備註] nvarchar(30) NULL,
    [工作說明] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [指送] nvarchar(30) NULL,
    CONSTRAINT [PK_B9B估價明細] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[B9C工單明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [完成日期] smalldatetime NULL,
    [完成數量] int NOT NULL,
    [應付月份] char(4) NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(100) NULL,
    [付款備註] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [成本單價] smallmoney NOT NULL DEFAULT ((0)),
    [成本金額] money NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL,
    [簽核時間] smalldatetime NULL,
    [報價姓名] nvarchar(14) NULL,
    [採購人員] int NOT NULL,
    [已對] bit NOT NULL,
    [指送] nvarchar(30) NULL,
    [採購日期] date NULL,
    CONSTRAINT [PK_B9C工單明細] PRIMARY KEY ([序號])
)
GO

-- mappings differ, widest kept: 廠商代號: nvarchar(8)/varchar(8)
CREATE TABLE [dbo].[BXC成本級數] (
    [價目序號] int NOT NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [成本價] decimal(14,4) NOT NULL,
    [異動日期] date NULL,
    [底價] int NOT NULL DEFAULT ((0)),
    [基本量] int NOT NULL DEFAULT ((0)),
    [基本價] int NOT NULL DEFAULT ((0)),
    [基本面積] decimal(14,4) NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_BXC成本級數] PRIMARY KEY ([價目序號], [廠商代號], [起始數量])
)
GO

CREATE TABLE [dbo].[BXD紙張成本] (
    [紙張序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [單價] money NOT NULL,
    [折扣比] int NOT NULL,
    [備註] nvarchar(60) NULL,
    [異動日期] date NULL,
    CONSTRAINT [PK_BXD紙張成本] PRIMARY KEY ([紙張序號], [廠商代號])
)
GO

CREATE TABLE [dbo].[BXD紙張成本預定] (
    [紙張序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [預定日期] date NOT NULL,
    [單價] money NOT NULL,
    [折扣比] int NOT NULL,
    CONSTRAINT [PK_BXD紙張成本預定] PRIMARY KEY ([紙張序號], [廠商代號], [預定日期])
)
GO

CREATE TABLE [dbo].[BYC牌價級數] (
    [價目序號] int NOT NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [金額] money NOT NULL,
    [底價] int NOT NULL,
    CONSTRAINT [PK_BYC牌價級數] PRIMARY KEY ([價目序號], [牌價等級], [起始數量])
)
GO

CREATE TABLE [dbo].[C1大圖工單] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [開單時間] datetime NOT NULL DEFAULT (getdate()),
    [裱褙方式] int NOT NULL,
    [機型代號] nvarchar(8) NULL,
    [班次] nvarchar(10) NULL,
    [廠商代號] varchar(8) NULL,
    [預交日期] smalldatetime NULL,
    [急件備註] nvarchar(30) NULL,
    [出貨標示] nvarchar(20) NULL,
    [ColorR] tinyint NOT NULL,
    [ColorG] tinyint NOT NULL,
    [ColorB] tinyint NOT NULL,
    [BColorR] tinyint NOT NULL,
    [BColorG] tinyint NOT NULL,
    [BColorB] tinyint NOT NULL,
    CONSTRAINT [PK_C1大圖工單] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[C2大圖製程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [C1序號] int NULL,
    [順序] int NULL,
    [製程] nvarchar(40) NULL,
    [人員] int NULL,
    [時間] smalldatetime NULL,
    [O3B序] int NULL,
    CONSTRAINT [PK_C2大圖製程] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[CA大圖機型] (
    [代號] nvarchar(8) NOT NULL,
    [機型] nvarchar(20) NULL,
    [備註] nvarchar(60) NULL,
    [停用] bit NOT NULL,
    CONSTRAINT [PK_CA大圖機型] PRIMARY KEY ([代號])
)
GO

CREATE TABLE [dbo].[CB_PAM] (
    [選] bit NOT NULL,
    [序號] int NOT NULL,
    [製程] nvarchar(4000) NOT NULL,
    [價格另計] bit NOT NULL,
    [順序] int NOT NULL
)
GO

CREATE TABLE [dbo].[CB製程科目] (
    [製程] nvarchar(8) NULL,
    [順序] int NULL,
    [序號] int IDENTITY(1,1) NOT NULL,
    [加工類型] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_CB製程科目] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[L11來紙規格] (
    [來紙規格] nvarchar(14) NOT NULL,
    [來紙尺寸] nvarchar(18) NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_L11來紙規格] PRIMARY KEY ([來紙規格])
)
GO

CREATE TABLE [dbo].[L12付印規格] (
    [付印規格] nvarchar(14) NOT NULL,
    [付印尺寸] nvarchar(18) NOT NULL,
    [來紙規格] nvarchar(14) NOT NULL,
    [裁切開數] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_L12付印規格] PRIMARY KEY ([付印規格])
)
GO

CREATE TABLE [dbo].[L13成品規格] (
    [成品規格] nvarchar(14) NOT NULL,
    [成品尺寸] nvarchar(18) NOT NULL,
    [付印規格] nvarchar(14) NOT NULL,
    [每台頁數] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_L13成品規格] PRIMARY KEY ([成品規格], [付印規格])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LO1訂單總表] (
    [O1序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [客戶寶號] nvarchar(40) NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [訂單日期] date NOT NULL,
    [發票號碼] varchar(20) NULL,
    [發票日期] date NULL,
    [備註] nvarchar(200) NULL,
    [進度] tinyint NOT NULL,
    [筆數] int NOT NULL,
    [金額] money NOT NULL,
    [數量] int NULL,
    [服務業務] int NOT NULL,
    [服務性名] nvarchar(12) NOT NULL,
    [說明] nvarchar(200) NULL,
    [進度製作] tinyint NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [來源檔名] nvarchar(250) NULL,
    [應收月份] char(4) NULL,
    [稅別] tinyint NOT NULL,
    [未稅金額] money NOT NULL,
    [營業稅率] decimal(5,2) NULL,
    [出貨日期] date NULL,
    [完成日期] smalldatetime NULL,
    [預交日期] date NULL,
    [年] char(2) NULL,
    [年月] char(4) NULL,
    [另計] money NOT NULL,
    [小計] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LO1訂單總表預交] (
    [O1序號] int NOT NULL,
    [預交日期] date NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LO2訂單審複] (
    [O1序號] int NULL,
    [O2序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [訂單日期] date NOT NULL,
    [預交日期] smalldatetime NULL,
    [AX42序號] int NULL,
    [A批號] nvarchar(30) NULL,
    [ITEM] nvarchar(50) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LO2訂單明細] (
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [開發業務] int NULL,
    [開發姓名] nvarchar(12) NOT NULL,
    [服務業務] int NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [助理業務] int NULL,
    [助理姓名] nvarchar(12) NOT NULL,
    [美工人員] int NULL,
    [美工姓名] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(30) NULL,
    [訂單類別] tinyint NULL,
    [訂單日期] date NULL,
    [年月] char(4) NULL,
    [結帳方式] tinyint NULL,
    [發票方式] tinyint NULL,
    [帳款幣別] tinyint NULL,
    [稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [會員等級] int NULL,
    [等級名稱] nvarchar(8) NULL,
    [品名] nvarchar(100) NULL,
    [摘要] nvarchar(200) NULL,
    [單價] money NOT NULL,
    [數量] int NOT NULL,
    [進度] tinyint NOT NULL,
    [AX42序號] int NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NOT NULL,
    [BPP序號] int NULL,
    [狀態] int NOT NULL,
    [O2金額] money NOT NULL,
    [O2另計] money NOT NULL,
    [O2小計] money NULL,
    [O2說明] nvarchar(200) NULL,
    [O2備註] nvarchar(200) NULL,
    [O2小計決算] money NULL,
    [匯率] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LPA9轉發製程] (
    [序] int NOT NULL,
    [PP序號] int NOT NULL,
    [製程序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [計算數量] bit NOT NULL,
    [扣庫存料] bit NOT NULL,
    [牌價序號] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [計價公式] tinyint NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] int NOT NULL,
    [基本價] int NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [成本價] decimal(19,4) NOT NULL,
    [製程順序] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX01員工] (
    [序] int NOT NULL,
    [代號] varchar(8) NOT NULL,
    [姓名] nvarchar(12) NOT NULL,
    [檔名前導] nvarchar(2) NULL,
    [權限] int NOT NULL,
    [資料權限] tinyint NOT NULL,
    [離職日期] date NULL,
    [職稱] nvarchar(8) NULL,
    [帳號] varchar(16) NOT NULL,
    [密碼] varchar(16) NOT NULL,
    [部門] nvarchar(6) NOT NULL,
    [公司] nvarchar(8) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX12送貨] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [客戶寶號] nvarchar(40) NULL,
    [發票抬頭] nvarchar(40) NULL,
    [統一編號] varchar(20) NULL,
    [負責人] nvarchar(8) NULL,
    [公司電話] nvarchar(32) NULL,
    [公司傳真] nvarchar(32) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [送貨方式] int NOT NULL,
    [客戶等級] tinyint NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX15網站帳密] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [客戶寶號] nvarchar(40) NULL,
    [網站登入名稱] nvarchar(20) NOT NULL,
    [網站登入密碼] nvarchar(20) NOT NULL,
    [簡訊_負責人_姓名] nvarchar(20) NULL,
    [簡訊_負責人_手機] nvarchar(20) NULL,
    [暫停交易] date NULL,
    [地區] nvarchar(20) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX21廠商] (
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商分類] nvarchar(200) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [結帳日] tinyint NOT NULL,
    [發包方式] tinyint NOT NULL,
    [暫停交易] date NULL,
    [帳款幣別] tinyint NOT NULL,
    [異動日期] date NULL,
    [稅列成本] bit NOT NULL,
    [統一編號] varchar(20) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX21廠商H] (
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商分類] nvarchar(200) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [結帳日] tinyint NOT NULL,
    [發包方式] tinyint NOT NULL,
    [暫停交易] date NULL,
    [異動日期] int NULL,
    [稅列成本] bit NOT NULL,
    [統一編號] varchar(20) NULL,
    [廠商寶號] nvarchar(40) NULL,
    [生產方式] tinyint NULL,
    [生產網址] nvarchar(100) NULL,
    [生產帳號] nvarchar(50) NULL,
    [生產密碼] nvarchar(50) NULL,
    [生產埠號] int NULL,
    [共用資料夾] nvarchar(300) NULL,
    [更名參數] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX42產品] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品型式] nvarchar(16) NULL,
    [BOM] int NOT NULL,
    [收貨] bit NULL,
    [品圖] bit NOT NULL,
    [客戶料號] nvarchar(50) NULL,
    [產品系列] nvarchar(20) NULL,
    [出貨] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [跨區] bit NOT NULL,
    [天數] int NOT NULL,
    [基本價] int NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [產品品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LSX42配件] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [配件型別] tinyint NOT NULL,
    [BOM] int NOT NULL,
    [對應製程] nvarchar(100) NULL,
    [品圖] bit NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商代號2] varchar(8) NULL,
    [廠商簡稱2] nvarchar(12) NULL,
    [天數] int NOT NULL,
    [基本價] int NOT NULL,
    [出貨] bit NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LS員工] (
    [權限代號] int NOT NULL,
    [權限等級] nvarchar(8) NOT NULL,
    [員工序號] int NOT NULL,
    [員工代號] varchar(8) NOT NULL,
    [員工姓名] nvarchar(12) NOT NULL,
    [員工帳號] varchar(16) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LS操作] (
    [序] int NOT NULL,
    [使用者] int NULL,
    [電腦名稱] nvarchar(20) NULL,
    [登入時間] smalldatetime NOT NULL,
    [登出時間] smalldatetime NULL,
    [備註] nvarchar(10) NULL,
    [帳號] varchar(16) NOT NULL,
    [姓名] nvarchar(12) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LS收貨人] (
    [序] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NOT NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [備註] nvarchar(60) NULL,
    [順序] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LV1A一般牌價明細] (
    [一般序號] int NOT NULL,
    [製程序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [銷售單價] decimal(14,4) NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [順序] int NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [成本價] decimal(14,4) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LV3A紙張廠商預設] (
    [紙張序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [預定日期] date NOT NULL,
    [製程序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [單價] money NOT NULL,
    [折扣比] int NOT NULL,
    [單位] tinyint NOT NULL,
    [預定單價] money NULL,
    [預定折扣比] int NULL,
    [BXD2單價] money NOT NULL,
    [BXD2折扣比] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42產品V] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [模] decimal(9,2) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [工單備註] nvarchar(500) NULL,
    [單位] nvarchar(4) NULL,
    [交易日期] date NULL,
    [單價] real NOT NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [刀模編號] nvarchar(30) NULL,
    [X12序號] int NOT NULL,
    [收貨簡稱] nvarchar(12) NULL,
    [上光類別] nvarchar(100) NULL,
    [浪紙類別] nvarchar(100) NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [客戶料號] nvarchar(50) NULL,
    [成品重] int NOT NULL,
    [更改記錄] nvarchar(1000) NULL,
    [上傳日期] date NULL,
    [BOM] int NOT NULL,
    [配件] bit NOT NULL,
    [上光背面] nvarchar(100) NULL,
    [印刷正色] nvarchar(100) NULL,
    [印刷背色] nvarchar(100) NULL,
    [對應製程] nvarchar(100) NULL,
    [底紙磅數] nvarchar(8) NULL,
    [底紙紙別] nvarchar(14) NULL,
    [正面反印] bit NOT NULL,
    [背面反印] bit NOT NULL,
    [裱紙類別] nvarchar(100) NULL,
    [軋盒類別] nvarchar(100) NULL,
    [外發類別] nvarchar(100) NULL,
    [腹膜類別] nvarchar(100) NULL,
    [燙印類別] nvarchar(100) NULL,
    [燙印版號] nvarchar(30) NULL,
    [擊凸類別] nvarchar(100) NULL,
    [擊凸版號] nvarchar(30) NULL,
    [印刷版號] nvarchar(30) NULL,
    [上光局部] nvarchar(100) NULL,
    [跨區] bit NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [正面付印規格] nvarchar(14) NULL,
    [背面付印規格] nvarchar(14) NULL,
    [品圖] bit NOT NULL,
    [產品系列] nvarchar(20) NULL,
    [出貨] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [天數] int NOT NULL,
    [基本價] int NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [庫存量] int NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [注意事項] nvarchar(500) NULL,
    [背面厚薄] tinyint NOT NULL,
    [币別] varchar(3) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42產品存量] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [X12序號] int NOT NULL,
    [收貨簡稱] nvarchar(12) NOT NULL,
    [庫存位置] nvarchar(12) NOT NULL,
    [目前存量] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42產品資料] (
    [序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [模] smallmoney NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [對應品號] nvarchar(50) NULL,
    [規格描述] nvarchar(MAX) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [單位] nvarchar(4) NULL,
    [損耗率] money NOT NULL,
    [交易日期] date NULL,
    [自定1] nvarchar(30) NULL,
    [自定2] nvarchar(30) NULL,
    [自定3] nvarchar(30) NULL,
    [自定4] nvarchar(30) NULL,
    [自定5] nvarchar(30) NULL,
    [自定6] nvarchar(30) NULL,
    [自定7] nvarchar(30) NULL,
    [自定8] nvarchar(30) NULL,
    [自定9] nvarchar(30) NULL,
    [單價台幣] money NOT NULL,
    [單價美金] money NOT NULL,
    [單價港幣] money NOT NULL,
    [單價人民幣] money NOT NULL,
    [單價日圓] money NOT NULL,
    [單價英鎊] money NOT NULL,
    [單價歐元] money NOT NULL,
    [圖檔] nvarchar(50) NULL,
    [預設編號] nvarchar(12) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務歸屬] int NULL,
    [開發業務] int NULL,
    [服務業務] int NULL,
    [助理業務] int NULL,
    [美工人員] int NULL,
    [大圖人員] int NULL,
    [業務組別] nchar(1) NULL,
    [刀模編號] nvarchar(30) NULL,
    [X12序號] int NOT NULL,
    [收貨簡稱] nvarchar(12) NULL,
    [上光類別] nvarchar(30) NULL,
    [浪紙類別] nvarchar(30) NULL,
    [圖檔B] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42產品選單] (
    [序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [X12序號] int NOT NULL,
    [收貨簡稱] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42配件V] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [模] decimal(9,2) NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [工單備註] nvarchar(500) NULL,
    [單位] nvarchar(4) NULL,
    [交易日期] date NULL,
    [單價] real NOT NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [刀模編號] nvarchar(30) NULL,
    [上光類別] nvarchar(100) NULL,
    [浪紙類別] nvarchar(100) NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [成品重] int NOT NULL,
    [更改記錄] nvarchar(1000) NULL,
    [上傳日期] date NULL,
    [BOM] int NOT NULL,
    [配件] bit NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [成本單價] real NOT NULL,
    [配件備註] nvarchar(500) NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [出貨] bit NOT NULL,
    [配件型別] tinyint NOT NULL,
    [上光背面] nvarchar(100) NULL,
    [印刷正色] nvarchar(100) NULL,
    [印刷背色] nvarchar(100) NULL,
    [對應製程] nvarchar(100) NULL,
    [底紙磅數] nvarchar(8) NULL,
    [底紙紙別] nvarchar(14) NULL,
    [正面反印] bit NOT NULL,
    [背面反印] bit NOT NULL,
    [裱紙類別] nvarchar(100) NULL,
    [軋盒類別] nvarchar(100) NULL,
    [外發類別] nvarchar(100) NULL,
    [腹膜類別] nvarchar(100) NULL,
    [燙印類別] nvarchar(100) NULL,
    [燙印版號] nvarchar(30) NULL,
    [擊凸類別] nvarchar(100) NULL,
    [擊凸版號] nvarchar(30) NULL,
    [印刷版號] nvarchar(30) NULL,
    [上光局部] nvarchar(100) NULL,
    [紙張厚薄] tinyint NOT NULL,
    [正面付印規格] nvarchar(14) NULL,
    [配件分類] nvarchar(16) NULL,
    [背面付印規格] nvarchar(14) NULL,
    [品圖] bit NOT NULL,
    [廠商代號2] varchar(8) NULL,
    [廠商簡稱2] nvarchar(12) NULL,
    [天數] int NOT NULL,
    [基本價] int NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [庫存量] int NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [注意事項] nvarchar(500) NULL,
    [客戶料號] nvarchar(50) NULL,
    [背面厚薄] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX42配方V] (
    [序號] int NOT NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [對應數量] varchar(10) NULL,
    [損耗至少] int NOT NULL,
    [損耗大於] int NOT NULL,
    [損耗比率] varchar(10) NULL,
    [成本單價] real NOT NULL,
    [組裝關聯] nvarchar(200) NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [條碼] varchar(50) NULL,
    [單位] nvarchar(4) NULL,
    [順序] int NOT NULL,
    [工單組別] int NOT NULL,
    [配件備註] nvarchar(500) NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [出貨] bit NOT NULL,
    [客戶料號] nvarchar(50) NULL,
    [配件型別] tinyint NOT NULL,
    [配件] bit NOT NULL,
    [對應製程] nvarchar(100) NULL,
    [品圖] bit NOT NULL,
    [刀模編號] nvarchar(30) NULL,
    [模] decimal(9,2) NOT NULL,
    [廠商代號2] varchar(8) NULL,
    [廠商簡稱2] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [轉採購] bit NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [IDA] int NULL,
    [IDB] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX43庫存產品統計] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品型式] nvarchar(16) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [最近備註] nvarchar(50) NOT NULL,
    [結餘數量] int NULL,
    [最近日期] date NULL,
    [最近序號] int NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX43庫存配件統計] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [最近備註] nvarchar(50) NOT NULL,
    [結餘數量] int NULL,
    [最近日期] date NULL,
    [最近序號] int NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX43產品庫存] (
    [X42序號] int NOT NULL,
    [庫存量] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 產品編號: nvarchar(100)/nvarchar(50)
CREATE TABLE [dbo].[LX43產品異動明細] (
    [異動序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [日期] date NOT NULL,
    [數量] int NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [備註] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [配件分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [關聯序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [配件] bit NOT NULL DEFAULT ((0)),
    [結餘數量] int NULL,
    [領料人員] int NOT NULL DEFAULT ((0)),
    [領料姓名] nvarchar(12) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX43產品異動統計] (
    [X42序號] int NOT NULL,
    [庫存量] int NULL,
    [最近日期] date NULL,
    [最近序號] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX441產品材積] (
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [單模尺寸] nvarchar(18) NULL,
    [單模重量] smallmoney NOT NULL,
    [面紙厚度] smallmoney NOT NULL,
    [浪紙厚度] smallmoney NOT NULL,
    [誤差參數] smallmoney NOT NULL,
    [每件數量] int NOT NULL,
    [每件材積] smallmoney NOT NULL,
    [成本單價] money NOT NULL DEFAULT ((0))
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX451預設工單] (
    [序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [模] decimal(9,2) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [對應品號] nvarchar(50) NULL,
    [規格描述] nvarchar(MAX) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [單位] nvarchar(4) NULL,
    [損耗率] money NOT NULL,
    [交易日期] date NULL,
    [自定1] nvarchar(30) NULL,
    [自定2] nvarchar(30) NULL,
    [自定3] nvarchar(30) NULL,
    [自定4] nvarchar(30) NULL,
    [自定5] nvarchar(30) NULL,
    [自定6] nvarchar(30) NULL,
    [自定7] nvarchar(30) NULL,
    [自定8] nvarchar(30) NULL,
    [自定9] nvarchar(30) NULL,
    [單價台幣] money NOT NULL,
    [單價美金] money NOT NULL,
    [單價港幣] money NOT NULL,
    [單價人民幣] money NOT NULL,
    [單價日圓] money NOT NULL,
    [單價英鎊] money NOT NULL,
    [單價歐元] money NOT NULL,
    [圖檔] nvarchar(50) NULL,
    [預設編號] nvarchar(12) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [刀模編號] nvarchar(30) NULL,
    [X12序號] int NOT NULL,
    [上光類別] nvarchar(30) NULL,
    [浪紙類別] nvarchar(30) NULL,
    [圖檔B] nvarchar(50) NULL,
    [裝訂方式] nvarchar(50) NOT NULL,
    [封面頁數] int NOT NULL,
    [彩色頁數] int NOT NULL,
    [雙色頁數] int NOT NULL,
    [單色頁數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[LX452預設製程] (
    [序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [製程序號] int NULL,
    [製程順序] int NULL,
    [製程大綱] tinyint NULL,
    [計價公式] tinyint NULL,
    [發包方式] tinyint NULL,
    [廠商分類] nvarchar(8) NULL,
    [進度管理] bit NULL,
    [折數依據] tinyint NULL,
    [項目] nvarchar(10) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [工作類別] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [紙張厚薄] tinyint NOT NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [總台數] decimal(9,3) NOT NULL,
    [總組數] int NOT NULL,
    [總版數] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [數量固定] bit NOT NULL,
    [數量倍率] money NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [價目序號] int NOT NULL,
    [成本價] decimal(14,4) NOT NULL
)
GO

CREATE TABLE [dbo].[PA1主分類] (
    [PP序號] int NOT NULL,
    [單位] nchar(4) NOT NULL,
    [任意數量] bit NOT NULL,
    [價格表] tinyint NOT NULL,
    [價格區分] tinyint NOT NULL,
    [類型] tinyint NOT NULL,
    [免運費] bit NOT NULL,
    [說明] nvarchar(MAX) NULL,
    [點數] decimal(5,1) NOT NULL DEFAULT ((0)),
    [價格位數] int NOT NULL,
    [價格取捨] tinyint NOT NULL,
    [公版] bit NOT NULL,
    [大圖] bit NOT NULL,
    [基本才] int NULL,
    CONSTRAINT [PK_PA1主分類] PRIMARY KEY ([PP序號])
)
GO

CREATE TABLE [dbo].[PA2合版產品] (
    [PP序號] int NOT NULL,
    [檔名代號] nvarchar(30) NULL,
    [計價參考] tinyint NOT NULL,
    [參考序號] int NULL,
    [倍率金額] smallmoney NULL,
    [說明] nvarchar(60) NULL,
    [額外選單] nvarchar(500) NULL,
    [耗材費] int NULL,
    [列印寬度] nvarchar(30) NULL,
    [M1序號] int NULL,
    [免運費金額] int NOT NULL,
    [損耗寬度] decimal(5,1) NULL,
    [預設廠商] varchar(8) NULL,
    CONSTRAINT [PK_PA2合版產品] PRIMARY KEY ([PP序號])
)
GO

CREATE TABLE [dbo].[PA7廠商成本] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [PP序號] int NULL,
    [品名] nvarchar(30) NULL,
    [數量] int NULL,
    [價格1] money NULL,
    [價格2] money NULL,
    [價格3] money NULL,
    [毛利率] decimal(5,2) NOT NULL,
    [放損量] int NOT NULL,
    CONSTRAINT [PK_PA7廠商成本] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[PA8轉發係數] (
    [PP序號] int NOT NULL,
    [毛利率] decimal(5,2) NOT NULL,
    [每件公斤] decimal(5,2) NOT NULL,
    [配件公斤] decimal(5,3) NOT NULL,
    [磅數係數] decimal(9,5) NOT NULL,
    [規格係數] decimal(9,5) NOT NULL,
    [數量係數] decimal(9,5) NOT NULL,
    [製程毛利率] decimal(5,2) NOT NULL,
    [模數] int NOT NULL,
    CONSTRAINT [PK_PA8轉發係數] PRIMARY KEY ([PP序號])
)
GO

CREATE TABLE [dbo].[PA9轉發製程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [製程序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [計算數量] bit NOT NULL,
    [基本價] int NOT NULL,
    [扣庫存料] bit NOT NULL,
    [牌價序號] int NOT NULL,
    CONSTRAINT [PK_PA9轉發製程] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[PAB加工對應] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [PB序號] int NOT NULL,
    [項目] nvarchar(50) NULL,
    [對應PB] bit NOT NULL,
    [順序] int NULL,
    [點數] decimal(5,1) NOT NULL DEFAULT ((0)),
    [係數] decimal(5,2) NOT NULL DEFAULT ((1)),
    [分組] int NULL,
    CONSTRAINT [PK_PAB加工對應] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[PAM製程對應] (
    [PP序號] int NOT NULL,
    [CB序號] int NOT NULL,
    [價格另計] bit NOT NULL,
    [PW序號] int NULL,
    CONSTRAINT [PK_PAM製程對應] PRIMARY KEY ([PP序號], [CB序號])
)
GO

-- mappings differ, widest kept: 規格限制: nvarchar(40)/nvarchar(20)
CREATE TABLE [dbo].[PB1加工群組] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [項目] nvarchar(12) NULL,
    [磅數限制] nvarchar(20) NULL,
    [規格限制] nvarchar(40) NULL,
    [計價方式] tinyint NOT NULL,
    [備註] nvarchar(MAX) NULL,
    [順序] int NULL,
    CONSTRAINT [PK_PB1加工群組] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[PB2一般計價] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [PB1序號] int NOT NULL,
    [項目] nvarchar(50) NOT NULL,
    [單價] smallmoney NOT NULL,
    [單位] nvarchar(4) NULL,
    [計價基數] int NOT NULL,
    [基本價] int NOT NULL,
    [附加名稱] nvarchar(12) NULL,
    [附加費用] int NOT NULL,
    [順序] int NULL,
    [會員免費] bit NOT NULL,
    CONSTRAINT [PK_PB2一般計價] PRIMARY KEY ([序號])
)
GO

-- mappings differ, widest kept: 規格: nvarchar(30)/nvarchar(14); 單價: decimal(14,4)/smallmoney
CREATE TABLE [dbo].[PB3規格計價] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PB2序號] int NOT NULL,
    [規格] nvarchar(30) NULL,
    [磅數] nvarchar(8) NULL,
    [數量] int NULL,
    [單價] decimal(14,4) NOT NULL,
    [基本價] int NOT NULL,
    [計價基數] int NOT NULL,
    [附加名稱] nvarchar(12) NULL,
    [附加費用] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_PB3規格計價] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[PO1折扣群組] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(20) NULL,
    [備註] nvarchar(200) NULL,
    CONSTRAINT [PK_PO1折扣群組] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[PO2折扣內容] (
    [PO1序號] int NOT NULL,
    [PP序號] int NOT NULL,
    [折數] decimal(3,2) NOT NULL,
    CONSTRAINT [PK_PO2折扣內容] PRIMARY KEY ([PO1序號], [PP序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[SS銷售統計] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [等級代碼] nvarchar(4) NOT NULL,
    [等級名稱] nvarchar(8) NOT NULL,
    [訂單筆數] int NULL,
    [出貨總額] money NULL,
    [客戶筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V3A紙張牌價廠商] (
    [紙張序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [廠商代號] varchar(8) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V3B估價紙張明細] (
    [序號] int NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(30) NULL,
    [付款備註] nvarchar(30) NULL,
    [工作說明] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [捲筒] bit NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [總長米數] int NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [參考牌價] smallmoney NOT NULL,
    [實際牌價] smallmoney NOT NULL,
    [折扣] int NOT NULL,
    [單位] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V3C工單紙張明細] (
    [序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [完成日期] smalldatetime NULL,
    [應付月份] char(4) NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(100) NULL,
    [付款備註] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [捲筒] bit NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [總長米數] int NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [參考牌價] smallmoney NOT NULL,
    [實際牌價] smallmoney NOT NULL,
    [折扣] int NOT NULL,
    [單位] tinyint NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [採購序號] int NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [匯率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V4B估價印刷明細] (
    [序號] int NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(30) NULL,
    [付款備註] nvarchar(30) NULL,
    [工作說明] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [成品規格] nvarchar(14) NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] int NOT NULL,
    [付印頁數] smallmoney NOT NULL,
    [計價基數] int NOT NULL,
    [基本量] int NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [印刷正數] int NOT NULL,
    [加工放損] int NOT NULL,
    [印刷放損] int NOT NULL,
    [總台數] decimal(9,3) NOT NULL,
    [總組數] int NOT NULL,
    [總版數] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NOT NULL,
    [張數] int NOT NULL,
    [單位] tinyint NOT NULL,
    [版到] bit NULL,
    [起始台號] int NOT NULL,
    [台號編台] nvarchar(30) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V4C工單印刷明細] (
    [序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [完成日期] smalldatetime NULL,
    [應付月份] char(4) NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(100) NULL,
    [付款備註] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [成品規格] nvarchar(14) NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] int NOT NULL,
    [付印頁數] smallmoney NOT NULL,
    [計價基數] int NOT NULL,
    [基本量] int NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [印刷正數] int NOT NULL,
    [加工放損] int NOT NULL,
    [印刷放損] int NOT NULL,
    [完成數量] int NOT NULL,
    [總台數] decimal(9,3) NOT NULL,
    [總組數] int NOT NULL,
    [總版數] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙規格] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NOT NULL,
    [張數] int NOT NULL,
    [單位] tinyint NOT NULL,
    [版到] bit NULL,
    [起始台號] int NOT NULL,
    [台號編台] nvarchar(30) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [成本金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V9B估價明細] (
    [序號] int NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(30) NULL,
    [付款備註] nvarchar(30) NULL,
    [工作說明] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [匯率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [指送] nvarchar(30) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[V9C工單明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [開立時間] smalldatetime NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [折數依據] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [完成日期] smalldatetime NULL,
    [完成數量] int NOT NULL,
    [應付月份] char(4) NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [參考單價] smallmoney NOT NULL,
    [參考金額] money NOT NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [請款備註] nvarchar(100) NULL,
    [付款備註] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [狀態] int NOT NULL,
    [記帳] bit NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [匯率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [簽核人員] int NOT NULL,
    [簽核時間] smalldatetime NULL,
    [報價姓名] nvarchar(14) NULL,
    [採購人員] int NOT NULL,
    [工單類別] tinyint NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [組別] nchar(1) NOT NULL,
    [傳真] nvarchar(32) NULL,
    [已對] bit NOT NULL,
    [指送] nvarchar(30) NULL,
    [採購日期] date NULL,
    [付印時間] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VA應收統計] (
    [客戶代號] nvarchar(4000) NOT NULL,
    [客戶簡稱] nvarchar(4000) NOT NULL,
    [未稅應收] decimal(18,4) NULL,
    [稅額] decimal(18,4) NULL,
    [折讓金額] decimal(18,4) NULL,
    [已收款] decimal(18,4) NOT NULL,
    [結帳方式] int NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [未收款] decimal(18,4) NULL,
    [含稅總額] decimal(18,4) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VC1大圖工單] (
    [序號] int NOT NULL,
    [O1序號] int NULL,
    [O2序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [品名] nvarchar(100) NULL,
    [摘要] nvarchar(200) NULL,
    [開單時間] datetime NOT NULL,
    [檔名] nvarchar(250) NULL,
    [D急件] bit NOT NULL,
    [急件備註] nvarchar(30) NULL,
    [O2預交日期] smalldatetime NULL,
    [送貨方式] int NOT NULL,
    [送貨名稱] nvarchar(20) NULL,
    [送貨地點] tinyint NULL,
    [指定地址] nvarchar(86) NOT NULL,
    [班次] nvarchar(10) NULL,
    [開單人員] nvarchar(12) NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [才數] int NOT NULL,
    [計價數量] int NOT NULL,
    [數量] int NOT NULL,
    [單價] smallmoney NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    [機型代號] nvarchar(8) NULL,
    [機型] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商預交日期] smalldatetime NULL,
    [O2進度] tinyint NOT NULL,
    [BPP序號] int NULL,
    [B免運費] bit NULL,
    [CM1序號] int NULL,
    [O2說明] nvarchar(MAX) NULL,
    [O2備註] nvarchar(MAX) NULL,
    [出貨單號] int NULL,
    [出貨進度] tinyint NULL,
    [貨號] nvarchar(20) NULL,
    [送貨姓名] nvarchar(12) NULL,
    [未稅金額] money NOT NULL,
    [會員等級] int NOT NULL,
    [收件人] nvarchar(72) NOT NULL,
    [出貨標示] nvarchar(20) NULL,
    [ColorR] tinyint NOT NULL,
    [ColorG] tinyint NOT NULL,
    [ColorB] tinyint NOT NULL,
    [BColorR] tinyint NOT NULL,
    [BColorG] tinyint NOT NULL,
    [BColorB] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VC1工單狀態] (
    [工單編號] varchar(12) NOT NULL,
    [工單類別] tinyint NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單日期] date NOT NULL,
    [客戶代號] varchar(8) NULL,
    [組別] nchar(1) NOT NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [付印時間] smalldatetime NULL,
    [付印數量] int NOT NULL,
    [看印人員] nvarchar(20) NULL,
    [印版來源] nvarchar(8) NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [估價編號] varchar(12) NULL,
    [狀態] int NOT NULL,
    [再版] bit NULL,
    [補版] bit NULL,
    [重做] bit NULL,
    [全樣] bit NULL,
    [打樣] bit NULL,
    [改版] bit NULL,
    [急件] bit NULL,
    [印單價] bit NULL,
    [印金額] bit NULL,
    [附色樣] bit NULL,
    [留版] bit NULL,
    [版材打掉] bit NULL,
    [採購] bit NULL,
    [結案] bit NULL,
    [列帳] bit NULL,
    [完成對帳] bit NULL,
    [應收沖銷] bit NULL,
    [鎖定] bit NULL,
    [台北] bit NULL,
    [建檔人員] nvarchar(12) NULL,
    [建檔日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NULL,
    [修改日期] smalldatetime NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [工務姓名] nvarchar(12) NULL,
    [原始成本] money NULL,
    [開單成本] money NULL,
    [付款成本] money NULL,
    [出貨日期] date NULL,
    [應收月份] char(4) NULL,
    [舊刀模] bit NULL,
    [不用版] bit NULL,
    [不用刀模] bit NULL,
    [印版期限] tinyint NOT NULL,
    [刀模期限] tinyint NOT NULL,
    [訂單號碼] nvarchar(20) NULL,
    [應收稅別] tinyint NOT NULL,
    [應收稅率] decimal(5,2) NOT NULL,
    [付印數量s] nvarchar(100) NOT NULL,
    [進度出貨] int NOT NULL,
    [看印] bit NULL,
    [用版方式] nvarchar(20) NULL,
    [刀模方式] nvarchar(20) NULL,
    [印刷色樣] nvarchar(20) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [裝訂方式] nvarchar(50) NULL,
    [封面頁數] int NOT NULL,
    [彩色頁數] int NOT NULL,
    [雙色頁數] int NOT NULL,
    [單色頁數] int NOT NULL,
    [入庫率] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VC1群組工單] (
    [工單編號] varchar(12) NOT NULL,
    [筆數] int NULL,
    [組別] nchar(1) NULL,
    [工單名稱] nvarchar(100) NULL,
    [業務] int NULL,
    [工務] int NULL,
    [業務姓名] nvarchar(12) NOT NULL,
    [工務姓名] nvarchar(12) NOT NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL,
    [未稅利率] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VC1配件施工] (
    [O2序號] int NOT NULL,
    [C1序號] int NOT NULL,
    [O1序號] int NULL,
    [CM1序號] int NULL,
    [DPW序號] int NULL,
    [品名] nvarchar(100) NULL,
    [摘要] nvarchar(200) NULL,
    [單價] smallmoney NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [C尺寸] nvarchar(18) NULL,
    [C才數] int NULL,
    [金額] money NOT NULL,
    [計價數量] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VC2大圖製程] (
    [序] int NOT NULL,
    [C1序號] int NULL,
    [製程] nvarchar(40) NULL,
    [人員] int NULL,
    [姓名] nvarchar(12) NULL,
    [時間] smalldatetime NULL,
    [順序] int NULL,
    [O3B序] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VCA工單完成率] (
    [工單編號] varchar(12) NOT NULL,
    [筆數] int NULL,
    [未完工] int NULL,
    [完工率] int NULL,
    [最近完工] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VCB工單入庫率] (
    [工單編號] varchar(12) NOT NULL,
    [O2序號] int NULL,
    [預交日期] smalldatetime NULL,
    [筆數] int NULL,
    [已入庫] int NULL,
    [入庫率] int NULL,
    [進度出貨] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VCE工單製作出貨] (
    [O2序號] int NOT NULL,
    [出貨日期] date NULL,
    [出貨數量] decimal(14,4) NULL,
    [工單編號] varchar(12) NOT NULL,
    [組] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [型別] nvarchar(30) NULL,
    [單價] money NOT NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [訂單數量] int NOT NULL,
    [預交日期] date NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [製程名稱] nvarchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VCO工單訂單簡表] (
    [工單編號] varchar(12) NOT NULL,
    [O2序號] int NOT NULL,
    [品名] nvarchar(100) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [AX42序號] int NULL,
    [模數] decimal(9,4) NOT NULL,
    [製作數量] int NOT NULL,
    [損耗數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [入庫序號] int NULL,
    [組] int NOT NULL,
    [完工率] int NOT NULL,
    [最近完工] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VL1規格尺寸] (
    [規格] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(4000) NULL,
    [長邊] int NULL,
    [短邊] int NULL,
    [面積] bigint NULL,
    [順序] int NULL,
    [備註] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VOW工單製作來源] (
    [工單編號] varchar(12) NOT NULL,
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [AX42序號] int NULL,
    [產品編號] nvarchar(50) NULL,
    [品名] nvarchar(100) NULL,
    [數量] int NOT NULL,
    [進度] tinyint NOT NULL,
    [O2狀態] int NOT NULL,
    [模數] decimal(9,4) NOT NULL,
    [製作數量] int NOT NULL,
    [損耗數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [入庫序號] int NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [預交日期] date NULL,
    [業務姓名] nvarchar(12) NOT NULL,
    [助理姓名] nvarchar(12) NOT NULL,
    [損耗率] money NOT NULL,
    [組] int NOT NULL,
    [送貨名稱] nvarchar(20) NULL,
    [送貨地點] tinyint NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VOW工單製作明細] (
    [工單編號] varchar(12) NOT NULL,
    [組] int NOT NULL,
    [O2序號] int NOT NULL,
    [X12序號] int NOT NULL,
    [O1序號] int NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品編號] nvarchar(50) NULL,
    [品名] nvarchar(100) NULL,
    [訂單數量] int NOT NULL,
    [製作數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [預交日期] smalldatetime NULL,
    [批號] nvarchar(30) NULL,
    [自定1] nvarchar(30) NULL,
    [送貨地點] tinyint NULL,
    [簡稱] nvarchar(12) NULL,
    [X12縣市] nvarchar(20) NULL,
    [X12地址] nvarchar(60) NULL,
    [X11縣市] nvarchar(20) NULL,
    [X11地址] nvarchar(60) NULL,
    [O3數量] int NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單類別] tinyint NOT NULL,
    [付印數量s] nvarchar(100) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VOW工單製作明細選] (
    [工單編號] varchar(12) NOT NULL,
    [組] int NOT NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [工單類別] tinyint NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VPBX加工展開] (
    [PB1序號] int NOT NULL,
    [PB2序號] int NULL,
    [PB3序] int NULL,
    [項目1] nvarchar(12) NULL,
    [項目2] nvarchar(50) NULL,
    [磅數限制] nvarchar(20) NULL,
    [規格限制] nvarchar(40) NULL,
    [計價方式] tinyint NOT NULL,
    [備註] nvarchar(MAX) NULL,
    [單價2] smallmoney NULL,
    [單位] nvarchar(4) NULL,
    [計價基數2] int NULL,
    [基本價2] int NULL,
    [附加名稱2] nvarchar(12) NULL,
    [附加費用2] int NULL,
    [會員免費] bit NULL,
    [規格] nvarchar(30) NULL,
    [磅數] nvarchar(8) NULL,
    [數量] int NULL,
    [單價3] smallmoney NULL,
    [基本價3] int NULL,
    [計價基數3] int NULL,
    [附加名稱3] nvarchar(12) NULL,
    [附加費用3] int NULL,
    [順序1] int NULL,
    [順序2] int NULL,
    [順序3] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VPB前期未付] (
    [廠商代號] nvarchar(4000) NOT NULL,
    [前期未付] decimal(18,4) NOT NULL,
    [預付餘額] decimal(18,4) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTA製程業績明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] char(4) NULL,
    [完成日期] smalldatetime NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [數量] nvarchar(20) NULL,
    [開單數量] int NOT NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [帳款幣別] tinyint NULL,
    [摘要] nvarchar(160) NULL,
    [印刷方式] tinyint NOT NULL,
    [付印規格] nvarchar(14) NOT NULL,
    [付印尺寸] nvarchar(18) NOT NULL,
    [項目] nvarchar(10) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTB製程統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(4) NULL,
    [發包方式] tinyint NOT NULL,
    [帳款幣別] tinyint NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTC1一般類別明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] char(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [開單數量] int NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTC2面積類別明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] char(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [開單數量] int NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTC3紙張類別明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] char(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [工作類別] nvarchar(38) NULL,
    [開單數量] int NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTC4印刷類別明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] varchar(8) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [工作類別] nvarchar(10) NULL,
    [開單數量] int NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [摘要] nvarchar(160) NULL,
    [印刷方式] tinyint NOT NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [項目] nvarchar(10) NULL,
    [完成日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTC5裝訂類別明細] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [年月] char(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [工作類別] nvarchar(50) NULL,
    [開單數量] int NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD1一般類別統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [工作類別] nvarchar(30) NULL,
    [發包方式] tinyint NOT NULL,
    [年月] char(4) NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD2面積類別統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [發包方式] tinyint NOT NULL,
    [年月] char(4) NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD3紙張類別統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [工作類別] nvarchar(38) NULL,
    [發包方式] tinyint NOT NULL,
    [年月] char(4) NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD4印刷類別統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [工作類別] nvarchar(10) NULL,
    [發包方式] tinyint NOT NULL,
    [年月] char(4) NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD5裝訂類別統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [工作類別] nvarchar(50) NULL,
    [發包方式] tinyint NOT NULL,
    [年月] char(4) NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTD類別統計] (
    [工作類別] nvarchar(100) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTE1工單業務業績] (
    [年月] varchar(8) NULL,
    [工單數] int NULL,
    [業務] int NOT NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTE3工單月結業績] (
    [年] varchar(4) NULL,
    [年月] varchar(8) NULL,
    [工單數] int NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTE4工單年結業績] (
    [年] varchar(4) NULL,
    [工單數] int NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTE5工單工務業績] (
    [年月] varchar(8) NULL,
    [工單數] int NULL,
    [工務] int NOT NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTF1業務業績統計] (
    [年月] varchar(8) NULL,
    [業務] int NOT NULL,
    [工單數] int NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL,
    [特費成本] decimal(25,6) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTF2組別業績統計] (
    [年月] varchar(8) NULL,
    [組別] nchar(1) NOT NULL,
    [工單數] int NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL,
    [特費成本] decimal(25,6) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTF3工務業績統計] (
    [年月] varchar(8) NULL,
    [工務] int NOT NULL,
    [工單數] int NULL,
    [未稅金額] money NULL,
    [未稅成本] money NULL,
    [特費成本] int NULL,
    [工務姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTS2出貨成本明細] (
    [S2序號] int NOT NULL,
    [O2序號] int NULL,
    [出貨日期] date NOT NULL,
    [出貨單號] int NULL,
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [計價數量] decimal(14,4) NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [單價] money NOT NULL,
    [成本單價] money NOT NULL,
    [未稅成本] money NULL,
    [未稅金額] decimal(16,2) NULL,
    [計價單價] money NOT NULL,
    [應收月份] char(4) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX1一般廠商統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX2面積廠商統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX3紙張廠商統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX4印刷廠商統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX5裝訂廠商統計] (
    [製程名稱] nvarchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL,
    [匯率] decimal(5,2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VTX廠商統計] (
    [廠商代號] varchar(8) NULL,
    [發包方式] tinyint NOT NULL,
    [數量] int NULL,
    [金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VWA工單製作金額] (
    [工單編號] varchar(12) NOT NULL,
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單數量] int NOT NULL,
    [製作數量] int NOT NULL,
    [單價] smallmoney NOT NULL,
    [訂單金額] money NULL,
    [製作金額] money NULL,
    [稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [產品編號] nvarchar(50) NULL,
    [O3金額] money NOT NULL,
    [出庫金額] money NULL,
    [產品分類] nvarchar(16) NULL,
    [出庫存] int NOT NULL,
    [組] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VXP廠商機台] (
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商寶號] nvarchar(40) NULL,
    [廠商分類] nvarchar(60) NULL,
    [支票抬頭] nvarchar(40) NULL,
    [發票抬頭] nvarchar(40) NULL,
    [統一編號] varchar(20) NULL,
    [負責人] nvarchar(8) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [公司地址] nvarchar(60) NULL,
    [公司網址] nvarchar(60) NULL,
    [電子信箱] nvarchar(60) NULL,
    [備註] nvarchar(MAX) NULL,
    [營業稅別] int NOT NULL,
    [結帳日] tinyint NOT NULL,
    [發包方式] int NOT NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [暫停交易] date NULL,
    [採購備註] nvarchar(MAX) NULL,
    [廠商表尾] nvarchar(MAX) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[VX交易現況] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [等級名稱] nvarchar(8) NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [最近訂單日] date NULL,
    [距今日數] int NOT NULL,
    [目前未收款] money NULL,
    [目前餘額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[WXX月份日期] (
    [日期] datetime NOT NULL,
    [標示] nvarchar(4000) NOT NULL
)
GO

-- mappings differ, widest kept: 代號: nvarchar(8)/varchar(8); 身分證號: nvarchar(20)/varchar(20); 出生日期: smalldatetime/date; 住家電話: nvarchar(16)/nvarchar(50); 行動電話: nvarchar(16)/nvarchar(50); 郵遞區號: nvarchar(6)/varchar(6); 縣市鄉鎮: nvarchar(12)/nvarchar(20); 通訊地址: nvarchar(60)/nvarchar(100); 電子信箱: nvarchar(60)/nvarchar(100); 連絡人電話: nvarchar(32)/nvarchar(50); 分機號碼: nchar(4)/varchar(4)/nvarchar(12); 職稱: nvarchar(6)/nvarchar(8)/nvarchar(50); 到職日期: smalldatetime/date; 離職日期: smalldatetime/date
-- mappings disagree on the kind of type, the one most mappings use is kept: 部門: nvarchar(6)/int/nvarchar(50) -> int
CREATE TABLE [dbo].[X01人事資料] (
    [序] int IDENTITY(1,1) NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [身分證號] nvarchar(20) NULL,
    [出生日期] smalldatetime NULL,
    [性別] bit NULL,
    [住家電話] nvarchar(50) NULL,
    [行動電話] nvarchar(50) NULL,
    [郵遞區號] nvarchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [通訊地址] nvarchar(100) NULL,
    [電子信箱] nvarchar(100) NULL,
    [連絡人] nvarchar(12) NULL,
    [連絡人關係] nvarchar(4) NULL,
    [連絡人電話] nvarchar(50) NULL,
    [部門] int NULL,
    [分機號碼] nvarchar(12) NULL,
    [職稱] nvarchar(50) NULL,
    [帳號] varchar(16) NOT NULL,
    [密碼] varchar(16) NOT NULL,
    [權限] int NOT NULL,
    [到職日期] smalldatetime NOT NULL DEFAULT (getdate()),
    [離職日期] smalldatetime NULL,
    [備註] nvarchar(MAX) NULL,
    [相片] varbinary(MAX) NULL,
    [檔名前導] nvarchar(2) NULL,
    [學歷] tinyint NOT NULL DEFAULT ((0)),
    [婚姻] bit NOT NULL DEFAULT ((0)),
    [資料權限] tinyint NOT NULL DEFAULT ((0)),
    [暱稱] nvarchar(4) NULL,
    CONSTRAINT [PK_X01人事資料] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[X01員工L] (
    [序] int IDENTITY(1,1) NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [權限] int NOT NULL,
    [到職日期] smalldatetime NOT NULL,
    [離職日期] smalldatetime NULL,
    [職稱] nvarchar(50) NULL,
    [帳號] varchar(16) NOT NULL,
    [密碼] varchar(16) NOT NULL,
    [部門] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[X02分組人員] (
    [組別] nchar(1) NOT NULL,
    [人員] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_X02分組人員] PRIMARY KEY ([組別], [人員])
)
GO

CREATE TABLE [dbo].[X03業務分組] (
    [組別] nchar(1) NOT NULL,
    [名稱] nvarchar(8) NULL,
    [X92序號] int NOT NULL,
    CONSTRAINT [PK_X03業務分組] PRIMARY KEY ([組別])
)
GO

CREATE TABLE [dbo].[X03職務群組] (
    [職務] tinyint NOT NULL,
    [人事序號] int NOT NULL,
    [順序] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[X11客戶V] (
    [客戶代號] nvarchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [客戶寶號] nvarchar(40) NULL,
    [客戶分類] nvarchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [統一編號] nvarchar(20) NULL,
    [帳款幣別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [暫停交易] date NULL,
    [發票抬頭] nvarchar(40) NULL
)
GO

-- mappings differ, widest kept: 客戶代號: nvarchar(8)/varchar(8); 統一編號: nvarchar(20)/varchar(20); 傳真: nvarchar(24)/nvarchar(32); 郵遞區號: nvarchar(6)/varchar(6); 縣市鄉鎮: nvarchar(12)/nvarchar(20); 公司地址: nvarchar(300)/nvarchar(60)
CREATE TABLE [dbo].[X11客戶資料] (
    [客戶代號] nvarchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [客戶寶號] nvarchar(40) NULL,
    [客戶分類] nvarchar(8) NULL,
    [發票抬頭] nvarchar(40) NULL,
    [統一編號] nvarchar(20) NULL,
    [負責人] nvarchar(8) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [郵遞區號] nvarchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [公司地址] nvarchar(300) NULL,
    [公司網址] nvarchar(60) NULL,
    [電子信箱] nvarchar(60) NULL,
    [備註] nvarchar(MAX) NULL,
    [營業稅別] tinyint NOT NULL,
    [業務姓名] nvarchar(8) NULL,
    [業務助理] nvarchar(8) NULL,
    [牌價等級] nvarchar(8) NULL,
    [結帳日] tinyint NOT NULL DEFAULT ((0)),
    [列印明細] bit NOT NULL DEFAULT ((0)),
    [警示等級] tinyint NOT NULL DEFAULT ((0)),
    [送貨方式] int NOT NULL DEFAULT ((0)),
    [送貨簽單] tinyint NOT NULL DEFAULT ((0)),
    [交易控制] tinyint NOT NULL DEFAULT ((0)),
    [帳款幣別] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL DEFAULT ((0)),
    [營業稅率] decimal(5,2) NOT NULL,
    [客戶等級] tinyint NOT NULL DEFAULT ((0)),
    [說明] nvarchar(MAX) NULL,
    [出貨備註] nvarchar(200) NULL,
    [業務歸屬] int NOT NULL DEFAULT ((0)),
    [開發業務] int NOT NULL DEFAULT ((0)),
    [服務業務] int NOT NULL DEFAULT ((0)),
    [助理業務] int NOT NULL DEFAULT ((0)),
    [美工人員] int NOT NULL DEFAULT ((0)),
    [大圖人員] int NOT NULL DEFAULT ((0)),
    [不印單價] bit NOT NULL DEFAULT ((0)),
    [發票方式] tinyint NOT NULL DEFAULT ((0)),
    [支付方式] nvarchar(8) NOT NULL DEFAULT (N''),
    [帳單備註] nvarchar(MAX) NULL,
    [檔名前導] nvarchar(2) NULL,
    [暫停交易] date NULL,
    [查貨密碼] varchar(16) NULL,
    [傳檔網址] nvarchar(50) NULL,
    [傳檔帳號] varchar(16) NULL,
    [傳檔密碼] varchar(16) NULL,
    [不印標籤] bit NOT NULL DEFAULT ((0)),
    [業務組別] nchar(1) NOT NULL DEFAULT (N''),
    [不秀等級] bit NOT NULL DEFAULT ((0)),
    [不秀金額] bit NOT NULL DEFAULT ((0)),
    [帳單排序] tinyint NOT NULL DEFAULT ((0)),
    [帳單格式] tinyint NOT NULL DEFAULT ((0)),
    [INVOICE] tinyint NOT NULL DEFAULT ((0)),
    [INVOICE首碼] nvarchar(8) NULL,
    [稅列金額] bit NOT NULL DEFAULT ((0)),
    [郵遞區號2] varchar(6) NULL,
    [縣市鄉鎮2] nvarchar(20) NULL,
    [公司地址2] nvarchar(60) NULL,
    CONSTRAINT [PK_X11客戶資料] PRIMARY KEY ([客戶代號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[X11東莞標簽V] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [業務歸屬] int NOT NULL,
    [出貨標籤] nvarchar(2048) NULL,
    [開發業務] int NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [業務組別] nchar(1) NOT NULL,
    [暫停交易] date NULL,
    [簡稱合] nvarchar(12) NULL,
    [币別] varchar(3) NULL
)
GO

CREATE TABLE [dbo].[X121東莞標籤] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [出貨簡稱] nvarchar(12) NOT NULL,
    [出貨標籤] nvarchar(2048) NULL,
    CONSTRAINT [PK_X121東莞標籤] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X12公里數] (
    [X12序號] int NOT NULL,
    [公里數] int NOT NULL,
    CONSTRAINT [PK_X12公里數] PRIMARY KEY ([X12序號])
)
GO

-- mappings differ, widest kept: 備註: nvarchar(200)/nvarchar(60)
CREATE TABLE [dbo].[X12送貨地點] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NOT NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [備註] nvarchar(200) NULL,
    [順序] int NULL,
    [Email] nvarchar(200) NULL,
    CONSTRAINT [PK_X12送貨地點] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[X12送貨地點標簽V] (
    [序] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NOT NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [備註] nvarchar(200) NULL,
    [順序] int NULL,
    [Email] nvarchar(200) NULL,
    [出貨標籤] nvarchar(2048) NULL,
    [出貨標籤S] nvarchar(10) NULL
)
GO

CREATE TABLE [dbo].[X13客戶帳務] (
    [客戶代號] varchar(8) NOT NULL,
    [月份] char(4) NOT NULL,
    [備註] nvarchar(200) NULL,
    [關帳] bit NOT NULL,
    [沖銷] bit NOT NULL,
    [結帳方式] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_X13客戶帳務] PRIMARY KEY ([客戶代號], [月份], [結帳方式])
)
GO

CREATE TABLE [dbo].[X14客戶折扣] (
    [客戶代號] varchar(8) NOT NULL,
    [PO1序號] int NOT NULL,
    CONSTRAINT [PK_X14客戶折扣] PRIMARY KEY ([客戶代號], [PO1序號])
)
GO

CREATE TABLE [dbo].[X15其他資料] (
    [客戶代號] varchar(8) NOT NULL,
    [第二名稱] bit NOT NULL,
    CONSTRAINT [PK_X15其他資料] PRIMARY KEY ([客戶代號])
)
GO

CREATE TABLE [dbo].[X15客戶合版] (
    [客戶代號] varchar(8) NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [送貨地點] tinyint NOT NULL,
    [貨運公司] int NOT NULL,
    [網站登入名稱] nvarchar(20) NOT NULL,
    [網站登入密碼] nvarchar(20) NOT NULL,
    [地區] nvarchar(20) NOT NULL,
    [簡訊_負責人_姓名] nvarchar(20) NOT NULL,
    [簡訊_財務者_姓名] nvarchar(20) NOT NULL,
    [簡訊_業務者_姓名] nvarchar(20) NOT NULL,
    [簡訊_收貨者_姓名] nvarchar(20) NOT NULL,
    [簡訊_負責人_手機] nvarchar(20) NOT NULL,
    [簡訊_財務者_手機] nvarchar(20) NOT NULL,
    [簡訊_業務者_手機] nvarchar(20) NOT NULL,
    [簡訊_收貨者_手機] nvarchar(20) NOT NULL,
    [出貨方式] nvarchar(30) NOT NULL,
    CONSTRAINT [PK_X15客戶合版] PRIMARY KEY ([客戶代號])
)
GO

CREATE TABLE [dbo].[X15客戶紙箱] (
    [客戶代號] varchar(8) NOT NULL,
    [尺寸單位] tinyint NOT NULL,
    [單張單價小數] tinyint NOT NULL,
    [單筆金額小數] tinyint NOT NULL,
    CONSTRAINT [PK_X15客戶紙箱] PRIMARY KEY ([客戶代號])
)
GO

CREATE TABLE [dbo].[X15客戶銀行] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [付款行] nvarchar(50) NULL,
    [帳號] nvarchar(50) NULL,
    [順序] int NULL,
    CONSTRAINT [PK_X15客戶銀行] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X15東莞其他] (
    [客戶代號] varchar(8) NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [結帳政策] tinyint NOT NULL,
    [對帳日] nvarchar(20) NULL,
    [付款日] nvarchar(20) NULL,
    [圖檔] bit NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    CONSTRAINT [PK_X15東莞其他] PRIMARY KEY ([客戶代號])
)
GO

CREATE TABLE [dbo].[X16發送簡訊] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [發送時間] datetime NOT NULL,
    [發送職稱] nvarchar(20) NOT NULL,
    [發送姓名] nvarchar(20) NOT NULL,
    [發送手機] nvarchar(20) NOT NULL,
    [發送文字] nvarchar(160) NULL,
    [使用者] nvarchar(20) NULL,
    [狀態碼] nvarchar(10) NULL,
    CONSTRAINT [PK_X16發送簡訊] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X17出貨備註] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [起始日期] date NOT NULL,
    [出貨備註] nvarchar(500) NULL,
    CONSTRAINT [PK_X17出貨備註] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X18潛在客戶] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶分類] nvarchar(200) NULL,
    [客戶寶號] nvarchar(200) NULL,
    [負責人] nvarchar(200) NULL,
    [尊稱] nvarchar(200) NULL,
    [電話] nvarchar(200) NULL,
    [傳真] nvarchar(200) NULL,
    [郵遞區號] varchar(200) NULL,
    [縣市鄉鎮] nvarchar(200) NULL,
    [公司地址] nvarchar(200) NULL,
    [公司網址] nvarchar(200) NULL,
    [電子信箱] nvarchar(200) NULL,
    [手機號碼] nvarchar(200) NULL,
    [性別] bit NOT NULL,
    [印出] bit NOT NULL,
    [通聯備註] nvarchar(MAX) NULL,
    [自訂01] nvarchar(200) NULL,
    [自訂02] nvarchar(200) NULL,
    [自訂03] nvarchar(200) NULL,
    [自訂04] nvarchar(200) NULL,
    CONSTRAINT [PK_X18潛在客戶] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X19已印帳單] (
    [客戶代號] varchar(8) NOT NULL,
    [月份] char(4) NOT NULL,
    CONSTRAINT [PK_X19已印帳單] PRIMARY KEY ([客戶代號], [月份])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [dbo].[X21廠商V] (
    [廠商代號] nvarchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商寶號] nvarchar(40) NULL,
    [廠商分類] nvarchar(60) NULL,
    [營業稅別] tinyint NOT NULL,
    [統一編號] nvarchar(20) NULL,
    [帳款幣別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [暫停交易] date NULL,
    [發票抬頭] nvarchar(40) NULL
)
GO

-- mappings differ, widest kept: 廠商代號: nvarchar(8)/varchar(8); 廠商分類: nvarchar(60)/nvarchar(200); 統一編號: nvarchar(20)/varchar(20); 傳真: nvarchar(24)/nvarchar(32); 郵遞區號: nvarchar(6)/varchar(6); 縣市鄉鎮: nvarchar(12)/nvarchar(20)
CREATE TABLE [dbo].[X21廠商資料] (
    [廠商代號] nvarchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商寶號] nvarchar(40) NULL,
    [廠商分類] nvarchar(200) NULL,
    [支票抬頭] nvarchar(40) NULL,
    [發票抬頭] nvarchar(40) NULL,
    [統一編號] nvarchar(20) NULL,
    [負責人] nvarchar(8) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [郵遞區號] nvarchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [公司地址] nvarchar(60) NULL,
    [公司網址] nvarchar(60) NULL,
    [電子信箱] nvarchar(60) NULL,
    [備註] nvarchar(MAX) NULL,
    [營業稅別] tinyint NOT NULL,
    [結帳日] tinyint NOT NULL DEFAULT ((0)),
    [發包方式] tinyint NOT NULL DEFAULT ((0)),
    [帳款幣別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL DEFAULT ((0)),
    [暫停交易] date NULL,
    [標示圖] varbinary(MAX) NULL,
    [採購備註] nvarchar(MAX) NULL,
    [廠商表尾] nvarchar(MAX) NULL,
    [稅列成本] bit NOT NULL DEFAULT ((0)),
    [支付方式] nvarchar(8) NULL,
    CONSTRAINT [PK_X21廠商資料] PRIMARY KEY ([廠商代號])
)
GO

CREATE TABLE [dbo].[X23廠商帳務] (
    [廠商代號] varchar(8) NOT NULL,
    [月份] char(4) NOT NULL,
    [備註] nvarchar(MAX) NULL,
    [關帳] bit NOT NULL,
    [沖銷] bit NOT NULL,
    CONSTRAINT [PK_X23廠商帳務] PRIMARY KEY ([廠商代號], [月份])
)
GO

CREATE TABLE [dbo].[X25其他資料] (
    [廠商代號] varchar(8) NOT NULL,
    [第二名稱] bit NOT NULL,
    CONSTRAINT [PK_X25其他資料] PRIMARY KEY ([廠商代號])
)
GO

CREATE TABLE [dbo].[X25廠商合版] (
    [廠商代號] varchar(8) NOT NULL,
    [生產方式] tinyint NOT NULL,
    [生產網址] nvarchar(100) NOT NULL,
    [生產帳號] nvarchar(50) NOT NULL,
    [生產密碼] nvarchar(50) NOT NULL,
    [生產埠號] int NOT NULL,
    [共用資料夾] nvarchar(300) NULL,
    [更名參數] nvarchar(50) NULL,
    CONSTRAINT [PK_X25廠商合版] PRIMARY KEY ([廠商代號])
)
GO

CREATE TABLE [dbo].[X25廠商紙箱] (
    [廠商代號] varchar(8) NOT NULL,
    [尺寸單位] tinyint NOT NULL,
    [單張單價小數] tinyint NOT NULL,
    [單筆金額小數] tinyint NOT NULL,
    [修邊尺寸] decimal(5,1) NOT NULL,
    [最短長度] decimal(5,1) NOT NULL,
    [最大剖數] int NOT NULL,
    [廠商紙幅] nvarchar(300) NOT NULL,
    CONSTRAINT [PK_X25廠商紙箱] PRIMARY KEY ([廠商代號])
)
GO

CREATE TABLE [dbo].[X25東莞其他] (
    [廠商代號] varchar(8) NOT NULL,
    [結帳政策] tinyint NOT NULL,
    [對帳日] nvarchar(20) NULL,
    [付款日] nvarchar(20) NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [圖檔] bit NOT NULL,
    CONSTRAINT [PK_X25東莞其他] PRIMARY KEY ([廠商代號])
)
GO

CREATE TABLE [dbo].[X31郵遞區號縣市] (
    [序] int IDENTITY(1,1) NOT NULL,
    [縣市] nvarchar(10) NOT NULL,
    CONSTRAINT [PK_X31郵遞區號縣市] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X32郵遞區號鄉鎮] (
    [郵遞區號] nvarchar(6) NOT NULL,
    [縣市] nvarchar(10) NOT NULL,
    [鄉鎮] nvarchar(10) NOT NULL,
    CONSTRAINT [PK_X32郵遞區號鄉鎮] PRIMARY KEY ([郵遞區號])
)
GO

CREATE TABLE [dbo].[X33假日日期] (
    [序] int IDENTITY(1,1) NOT NULL,
    [假日日期] date NOT NULL,
    [假日名稱] nvarchar(50) NOT NULL,
    [工作日] bit NOT NULL,
    CONSTRAINT [PK_X33假日日期] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X41產品分類] (
    [序] int IDENTITY(1,1) NOT NULL,
    [產品分類] nvarchar(16) NOT NULL,
    [註解] nvarchar(50) NULL,
    [順序] int NULL,
    [排序參數] nvarchar(MAX) NULL,
    [客戶類別] nvarchar(50) NULL,
    [分類業助] nvarchar(16) NULL,
    CONSTRAINT [PK_X41產品分類] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X42產品資料] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [模] smallmoney NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [對應品號] nvarchar(50) NULL,
    [規格描述] nvarchar(MAX) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [加工備註] nvarchar(MAX) NULL,
    [單位] nvarchar(4) NULL,
    [損耗率] money NOT NULL,
    [交易日期] date NULL,
    [自定1] nvarchar(30) NULL,
    [自定2] nvarchar(30) NULL,
    [自定3] nvarchar(30) NULL,
    [自定4] nvarchar(30) NULL,
    [自定5] nvarchar(30) NULL,
    [自定6] nvarchar(30) NULL,
    [自定7] nvarchar(30) NULL,
    [自定8] nvarchar(30) NULL,
    [自定9] nvarchar(30) NULL,
    [單價台幣] money NOT NULL,
    [單價美金] money NOT NULL,
    [單價港幣] money NOT NULL,
    [單價人民幣] money NOT NULL,
    [單價日圓] money NOT NULL,
    [單價英鎊] money NOT NULL,
    [單價歐元] money NOT NULL,
    [圖檔] nvarchar(50) NULL,
    [預設編號] nvarchar(12) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [刀模編號] nvarchar(30) NULL,
    [X12序號] int NOT NULL,
    [上光類別] nvarchar(30) NULL,
    [浪紙類別] nvarchar(30) NULL,
    [圖檔B] nvarchar(50) NULL,
    CONSTRAINT [PK_X42產品資料] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X42產品配件] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [上傳日期] date NULL,
    [產品編號] nvarchar(100) NOT NULL DEFAULT (N''),
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [產品系列] nvarchar(20) NULL,
    [長mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [寬mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [高mm] decimal(9,2) NOT NULL DEFAULT ((0)),
    [模] decimal(9,2) NOT NULL DEFAULT ((0)),
    [客戶代號] varchar(8) NOT NULL DEFAULT (N''),
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [工單備註] nvarchar(500) NULL,
    [單位] nvarchar(4) NULL,
    [交易日期] date NULL,
    [單價] real NOT NULL DEFAULT ((0)),
    [庫存位置] nvarchar(12) NULL,
    [安全存量] int NOT NULL DEFAULT ((0)),
    [付印尺寸] nvarchar(18) NULL,
    [刀模編號] nvarchar(30) NULL,
    [X12序號] int NOT NULL DEFAULT ((0)),
    [浪紙類別] nvarchar(100) NULL,
    [上光類別] nvarchar(100) NULL,
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    [客戶料號] nvarchar(50) NULL,
    [成品重] int NOT NULL DEFAULT ((0)),
    [更改記錄] nvarchar(1000) NULL,
    [配件] bit NOT NULL DEFAULT ((0)),
    [廠商代號] varchar(8) NULL,
    [成本單價] real NOT NULL DEFAULT ((0)),
    [配件備註] nvarchar(500) NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [出貨] bit NOT NULL DEFAULT ((0)),
    [配件型別] tinyint NOT NULL DEFAULT ((0)),
    [組裝關聯] nvarchar(200) NULL,
    [上光背面] nvarchar(100) NULL,
    [印刷正色] nvarchar(100) NULL,
    [印刷背色] nvarchar(100) NULL,
    [對應製程] nvarchar(100) NULL,
    [底紙磅數] nvarchar(8) NULL,
    [底紙紙別] nvarchar(14) NULL,
    [正面反印] bit NOT NULL DEFAULT ((0)),
    [背面反印] bit NOT NULL DEFAULT ((0)),
    [裱紙類別] nvarchar(100) NULL,
    [軋盒類別] nvarchar(100) NULL,
    [外發類別] nvarchar(100) NULL,
    [腹膜類別] nvarchar(100) NULL,
    [燙印類別] nvarchar(100) NULL,
    [燙印版號] nvarchar(30) NULL,
    [擊凸類別] nvarchar(100) NULL,
    [擊凸版號] nvarchar(30) NULL,
    [印刷版號] nvarchar(30) NULL,
    [上光局部] nvarchar(100) NULL,
    [面紙廠代] varchar(8) NULL,
    [底紙廠代] varchar(8) NULL,
    [坑紙廠代] varchar(8) NULL,
    [紙張厚薄] tinyint NOT NULL DEFAULT ((0)),
    [正面付印規格] nvarchar(14) NULL,
    [配件分類] nvarchar(16) NULL,
    [背面付印規格] nvarchar(14) NULL,
    [外發廠代] varchar(8) NULL,
    [轉採購] bit NOT NULL DEFAULT ((0)),
    [廠商代號2] varchar(8) NULL,
    [天數] int NOT NULL DEFAULT ((0)),
    [基本價] int NOT NULL DEFAULT ((0)),
    [注意事項] nvarchar(500) NULL,
    [BOM] int NOT NULL DEFAULT ((0)),
    [跨區] bit NOT NULL DEFAULT ((0)),
    [品圖] bit NOT NULL DEFAULT ((0)),
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [背面厚薄] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_X42產品配件] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X42產品配方] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [順序] int NOT NULL,
    [對應數量] varchar(10) NULL,
    [損耗至少] int NOT NULL,
    [損耗大於] int NOT NULL,
    [損耗比率] varchar(10) NULL,
    [工單組別] int NOT NULL,
    [成本單價] real NOT NULL,
    [組裝關聯] nvarchar(200) NULL,
    [客戶料號] nvarchar(50) NULL,
    [出貨] bit NOT NULL,
    CONSTRAINT [PK_X42產品配方] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X43產品異動] (
    [異動序號] int IDENTITY(1,1) NOT NULL,
    [X42序號] int NOT NULL,
    [D39序號] int NOT NULL DEFAULT ((0)),
    [日期] date NOT NULL,
    [數量] int NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [關聯序號] int NOT NULL,
    [備註] nvarchar(50) NOT NULL,
    [領料人員] int NOT NULL DEFAULT ((0)),
    [入庫人員] int NOT NULL DEFAULT ((0)),
    [工單編號] varchar(12) NOT NULL DEFAULT (N''),
    [工單組別] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_X43產品異動] PRIMARY KEY ([異動序號])
)
GO

CREATE TABLE [dbo].[X441產品材積] (
    [序號] int NOT NULL,
    [單模尺寸] nvarchar(18) NULL,
    [單模重量] smallmoney NOT NULL,
    [面紙厚度] smallmoney NOT NULL,
    [浪紙厚度] smallmoney NOT NULL,
    [誤差參數] smallmoney NOT NULL,
    [每件數量] int NOT NULL,
    [每件材積] smallmoney NOT NULL,
    [成本單價] money NOT NULL,
    CONSTRAINT [PK_X441產品材積] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X442面紙厚度] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [磅數] nvarchar(20) NOT NULL,
    [厚度mm] smallmoney NOT NULL,
    CONSTRAINT [PK_X442面紙厚度] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X443浪紙厚度] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [材質] nvarchar(20) NOT NULL,
    [厚度mm] smallmoney NOT NULL,
    CONSTRAINT [PK_X443浪紙厚度] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X451預設工單] (
    [X42序號] int NOT NULL,
    [裝訂方式] nvarchar(50) NULL,
    [封面頁數] int NOT NULL,
    [彩色頁數] int NOT NULL,
    [雙色頁數] int NOT NULL,
    [單色頁數] int NOT NULL,
    CONSTRAINT [PK_X451預設工單] PRIMARY KEY ([X42序號])
)
GO

CREATE TABLE [dbo].[X452預設製程] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [X42序號] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [價目序號] int NOT NULL,
    [項目] nvarchar(10) NULL,
    [廠商代號] varchar(8) NULL,
    [工作類別] nvarchar(100) NULL,
    [工作說明] nvarchar(100) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [紙張厚薄] tinyint NOT NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] decimal(9,4) NOT NULL,
    [總台數] decimal(9,3) NOT NULL,
    [總組數] int NOT NULL,
    [總版數] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [數量固定] bit NOT NULL,
    [數量倍率] money NOT NULL,
    CONSTRAINT [PK_X452預設製程] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [dbo].[X91公司資料] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(40) NULL,
    [簡稱] nvarchar(8) NOT NULL,
    [統一編號] varchar(20) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(24) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [公司地址] nvarchar(60) NULL,
    [電子信箱] nvarchar(60) NULL,
    [FTP1] nvarchar(50) NULL,
    [FTP2] nvarchar(50) NULL,
    [大圖位置] nvarchar(100) NULL,
    [備註] nvarchar(100) NULL,
    [停用] bit NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_X91公司資料] PRIMARY KEY ([序號])
)
GO

-- mappings differ, widest kept: 部門: nvarchar(6)/nvarchar(20)
CREATE TABLE [dbo].[X92公司部門] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X91序號] int NOT NULL,
    [部門] nvarchar(20) NOT NULL,
    [順序] int NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(24) NULL,
    CONSTRAINT [PK_X92公司部門] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[X99編輯中] (
    [序] int IDENTITY(1,1) NOT NULL,
    [資料表名稱] nvarchar(20) NOT NULL,
    [資料錄編號] nvarchar(20) NOT NULL,
    [時間] smalldatetime NOT NULL,
    [姓名] nvarchar(10) NULL,
    [電腦] nvarchar(20) NULL,
    [操作] nvarchar(30) NULL,
    CONSTRAINT [PK_X99編輯中] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[XL1客戶等級] (
    [序] int IDENTITY(1,1) NOT NULL,
    [價格序號] tinyint NOT NULL,
    [等級代碼] nvarchar(4) NOT NULL,
    [等級名稱] nvarchar(8) NOT NULL,
    [是否會員] bit NOT NULL,
    [加工免費] bit NOT NULL,
    [啟用等級] bit NOT NULL,
    [啟用超額] bit NOT NULL,
    [超額提醒] int NOT NULL,
    [超額鎖定] int NOT NULL,
    [提醒文字] nvarchar(100) NOT NULL,
    [出貨備註] nvarchar(500) NOT NULL,
    [順序] int NOT NULL,
    [會員點數] decimal(5,1) NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_XL1客戶等級] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[XL2貨運公司] (
    [序] int IDENTITY(1,1) NOT NULL,
    [順序] int NOT NULL,
    [停用] bit NOT NULL,
    [貨運公司] nvarchar(50) NOT NULL,
    [查貨網址] nvarchar(300) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [自動貨號] bit NOT NULL,
    CONSTRAINT [PK_XL2貨運公司] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[XL3貨幣匯率] (
    [月份] char(4) NOT NULL,
    [銷進] bit NOT NULL,
    [台幣] smallmoney NOT NULL,
    [美金] smallmoney NOT NULL,
    [港幣] smallmoney NOT NULL,
    [人民幣] smallmoney NOT NULL,
    [日圓] smallmoney NOT NULL,
    [英鎊] smallmoney NOT NULL,
    [歐元] smallmoney NOT NULL,
    [鎖定] bit NOT NULL,
    CONSTRAINT [PK_XL3貨幣匯率] PRIMARY KEY ([月份], [銷進])
)
GO

CREATE TABLE [Acc32].[H01銀行資料] (
    [序] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(50) NOT NULL,
    [分行] nvarchar(50) NOT NULL,
    [戶名] nvarchar(50) NOT NULL,
    [帳號] nvarchar(50) NOT NULL,
    [幣別] varchar(10) NOT NULL,
    [停用] bit NOT NULL,
    [我司] bit NOT NULL,
    [客戶] bit NOT NULL,
    [廠商] bit NOT NULL,
    CONSTRAINT [PK_H01銀行資料] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Acc32].[H02交易明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [交易日期] date NOT NULL,
    [付款行序] int NOT NULL,
    [收款行序] int NOT NULL,
    [付款金額] money NOT NULL,
    [手續費] money NOT NULL,
    [匯率] real NOT NULL,
    [收款金額] money NOT NULL,
    [摘要] nvarchar(50) NULL,
    CONSTRAINT [PK_H02交易明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[H02交易明細V] (
    [H02序號] int NOT NULL,
    [H01序號A] int NOT NULL,
    [H01序號B] int NOT NULL,
    [交易日期] date NOT NULL,
    [付款名稱] nvarchar(50) NOT NULL,
    [付款分行] nvarchar(50) NOT NULL,
    [付款戶名] nvarchar(50) NOT NULL,
    [付款帳號] nvarchar(50) NOT NULL,
    [付款幣別] varchar(10) NOT NULL,
    [收款名稱] nvarchar(50) NOT NULL,
    [收款分行] nvarchar(50) NOT NULL,
    [收款戶名] nvarchar(50) NOT NULL,
    [收款帳號] nvarchar(50) NOT NULL,
    [收款幣別] varchar(10) NOT NULL,
    [匯率] real NOT NULL,
    [付款金額] money NOT NULL,
    [手續費] money NOT NULL,
    [收款金額] money NOT NULL,
    [摘要] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF21客戶月份N] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [關帳] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [币別] varchar(3) NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF22客戶月份X] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [關帳] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [币別] varchar(3) NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF23客戶年度N] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [币別] varchar(3) NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF24客戶年度X] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [币別] varchar(3) NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF25分帳月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [分帳] int NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF26分帳年度] (
    [年] char(4) NULL,
    [分帳] int NOT NULL,
    [笔数] int NULL,
    [請款金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF31應收月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [账別] nvarchar(2) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [笔数] int NULL,
    [請款金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [未稅RMB] real NOT NULL,
    [稅额RMB] real NOT NULL,
    [总额RMB] real NOT NULL,
    [已收] real NOT NULL,
    [折讓] real NOT NULL,
    [未收] real NOT NULL,
    [已收RMB] real NOT NULL,
    [折讓RMB] real NOT NULL,
    [未收RMB] real NOT NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF31應收月份TT] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [款項月份] char(4) NULL,
    [應收月份] char(4) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [請款金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [未稅RMB] real NOT NULL,
    [稅额RMB] real NOT NULL,
    [总额RMB] real NOT NULL,
    [已收] real NOT NULL,
    [折讓] real NOT NULL,
    [未收] real NOT NULL,
    [已收RMB] real NOT NULL,
    [折讓RMB] real NOT NULL,
    [未收RMB] real NOT NULL,
    [退款金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF33應收年度] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [請款金額] float NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [总额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [已收] float NULL,
    [折讓] float NULL,
    [未收] float NULL,
    [已收RMB] float NULL,
    [折讓RMB] float NULL,
    [未收RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF35應收月份併] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [笔数] int NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [已收RMB] float NULL,
    [折讓RMB] float NULL,
    [未收RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF37應收年度併] (
    [年] char(4) NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [笔数] int NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [已收RMB] float NULL,
    [折讓RMB] float NULL,
    [未收RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF41收款明細] (
    [收款序號] int NOT NULL,
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [收款日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [帳號] nvarchar(50) NOT NULL,
    [分帳] int NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [金額] money NOT NULL,
    [币別] varchar(3) NULL,
    [餘額] money NOT NULL,
    [手續費] money NOT NULL,
    [收款總額] money NULL,
    [備註] nvarchar(300) NULL,
    [笔数] int NOT NULL,
    [审核] bit NOT NULL,
    [实际币别] nvarchar(3) NOT NULL,
    [实际汇率] real NOT NULL,
    [实际金额] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF42沖銷明細] (
    [沖銷序號] int NOT NULL,
    [收款序號] int NOT NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [沖銷月份] char(4) NOT NULL,
    [D42序號] int NOT NULL,
    [沖銷金額] money NOT NULL,
    [沖銷折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [沖銷備註] nvarchar(100) NULL,
    [帳款幣別] tinyint NULL,
    [收款日期] date NULL,
    [支付方式] nvarchar(8) NULL,
    [收款金額] money NULL,
    [币別] varchar(3) NULL,
    [出貨單號] int NOT NULL,
    [出貨單號X] nchar(10) NOT NULL,
    [收現金] bit NOT NULL,
    [應收金額] money NULL,
    [簡稱合] nvarchar(12) NULL,
    [未收] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF45待收月結] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [請款金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [已收] real NOT NULL,
    [折讓] real NOT NULL,
    [未收] real NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF46待收現金] (
    [D42序號] int NOT NULL,
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應收月份] char(4) NOT NULL,
    [可請款] bit NOT NULL,
    [結帳筆號] int NOT NULL,
    [沖銷序號] int NOT NULL,
    [收現金] bit NOT NULL,
    [轉請款] bit NULL,
    [關帳] bit NOT NULL,
    [D11序號] int NOT NULL,
    [D12序號] int NOT NULL,
    [D14序號] int NOT NULL,
    [X42序號A] int NULL,
    [X42序號B] int NULL,
    [出貨日期] date NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨單號X] nchar(10) NULL,
    [順序] int NOT NULL,
    [出貨數量] int NOT NULL,
    [請款數量] int NOT NULL,
    [請款單價] real NOT NULL,
    [請款金額] money NOT NULL,
    [備品] int NOT NULL,
    [出貨備註] nvarchar(50) NULL,
    [工單編號] varchar(12) NULL,
    [IDA] int NULL,
    [IDB] int NULL,
    [產品編號] nvarchar(100) NULL,
    [服務業務] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NULL,
    [批號] nvarchar(30) NULL,
    [客戶料號] nvarchar(50) NULL,
    [出貨簡稱] nvarchar(12) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [分帳] int NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [未稅] real NULL,
    [稅额] real NULL,
    [总额] real NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF613訂單未退] (
    [D11序號] int NOT NULL,
    [訂單年] char(4) NULL,
    [訂單年月] char(7) NULL,
    [訂單月份] varchar(6) NULL,
    [訂單日期] date NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單筆數] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [X42序號A] int NOT NULL,
    [IDA] int NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [訂單金額] money NOT NULL,
    [應退金額] money NOT NULL,
    [應退RMB] real NULL,
    [已退金額] money NOT NULL,
    [已退RMB] float NOT NULL,
    [未退金額] money NULL,
    [未退RMB] float NULL,
    [已退笔数] int NOT NULL,
    [簽核人員] int NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF614退款月份訂單] (
    [訂單年] char(4) NULL,
    [訂單年月] char(7) NULL,
    [訂單月份] varchar(6) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單金額] money NULL,
    [應退金額] money NULL,
    [已退金額] money NULL,
    [未退金額] money NULL,
    [應退RMB] float NULL,
    [已退RMB] float NULL,
    [未退RMB] float NULL,
    [請款金額] money NOT NULL,
    [已收金額] money NOT NULL,
    [已收RMB] real NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF615退款年度訂單] (
    [訂單年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單金額] money NULL,
    [應退金額] money NULL,
    [已退金額] money NULL,
    [未退金額] money NULL,
    [應退RMB] float NULL,
    [已退RMB] float NULL,
    [未退RMB] float NULL,
    [請款金額] money NULL,
    [已收金額] money NULL,
    [已收RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF616已退明细] (
    [D37序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [應付月份] char(4) NOT NULL,
    [退款日期] date NOT NULL,
    [退款金額] money NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [X42序號] int NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單日期] date NOT NULL,
    [訂單年] char(4) NULL,
    [訂單年月] char(7) NULL,
    [訂單月份] varchar(6) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF93月應收付] (
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [應收未稅RMB] float NULL,
    [應收稅额RMB] float NULL,
    [應收总额RMB] float NULL,
    [應收已收RMB] float NULL,
    [應收折讓RMB] float NULL,
    [應收未收RMB] float NULL,
    [應付未稅RMB] real NOT NULL,
    [應付稅额RMB] real NOT NULL,
    [應付总额RMB] real NOT NULL,
    [應付未付RMB] real NOT NULL,
    [應付已付RMB] float NOT NULL,
    [應付折讓RMB] float NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VF93月應收付TT] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [款項月份] char(4) NULL,
    [應收未稅RMB] float NULL,
    [應收稅额RMB] float NULL,
    [應收总额RMB] float NULL,
    [應收已收RMB] float NULL,
    [應收折讓RMB] float NULL,
    [應收未收RMB] float NULL,
    [應付未稅RMB] float NULL,
    [應付稅额RMB] float NULL,
    [應付总额RMB] float NULL,
    [應付未付RMB] float NULL,
    [應付已付RMB] float NULL,
    [應付折讓RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG111到貨明細] (
    [D27序號] int NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [條碼號] int NOT NULL,
    [應付月份] char(4) NULL,
    [可付款] bit NOT NULL,
    [付現金] bit NOT NULL,
    [關帳] bit NULL,
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [發出日期] smalldatetime NULL,
    [月] char(2) NULL,
    [日] char(2) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [結帳筆號] int NOT NULL,
    [沖銷序號] int NOT NULL,
    [財務對帳] bit NOT NULL,
    [D39序號] int NOT NULL,
    [採購量] money NOT NULL,
    [進度] tinyint NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [ID] int NULL,
    [單張價] real NOT NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [D11序號] int NULL,
    [採購總量] money NULL,
    [支付方式] nvarchar(8) NULL,
    [稅列成本] bit NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [到貨金額] money NULL,
    [到貨未稅] real NULL,
    [到貨稅额] real NULL,
    [到貨总额] real NULL,
    [到貨金額RMB] real NULL,
    [到貨未稅RMB] real NULL,
    [到貨稅额RMB] real NULL,
    [到貨总额RMB] real NULL,
    [分期] bit NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [訂金金額] money NOT NULL,
    [扣訂金額] money NULL,
    [扣訂未稅] real NULL,
    [扣訂稅额] real NULL,
    [扣訂总额] real NULL,
    [扣訂金額RMB] real NULL,
    [扣訂未稅RMB] real NULL,
    [扣訂稅额RMB] real NULL,
    [扣訂总额RMB] real NULL,
    [退回原因] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG112到貨月結] (
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [到貨金額] money NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [总额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG31應付月份] (
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [簡稱左] nvarchar(12) NULL,
    [账別] nvarchar(2) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] int NULL,
    [稅率] decimal(12,2) NULL,
    [笔数] int NULL,
    [到貨金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [未稅RMB] real NOT NULL,
    [稅额RMB] real NOT NULL,
    [总额RMB] real NOT NULL,
    [已付] real NOT NULL,
    [折讓] real NOT NULL,
    [未付] real NOT NULL,
    [未付RMB] real NOT NULL,
    [訂金金額] real NOT NULL,
    [扣訂金額] real NOT NULL,
    [扣訂未稅] real NOT NULL,
    [扣訂稅额] real NOT NULL,
    [扣訂总额] real NOT NULL,
    [扣訂未稅RMB] real NOT NULL,
    [扣訂稅额RMB] real NOT NULL,
    [扣訂总额RMB] real NOT NULL,
    [扣訂未付] real NOT NULL,
    [扣訂未付RMB] real NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG31應付月份TT] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [款項月份] char(4) NULL,
    [應付月份] char(4) NULL,
    [支付方式] nvarchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [笔数] int NULL,
    [到貨金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [未稅RMB] real NOT NULL,
    [稅额RMB] real NOT NULL,
    [总额RMB] real NOT NULL,
    [已付] real NOT NULL,
    [折讓] real NOT NULL,
    [未付] real NOT NULL,
    [未付RMB] real NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG33應付年度] (
    [年] varchar(6) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [簡稱左] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] int NOT NULL,
    [稅率] decimal(12,2) NOT NULL,
    [到貨金額] float NULL,
    [未稅] float NULL,
    [稅额] float NULL,
    [总额] float NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [已付] float NULL,
    [折讓] float NULL,
    [未付] float NULL,
    [未付RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG35應付月份併] (
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [笔数] int NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [未付RMB] float NULL,
    [已付RMB] float NULL,
    [折讓RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG37應付年度併] (
    [年] varchar(6) NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [笔数] int NULL,
    [未稅RMB] float NULL,
    [稅额RMB] float NULL,
    [总额RMB] float NULL,
    [未付RMB] float NULL,
    [已付RMB] float NULL,
    [折讓RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG41付款明細] (
    [付款序號] int NOT NULL,
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [付款日期] date NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [帳號] nvarchar(50) NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [支付方式] nvarchar(8) NOT NULL,
    [金額] money NOT NULL,
    [币別] varchar(3) NULL,
    [餘額] money NOT NULL,
    [手續費] money NOT NULL,
    [付款總額] money NULL,
    [備註] nvarchar(300) NULL,
    [笔数] int NOT NULL,
    [审核] bit NOT NULL,
    [实际币别] nvarchar(3) NOT NULL,
    [实际汇率] real NOT NULL,
    [实际金额] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG42沖銷明細] (
    [沖銷序號] int NOT NULL,
    [付款序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [沖銷月份] char(4) NOT NULL,
    [D27序號] int NOT NULL,
    [金額] money NOT NULL,
    [折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(60) NULL,
    [帳款幣別] tinyint NOT NULL,
    [付款日期] date NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [付款金額] money NOT NULL,
    [帳號] nvarchar(50) NULL,
    [币別] varchar(3) NULL,
    [採購單號] nchar(10) NOT NULL,
    [付現金] bit NOT NULL,
    [應付金額] money NULL,
    [分期] bit NOT NULL,
    [未付] money NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [账別] nvarchar(2) NULL,
    [D38序號] int NOT NULL,
    [扣訂金額] money NULL,
    [扣訂未付] money NULL,
    [訂金金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG45待付月結] (
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [簡稱左] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [匯率] real NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] int NULL,
    [稅率] decimal(12,2) NULL,
    [到貨金額] real NOT NULL,
    [未稅] real NOT NULL,
    [稅额] real NOT NULL,
    [总额] real NOT NULL,
    [已付] real NOT NULL,
    [折讓] real NOT NULL,
    [未付] real NOT NULL,
    [账別] nvarchar(2) NOT NULL,
    [訂金金額] real NOT NULL,
    [扣訂金額] real NOT NULL,
    [扣訂未付] real NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG46待付現金] (
    [D27序號] int NOT NULL,
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [應付月份] char(4) NULL,
    [結帳筆號] int NOT NULL,
    [沖銷序號] int NOT NULL,
    [付現金] int NOT NULL,
    [未付] real NULL,
    [分期] int NOT NULL,
    [已付] money NULL,
    [折讓] money NULL,
    [D39序號] int NOT NULL,
    [D13序號] int NULL,
    [計價公式] int NOT NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [發出日期] smalldatetime NULL,
    [採購單號] nchar(10) NOT NULL,
    [採購量] money NOT NULL,
    [到貨量] int NOT NULL,
    [成本單價] real NOT NULL,
    [單張價] real NOT NULL,
    [到貨金額] money NULL,
    [備品] int NOT NULL,
    [採購備註] nvarchar(200) NULL,
    [工單編號] nvarchar(12) NULL,
    [摘要] nvarchar(4000) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [分帳] varchar(1) NOT NULL,
    [币別] varchar(3) NULL,
    [匯率] real NULL,
    [未稅] real NULL,
    [稅额] real NULL,
    [总额] real NULL,
    [關帳] int NULL,
    [账別] nvarchar(2) NOT NULL,
    [D38序號] int NOT NULL,
    [訂金金額] money NOT NULL,
    [扣訂金額] money NULL,
    [扣訂未付] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Acc32].[VG51未付廠商] (
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [币別] varchar(3) NULL,
    [現金筆數] int NOT NULL,
    [分期筆數] int NOT NULL,
    [月結筆數] int NOT NULL
)
GO

CREATE TABLE [Acc32].[付款明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [付款日期] date NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [手續費] money NOT NULL,
    [付款總額] money NULL,
    [帳號] nvarchar(50) NULL,
    [审核] bit NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [实际币别] nvarchar(3) NOT NULL,
    [实际汇率] real NOT NULL,
    [实际金额] money NOT NULL,
    CONSTRAINT [PK_付款明細] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Acc32].[應付沖帳] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [付款序號] int NOT NULL,
    [沖銷年月] char(4) NOT NULL,
    [D27序號] int NOT NULL,
    [金額] money NOT NULL,
    [折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(60) NULL,
    [分期] bit NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [账別] nvarchar(2) NULL,
    [D38序號] int NOT NULL,
    CONSTRAINT [PK_應付沖帳] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Acc32].[應收沖帳] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [收款序號] int NOT NULL,
    [目標月份] char(4) NOT NULL,
    [D42序號] int NOT NULL,
    [金額] money NOT NULL,
    [折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(100) NULL,
    CONSTRAINT [PK_應收沖帳] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Acc32].[收款明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [收款日期] date NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [手續費] money NOT NULL,
    [收款總額] money NULL,
    [帳號] nvarchar(50) NULL,
    [审核] bit NOT NULL,
    [实际币别] nvarchar(3) NOT NULL,
    [实际汇率] real NOT NULL,
    [实际金额] money NOT NULL,
    CONSTRAINT [PK_收款明細] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Account].[M01廠商年度] (
    [年度] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [金額] money NULL
)
GO

CREATE TABLE [Account].[M01廠商月份] (
    [年度] varchar(8) NULL,
    [月份] varchar(10) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [金額] money NULL
)
GO

CREATE TABLE [Account].[M01營業費用] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [日期] date NOT NULL,
    [科目名稱] nvarchar(50) NOT NULL,
    [部門別] nvarchar(50) NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_M01營業費用] PRIMARY KEY ([序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[M01營業費用V] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [年度] varchar(8) NULL,
    [月份] varchar(10) NULL,
    [日期] date NOT NULL,
    [科目名稱] nvarchar(50) NOT NULL,
    [部門別] nvarchar(50) NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL
)
GO

CREATE TABLE [Account].[M01科目月份] (
    [年度] varchar(8) NULL,
    [月份] varchar(10) NULL,
    [科目名稱] nvarchar(50) NOT NULL,
    [金額] money NULL
)
GO

CREATE TABLE [Account].[M01部門月份] (
    [年度] varchar(8) NULL,
    [月份] varchar(10) NULL,
    [部門別] nvarchar(50) NOT NULL,
    [金額] money NULL
)
GO

CREATE TABLE [Account].[M02固定費用] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [科目名稱] nvarchar(50) NOT NULL,
    [部門別] nvarchar(50) NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_M02固定費用] PRIMARY KEY ([序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA1月結帳款統計] (
    [客戶代號] varchar(8) NOT NULL,
    [應收月份] char(4) NOT NULL,
    [未稅應收] money NULL,
    [稅額] money NULL,
    [折讓金額] money NULL,
    [已收款] money NULL,
    [未收款] money NULL,
    [含稅總額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA2收款沖銷明細L] (
    [收款序號] int NOT NULL,
    [客戶代號] nvarchar(8) NOT NULL,
    [收款日期] smalldatetime NOT NULL,
    [收款方式] tinyint NOT NULL,
    [款項類別] tinyint NOT NULL,
    [收款金額] int NOT NULL,
    [收款備註] nvarchar(200) NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [沖銷年月] nchar(4) NOT NULL,
    [沖銷金額] int NOT NULL,
    [沖銷折讓] int NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [沖銷備註] nvarchar(200) NULL,
    [工單編號] nvarchar(12) NOT NULL,
    [工單名稱] nvarchar(60) NOT NULL,
    [工單金額] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA2現金帳款統計] (
    [客戶代號] varchar(8) NOT NULL,
    [應收月份] char(4) NOT NULL,
    [未稅應收] money NULL,
    [稅額] money NULL,
    [折讓金額] money NULL,
    [已收款] money NULL,
    [未收款] money NULL,
    [含稅總額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA3付款沖銷明細L] (
    [付款序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [付款日期] date NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [款項類別] tinyint NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [沖銷年月] char(4) NOT NULL,
    [沖銷金額] money NOT NULL,
    [沖銷折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [沖銷備註] nvarchar(60) NULL,
    [支票號碼] nvarchar(12) NULL,
    [到期日] date NULL,
    [付款銀行] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA4應收帳款統計] (
    [應收月份] char(4) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [未稅應收] money NULL,
    [稅額] money NULL,
    [折讓金額] money NULL,
    [已收款] money NULL,
    [結帳方式] int NOT NULL,
    [關帳] bit NOT NULL,
    [沖銷] bit NOT NULL,
    [備註] nvarchar(200) NULL,
    [帳款幣別] tinyint NOT NULL,
    [未收款] money NULL,
    [含稅總額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA4應收年度] (
    [年度] varchar(6) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [未稅應收] money NULL,
    [帳款幣別] tinyint NOT NULL,
    [稅額] money NULL,
    [折讓金額] money NULL,
    [已收款] money NULL,
    [未收款] money NULL,
    [含稅總額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA6應付帳款統計] (
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [應付月份] char(4) NOT NULL,
    [未稅應付] int NULL,
    [稅額] int NULL,
    [折讓金額] money NULL,
    [已付款] money NULL,
    [備註] nvarchar(MAX) NULL,
    [關帳] bit NOT NULL,
    [沖銷] bit NOT NULL,
    [帳款幣別] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA7應收月結] (
    [月份] char(4) NOT NULL,
    [未稅應收] int NULL,
    [稅額] int NULL,
    [含稅應收] int NULL,
    [折讓] int NULL,
    [已收款] int NULL,
    [未收款] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA8應付月結] (
    [月份] char(4) NOT NULL,
    [未稅應付] int NULL,
    [稅額] int NULL,
    [含稅應付] int NULL,
    [折讓] int NULL,
    [已付款] int NULL,
    [未付款] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VAC收款現金餘額] (
    [序號] int NOT NULL,
    [收款日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [餘額] money NOT NULL,
    [沖銷筆數] int NOT NULL,
    [O2序號] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VAN付款月結餘額] (
    [序號] int NOT NULL,
    [付款日期] date NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [餘額] money NOT NULL,
    [沖銷筆數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VAP統籌付款] (
    [序號] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [應付月份] varchar(8) NULL,
    [日期] smalldatetime NULL,
    [金額] money NULL,
    [營業稅別] tinyint NOT NULL,
    [摘要] nvarchar(80) NULL,
    [數量] nvarchar(20) NULL,
    [單價] money NOT NULL,
    [備註] nvarchar(100) NULL,
    [工單編號] varchar(12) NOT NULL,
    [客戶代號] varchar(8) NULL,
    [工單名稱] nvarchar(100) NULL,
    [業務] int NOT NULL,
    [計價方式] int NOT NULL,
    [工作說明] nvarchar(100) NULL,
    [成本單價1] money NOT NULL,
    [成本單價2] money NOT NULL,
    [成本單價3] money NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [記帳] int NULL,
    [簽核人員] int NOT NULL,
    [簽核時間] smalldatetime NULL,
    [報價姓名] nvarchar(14) NULL,
    [已對] bit NOT NULL,
    [色] decimal(9,4) NOT NULL,
    [完成數量] decimal(14,4) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VAS月結沖帳出貨] (
    [收款序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [應收月份] char(4) NOT NULL,
    [未稅金額] money NULL,
    [稅額] money NULL,
    [出貨折讓] money NULL,
    [沖銷金額] money NOT NULL,
    [沖銷折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(60) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VA現金沖帳明細] (
    [收款序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨日期] date NOT NULL,
    [未稅金額] money NULL,
    [稅額] money NULL,
    [出貨折讓] smallmoney NOT NULL,
    [沖銷金額] money NOT NULL,
    [沖銷折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(60) NULL,
    [出貨年月] char(4) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VB1付票明細] (
    [付款序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [付款日期] date NOT NULL,
    [金額] money NOT NULL,
    [支票號碼] nvarchar(12) NULL,
    [到期日] date NOT NULL,
    [付款銀行] nvarchar(50) NULL,
    [備註] nvarchar(300) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VB2付票銀行明細] (
    [到期日] date NOT NULL,
    [付款銀行] nvarchar(50) NULL,
    [金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 客戶代號: varchar(8)/nvarchar(8); 金額: money/int; 備註: nvarchar(300)/nvarchar(200)
CREATE TABLE [Account].[VB9收票明細] (
    [收款序號] int NOT NULL,
    [託收銀行] nvarchar(50) NULL,
    [客戶代號] nvarchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [收款日期] date NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [付款行] nvarchar(50) NULL,
    [帳號] nvarchar(50) NULL,
    [支票號碼] nvarchar(20) NULL,
    [到期日] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VCA代工帳款] (
    [客戶代號] varchar(8) NULL,
    [出貨日期] date NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [應收月份] char(4) NULL,
    [未稅總額] money NOT NULL,
    [稅額] decimal(25,6) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [摘要] nvarchar(60) NULL,
    [數量] nvarchar(20) NULL,
    [實際單價] smallmoney NOT NULL,
    [實際金額] money NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [製程順序] int NOT NULL,
    [項目順序] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VPA應付對帳] (
    [日期] smalldatetime NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [發包方式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [工單編號] nvarchar(12) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [工單名稱] nvarchar(100) NULL,
    [項目] nvarchar(10) NULL,
    [工作說明] nvarchar(100) NULL,
    [數量] nvarchar(20) NULL,
    [單價] money NOT NULL,
    [金額] money NULL,
    [備註] nvarchar(100) NULL,
    [應付月份] char(4) NULL,
    [沖銷] int NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [成本單價1] money NOT NULL,
    [成本單價2] money NOT NULL,
    [成本單價3] money NOT NULL,
    [序號] int NOT NULL,
    [計價方式] int NOT NULL,
    [磅價] smallmoney NOT NULL,
    [色] decimal(9,4) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VPD付款明細] (
    [序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [電話] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [付款日期] date NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [款項類別] tinyint NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [到期日] date NULL,
    [支票號碼] nvarchar(12) NULL,
    [帳款幣別] tinyint NOT NULL,
    [付款銀行] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VPE付款票據] (
    [付款序號] int NOT NULL,
    [付款日期] date NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [支票號碼] nvarchar(12) NULL,
    [金額] money NOT NULL,
    [到期日] date NOT NULL,
    [支票抬頭] nvarchar(40) NULL,
    [支付方式] nvarchar(8) NULL,
    [付款備註] nvarchar(60) NULL,
    [付款銀行] nvarchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VS1月結統計] (
    [客戶代號] varchar(8) NULL,
    [應收月份] char(4) NULL,
    [金額] money NULL,
    [稅額] money NULL,
    [折讓] money NULL,
    [未收款] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VSA出貨帳款] (
    [客戶代號] varchar(8) NOT NULL,
    [結帳方式] tinyint NULL,
    [出貨日期] date NOT NULL,
    [O2序號] int NULL,
    [品名] nvarchar(100) NULL,
    [訂單號碼] varchar(20) NULL,
    [產品編號] nvarchar(50) NULL,
    [訂單量] int NULL,
    [單價] smallmoney NULL,
    [出貨量] decimal(14,4) NOT NULL,
    [金額] money NOT NULL,
    [出貨單號] int NULL,
    [摘要] nvarchar(200) NULL,
    [發票號碼] varchar(20) NULL,
    [順序] int NULL,
    [出貨進度] tinyint NOT NULL,
    [S1備註] nvarchar(MAX) NULL,
    [S2備註] nvarchar(60) NULL,
    [計價數量] decimal(14,4) NOT NULL,
    [O1序號] int NULL,
    [工單編號] varchar(12) NULL,
    [收件人] nvarchar(40) NULL,
    [稅別] tinyint NULL,
    [稅率] decimal(5,2) NOT NULL,
    [S2序號] int NOT NULL,
    [計價單價] money NOT NULL,
    [應收月份] char(4) NULL,
    [出貨編號] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VSD出貨日結] (
    [出貨日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [電話] nvarchar(32) NULL,
    [日累計] money NULL,
    [稅額] money NULL,
    [折讓] money NULL,
    [結帳方式] tinyint NOT NULL,
    [服務業務] int NOT NULL,
    [當日餘額] money NULL,
    [目前餘額] money NULL,
    [收款] money NOT NULL,
    [未收款] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VSS出貨單結帳] (
    [客戶代號] varchar(8) NOT NULL,
    [出貨日期] date NOT NULL,
    [日累計] money NULL,
    [稅額] money NULL,
    [月累計] money NULL,
    [當日餘額] money NULL,
    [目前餘額] money NULL,
    [月結未收] money NULL,
    [現金未收] money NULL,
    [結帳方式] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VX1客戶沖銷餘額] (
    [客戶代號] varchar(8) NOT NULL,
    [目前餘額] money NULL,
    [結帳方式] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Account].[VX2客戶未收款] (
    [客戶代號] varchar(8) NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [未收款] money NULL
)
GO

-- mappings differ, widest kept: 廠商代號: nvarchar(8)/varchar(8); 付款日期: smalldatetime/date; 金額: int/money; 備註: nvarchar(200)/nvarchar(300)
CREATE TABLE [Account].[付款明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [付款日期] smalldatetime NOT NULL,
    [付款方式] tinyint NOT NULL DEFAULT ((0)),
    [款項類別] tinyint NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [序號] int NOT NULL DEFAULT ((0)),
    [支付方式] nvarchar(8) NULL,
    CONSTRAINT [PK_付款明細] PRIMARY KEY ([序])
)
GO

-- mappings differ, widest kept: 沖銷年月: char(4)/nchar(4)
CREATE TABLE [Account].[應付沖帳] (
    [付款序號] int NOT NULL,
    [沖銷年月] nchar(4) NOT NULL,
    [金額] money NOT NULL,
    [折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(60) NULL,
    CONSTRAINT [PK_應付沖帳] PRIMARY KEY ([付款序號], [沖銷年月])
)
GO

CREATE TABLE [Account].[應付票據] (
    [付款序號] int NOT NULL,
    [支票號碼] nvarchar(12) NULL,
    [到期日] date NOT NULL,
    [付款銀行] nvarchar(50) NULL,
    CONSTRAINT [PK_應付票據] PRIMARY KEY ([付款序號])
)
GO

-- mappings differ, widest kept: 金額: int/money; 折讓: int/money; 備註: nvarchar(200)/nvarchar(60)
CREATE TABLE [Account].[應收沖帳] (
    [收款序號] int NOT NULL,
    [沖銷年月] nchar(4) NOT NULL DEFAULT (N''),
    [金額] money NOT NULL,
    [折讓] money NOT NULL,
    [折讓原因] nvarchar(12) NULL,
    [備註] nvarchar(200) NULL,
    [工單編號] nvarchar(12) NOT NULL DEFAULT (N''),
    [目標] varchar(12) NOT NULL DEFAULT (N''),
    [月結沖銷] bit NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_應收沖帳] PRIMARY KEY ([收款序號], [目標])
)
GO

CREATE TABLE [Account].[應收票據] (
    [收款序號] int NOT NULL,
    [託收銀行] nvarchar(50) NULL,
    [付款行] nvarchar(50) NULL,
    [帳號] nvarchar(50) NULL,
    [支票號碼] nvarchar(20) NULL,
    [到期日] date NOT NULL,
    CONSTRAINT [PK_應收票據] PRIMARY KEY ([收款序號])
)
GO

-- mappings differ, widest kept: 客戶代號: nvarchar(8)/varchar(8); 收款日期: smalldatetime/date; 金額: int/money; 備註: nvarchar(200)/nvarchar(300)
CREATE TABLE [Account].[收款明細] (
    [序] int NOT NULL DEFAULT ((0)),
    [客戶代號] nvarchar(8) NOT NULL,
    [收款日期] smalldatetime NOT NULL,
    [收款方式] tinyint NOT NULL DEFAULT ((0)),
    [款項類別] tinyint NOT NULL DEFAULT ((0)),
    [金額] money NOT NULL,
    [備註] nvarchar(300) NULL,
    [序號] int IDENTITY(1,1) NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [沖銷類別] tinyint NOT NULL DEFAULT ((0)),
    [O2序號] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_收款明細] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Box].[T24會員價格] (
    [序] int IDENTITY(1,1) NOT NULL,
    [等級名稱] nvarchar(12) NOT NULL,
    [價格比率] smallmoney NOT NULL,
    [順序] int NOT NULL,
    CONSTRAINT [PK_T24會員價格] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Box].[T41出貨單據] (
    [出貨單號] int IDENTITY(1,1) NOT NULL,
    [出貨日期] date NOT NULL,
    [應收月份] char(4) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶稅別] tinyint NOT NULL,
    [客戶稅率] decimal(5,2) NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [單據備註] nvarchar(50) NULL,
    [收件人] nvarchar(40) NULL,
    [接洽人] nvarchar(14) NULL,
    [電話] nvarchar(32) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [發票號碼] varchar(20) NULL,
    [貨號] varchar(20) NULL,
    [車輛名稱] nvarchar(10) NOT NULL,
    [司機姓名] nvarchar(10) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [應付月份] char(4) NOT NULL,
    [運費] int NOT NULL,
    [折讓] smallmoney NOT NULL,
    [出貨帳務] tinyint NOT NULL,
    [單據類別] tinyint NOT NULL,
    [印出] bit NOT NULL,
    [已出] bit NOT NULL,
    [簽回] bit NOT NULL,
    CONSTRAINT [PK_T41出貨單據] PRIMARY KEY ([出貨單號])
)
GO

CREATE TABLE [East].[D11圖檔] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [本圖1] varbinary(MAX) NULL,
    [本圖2] varbinary(MAX) NULL,
    [本圖3] varbinary(MAX) NULL,
    [本圖4] varbinary(MAX) NULL,
    [本圖5] varbinary(MAX) NULL,
    [本圖6] varbinary(MAX) NULL,
    [本圖7] varbinary(MAX) NULL,
    [本圖8] varbinary(MAX) NULL,
    [本圖9] varbinary(MAX) NULL,
    [本圖A] varbinary(MAX) NULL,
    CONSTRAINT [PK_D11圖檔] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D11訂單] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [X42序號] int NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    [訂單備註] nvarchar(50) NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [訂配件] bit NOT NULL,
    [基本價] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [合版開立] bit NOT NULL,
    [另計] money NOT NULL,
    [小計] money NOT NULL,
    [退款金額] money NOT NULL,
    [單價] real NOT NULL,
    CONSTRAINT [PK_D11訂單] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D11訂單V] (
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶料號] nvarchar(50) NULL,
    [訂單分帳] int NULL,
    [結帳政策] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [帳款幣別] tinyint NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NULL,
    [單價] real NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    [訂單備註] nvarchar(50) NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [進度製作] tinyint NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [D12筆數] int NOT NULL,
    [D13筆數] int NOT NULL,
    [D14筆數] int NOT NULL,
    [D15筆數] int NOT NULL,
    [另計] money NOT NULL,
    [小計] money NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [訂圖] bit NOT NULL,
    [品圖] bit NOT NULL,
    [產品系列] nvarchar(20) NULL,
    [訂配件] bit NOT NULL,
    [基本價] int NOT NULL,
    [已出數量] int NOT NULL,
    [已製數量] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [跨區] bit NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單筆數] int NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨單號X] nchar(10) NULL,
    [出貨日期] date NULL,
    [出貨筆數] int NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [退款金額] money NOT NULL,
    [退後金額] money NOT NULL,
    [ID] int NULL,
    [合版開立] bit NOT NULL,
    [编号品名] nvarchar(100) NULL
)
GO

CREATE TABLE [East].[D12應出] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [順序] int NOT NULL,
    [訂單量] int NOT NULL,
    [出貨量] int NOT NULL,
    [累計出貨量] int NOT NULL,
    [累計請款量] int NOT NULL,
    [對應數量] varchar(10) NULL,
    [客戶料號] nvarchar(50) NULL,
    [進度出貨] tinyint NOT NULL,
    [跨區] bit NOT NULL,
    CONSTRAINT [PK_D12應出] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D12應出V] (
    [D11序號] int NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [對應數量] varchar(10) NULL,
    [客戶料號] nvarchar(50) NULL
)
GO

CREATE TABLE [East].[D13配方] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [順序] int NOT NULL,
    [多個] bit NOT NULL,
    [配件型別] tinyint NOT NULL,
    [組裝關聯] nvarchar(200) NULL,
    [對應製程] nvarchar(100) NULL,
    [對應數量] varchar(10) NULL,
    [工單組別] int NOT NULL,
    [配件] bit NOT NULL,
    [廠商代號] varchar(8) NULL,
    [成本單價] real NOT NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [訂單量] int NOT NULL,
    [損耗量] int NOT NULL,
    [採購量] int NOT NULL,
    [出庫存] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [生產成本] real NOT NULL,
    [損耗至少] int NOT NULL,
    [損耗大於] int NOT NULL,
    [損耗比率] varchar(10) NULL,
    [已製數量] int NOT NULL,
    [進度製作] tinyint NOT NULL,
    [工單編號] varchar(12) NULL,
    [轉採購] bit NOT NULL,
    [ID] int NULL,
    [持分單價] real NOT NULL,
    [累計製作量] int NOT NULL,
    [製作量] int NOT NULL,
    [客戶料號] nvarchar(50) NULL,
    [出貨] bit NOT NULL,
    CONSTRAINT [PK_D13配方] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D13配方V] (
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [工單組別] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [訂單分帳] int NOT NULL,
    [X42序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [順序] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [批號] nvarchar(30) NULL,
    [多個] bit NOT NULL,
    [配件型別] tinyint NOT NULL,
    [組裝關聯] nvarchar(200) NULL,
    [對應製程] nvarchar(100) NULL,
    [對應數量] varchar(10) NULL,
    [配件] bit NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [成本單價] real NOT NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [出貨] bit NOT NULL,
    [品圖] bit NOT NULL,
    [配件備註] nvarchar(500) NULL,
    [訂單量] int NOT NULL,
    [損耗量] int NOT NULL,
    [採購量] int NOT NULL,
    [出庫存] int NOT NULL,
    [庫存量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [生產成本] real NOT NULL,
    [損耗至少] int NOT NULL,
    [損耗大於] int NOT NULL,
    [損耗比率] varchar(10) NULL,
    [已製數量] int NOT NULL,
    [進度製作] tinyint NOT NULL,
    [工單編號] varchar(12) NULL,
    [未製數量] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [天數] int NOT NULL,
    [基本價] int NOT NULL,
    [訂單數量] int NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [模] decimal(9,2) NOT NULL,
    [编号品名] nvarchar(100) NULL,
    [持分單價] real NOT NULL,
    [IDA] int NULL,
    [累計製作量] int NOT NULL,
    [製作量] int NOT NULL,
    [客戶料號] nvarchar(50) NULL,
    [X42A轉採購] bit NOT NULL
)
GO

CREATE TABLE [East].[D14另計] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [項目] nvarchar(50) NULL,
    [單價] smallmoney NOT NULL,
    [數量] int NOT NULL,
    [金額] money NOT NULL,
    [單位] nvarchar(4) NULL,
    [出貨單號] int NOT NULL,
    CONSTRAINT [PK_D14另計] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D15地址] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [X12序號] int NOT NULL,
    [數量] int NOT NULL,
    CONSTRAINT [PK_D15地址] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D15地址V] (
    [D15序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [X12序號] int NOT NULL,
    [數量] int NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [備註] nvarchar(200) NULL,
    [Email] nvarchar(200) NULL
)
GO

CREATE TABLE [East].[D18訂單高圖] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [資料夾與檔名1] nvarchar(50) NULL,
    [資料夾與檔名2] nvarchar(50) NULL,
    [資料夾與檔名3] nvarchar(50) NULL,
    [資料夾與檔名4] nvarchar(50) NULL,
    [資料夾與檔名5] nvarchar(50) NULL,
    [資料夾與檔名6] nvarchar(50) NULL,
    [資料夾與檔名7] nvarchar(50) NULL,
    [資料夾與檔名8] nvarchar(50) NULL,
    [資料夾與檔名9] nvarchar(50) NULL,
    [資料夾與檔名A] nvarchar(50) NULL,
    CONSTRAINT [PK_D18訂單高圖] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D19產品高圖] (
    [目標] int NOT NULL,
    [序號] int NOT NULL,
    [資料夾與檔名1] nvarchar(50) NULL,
    [資料夾與檔名2] nvarchar(50) NULL,
    CONSTRAINT [PK_D19產品高圖] PRIMARY KEY ([目標], [序號])
)
GO

CREATE TABLE [East].[D21工單編號] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [金額總額] money NOT NULL,
    [金額成本] money NOT NULL,
    [金額毛利] money NOT NULL,
    [金額利率] decimal(5,2) NOT NULL,
    [工單備註] nvarchar(1000) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [付印數量] int NOT NULL,
    [付印數量s] nvarchar(200) NOT NULL,
    [製表日期] smalldatetime NULL,
    [製表姓名] nvarchar(20) NULL,
    [組數] int NOT NULL,
    [圖數] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    CONSTRAINT [PK_D21工單編號] PRIMARY KEY ([工單編號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D21工單編號V] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單分帳] int NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單姓名] nvarchar(12) NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [金額總額] money NOT NULL,
    [金額成本] money NOT NULL,
    [金額毛利] money NOT NULL,
    [金額利率] decimal(5,2) NOT NULL,
    [工單備註] nvarchar(1000) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [預交日期] date NULL,
    [訂單日期] date NULL,
    [訂單筆數] int NULL,
    [付印數量] int NOT NULL,
    [付印數量s] nvarchar(200) NOT NULL,
    [製表日期] smalldatetime NULL,
    [製表姓名] nvarchar(20) NULL,
    [組數] int NOT NULL,
    [圖數] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [進度採購] tinyint NOT NULL,
    [進度來料] tinyint NOT NULL,
    [進度入庫] tinyint NOT NULL,
    [進度紙張] tinyint NOT NULL,
    [進度印刷] tinyint NOT NULL,
    [進度流程] tinyint NOT NULL,
    [進度組裝] tinyint NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [筆數紙張] int NOT NULL,
    [筆數印刷] int NOT NULL,
    [筆數生產] int NOT NULL,
    [筆數流程] int NOT NULL,
    [筆數採購] int NOT NULL,
    [筆數組裝] int NOT NULL,
    [筆數訂單] int NOT NULL,
    [筆數其他] int NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨日期] date NULL,
    [出貨筆數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D21工單選單V] (
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單分帳] int NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單姓名] nvarchar(12) NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [金額總額] money NOT NULL,
    [金額成本] money NOT NULL,
    [金額毛利] money NOT NULL,
    [金額利率] decimal(5,2) NOT NULL,
    [工單備註] nvarchar(1000) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [付印數量] int NOT NULL,
    [付印數量s] nvarchar(200) NOT NULL,
    [製表日期] smalldatetime NULL,
    [製表姓名] nvarchar(20) NULL,
    [組數] int NOT NULL,
    [圖數] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨日期] date NULL,
    [出貨筆數] int NOT NULL,
    [D11序號] int NULL,
    [X42序號] int NULL,
    [訂單號碼] nvarchar(30) NULL,
    [訂單日期] date NULL,
    [訂單數量] int NULL,
    [訂單筆數] int NULL,
    [產品編號] nvarchar(100) NULL,
    [產品品名] nvarchar(100) NULL,
    [客戶料號] nvarchar(50) NULL,
    [產品型式] nvarchar(16) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL
)
GO

CREATE TABLE [East].[D22工單製作] (
    [序] int IDENTITY(1,1) NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NOT NULL,
    [模數] money NOT NULL,
    [製作量] int NOT NULL,
    [出庫存] int NOT NULL,
    [提料人員] int NOT NULL,
    [提料日期] smalldatetime NULL,
    CONSTRAINT [PK_D22工單製作] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D22工單製作V] (
    [D22序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品型式] nvarchar(16) NULL,
    [訂單量] int NOT NULL,
    [製作量] int NOT NULL,
    [出庫存] int NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [訂單日期] date NOT NULL,
    [單位] nvarchar(4) NULL,
    [預交日期] date NOT NULL,
    [訂單備註] nvarchar(50) NULL,
    [單價] real NOT NULL,
    [另計] money NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [庫存量] int NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單分帳] int NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [客戶料號] nvarchar(50) NULL,
    [應製數量] int NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [D13筆數] int NOT NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [工單日期] date NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [已提料] int NOT NULL,
    [進度出貨] tinyint NOT NULL
)
GO

CREATE TABLE [East].[D23工單組別進度] (
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [付印模數] smallmoney NOT NULL,
    [印刷版號] nvarchar(30) NULL,
    [磅數背面] nvarchar(8) NULL,
    [紙別名稱背面] nvarchar(14) NULL,
    [進度裁紙來紙面紙] tinyint NOT NULL,
    [進度裁紙來紙底紙] tinyint NOT NULL,
    [刀模號] nvarchar(30) NULL,
    [凸版號] nvarchar(30) NULL,
    [燙版號] nvarchar(30) NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度上光用版S] nvarchar(1) NULL,
    [進度軋盒刀模S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度燙金用版S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [進度擊凸用版S] nvarchar(1) NULL,
    [進度裱紙坑紙S] nvarchar(1) NULL,
    [進度排程] int NOT NULL,
    [預交日期] date NOT NULL,
    [印刷正數] int NOT NULL,
    [印刷校車] int NOT NULL,
    [加工放損] int NOT NULL,
    [生產規格] nvarchar(20) NULL,
    [數量放損] nvarchar(20) NULL,
    [印刷顏色] nvarchar(200) NULL,
    [串接製程] nvarchar(500) NULL,
    [A01] nvarchar(120) NULL,
    [A02] nvarchar(120) NULL,
    [A03] nvarchar(120) NULL,
    [A04] nvarchar(120) NULL,
    [A05] nvarchar(120) NULL,
    [A06] nvarchar(120) NULL,
    [A07] nvarchar(120) NULL,
    [A08] nvarchar(120) NULL,
    [A09] nvarchar(120) NULL,
    [A10] nvarchar(120) NULL,
    [A11] nvarchar(120) NULL,
    [A12] nvarchar(120) NULL,
    [A13] nvarchar(120) NULL,
    [A14] nvarchar(120) NULL,
    [A15] nvarchar(120) NULL,
    [A16] nvarchar(120) NULL,
    [A17] nvarchar(120) NULL,
    [A18] nvarchar(120) NULL,
    [A19] nvarchar(120) NULL,
    [A20] nvarchar(120) NULL,
    [A21] nvarchar(120) NULL,
    [A22] nvarchar(120) NULL,
    [A23] nvarchar(120) NULL,
    [A24] nvarchar(120) NULL,
    [A25] nvarchar(120) NULL,
    [A26] nvarchar(120) NULL,
    [A27] nvarchar(120) NULL,
    [A28] nvarchar(120) NULL,
    [A29] nvarchar(120) NULL,
    [A30] nvarchar(120) NULL,
    [C01] nvarchar(120) NULL,
    [C02] nvarchar(120) NULL,
    [C03] nvarchar(120) NULL,
    [C04] nvarchar(120) NULL,
    [C05] nvarchar(120) NULL,
    [C06] nvarchar(120) NULL,
    [C07] nvarchar(120) NULL,
    [C08] nvarchar(120) NULL,
    [C09] nvarchar(120) NULL,
    [C10] nvarchar(120) NULL,
    CONSTRAINT [PK_D23工單組別進度] PRIMARY KEY ([工單編號], [工單組別])
)
GO

CREATE TABLE [East].[D26採購單號] (
    [採購單號] nchar(10) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [開立人員] int NOT NULL,
    [開立日期] smalldatetime NULL,
    [審核人員] int NOT NULL,
    [審核日期] smalldatetime NULL,
    [發出人員] int NOT NULL,
    [發出日期] smalldatetime NULL,
    CONSTRAINT [PK_D26採購單號] PRIMARY KEY ([採購單號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D26採購單號V] (
    [採購單號] nchar(10) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [採購人員] int NOT NULL,
    [採購姓名] nvarchar(12) NULL,
    [採購日期] smalldatetime NULL,
    [審核人員] int NOT NULL,
    [審核姓名] nvarchar(12) NULL,
    [審核日期] smalldatetime NULL,
    [發出人員] int NOT NULL,
    [發出姓名] nvarchar(12) NULL,
    [發出日期] smalldatetime NULL,
    [笔数] int NULL,
    [金额] money NULL,
    [数量] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D27採購明細V] (
    [條碼號] int NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [D27序號] int NOT NULL,
    [材料客供] bit NULL,
    [IPQC] tinyint NOT NULL,
    [結帳筆號] int NOT NULL,
    [付現金] bit NOT NULL,
    [沖銷序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D11序號] int NULL,
    [D13序號] int NULL,
    [計價公式] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [採購量] money NOT NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NULL,
    [特徵重做] bit NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [進度] tinyint NOT NULL,
    [已對] bit NOT NULL,
    [可付款] bit NOT NULL,
    [備品] int NOT NULL,
    [轉發外] bit NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [ID] int NULL,
    [到貨備品] int NOT NULL,
    [到貨金額] money NULL,
    [發出日期] smalldatetime NULL,
    [應付月份] char(4) NULL,
    [币別] varchar(3) NULL,
    [單張價] real NOT NULL,
    [財務對帳] bit NOT NULL,
    [付款廠代] varchar(8) NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [採購總量] money NULL,
    [退回原因] nvarchar(12) NULL
)
GO

CREATE TABLE [East].[D27採購條碼] (
    [序] int IDENTITY(1,1) NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [條碼號] int NOT NULL,
    [IPQC] tinyint NOT NULL,
    [結帳筆號] int NOT NULL,
    [付現金] bit NOT NULL,
    [沖銷序號] int NOT NULL,
    [應付月份] char(4) NULL,
    [付款廠代] varchar(8) NULL,
    [已對帳] bit NOT NULL,
    [可付款] bit NOT NULL,
    [財務對帳] bit NOT NULL,
    [分期] bit NOT NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [退回原因] nvarchar(12) NULL,
    CONSTRAINT [PK_D27採購條碼] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D31一般明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D39序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [單價依據] tinyint NOT NULL,
    [基本量] int NOT NULL,
    [基本價] int NOT NULL,
    [開單數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    CONSTRAINT [PK_D31一般明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D32面積明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D39序號] int NOT NULL,
    [工作類別] nvarchar(100) NULL,
    [面積尺寸] nvarchar(18) NULL,
    [價別] tinyint NOT NULL,
    [單價依據] tinyint NOT NULL,
    [成本基價1] smallmoney NOT NULL,
    [成本基價2] smallmoney NOT NULL,
    [成本基價3] smallmoney NOT NULL,
    [參考基價] smallmoney NOT NULL,
    [基本價] smallmoney NOT NULL,
    [基本面積] smallmoney NOT NULL,
    [開單數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    CONSTRAINT [PK_D32面積明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D33紙張明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D39序號] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [基重] nvarchar(8) NULL,
    [令重] smallmoney NOT NULL,
    [價別] tinyint NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [採購序號] int NOT NULL,
    [裁切開數] int NOT NULL,
    [裁成張數] int NOT NULL,
    [付印尺寸] nvarchar(18) NULL,
    [折扣] int NOT NULL,
    CONSTRAINT [PK_D33紙張明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D34印刷明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D39序號] int NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] decimal(9,2) NOT NULL,
    [計價基數] int NOT NULL,
    [基本量] int NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [計價色數] smallmoney NOT NULL,
    [印刷正數] int NOT NULL,
    [印刷校車] int NOT NULL,
    [加工放損] int NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NOT NULL,
    [張數] int NOT NULL,
    [版到] bit NOT NULL,
    [已裁] bit NOT NULL,
    [反印] bit NOT NULL,
    [印刷版號] nvarchar(30) NULL,
    CONSTRAINT [PK_D34印刷明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D35裝訂明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D39序號] int NOT NULL,
    [裝訂方式] nvarchar(50) NULL,
    [基本價] int NOT NULL,
    [台數] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [開單數量] int NOT NULL,
    CONSTRAINT [PK_D35裝訂明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D37退款審核] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [退款金額] money NOT NULL,
    [退款日期] date NOT NULL,
    [應付月份] char(4) NOT NULL,
    CONSTRAINT [PK_D37退款審核] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D38訂金審核] (
    [序] int IDENTITY(1,1) NOT NULL,
    [條碼號] int NOT NULL,
    [D27序號] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [簡稱左] nvarchar(12) NOT NULL,
    [訂金金額] money NOT NULL,
    [訂金日期] date NOT NULL,
    [應付月份] char(4) NOT NULL,
    [結帳筆號] int NOT NULL,
    [沖銷序號] int NOT NULL,
    CONSTRAINT [PK_D38訂金審核] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D39圖檔] (
    [D39序號] int NOT NULL,
    [本圖] varbinary(MAX) NULL,
    [下載網址1] nvarchar(500) NULL,
    [下載網址2] nvarchar(500) NULL,
    [重傳備註] nvarchar(500) NULL,
    CONSTRAINT [PK_D39圖檔] PRIMARY KEY ([D39序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D39工單成本V] (
    [D39序號] int NOT NULL,
    [D13序號] int NOT NULL,
    [D11序號] int NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [計價公式] tinyint NOT NULL,
    [項目] nvarchar(10) NULL,
    [項目順序] int NULL,
    [X42序號B] int NOT NULL,
    [ID] int NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [採購量] int NOT NULL,
    [出庫存] int NOT NULL,
    [到貨量] int NOT NULL,
    [材料客供] bit NOT NULL,
    [配件型別] tinyint NOT NULL,
    [配件] bit NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [類別] nvarchar(18) NULL,
    [成本金額] money NOT NULL,
    [未稅] real NULL,
    [稅額] real NULL,
    [金額RMB] real NULL,
    [未稅RMB] real NULL,
    [稅額RMB] real NULL
)
GO

CREATE TABLE [East].[D39工單明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [工單編號] varchar(12) NOT NULL DEFAULT (N''),
    [工單組別] int NOT NULL DEFAULT ((0)),
    [製程名稱] nvarchar(8) NOT NULL DEFAULT (N''),
    [項目順序] int NULL,
    [計價公式] tinyint NOT NULL DEFAULT ((0)),
    [順位] char(3) NULL,
    [暫停] bit NOT NULL DEFAULT ((0)),
    [前關數量] int NOT NULL DEFAULT ((0)),
    [旗標排程] bit NOT NULL DEFAULT ((0)),
    [完成數量] int NOT NULL DEFAULT ((0)),
    [轉發外] bit NOT NULL DEFAULT ((0)),
    [旗標流程] bit NOT NULL DEFAULT ((0)),
    [D13序號] int NOT NULL DEFAULT ((0)),
    [製程順序] int NOT NULL DEFAULT ((0)),
    [製程大綱] tinyint NOT NULL DEFAULT ((0)),
    [發包方式] tinyint NOT NULL DEFAULT ((0)),
    [進度管理] bit NOT NULL DEFAULT ((0)),
    [項目] nvarchar(10) NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [完成日期] smalldatetime NULL,
    [成本單價1] real NOT NULL DEFAULT ((0)),
    [成本金額1] money NOT NULL DEFAULT ((0)),
    [成本單價2] real NOT NULL DEFAULT ((0)),
    [成本金額2] money NOT NULL DEFAULT ((0)),
    [成本單價3] real NOT NULL DEFAULT ((0)),
    [成本金額3] money NOT NULL DEFAULT ((0)),
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [製程備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL DEFAULT ((0)),
    [成本單價] real NOT NULL DEFAULT ((0)),
    [成本金額] money NOT NULL DEFAULT ((0)),
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL DEFAULT ((0)),
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL DEFAULT ((0)),
    [採購人員] int NOT NULL DEFAULT ((0)),
    [採購日期] date NULL,
    [應到日期] date NULL,
    [不列帳] bit NOT NULL DEFAULT ((0)),
    [刀模編號] nvarchar(30) NULL,
    [入庫量] int NOT NULL DEFAULT ((0)),
    [採購量] int NOT NULL DEFAULT ((0)),
    [到貨量] int NOT NULL DEFAULT ((0)),
    [在途量] int NOT NULL DEFAULT ((0)),
    [模數] smallmoney NOT NULL DEFAULT ((0)),
    [出庫存] int NOT NULL DEFAULT ((0)),
    [基本價] int NOT NULL DEFAULT ((0)),
    [可付款] bit NOT NULL DEFAULT ((0)),
    [備品] int NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    [採購金額] money NOT NULL DEFAULT ((0)),
    [D47序號] int NOT NULL DEFAULT ((0)),
    [到位] tinyint NOT NULL DEFAULT ((0)),
    [用版識別] tinyint NOT NULL DEFAULT ((0)),
    [材料客供] bit NOT NULL DEFAULT ((0)),
    [IPQC] tinyint NOT NULL DEFAULT ((0)),
    [抽離] bit NOT NULL DEFAULT ((0)),
    [到貨備品] int NOT NULL DEFAULT ((0)),
    [到貨金額] money NOT NULL DEFAULT ((0)),
    [製作量] int NOT NULL DEFAULT ((0)),
    [計入合版] bit NOT NULL DEFAULT ((0)),
    [已製量] int NOT NULL DEFAULT ((0)),
    [單張價] real NOT NULL DEFAULT ((0)),
    [已付款] bit NOT NULL DEFAULT ((0)),
    [付款廠代] varchar(8) NULL,
    [最少量] int NOT NULL DEFAULT ((0)),
    [最多量] int NOT NULL DEFAULT ((0)),
    [警報] tinyint NOT NULL DEFAULT ((0)),
    [警報取消] bit NOT NULL DEFAULT ((0)),
    [條碼號] int NOT NULL DEFAULT ((0)),
    [旗標採購] bit NOT NULL DEFAULT ((0)),
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [外發順序] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_D39工單明細] PRIMARY KEY ([序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D39工單金額V] (
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NOT NULL,
    [訂單小計] money NOT NULL,
    [退款金額] money NOT NULL,
    [退後金額] money NOT NULL,
    [製作量] int NOT NULL,
    [出庫存] int NOT NULL,
    [BOM製作量] int NULL,
    [持分單價] real NOT NULL,
    [訂單單價] real NOT NULL,
    [訂單數量] int NOT NULL,
    [製作金額] money NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [X42序號] int NOT NULL,
    [ID] int NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [编号品名] nvarchar(100) NULL,
    [未稅] real NULL,
    [稅額] real NULL,
    [金額RMB] real NULL,
    [未稅RMB] real NULL,
    [稅額RMB] real NULL,
    [基本價] int NOT NULL,
    [另計] money NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL
)
GO

CREATE TABLE [East].[D41出貨單號] (
    [出貨單號] int IDENTITY(1,1) NOT NULL,
    [出貨單號X] nchar(10) NULL,
    [出貨帳務] tinyint NOT NULL,
    [單據類別] tinyint NOT NULL,
    [出貨日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [服務業務] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [單據備註] nvarchar(50) NULL,
    [送貨方式] nvarchar(30) NULL,
    [出貨簡稱] nvarchar(12) NOT NULL,
    [收件人] nvarchar(50) NULL,
    [接洽人] nvarchar(20) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [郵遞區號] varchar(6) NULL,
    [地址] nvarchar(100) NULL,
    [印出] bit NOT NULL,
    [已出] bit NOT NULL,
    [簽回] bit NOT NULL,
    [公斤] money NOT NULL,
    [筆數] int NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    CONSTRAINT [PK_D41出貨單號] PRIMARY KEY ([出貨單號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D41出貨單號V] (
    [出貨單號] int NOT NULL,
    [出貨單號X] nchar(10) NULL,
    [出貨帳務] tinyint NOT NULL,
    [出貨日期] date NOT NULL,
    [單據類別] tinyint NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單分帳] int NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [服務業務] int NOT NULL,
    [單據備註] nvarchar(50) NULL,
    [出貨標籤] nvarchar(2048) NULL,
    [出貨標籤S] nvarchar(10) NULL,
    [出貨簡稱] nvarchar(12) NOT NULL,
    [收件人] nvarchar(50) NULL,
    [接洽人] nvarchar(20) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [送貨方式] nvarchar(30) NULL,
    [郵遞區號] varchar(6) NULL,
    [地址] nvarchar(100) NULL,
    [印出] bit NOT NULL,
    [已出] bit NOT NULL,
    [簽回] bit NOT NULL,
    [公斤] money NOT NULL,
    [筆數] int NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL
)
GO

CREATE TABLE [East].[D42出貨明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [出貨單號] int NOT NULL,
    [順序] int NOT NULL,
    [D11序號] int NOT NULL,
    [D12序號] int NOT NULL,
    [D14序號] int NOT NULL,
    [出貨數量] int NOT NULL,
    [請款數量] int NOT NULL,
    [請款單價] real NOT NULL,
    [請款金額] money NOT NULL,
    [出貨備註] nvarchar(50) NULL,
    [公斤] money NOT NULL,
    [件數] int NOT NULL,
    [每件] int NOT NULL,
    [備品] int NOT NULL,
    [尾數] int NOT NULL,
    [回收] int NOT NULL,
    [可請款] bit NOT NULL,
    [應收月份] char(4) NOT NULL,
    [結帳筆號] int NOT NULL,
    [收現金] bit NOT NULL,
    [沖銷序號] int NOT NULL,
    [退款金額] money NOT NULL,
    [不列帳] bit NOT NULL,
    CONSTRAINT [PK_D42出貨明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D42出貨明細V] (
    [D42序號] int NOT NULL,
    [出貨單號] int NOT NULL,
    [出貨單號X] nchar(10) NULL,
    [年] char(4) NULL,
    [月] char(2) NULL,
    [日] char(2) NULL,
    [月日] char(5) NULL,
    [年月日] char(10) NULL,
    [年月日2] varchar(10) NULL,
    [不列帳] bit NOT NULL,
    [出貨日期] date NOT NULL,
    [順序] int NOT NULL,
    [D11序號] int NOT NULL,
    [D12序號] int NOT NULL,
    [D14序號] int NOT NULL,
    [出貨數量] int NOT NULL,
    [請款數量] int NOT NULL,
    [請款單價] real NOT NULL,
    [請款金額] money NOT NULL,
    [公斤] money NOT NULL,
    [每件] int NOT NULL,
    [件數] int NOT NULL,
    [備品] int NOT NULL,
    [尾數] int NOT NULL,
    [回收] int NOT NULL,
    [出貨備註] nvarchar(50) NULL,
    [工單編號] varchar(12) NULL,
    [X42序號A] int NULL,
    [X42序號B] int NULL,
    [IDA] int NULL,
    [IDB] int NULL,
    [訂單數量] int NULL,
    [訂單單價] real NULL,
    [產品編號] nvarchar(100) NULL,
    [產品品名] nvarchar(100) NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [單據類別] tinyint NOT NULL,
    [服務業務] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NULL,
    [批號] nvarchar(30) NULL,
    [對應數量] varchar(10) NULL,
    [客戶料號] nvarchar(50) NULL,
    [已出數量] int NULL,
    [已請數量] int NULL,
    [應出數量] int NULL,
    [未出數量] int NULL,
    [未請數量] int NULL,
    [送貨方式] nvarchar(30) NULL,
    [印出] bit NOT NULL,
    [已出] bit NOT NULL,
    [簽回] bit NOT NULL,
    [出貨簡稱] nvarchar(12) NOT NULL,
    [訂單金額] money NULL,
    [訂單另計] money NULL,
    [訂單小計] money NULL,
    [出貨標籤] nvarchar(2048) NULL,
    [出貨標籤S] nvarchar(10) NULL,
    [可請款] bit NOT NULL,
    [應收月份] char(4) NOT NULL,
    [币別] varchar(3) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [結帳筆號] int NOT NULL,
    [收現金] bit NOT NULL,
    [沖銷序號] int NOT NULL,
    [D12順序] int NULL,
    [訂圖] bit NULL,
    [進度出貨] tinyint NULL,
    [基本價] int NULL,
    [訂單分帳] int NOT NULL,
    [關帳] bit NOT NULL,
    [簡稱合] nvarchar(12) NOT NULL,
    [訂單退款] money NULL
)
GO

CREATE TABLE [East].[D44現場姓名] (
    [序] int IDENTITY(1,1) NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [姓名] nvarchar(8) NOT NULL,
    CONSTRAINT [PK_D44現場姓名] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D45現場電腦] (
    [序] int IDENTITY(1,1) NOT NULL,
    [電腦名稱] nvarchar(20) NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    CONSTRAINT [PK_D45現場電腦] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D45現場電腦V] (
    [D45序號] int NOT NULL,
    [電腦名稱] nvarchar(20) NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL
)
GO

CREATE TABLE [East].[D46來料入庫] (
    [序] int IDENTITY(1,1) NOT NULL,
    [條碼號] int NOT NULL,
    [來料別] tinyint NOT NULL,
    [日期] date NOT NULL,
    [數量] int NOT NULL,
    [備品] int NOT NULL,
    [人員] int NOT NULL,
    [備註] nvarchar(50) NULL,
    CONSTRAINT [PK_D46來料入庫] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[D46來料入庫V] (
    [D46序號] int NOT NULL,
    [條碼號] int NOT NULL,
    [來料別] tinyint NOT NULL,
    [來料別S] varchar(2) NULL,
    [日期] date NOT NULL,
    [數量] int NOT NULL,
    [備品] int NOT NULL,
    [人員] int NOT NULL,
    [姓名] nvarchar(12) NULL,
    [備註] nvarchar(50) NULL,
    [採購單號] nchar(10) NULL,
    [發出人員] int NULL,
    [發出日期] smalldatetime NULL,
    [D39序號] int NOT NULL,
    [計價公式] int NULL,
    [工單編號] nvarchar(12) NULL,
    [D13序號] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [ID] int NULL,
    [材料客供] bit NOT NULL,
    [已對] bit NOT NULL,
    [可付款] bit NOT NULL,
    [X42序號B] int NOT NULL
)
GO

CREATE TABLE [East].[D47現場排程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [日期] date NOT NULL,
    [順序] int NOT NULL,
    [目前] tinyint NOT NULL,
    [滾動] bit NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_D47現場排程] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D48現場班別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [上班時間] smalldatetime NOT NULL,
    [下班時間] smalldatetime NULL,
    [姓名] nvarchar(8) NOT NULL DEFAULT (N''),
    [分鐘數] int NOT NULL DEFAULT ((0)),
    [日期S] char(10) NULL,
    [月份S] varchar(10) NULL,
    [年度S] varchar(8) NULL,
    [星期N] int NULL,
    CONSTRAINT [PK_D48現場班別] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[D49現場明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D48序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [姓名] nvarchar(8) NOT NULL,
    [開工時間] smalldatetime NULL,
    [完工時間] smalldatetime NULL,
    [分鐘數] int NOT NULL,
    [完成數量] int NOT NULL,
    [完工] bit NOT NULL,
    [完工金額] money NOT NULL,
    [異常分鐘數] int NOT NULL,
    [異常原因] int NOT NULL,
    [異常說明] nvarchar(20) NULL,
    [正常數量] int NOT NULL,
    [異常數量] int NOT NULL,
    [處理結果] nvarchar(20) NULL,
    CONSTRAINT [PK_D49現場明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[M1圖檔] (
    [M1序號] int NOT NULL,
    [本圖] varbinary(MAX) NULL,
    [下載網址1] nvarchar(500) NULL,
    [下載網址2] nvarchar(500) NULL,
    [重傳備註] nvarchar(500) NULL,
    CONSTRAINT [PK_M1圖檔] PRIMARY KEY ([M1序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Ta5工單進度] (
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [組數] int NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [簽核日期] smalldatetime NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [工單日期] date NOT NULL,
    [進度排程] int NOT NULL,
    [預交日期] date NOT NULL,
    [生產規格] nvarchar(20) NULL,
    [印刷顏色] nvarchar(200) NULL,
    [數量放損] nvarchar(20) NULL,
    [A01] nvarchar(120) NULL,
    [A02] nvarchar(120) NULL,
    [A03] nvarchar(120) NULL,
    [A04] nvarchar(120) NULL,
    [A05] nvarchar(120) NULL,
    [A06] nvarchar(120) NULL,
    [A07] nvarchar(120) NULL,
    [A08] nvarchar(120) NULL,
    [A09] nvarchar(120) NULL,
    [A10] nvarchar(120) NULL,
    [A11] nvarchar(120) NULL,
    [A12] nvarchar(120) NULL,
    [A13] nvarchar(120) NULL,
    [A14] nvarchar(120) NULL,
    [A15] nvarchar(120) NULL,
    [A16] nvarchar(120) NULL,
    [A17] nvarchar(120) NULL,
    [A18] nvarchar(120) NULL,
    [A19] nvarchar(120) NULL,
    [A20] nvarchar(120) NULL,
    [A21] nvarchar(120) NULL,
    [A22] nvarchar(120) NULL,
    [A23] nvarchar(120) NULL,
    [A24] nvarchar(120) NULL,
    [A25] nvarchar(120) NULL,
    [A26] nvarchar(120) NULL,
    [A27] nvarchar(120) NULL,
    [A28] nvarchar(120) NULL,
    [A29] nvarchar(120) NULL,
    [A30] nvarchar(120) NULL,
    [C01] nvarchar(120) NULL,
    [C02] nvarchar(120) NULL,
    [C03] nvarchar(120) NULL,
    [C04] nvarchar(120) NULL,
    [C05] nvarchar(120) NULL,
    [C06] nvarchar(120) NULL,
    [C07] nvarchar(120) NULL,
    [C08] nvarchar(120) NULL,
    [C09] nvarchar(120) NULL,
    [C10] nvarchar(120) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb21待排] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [旗標排程] bit NOT NULL,
    [簽核日期] smalldatetime NULL,
    [進度] tinyint NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目] nvarchar(10) NULL,
    [預交日期] date NOT NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度上光用版S] nvarchar(1) NULL,
    [進度軋盒刀模S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度燙金用版S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [進度擊凸用版S] nvarchar(1) NULL,
    [進度裱紙坑紙S] nvarchar(1) NULL,
    [刀模號] nvarchar(30) NULL,
    [付印模數] smallmoney NOT NULL,
    [印刷版號] nvarchar(30) NULL,
    [凸版號] nvarchar(30) NULL,
    [燙版號] nvarchar(30) NULL,
    [裁紙來料S] nvarchar(1) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(18) NULL,
    [規格] nvarchar(20) NULL,
    [數量放損] nvarchar(20) NULL,
    [類別] nvarchar(18) NULL,
    [UV] bit NULL,
    [版數] int NOT NULL,
    [暫停] bit NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [完成數量] int NOT NULL,
    [顏色] nvarchar(200) NULL,
    [现场注意] nvarchar(100) NULL,
    [訂單號碼] nvarchar(30) NULL,
    [ID訂單量] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NOT NULL,
    [ID模數] smallmoney NOT NULL,
    [高图D39] nvarchar(2) NULL,
    [高图A] nvarchar(2) NULL,
    [高图B] nvarchar(2) NULL,
    [串接製程] nvarchar(500) NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb22已上排程] (
    [D47序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [日期] date NOT NULL,
    [順序] int NOT NULL,
    [目前] tinyint NOT NULL,
    [目前S] nvarchar(1) NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [進度] tinyint NOT NULL,
    [旗標排程] bit NOT NULL,
    [簽核日期] smalldatetime NULL,
    [客戶代號] varchar(8) NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [業務] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目] nvarchar(10) NULL,
    [預交日期] date NOT NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度上光用版S] nvarchar(1) NULL,
    [進度軋盒刀模S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度燙金用版S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [進度擊凸用版S] nvarchar(1) NULL,
    [進度裱紙坑紙S] nvarchar(1) NULL,
    [刀模號] nvarchar(30) NULL,
    [付印模數] smallmoney NOT NULL,
    [印刷版號] nvarchar(30) NULL,
    [凸版號] nvarchar(30) NULL,
    [燙版號] nvarchar(30) NULL,
    [裁紙來料S] nvarchar(1) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(18) NULL,
    [規格] nvarchar(20) NULL,
    [數量放損] nvarchar(20) NULL,
    [類別] nvarchar(18) NULL,
    [UV] bit NOT NULL,
    [版數] int NOT NULL,
    [暫停] bit NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [完成數量] int NOT NULL,
    [顏色] nvarchar(200) NULL,
    [现场注意] nvarchar(100) NULL,
    [訂單號碼] nvarchar(30) NULL,
    [ID訂單量] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NOT NULL,
    [ID模數] smallmoney NOT NULL,
    [高图D39] nvarchar(2) NULL,
    [高图A] nvarchar(2) NULL,
    [高图B] nvarchar(2) NULL,
    [串接製程] nvarchar(500) NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [前關數量] int NOT NULL,
    [成本金額] money NOT NULL,
    [項目順序] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb22已排] (
    [D47序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [D13序號] int NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [日期] date NOT NULL,
    [順序] int NOT NULL,
    [目前] tinyint NOT NULL,
    [目前S] nvarchar(1) NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [進度] tinyint NOT NULL,
    [旗標排程] bit NOT NULL,
    [簽核日期] smalldatetime NULL,
    [客戶代號] varchar(8) NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [業務] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目] nvarchar(10) NULL,
    [預交日期] date NOT NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度上光用版S] nvarchar(1) NULL,
    [進度軋盒刀模S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度燙金用版S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [進度擊凸用版S] nvarchar(1) NULL,
    [進度裱紙坑紙S] nvarchar(1) NULL,
    [刀模號] nvarchar(30) NULL,
    [付印模數] smallmoney NOT NULL,
    [印刷版號] nvarchar(30) NULL,
    [凸版號] nvarchar(30) NULL,
    [燙版號] nvarchar(30) NULL,
    [裁紙來料S] nvarchar(1) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(18) NULL,
    [規格] nvarchar(20) NULL,
    [數量放損] nvarchar(20) NULL,
    [類別] nvarchar(18) NULL,
    [UV] bit NULL,
    [版數] int NOT NULL,
    [暫停] bit NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [完成數量] int NOT NULL,
    [顏色] nvarchar(200) NULL,
    [现场注意] nvarchar(100) NULL,
    [訂單號碼] nvarchar(30) NULL,
    [ID訂單量] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NOT NULL,
    [ID模數] smallmoney NOT NULL,
    [高图D39] nvarchar(2) NULL,
    [高图A] nvarchar(2) NULL,
    [高图B] nvarchar(2) NULL,
    [串接製程] nvarchar(500) NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [前關數量] int NOT NULL,
    [成本金額] money NOT NULL,
    [最少量] int NOT NULL,
    [最多量] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb23外發明細] (
    [D39序號] int NOT NULL,
    [條碼號] int NOT NULL,
    [發出日期] smalldatetime NULL,
    [回貨日期] date NULL,
    [簽核日期] smalldatetime NULL,
    [轉發外] bit NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [已對帳] bit NULL,
    [計價公式] tinyint NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [D13序號] int NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [工單日期] date NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [業務] int NOT NULL,
    [工務] int NOT NULL,
    [進度] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [工單組別] int NOT NULL,
    [生產規格] nvarchar(20) NULL,
    [付印模數] smallmoney NOT NULL,
    [IPQC] tinyint NOT NULL,
    [數量放損] nvarchar(20) NULL,
    [外發順序] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb24班別] (
    [D48序號] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [班別] nvarchar(8) NOT NULL,
    [姓名] nvarchar(8) NOT NULL,
    [上班時間] smalldatetime NOT NULL,
    [下班時間] smalldatetime NULL,
    [分鐘數] int NOT NULL,
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [日期S] char(10) NULL,
    [星期N] int NULL,
    [完工數量] int NOT NULL,
    [完工金額] money NOT NULL,
    [印刷版數] int NOT NULL,
    [笔数] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb29已排未完] (
    [D47序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [日期] date NOT NULL,
    [順序] int NOT NULL,
    [目前] tinyint NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [進度] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目] nvarchar(10) NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度上光用版S] nvarchar(1) NULL,
    [進度軋盒刀模S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度燙金用版S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [進度擊凸用版S] nvarchar(1) NULL,
    [進度裱紙坑紙S] nvarchar(1) NULL,
    [刀模號] nvarchar(30) NULL,
    [付印模數] smallmoney NULL,
    [印刷版號] nvarchar(30) NULL,
    [凸版號] nvarchar(30) NULL,
    [燙版號] nvarchar(30) NULL,
    [裁紙來料S] nvarchar(1) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(18) NULL,
    [規格] nvarchar(20) NULL,
    [數量放損] nvarchar(20) NULL,
    [類別] nvarchar(18) NULL,
    [UV] bit NULL,
    [版數] int NOT NULL,
    [數量] nvarchar(20) NULL,
    [完成數量] int NOT NULL,
    [顏色] nvarchar(200) NULL,
    [ID訂單量] int NOT NULL,
    [前關數量] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb29已排未完滾班] (
    [D47序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [日期] date NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [順序] int NOT NULL,
    [目前] tinyint NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [進度] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb31完工明細] (
    [D49序號] int NOT NULL,
    [D48序號] int NOT NULL,
    [D39序號] int NOT NULL,
    [D13序號] int NOT NULL,
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [日期S] char(10) NULL,
    [星期N] int NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [班別] nvarchar(8) NOT NULL,
    [姓名] nvarchar(8) NOT NULL,
    [開工時間] smalldatetime NULL,
    [完工時間] smalldatetime NULL,
    [完工數量] int NOT NULL,
    [完工] bit NOT NULL,
    [完工金額] money NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [用版識別] tinyint NOT NULL,
    [進度] tinyint NOT NULL,
    [計價公式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目] nvarchar(10) NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [類別] nvarchar(18) NULL,
    [UV] bit NULL,
    [顏色] nvarchar(200) NULL,
    [印刷版數] int NOT NULL,
    [分鐘數] int NOT NULL,
    [ID模數] smallmoney NOT NULL,
    [訂單數量] int NULL,
    [客戶代號] varchar(8) NULL,
    [訂單號碼] nvarchar(30) NULL,
    [基本價] int NOT NULL,
    [ID] int NOT NULL,
    [訂單ID] int NOT NULL,
    [採購量] int NOT NULL,
    [最少量] int NOT NULL,
    [最多量] int NOT NULL,
    [警報] tinyint NOT NULL,
    [警報取消] bit NOT NULL,
    [正常數量] int NOT NULL,
    [異常數量] int NOT NULL,
    [處理結果] nvarchar(20) NULL,
    [異常原因] int NOT NULL,
    [異常說明] nvarchar(20) NULL,
    [組裝ID] int NULL,
    [高图D39] nvarchar(2) NULL,
    [高图A] nvarchar(2) NULL,
    [高图B] nvarchar(2) NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [现场注意] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb32機長日期] (
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [日期S] char(10) NULL,
    [星期N] int NULL,
    [姓名] nvarchar(8) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb33機長月份] (
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [姓名] nvarchar(8) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb34機長年度] (
    [年度S] varchar(8) NULL,
    [姓名] nvarchar(8) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb36機台日期] (
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [日期S] char(10) NULL,
    [星期N] int NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb37機台月份] (
    [年度S] varchar(8) NULL,
    [月份S] varchar(10) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb38機台年度] (
    [年度S] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [完工數量] int NULL,
    [完工金額] money NULL,
    [印刷版數] int NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb排程01裁切部到位] (
    [D39序號] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [計價公式] tinyint NOT NULL,
    [用版識別] tinyint NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [數量] nvarchar(20) NULL,
    [進度S] nvarchar(1) NULL,
    [進度] tinyint NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NOT NULL,
    [採購序號] int NOT NULL,
    [裁切開數] int NOT NULL,
    [裁成張數] int NULL,
    [付印尺寸] nvarchar(18) NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [組數] int NOT NULL,
    [D13序號] int NOT NULL,
    [材料客供] bit NOT NULL,
    [預交日期] date NULL,
    [進度印刷用紙S] nvarchar(1) NULL,
    [工單日期] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb排程02電腦部到位] (
    [D39序號] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [用版識別] tinyint NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [材料客供] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [工單組別] int NOT NULL,
    [項目] nvarchar(10) NULL,
    [項目順序] int NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [進度印刷用版S] nvarchar(1) NULL,
    [進度上光菲林S] nvarchar(1) NULL,
    [進度燙金菲林S] nvarchar(1) NULL,
    [進度擊凸菲林S] nvarchar(1) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [進度] tinyint NOT NULL,
    [到位] tinyint NOT NULL,
    [進度S] nvarchar(1) NULL,
    [到位S] nvarchar(1) NULL,
    [預交日期] date NULL,
    [工單日期] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb排程03倉庫部到位] (
    [D39序號] int NOT NULL,
    [計價公式] tinyint NOT NULL,
    [簽核日期] smalldatetime NULL,
    [用版識別] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [材料客供] bit NOT NULL,
    [D13序號] int NOT NULL,
    [轉發外] bit NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [製程大綱] tinyint NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [刀模編號] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [到位] tinyint NOT NULL,
    [進度S] nvarchar(1) NULL,
    [到位S] nvarchar(1) NULL,
    [配件型別] tinyint NULL,
    [X42序號B] int NULL,
    [ID] int NULL,
    [預交日期] date NULL,
    [工單日期] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Tb排程04上光部到位] (
    [D39序號] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [用版識別] tinyint NOT NULL,
    [轉發外] bit NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [刀模編號] nvarchar(30) NULL,
    [進度] tinyint NOT NULL,
    [到位] tinyint NOT NULL,
    [進度S] nvarchar(1) NULL,
    [到位S] nvarchar(1) NULL,
    [材料客供] bit NOT NULL,
    [預交日期] date NULL,
    [工單日期] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[Td01待出訂單] (
    [D12序號] int NOT NULL,
    [順序] int NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [簽核日期] smalldatetime NULL,
    [工單編號] varchar(12) NULL,
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [單價] real NOT NULL,
    [訂單數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [訂單備註] nvarchar(50) NULL,
    [特徵重做] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [X42序號A] int NOT NULL,
    [X42序號B] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶料號] nvarchar(50) NULL,
    [訂單量] int NOT NULL,
    [出貨量] int NOT NULL,
    [對應數量] varchar(10) NULL,
    [累計出貨量] int NOT NULL,
    [累計請款量] int NOT NULL,
    [未出數量] int NULL,
    [未請數量] int NULL,
    [D14筆數] int NOT NULL,
    [X12序號] int NOT NULL,
    [送貨筆數] int NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [出貨簡稱] nvarchar(12) NULL,
    [IDA] int NULL,
    [IDB] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [產品系列] nvarchar(20) NULL,
    [成品重] int NOT NULL,
    [庫存量] int NOT NULL,
    [基本價] int NOT NULL,
    [另計] money NOT NULL,
    [小計] money NOT NULL,
    [退款金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA01待製BOM] (
    [D11序號] int NOT NULL,
    [已製數量] int NOT NULL,
    [未製數量] int NULL,
    [BOM開立] bit NOT NULL,
    [合版開立] bit NOT NULL,
    [配件] bit NOT NULL,
    [BOM] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [進度製作] tinyint NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [訂單量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [訂單備註] nvarchar(50) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [訂圖] bit NOT NULL,
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶料號] nvarchar(50) NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [庫存量] int NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA03待製生產] (
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [X42A轉採購] bit NOT NULL,
    [X42A配件型別] tinyint NOT NULL,
    [訂配件] bit NOT NULL,
    [配件型別] tinyint NOT NULL,
    [BOM開立] bit NOT NULL,
    [未製數量] int NULL,
    [簽核日期] smalldatetime NULL,
    [進度製作] tinyint NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [訂單量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [訂單備註] nvarchar(50) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [訂圖] bit NOT NULL,
    [X42序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶料號] nvarchar(50) NULL,
    [已製數量] int NOT NULL,
    [庫存量] int NOT NULL,
    [D13採購量] int NOT NULL,
    [出庫存] int NOT NULL,
    [工單組別] int NOT NULL,
    [轉採購] bit NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [合版開立] bit NOT NULL,
    [工單編號] varchar(12) NULL,
    [编号品名] nvarchar(100) NULL,
    [累計製作量] int NOT NULL,
    [IDA] int NULL,
    [D13筆數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA04已製生產] (
    [D39序號] int NOT NULL,
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [計價公式] tinyint NOT NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [訂單量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [訂單備註] nvarchar(50) NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [訂圖] bit NOT NULL,
    [X42序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶料號] nvarchar(50) NULL,
    [已製數量] int NOT NULL,
    [未製數量] int NULL,
    [庫存量] int NOT NULL,
    [採購量] int NOT NULL,
    [出庫存] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [模數] smallmoney NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [BOM製作量] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [D13採購量] int NOT NULL,
    [IDA] int NULL,
    [X42A轉採購] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA11工單紙張] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [現場注意] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(100) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [張數] int NULL,
    [基重] nvarchar(8) NULL,
    [令重] smallmoney NULL,
    [價別] tinyint NULL,
    [成本牌價1] smallmoney NULL,
    [成本牌價2] smallmoney NULL,
    [成本牌價3] smallmoney NULL,
    [採購序號] int NULL,
    [裁切開數] int NULL,
    [裁成張數] int NULL,
    [付印尺寸] nvarchar(18) NULL,
    [折扣] int NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [採購金額] money NOT NULL,
    [採購日期] date NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [用版識別] tinyint NOT NULL,
    [材料客供] bit NOT NULL,
    [ID] int NULL,
    [X42序號B] int NULL,
    [D47序號] int NOT NULL,
    [統計ID] int NULL,
    [IDA] int NULL,
    [旗標採購] bit NOT NULL,
    [旗標排程] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA12工單印刷] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [現場注意] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [紙張厚薄] tinyint NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NULL,
    [付印模數] smallmoney NOT NULL,
    [計價基數] int NULL,
    [基本量] int NULL,
    [印刷名稱] nvarchar(8) NULL,
    [印刷方式] tinyint NULL,
    [計價色數] smallmoney NULL,
    [印刷正數] int NULL,
    [印刷校車] int NULL,
    [加工放損] int NULL,
    [前版數] int NULL,
    [後版數] int NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(14) NULL,
    [來紙尺寸] nvarchar(18) NULL,
    [裁切開數] int NULL,
    [張數] int NULL,
    [版到] bit NULL,
    [已裁] bit NULL,
    [反印] bit NULL,
    [刀模編號] nvarchar(30) NULL,
    [印刷版號] nvarchar(30) NULL,
    [不列帳] bit NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [D47序號] int NOT NULL,
    [材料客供] bit NOT NULL,
    [UV] bit NULL,
    [X42序號B] int NULL,
    [ID] int NULL,
    [X42序號] int NULL,
    [IDA] int NULL,
    [旗標採購] bit NOT NULL,
    [旗標排程] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA13工單生產] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [模數] smallmoney NOT NULL,
    [配件型別] tinyint NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品型式] nvarchar(16) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [訂單量] int NOT NULL,
    [D13採購量] int NOT NULL,
    [長mm] decimal(9,2) NOT NULL,
    [寬mm] decimal(9,2) NOT NULL,
    [高mm] decimal(9,2) NOT NULL,
    [批號] nvarchar(30) NULL,
    [訂單數量] int NOT NULL,
    [庫存數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [生產成本] real NOT NULL,
    [對應數量] varchar(10) NULL,
    [損耗至少] int NOT NULL,
    [損耗大於] int NOT NULL,
    [損耗比率] varchar(10) NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NOT NULL,
    [單位] nvarchar(4) NULL,
    [訂單備註] nvarchar(50) NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [BOM開立] bit NOT NULL,
    [模] decimal(9,2) NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [製作量] int NOT NULL,
    [产品类別] nvarchar(16) NULL,
    [IDA] int NULL,
    [已提料] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA14工單流程] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [製程備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [磅數] nvarchar(8) NULL,
    [紙別名稱] nvarchar(18) NULL,
    [類別] nvarchar(18) NULL,
    [規格] nvarchar(20) NULL,
    [付印模數] smallmoney NULL,
    [刀模編號] nvarchar(30) NULL,
    [轉發外] bit NOT NULL,
    [採購日期] date NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [用版識別] tinyint NOT NULL,
    [D47序號] int NOT NULL,
    [全檢ID模數] smallmoney NULL,
    [材料客供] bit NOT NULL,
    [基本價] int NOT NULL,
    [X42序號B] int NULL,
    [ID] int NULL,
    [現場注意] nvarchar(100) NULL,
    [X42序號] int NULL,
    [旗標採購] bit NOT NULL,
    [旗標排程] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA15工單採購] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [產品編號] nvarchar(100) NULL,
    [X42序號B] int NULL,
    [順序] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [採購人員] int NOT NULL,
    [採購姓名] nvarchar(12) NULL,
    [採購日期] date NULL,
    [應到日期] date NULL,
    [訂單號碼] nvarchar(30) NULL,
    [訂單數量] int NULL,
    [庫存數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [在途量] int NOT NULL,
    [到貨量] int NOT NULL,
    [未到量] int NULL,
    [入庫量] int NOT NULL,
    [基本價] int NOT NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [產品型式] nvarchar(16) NULL,
    [配件型別] tinyint NOT NULL,
    [對應數量] varchar(10) NULL,
    [損耗比率] varchar(10) NULL,
    [損耗至少] int NULL,
    [損耗大於] int NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [採購金額] money NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [製作量] int NOT NULL,
    [現場注意] nvarchar(100) NULL,
    [D47序號] int NOT NULL,
    [X42序號] int NULL,
    [IDA] int NULL,
    [旗標採購] bit NOT NULL,
    [旗標排程] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA16工單組裝] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D11序號] int NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [配件分類] nvarchar(16) NULL,
    [產品編號] nvarchar(100) NULL,
    [X42序號] int NULL,
    [X42序號B] int NULL,
    [順序] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [採購人員] int NOT NULL,
    [採購姓名] nvarchar(12) NULL,
    [採購日期] date NULL,
    [應到日期] date NULL,
    [訂單號碼] nvarchar(30) NULL,
    [訂單數量] int NULL,
    [庫存數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [在途量] int NOT NULL,
    [到貨量] int NOT NULL,
    [未到量] int NULL,
    [入庫量] int NOT NULL,
    [基本價] int NOT NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [產品型式] nvarchar(16) NULL,
    [對應數量] varchar(10) NULL,
    [損耗比率] varchar(10) NULL,
    [損耗至少] int NULL,
    [損耗大於] int NULL,
    [採購金額] money NOT NULL,
    [高图] nvarchar(2) NULL,
    [低图] nvarchar(2) NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [製作量] int NOT NULL,
    [产品类別] nvarchar(16) NULL,
    [現場注意] nvarchar(100) NULL,
    [轉發外] bit NOT NULL,
    [訂單ID] int NULL,
    [D47序號] int NOT NULL,
    [旗標採購] bit NOT NULL,
    [旗標排程] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA17工單其他] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [D13序號] int NOT NULL,
    [製程順序] int NOT NULL,
    [製程大綱] tinyint NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [發包方式] tinyint NOT NULL,
    [進度管理] bit NOT NULL,
    [項目順序] int NULL,
    [項目] nvarchar(10) NULL,
    [計價公式] tinyint NOT NULL,
    [摘要] nvarchar(160) NULL,
    [數量] nvarchar(20) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [完成日期] date NULL,
    [完成數量] int NOT NULL,
    [成本單價1] real NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] real NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] real NOT NULL,
    [成本金額3] money NOT NULL,
    [注意事項] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [進度] tinyint NOT NULL,
    [成本單價] real NOT NULL,
    [成本金額] money NOT NULL,
    [指送] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [採購人員] int NOT NULL,
    [採購姓名] nvarchar(12) NULL,
    [採購日期] date NULL,
    [應到日期] date NULL,
    [現場注意] nvarchar(100) NULL,
    [D47序號] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VA31出庫存配件] (
    [D39序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NULL,
    [工單日期] date NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [出庫存] int NOT NULL,
    [計價公式] tinyint NOT NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VC02工單組別] (
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [筆數] int NOT NULL,
    [模數] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD00訂單總量月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [X42序號] int NOT NULL,
    [ID] int NULL,
    [訂單數量] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD01訂單明細] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [年月日] char(10) NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [簡稱合] nvarchar(12) NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [訂單分帳] int NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號] int NOT NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [數量] int NOT NULL,
    [單價] real NOT NULL,
    [訂單金額] money NOT NULL,
    [退後金額] money NOT NULL,
    [退款金額] money NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [訂配件] bit NOT NULL,
    [訂單日期] date NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [未稅] real NULL,
    [稅額] real NULL,
    [總額] real NULL,
    [未稅RMB] real NULL,
    [稅額RMB] real NULL,
    [總額RMB] real NULL,
    [訂單RMB] real NULL,
    [退款RMB] real NULL,
    [ID] int NULL,
    [编号品名] nvarchar(100) NULL,
    [訂單總量] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD02訂單日期] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [年月日] char(10) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [訂單分帳] int NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [退後金額] money NULL,
    [訂單RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD03訂單月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [退後金額] money NULL,
    [訂單RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD04訂單年度] (
    [年] char(4) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單分帳] int NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [退後金額] money NULL,
    [訂單RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD05訂單業務月份N] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單RMB] float NULL,
    [退款RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD05訂單業務月份X] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單RMB] float NULL,
    [退款RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD05訂單業務總覽月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [訂單RMB] float NULL,
    [出貨RMB] float NOT NULL,
    [未出RMB] float NULL,
    [未對RMB] float NOT NULL,
    [應收RMB] float NOT NULL,
    [已收RMB] float NOT NULL,
    [折讓RMB] float NOT NULL,
    [未收RMB] float NOT NULL,
    [應退RMB] float NOT NULL,
    [已退RMB] float NOT NULL,
    [未退RMB] float NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD06訂單業務年度N] (
    [年] char(4) NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單RMB] float NULL,
    [退款RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD06訂單業務年度X] (
    [年] char(4) NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單RMB] float NULL,
    [退款RMB] float NULL,
    [未稅RMB] float NULL,
    [稅額RMB] float NULL,
    [總額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD06訂單業務總覽年度] (
    [年] char(4) NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [訂單RMB] float NULL,
    [出貨RMB] float NULL,
    [未出RMB] float NULL,
    [未對RMB] float NULL,
    [應收RMB] float NULL,
    [已收RMB] float NULL,
    [折讓RMB] float NULL,
    [未收RMB] float NULL,
    [應退RMB] float NULL,
    [已退RMB] float NULL,
    [未退RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD07訂單客戶月份0] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD07訂單客戶月份1] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD07訂單客戶月結] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD08訂單客戶年度0] (
    [年] char(4) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD08訂單客戶年度1] (
    [年] char(4) NULL,
    [服務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [產品系列] nvarchar(20) NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [幣別] varchar(3) NULL,
    [匯率] real NULL,
    [訂單筆數] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD09訂單分帳月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL,
    [比率] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD10訂單分帳年度] (
    [年] char(4) NULL,
    [訂單分帳] int NOT NULL,
    [分帳] varchar(1) NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL,
    [比率] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD11訂單特采月份0] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD11訂單特采月份1] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD12訂單特采年度0] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD12訂單特采年度1] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD13訂單代工月份0] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL,
    [未稅金額] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD13訂單代工月份1] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD14訂單代工年度0] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD14訂單代工年度1] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD15訂單退款月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD16訂單退款年度] (
    [年] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [幣別] varchar(3) NULL,
    [笔数] int NULL,
    [訂單數量] int NULL,
    [訂單金額] money NULL,
    [未稅金額] float NULL,
    [未稅RMB] float NULL,
    [訂單RMB] float NULL,
    [稅額RMB] float NULL,
    [退款金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD21工單金額] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [跟單] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單姓名] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [特徵重做] bit NOT NULL,
    [特徵打樣] bit NOT NULL,
    [特徵急件] bit NOT NULL,
    [特徵特采] bit NOT NULL,
    [特徵代工] bit NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [未稅總額] money NOT NULL,
    [未稅成本] money NOT NULL,
    [未稅毛利] money NOT NULL,
    [未稅利率] decimal(5,2) NOT NULL,
    [組數] int NOT NULL,
    [進度出貨] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD22工單月份] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD23工單年度] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [訂單分帳] int NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD24工單重做月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD24工單重做月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD25工單重做年度0] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD25工單重做年度1] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD26工單跟單月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD26工單跟單月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD27工單跟單年度0] (
    [年] varchar(6) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD27工單跟單年度1] (
    [年] varchar(6) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD28工單業務月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD28工單業務月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD29工單業務年度0] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD29工單業務年度1] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD30工單客戶月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL,
    [服務業務] int NULL,
    [業務姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD30工單客戶月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL,
    [服務業務] int NULL,
    [業務姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD31工單客戶年度0] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL,
    [服務業務] int NULL,
    [業務姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD31工單客戶年度1] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [特徵重做] bit NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL,
    [服務業務] int NULL,
    [業務姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD32工單分帳月份] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [訂單分帳] int NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD33工單分帳年度] (
    [年] varchar(6) NULL,
    [訂單分帳] int NOT NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD34工單特采月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD34工單特采月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD35工單特采年度0] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD35工單特采年度1] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD36工單代工月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD36工單代工月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD37工單代工年度0] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD37工單代工年度1] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD38工單退款月份] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD39工單退款年度] (
    [年] varchar(6) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD41工單打樣月份0] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD41工單打樣月份1] (
    [年] varchar(6) NULL,
    [年月] varchar(12) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD42工單打樣年度0] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VD42工單打樣年度1] (
    [年] varchar(6) NULL,
    [業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [跟單] int NOT NULL,
    [跟單姓名] nvarchar(12) NULL,
    [笔数] int NULL,
    [未稅總額] money NULL,
    [未稅成本] money NULL,
    [未稅毛利] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VE15出庫存] (
    [D39序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [工單組別] int NOT NULL,
    [特徵急件] bit NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [D13序號] int NOT NULL,
    [提料日期] smalldatetime NULL,
    [提料人員] int NOT NULL,
    [提料姓名] nvarchar(12) NULL,
    [簽核日期] datetime NULL,
    [計價公式] int NOT NULL,
    [摘要] nvarchar(160) NULL,
    [出庫存] int NOT NULL,
    [採購量] int NOT NULL,
    [D13採購量] real NOT NULL,
    [D11序號] int NOT NULL,
    [X42序號B] int NOT NULL,
    [ID] int NULL,
    [產品編號] nvarchar(100) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [编号品名] nvarchar(100) NULL,
    [产品类別] nvarchar(16) NULL,
    [配件分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [庫存數量] int NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] nvarchar(30) NOT NULL,
    [訂單數量] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH110合併] (
    [條碼號] int NOT NULL,
    [採購單號] nchar(10) NULL,
    [D39序號] int NOT NULL,
    [D27序號] int NULL,
    [計價公式] int NOT NULL,
    [廠商代號] varchar(8) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH111待購明細] (
    [條碼號] int NOT NULL,
    [D39序號] int NOT NULL,
    [D27序號] int NULL,
    [材料客供] bit NOT NULL,
    [採購量] money NOT NULL,
    [進度] tinyint NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NULL,
    [營業稅率] decimal(5,2) NULL,
    [帳款幣別] tinyint NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NOT NULL,
    [特徵重做] bit NOT NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [币別] varchar(3) NULL,
    [ID] int NULL,
    [單張價] real NOT NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [採購總量] money NULL,
    [D11序號] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH112待審單號] (
    [採購單號] nchar(10) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [審核人員] int NOT NULL,
    [審核姓名] nvarchar(12) NULL,
    [審核日期] smalldatetime NULL,
    [發出人員] int NOT NULL,
    [發出姓名] nvarchar(12) NULL,
    [發出日期] smalldatetime NULL,
    [笔数] int NULL,
    [金额] money NULL,
    [数量] money NULL,
    [採購人員] int NOT NULL,
    [採購日期] smalldatetime NULL,
    [採購姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH112待審明細] (
    [D27序號] int NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [條碼號] int NOT NULL,
    [採購人員] int NOT NULL,
    [採購日期] smalldatetime NULL,
    [D39序號] int NOT NULL,
    [審核日期] smalldatetime NULL,
    [材料客供] bit NOT NULL,
    [採購量] money NOT NULL,
    [進度] tinyint NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NOT NULL,
    [特徵重做] bit NOT NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [币別] varchar(3) NULL,
    [ID] int NULL,
    [單張價] real NOT NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [採購總量] money NULL,
    [D11序號] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH113待發單號] (
    [採購單號] nchar(10) NOT NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [審核人員] int NOT NULL,
    [審核姓名] nvarchar(12) NULL,
    [審核日期] smalldatetime NULL,
    [發出人員] int NOT NULL,
    [發出姓名] nvarchar(12) NULL,
    [發出日期] smalldatetime NULL,
    [笔数] int NULL,
    [金额] money NULL,
    [数量] money NULL,
    [採購人員] int NOT NULL,
    [採購日期] smalldatetime NULL,
    [採購姓名] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH113待發明細] (
    [D27序號] int NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [條碼號] int NOT NULL,
    [D39序號] int NOT NULL,
    [審核日期] smalldatetime NULL,
    [發出日期] smalldatetime NULL,
    [材料客供] bit NULL,
    [採購量] money NOT NULL,
    [進度] tinyint NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NOT NULL,
    [特徵重做] bit NOT NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [币別] varchar(3) NULL,
    [ID] int NULL,
    [單張價] real NOT NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [採購總量] money NULL,
    [D11序號] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH114已發跟催] (
    [D27序號] int NOT NULL,
    [採購單號] nchar(10) NOT NULL,
    [條碼號] int NOT NULL,
    [採購人員] int NOT NULL,
    [採購日期] smalldatetime NULL,
    [D39序號] int NOT NULL,
    [發出日期] smalldatetime NULL,
    [進度] tinyint NOT NULL,
    [採購量] money NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NOT NULL,
    [轉採購] bit NOT NULL,
    [轉發外] bit NOT NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NOT NULL,
    [特徵重做] bit NOT NULL,
    [業務] int NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [币別] varchar(3) NULL,
    [ID] int NULL,
    [IPQC] tinyint NOT NULL,
    [單張價] real NOT NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [D11序號] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH31採購摘要] (
    [條碼號] int NOT NULL,
    [D27序號] int NULL,
    [採購單號] nchar(10) NULL,
    [應付月份] char(4) NULL,
    [關帳] bit NULL,
    [日期] smalldatetime NULL,
    [發出日期] smalldatetime NULL,
    [材料客供] bit NOT NULL,
    [採購量] money NOT NULL,
    [D39序號] int NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [採購備註] nvarchar(200) NULL,
    [付款備註] nvarchar(100) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [天數] int NULL,
    [X42序號B] int NULL,
    [訂單量] int NULL,
    [損耗量] int NULL,
    [D13採購量] int NULL,
    [檢驗方式] nvarchar(20) NULL,
    [送貨樓層] nvarchar(20) NULL,
    [應到日期] date NULL,
    [庫存數量] decimal(38,4) NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [轉發外] bit NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NULL,
    [特徵重做] bit NULL,
    [業務] int NULL,
    [進度] tinyint NOT NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [已對帳] bit NULL,
    [可付款] bit NULL,
    [備品] int NOT NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [ID] int NULL,
    [IPQC] int NULL,
    [到貨備品] int NOT NULL,
    [到貨金額] money NULL,
    [單張價] real NOT NULL,
    [付現金] bit NULL,
    [財務對帳] bit NULL,
    [付款廠代] varchar(8) NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [D11序號] int NULL,
    [稅列成本] bit NULL,
    [币別] varchar(3) NULL,
    [採購RMB] real NULL,
    [未稅RMB] real NULL,
    [稅额RMB] real NULL,
    [到貨金額RMB] real NULL,
    [到貨未稅RMB] real NULL,
    [到貨稅额RMB] real NULL,
    [採購總量] money NULL,
    [退回原因] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH33財務廠商月份] (
    [應付月份] char(4) NULL,
    [廠商代號] varchar(8) NULL,
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [關帳] bit NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [分帳] varchar(1) NOT NULL,
    [币別] varchar(3) NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [已发笔数] int NULL,
    [到貨金額] money NULL,
    [到貨金額RMB] float NULL,
    [到貨未稅RMB] float NULL,
    [到貨稅额RMB] float NULL,
    [應付月份廠商代號] varchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH34財務廠商年度] (
    [廠商代號] varchar(8) NULL,
    [年] varchar(6) NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [分帳] varchar(1) NOT NULL,
    [币別] varchar(3) NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [帳款幣別] tinyint NOT NULL,
    [已发笔数] int NULL,
    [到貨金額] money NULL,
    [到貨金額RMB] float NULL,
    [到貨未稅RMB] float NULL,
    [到貨稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH35財務分帳月份] (
    [應付月份] char(4) NULL,
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [分帳] varchar(1) NOT NULL,
    [已发笔数] int NULL,
    [到貨金額] money NULL,
    [到貨金額RMB] float NULL,
    [到貨未稅RMB] float NULL,
    [到貨稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH36財務分帳年度] (
    [年] varchar(6) NULL,
    [分帳] varchar(1) NOT NULL,
    [已发笔数] int NULL,
    [到貨金額] money NULL,
    [到貨金額RMB] float NULL,
    [到貨未稅RMB] float NULL,
    [到貨稅额RMB] float NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH41訂金新增] (
    [條碼號] int NOT NULL,
    [D27序號] int NULL,
    [採購單號] nchar(10) NULL,
    [應付月份] char(4) NULL,
    [D38條碼號] int NULL,
    [發出日期] smalldatetime NULL,
    [採購量] money NOT NULL,
    [財務對帳] bit NULL,
    [D39序號] int NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [X42序號B] int NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [轉發外] bit NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NULL,
    [特徵重做] bit NULL,
    [業務] int NULL,
    [進度] tinyint NOT NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [ID] int NULL,
    [到貨金額] money NULL,
    [單張價] real NOT NULL,
    [付現金] bit NULL,
    [付款廠代] varchar(8) NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [D11序號] int NULL,
    [币別] varchar(3) NULL,
    [簡稱左] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [East].[VH42訂金明细] (
    [D38序號] int NOT NULL,
    [條碼號] int NOT NULL,
    [D27序號] int NULL,
    [採購單號] nchar(10) NULL,
    [發出日期] smalldatetime NULL,
    [採購量] money NOT NULL,
    [財務對帳] bit NULL,
    [D39序號] int NOT NULL,
    [計價公式] int NOT NULL,
    [工單編號] nvarchar(12) NULL,
    [工單組別] int NULL,
    [D13序號] int NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [成本單價] real NOT NULL,
    [採購金額] money NULL,
    [X42序號B] int NULL,
    [出庫存] int NULL,
    [到貨量] int NOT NULL,
    [入庫量] int NOT NULL,
    [在途量] int NOT NULL,
    [基本價] int NULL,
    [訂配件] bit NULL,
    [轉採購] bit NULL,
    [轉發外] bit NULL,
    [工單名稱] nvarchar(100) NULL,
    [特徵急件] bit NULL,
    [特徵重做] bit NULL,
    [業務] int NULL,
    [進度] tinyint NOT NULL,
    [摘要] nvarchar(4000) NULL,
    [可庫存] bit NULL,
    [單位] nvarchar(4) NULL,
    [製程名稱] nvarchar(8) NOT NULL,
    [品圖] bit NULL,
    [配件分類] nvarchar(20) NULL,
    [訂單數量] int NULL,
    [低图] nvarchar(2) NULL,
    [高图] nvarchar(2) NULL,
    [ID] int NULL,
    [到貨金額] money NULL,
    [單張價] real NOT NULL,
    [付現金] bit NULL,
    [付款廠代] varchar(8) NULL,
    [X42序號] int NOT NULL,
    [訂單ID] int NOT NULL,
    [統計ID] int NULL,
    [D11序號] int NULL,
    [币別] varchar(3) NULL,
    [簡稱左] nvarchar(12) NULL,
    [訂金金額] money NOT NULL,
    [訂金日期] date NOT NULL,
    [應付月份] char(4) NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核姓名] nvarchar(12) NULL,
    [簽核日期] smalldatetime NULL,
    [付款序號] int NULL,
    [年] varchar(6) NULL,
    [年月] varchar(11) NULL,
    [匯率] real NULL,
    [分帳] varchar(1) NOT NULL,
    [稅別] tinyint NULL,
    [稅率] decimal(5,2) NULL,
    [未稅] real NULL,
    [稅额] real NULL,
    [总额] real NULL,
    [未稅RMB] real NULL,
    [稅额RMB] real NULL,
    [总额RMB] real NULL
)
GO

CREATE TABLE [East].[X11圖檔] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [本圖1] varbinary(MAX) NULL,
    [本圖2] varbinary(MAX) NULL,
    CONSTRAINT [PK_X11圖檔] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[X21圖檔] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [本圖1] varbinary(MAX) NULL,
    [本圖2] varbinary(MAX) NULL,
    CONSTRAINT [PK_X21圖檔] PRIMARY KEY ([序])
)
GO

CREATE TABLE [East].[X42圖檔] (
    [X42序號] int NOT NULL,
    [本圖] varbinary(MAX) NULL,
    [下載網址1] nvarchar(500) NULL,
    [下載網址2] nvarchar(500) NULL,
    [重傳備註] nvarchar(500) NULL,
    CONSTRAINT [PK_X42圖檔] PRIMARY KEY ([X42序號])
)
GO

CREATE TABLE [Gra].[D02機台] (
    [序] int IDENTITY(1,1) NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [順序] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    CONSTRAINT [PK_D02機台] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D02機台V] (
    [D02序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [順序] int NOT NULL,
    [筆數] int NULL,
    [料號] nvarchar(20) NULL,
    [品名規格] nvarchar(60) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [計價方法] tinyint NULL
)
GO

CREATE TABLE [Gra].[D03價格] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D02序號] int NOT NULL,
    [啟用日期] date NOT NULL,
    [數量] smallmoney NOT NULL,
    [P01] smallmoney NOT NULL,
    [P02] smallmoney NOT NULL,
    [P03] smallmoney NOT NULL,
    [P04] smallmoney NOT NULL,
    [P05] smallmoney NOT NULL,
    [P06] smallmoney NOT NULL,
    [P07] smallmoney NOT NULL,
    [P08] smallmoney NOT NULL,
    [P09] smallmoney NOT NULL,
    [P10] smallmoney NOT NULL,
    [P11] smallmoney NOT NULL,
    [P12] smallmoney NOT NULL,
    [P13] smallmoney NOT NULL,
    [P14] smallmoney NOT NULL,
    [P15] smallmoney NOT NULL,
    [B101] smallmoney NOT NULL,
    [B102] smallmoney NOT NULL,
    [B103] smallmoney NOT NULL,
    [B104] smallmoney NOT NULL,
    [B105] smallmoney NOT NULL,
    [B106] smallmoney NOT NULL,
    [B107] smallmoney NOT NULL,
    [B108] smallmoney NOT NULL,
    [B109] smallmoney NOT NULL,
    [B110] smallmoney NOT NULL,
    [B111] smallmoney NOT NULL,
    [B112] smallmoney NOT NULL,
    [B113] smallmoney NOT NULL,
    [B114] smallmoney NOT NULL,
    [B115] smallmoney NOT NULL,
    CONSTRAINT [PK_D03價格] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D03價格V] (
    [D03序號] int NOT NULL,
    [D02序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [啟用日期] date NOT NULL,
    [數量] smallmoney NOT NULL,
    [P01] smallmoney NOT NULL,
    [B101] smallmoney NOT NULL,
    [P02] smallmoney NOT NULL,
    [B102] smallmoney NOT NULL,
    [P03] smallmoney NOT NULL,
    [B103] smallmoney NOT NULL,
    [P04] smallmoney NOT NULL,
    [B104] smallmoney NOT NULL,
    [P05] smallmoney NOT NULL,
    [B105] smallmoney NOT NULL,
    [P06] smallmoney NOT NULL,
    [B106] smallmoney NOT NULL,
    [P07] smallmoney NOT NULL,
    [B107] smallmoney NOT NULL,
    [P08] smallmoney NOT NULL,
    [B108] smallmoney NOT NULL,
    [P09] smallmoney NOT NULL,
    [B109] smallmoney NOT NULL,
    [P10] smallmoney NOT NULL,
    [B110] smallmoney NOT NULL,
    [P11] smallmoney NOT NULL,
    [B111] smallmoney NOT NULL,
    [P12] smallmoney NOT NULL,
    [B112] smallmoney NOT NULL,
    [P13] smallmoney NOT NULL,
    [B113] smallmoney NOT NULL,
    [P14] smallmoney NOT NULL,
    [B114] smallmoney NOT NULL,
    [P15] smallmoney NOT NULL,
    [B115] smallmoney NOT NULL
)
GO

CREATE TABLE [Gra].[D05配方] (
    [序] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(50) NOT NULL,
    [配方] nvarchar(100) NOT NULL,
    [位置] int NOT NULL,
    CONSTRAINT [PK_D05配方] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[D06配方] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [D02序號] int NOT NULL,
    [M1倍數] money NOT NULL,
    [順序] int NOT NULL,
    CONSTRAINT [PK_D06配方] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D06配方V] (
    [D06序號] int NOT NULL,
    [PP序號] int NOT NULL,
    [D02序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [單位] nvarchar(4) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [M1序號] int NOT NULL,
    [M1倍數] money NOT NULL,
    [順序] int NOT NULL,
    [料號] nvarchar(20) NULL,
    [品名規格] nvarchar(60) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [計價方法] tinyint NULL
)
GO

CREATE TABLE [Gra].[D09送貨方式] (
    [序] int IDENTITY(1,1) NOT NULL,
    [送貨方式] nvarchar(30) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [收件人] nvarchar(40) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [備註] nvarchar(200) NULL,
    [順序] int NULL,
    CONSTRAINT [PK_D09送貨方式] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[D11訂單] (
    [序] int IDENTITY(1,1) NOT NULL,
    [序5碼] char(5) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [訂單號碼] varchar(20) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [改後檔名] nvarchar(250) NULL,
    [原檔名] nvarchar(250) NULL,
    [新檔名] nvarchar(250) NULL,
    [入單來源] int NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] datetime NOT NULL,
    [價格序號] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [單位] nvarchar(4) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [總價] money NOT NULL,
    [金額] money NOT NULL,
    [預交日期] datetime NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [XL2序號] int NOT NULL,
    [X12序號] int NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [PP序號] int NOT NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [M1序號] int NOT NULL,
    [急件] bit NOT NULL,
    [審稿人員] int NOT NULL,
    [計價控制] tinyint NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [生產方式] tinyint NOT NULL,
    [合版價別] tinyint NOT NULL,
    [採購單價] money NOT NULL,
    [採購總價] money NOT NULL,
    [採購金額] money NOT NULL,
    [應付月份] char(4) NULL,
    [完工日期] date NULL,
    [完工數量] int NOT NULL,
    [項目1] nvarchar(100) NULL,
    [項目2] nvarchar(100) NULL,
    [項目3] nvarchar(100) NULL,
    [工單編號] nchar(20) NULL,
    [雙面] bit NOT NULL,
    [比率] int NOT NULL,
    [轉換名稱] nvarchar(50) NULL,
    [轉換商品] nvarchar(50) NULL,
    [轉換數量] smallmoney NOT NULL,
    [轉換模數] int NOT NULL,
    [PP來源] int NOT NULL,
    [開版日期] date NOT NULL,
    [發出日期] date NULL,
    [合圖雕] tinyint NOT NULL,
    [D02序號] int NOT NULL,
    [指定機台] nvarchar(20) NULL,
    [進度出貨] tinyint NOT NULL,
    [進度加工] tinyint NOT NULL,
    [進度進貨] tinyint NOT NULL,
    [進度配件] tinyint NOT NULL,
    [另計金額] money NOT NULL,
    [配件金額] money NOT NULL,
    [製程金額] money NOT NULL,
    [訂單金額] money NOT NULL,
    [小計] money NOT NULL,
    [印出] bit NOT NULL,
    [擱置] tinyint NOT NULL,
    [印出加工] bit NOT NULL,
    CONSTRAINT [PK_D11訂單] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D11訂單V] (
    [D11序號] int NOT NULL,
    [序5碼] char(5) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(20) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [原檔名] nvarchar(250) NULL,
    [新檔名] nvarchar(250) NULL,
    [入單來源] int NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] datetime NOT NULL,
    [價格序號] int NOT NULL,
    [等級代碼] nvarchar(4) NULL,
    [等級名稱] nvarchar(8) NULL,
    [稅別] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [單位] nvarchar(4) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [總價] money NOT NULL,
    [金額] money NOT NULL,
    [預交日期] datetime NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [送貨簡稱] nvarchar(12) NULL,
    [XL2序號] int NOT NULL,
    [貨運公司] nvarchar(50) NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [審稿人員] int NOT NULL,
    [審稿姓名] nvarchar(12) NULL,
    [PP序號] int NOT NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [M1序號] int NOT NULL,
    [急件] bit NOT NULL,
    [計價控制] tinyint NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [生產方式] tinyint NOT NULL,
    [合版價別] tinyint NOT NULL,
    [採購單價] money NOT NULL,
    [採購總價] money NOT NULL,
    [採購金額] money NOT NULL,
    [應付月份] char(4) NULL,
    [完工日期] date NULL,
    [完工數量] int NOT NULL,
    [工單編號] nchar(20) NULL,
    [雙面] bit NOT NULL,
    [比率] int NOT NULL,
    [改後檔名] nvarchar(250) NULL,
    [轉換商品] nvarchar(50) NULL,
    [轉換數量] smallmoney NOT NULL,
    [轉換模數] int NOT NULL,
    [轉換名稱] nvarchar(50) NULL,
    [PP來源] int NOT NULL,
    [開版日期] date NOT NULL,
    [發出日期] date NULL,
    [合圖雕] tinyint NOT NULL,
    [項目1] nvarchar(100) NULL,
    [項目2] nvarchar(100) NULL,
    [項目3] nvarchar(100) NULL,
    [進度出貨] tinyint NOT NULL,
    [進度加工] tinyint NOT NULL,
    [進度進貨] tinyint NOT NULL,
    [進度配件] tinyint NOT NULL,
    [印出] bit NOT NULL,
    [材料料號] nvarchar(20) NOT NULL,
    [材料品名] nvarchar(60) NOT NULL,
    [擱置] tinyint NOT NULL,
    [D02序號] int NOT NULL,
    [指定機台] nvarchar(20) NOT NULL,
    [印出加工] bit NOT NULL,
    [另計金額] money NOT NULL,
    [配件金額] money NOT NULL,
    [製程金額] money NOT NULL,
    [小計] money NOT NULL,
    [訂單金額] money NOT NULL
)
GO

CREATE TABLE [Gra].[D12另計] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [項目] nvarchar(100) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [金額] money NOT NULL,
    [單位] nvarchar(4) NULL,
    CONSTRAINT [PK_D12另計] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[D13製程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [價格] money NOT NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [順序] int NOT NULL,
    [組數] money NOT NULL,
    [數量] money NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(100) NULL,
    [應付月份] char(4) NOT NULL,
    [完工日期] datetime NULL,
    [完工員工] int NOT NULL,
    [尺寸] nvarchar(18) NULL,
    [長] smallmoney NOT NULL,
    [寬] smallmoney NOT NULL,
    [才數] int NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL,
    [順位] nchar(2) NULL,
    CONSTRAINT [PK_D13製程] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D13製程V] (
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [價格] money NOT NULL,
    [數量] money NOT NULL,
    [金額] money NOT NULL,
    [備註] nvarchar(100) NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [順序] int NOT NULL,
    [應付月份] char(4) NOT NULL,
    [完工日期] datetime NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [組數] money NOT NULL,
    [完工員工] int NOT NULL,
    [完工姓名] nvarchar(12) NULL,
    [長] smallmoney NOT NULL,
    [寬] smallmoney NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL
)
GO

CREATE TABLE [Gra].[D14擱置] (
    [D11序號] int NOT NULL,
    [擱置原因] nvarchar(50) NULL,
    [作廢原因] nvarchar(50) NULL,
    CONSTRAINT [PK_D14擱置] PRIMARY KEY ([D11序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D14擱置V] (
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單日期] datetime NOT NULL,
    [原檔名] nvarchar(250) NULL,
    [案名] nvarchar(250) NULL,
    [擱置原因] nvarchar(50) NULL,
    [作廢原因] nvarchar(50) NULL,
    [審稿人員] int NOT NULL,
    [擱置] tinyint NOT NULL
)
GO

CREATE TABLE [Gra].[D15傳出] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [生產網址] nvarchar(100) NULL,
    [生產帳號] nvarchar(50) NULL,
    [生產密碼] nvarchar(50) NULL,
    [生產埠號] int NOT NULL,
    [傳檔日期] datetime NOT NULL,
    [檔名] nvarchar(100) NULL,
    [本地檔名] nvarchar(300) NULL,
    [遠端檔名] nvarchar(300) NULL,
    [檔案大小] nvarchar(20) NULL,
    [備註] nvarchar(100) NULL,
    [傳送程度] tinyint NOT NULL,
    [作廢] bit NOT NULL,
    CONSTRAINT [PK_D15傳出] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D15傳出V] (
    [D15序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [生產網址] nvarchar(100) NULL,
    [生產帳號] nvarchar(50) NULL,
    [生產密碼] nvarchar(50) NULL,
    [生產埠號] int NOT NULL,
    [傳檔日期] datetime NOT NULL,
    [本地檔名] nvarchar(300) NULL,
    [遠端檔名] nvarchar(300) NULL,
    [檔案大小] nvarchar(20) NULL,
    [生產備註] nvarchar(100) NULL,
    [傳送程度] tinyint NOT NULL,
    [作廢] bit NOT NULL,
    [新檔名] nvarchar(250) NULL,
    [生產方式] tinyint NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [訂單備註] nvarchar(200) NULL,
    [進度出貨] tinyint NOT NULL,
    [預交日期] date NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [急件] bit NOT NULL,
    [早班車] bit NOT NULL,
    [審稿人員] int NOT NULL,
    [審稿姓名] nvarchar(12) NULL
)
GO

CREATE TABLE [Gra].[D16配件] (
    [序] int IDENTITY(1,1) NOT NULL,
    [D11序號] int NOT NULL,
    [M1序號] int NOT NULL,
    [數量] int NOT NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    [單位] nvarchar(4) NULL,
    [順序] int NOT NULL,
    [備註] nvarchar(100) NULL,
    [完工日期] datetime NULL,
    [完工員工] int NOT NULL,
    [長] smallmoney NOT NULL,
    [寬] smallmoney NOT NULL,
    [才數] int NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL,
    [計價方法] tinyint NOT NULL,
    [可庫存] bit NOT NULL,
    [順位] nchar(2) NULL,
    CONSTRAINT [PK_D16配件] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D16配件V] (
    [D16序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [M1序號] int NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [順序] int NOT NULL,
    [備註] nvarchar(100) NULL,
    [料號] nvarchar(20) NULL,
    [品名規格] nvarchar(60) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [完工日期] date NULL,
    [完工員工] int NOT NULL,
    [完工姓名] nvarchar(12) NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    [長] smallmoney NOT NULL,
    [寬] smallmoney NOT NULL,
    [才數] int NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL,
    [計價方法] tinyint NOT NULL,
    [可庫存] bit NOT NULL
)
GO

CREATE TABLE [Gra].[D21出貨單號] (
    [出貨單號] int IDENTITY(1,1) NOT NULL,
    [裝箱號碼] int NOT NULL,
    [出貨日期] date NOT NULL,
    [應收月份] char(4) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶稅別] tinyint NOT NULL,
    [客戶稅率] decimal(5,2) NOT NULL,
    [服務業務] int NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [單據備註] nvarchar(50) NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [發票號碼] varchar(20) NULL,
    [發票日期] date NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [稅前] int NOT NULL,
    [稅額] int NOT NULL,
    [稅後] int NOT NULL,
    [成本] int NOT NULL,
    [毛利] int NOT NULL,
    [筆數] int NOT NULL,
    [已印出] bit NOT NULL,
    [已備貨] bit NOT NULL,
    [已出貨] bit NOT NULL,
    [已簽回] bit NOT NULL,
    [已沖銷] bit NOT NULL,
    [XL2序號] int NOT NULL,
    [折讓] int NOT NULL,
    CONSTRAINT [PK_D21出貨單號] PRIMARY KEY ([出貨單號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D21出貨單號V] (
    [出貨單號] int NOT NULL,
    [裝箱號碼] int NOT NULL,
    [出貨日期] date NOT NULL,
    [應收月份] char(4) NOT NULL,
    [應收年度] char(2) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [客戶稅別] tinyint NOT NULL,
    [客戶稅率] decimal(5,2) NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [結帳方式] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [單據備註] nvarchar(50) NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [發票號碼] varchar(20) NULL,
    [發票日期] date NULL,
    [稅前] int NOT NULL,
    [稅額] int NOT NULL,
    [稅後] int NOT NULL,
    [成本] int NOT NULL,
    [毛利] int NOT NULL,
    [筆數] int NOT NULL,
    [折讓] int NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [已印出] bit NOT NULL,
    [已備貨] bit NOT NULL,
    [已出貨] bit NOT NULL,
    [已簽回] bit NOT NULL,
    [已沖銷] bit NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [XL2序號] int NOT NULL,
    [貨運公司] nvarchar(50) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL
)
GO

CREATE TABLE [Gra].[D22出貨明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [出貨單號] int NOT NULL,
    [D11序號] int NOT NULL,
    [D12序號] int NOT NULL,
    [順序] int NOT NULL,
    CONSTRAINT [PK_D22出貨明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D22出貨明細V] (
    [D22序號] int NOT NULL,
    [出貨單號] int NOT NULL,
    [裝箱號碼] int NOT NULL,
    [順序] int NOT NULL,
    [D11序號] int NOT NULL,
    [D12序號] int NOT NULL,
    [訂單號碼] varchar(20) NULL,
    [接洽人員] nvarchar(40) NULL,
    [入單來源] int NULL,
    [訂單類別] tinyint NULL,
    [訂單日期] datetime NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [單位] nvarchar(4) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [金額] money NOT NULL,
    [預交日期] datetime NULL,
    [早班車] bit NULL,
    [訂單控制] tinyint NULL,
    [急件] bit NULL,
    [審稿人員] int NULL,
    [審稿姓名] nvarchar(12) NULL,
    [M1序號] int NOT NULL,
    [案名] nvarchar(250) NULL,
    [序5碼] char(5) NULL,
    [小計] money NOT NULL,
    [訂單金額] money NOT NULL,
    [出貨日期] date NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D23匯出V] (
    [裝箱號碼] int NOT NULL,
    [發送日期] nvarchar(8) NULL,
    [客戶代號] nvarchar(8) NULL,
    [查貨號碼] nvarchar(50) NULL,
    [清單號碼] nvarchar(20) NULL,
    [收貨人代號] varchar(8) NOT NULL,
    [收貨人名稱] nvarchar(40) NULL,
    [收貨人電話1] nvarchar(32) NULL,
    [收貨人電話2] nvarchar(20) NULL,
    [收貨人地址] nvarchar(100) NULL,
    [郵遞區號] nvarchar(6) NULL,
    [到著站] nvarchar(8) NULL,
    [件數] int NOT NULL,
    [重量] nvarchar(8) NULL,
    [備註] nvarchar(50) NULL,
    [代收貨款] nvarchar(8) NULL,
    [傳票區分] nvarchar(8) NULL,
    [指定日期] nvarchar(8) NULL,
    [指定時間] nvarchar(8) NULL,
    [已匯] bit NOT NULL,
    [廠商代號] varchar(8) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D23裝箱明細V] (
    [D22序號] int NOT NULL,
    [出貨單號] int NOT NULL,
    [裝箱號碼] int NOT NULL,
    [D11序號] int NOT NULL,
    [序5碼] char(5) NULL,
    [已沖銷] bit NOT NULL,
    [已簽回] bit NOT NULL,
    [發貨日期] date NOT NULL,
    [改後檔名] nvarchar(250) NULL,
    [發貨人員] int NOT NULL,
    [品名] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [單位] nvarchar(4) NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [小計] money NOT NULL
)
GO

CREATE TABLE [Gra].[D23裝箱號碼] (
    [裝箱號碼] int IDENTITY(1,1) NOT NULL,
    [發貨日期] date NOT NULL,
    [發貨人員] int NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [早班車] bit NOT NULL,
    [X12序號] int NOT NULL,
    [XL2序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [應付月份] char(4) NOT NULL,
    [運費] int NOT NULL,
    [貨號] nvarchar(50) NULL,
    [筆數] int NOT NULL,
    [金額] money NOT NULL,
    [已匯] bit NOT NULL,
    [件數] int NOT NULL,
    [備註] nvarchar(50) NULL,
    CONSTRAINT [PK_D23裝箱號碼] PRIMARY KEY ([裝箱號碼])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[D23裝箱號碼V] (
    [裝箱號碼] int NOT NULL,
    [發貨日期] date NOT NULL,
    [發貨人員] int NOT NULL,
    [發貨姓名] nvarchar(12) NULL,
    [XL2序號] int NOT NULL,
    [貨運公司] nvarchar(50) NULL,
    [查貨網址] nvarchar(300) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [應付月份] char(4) NOT NULL,
    [應付年度] char(2) NULL,
    [運費] int NOT NULL,
    [貨號] nvarchar(50) NULL,
    [筆數] int NOT NULL,
    [金額] money NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [早班車] bit NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [稱呼] nvarchar(40) NULL,
    [簡稱] nvarchar(12) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人] nvarchar(14) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [已匯] bit NOT NULL,
    [件數] int NOT NULL,
    [備註] nvarchar(50) NULL
)
GO

CREATE TABLE [Gra].[D96電腦檔名] (
    [序] int IDENTITY(1,1) NOT NULL,
    [日期] date NOT NULL,
    [電腦] nvarchar(50) NULL,
    [檔名] nvarchar(200) NULL,
    CONSTRAINT [PK_D96電腦檔名] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[PA2合版產品] (
    [PP序號] int NOT NULL,
    [商品編號] nvarchar(30) NULL,
    [檔名代號] nvarchar(30) NULL,
    [廠商代號] varchar(8) NULL,
    [M1序號] int NOT NULL,
    [免運費金額] int NOT NULL,
    [單位] nvarchar(10) NULL,
    [計算價別] tinyint NOT NULL,
    [計算模數] tinyint NOT NULL,
    [計算數量] tinyint NOT NULL,
    [數量級距] nvarchar(300) NULL,
    [交貨天數] int NOT NULL,
    [開版日] nvarchar(20) NULL,
    [轉換名稱] nvarchar(50) NULL,
    [雙面] bit NOT NULL,
    [商品備註] nvarchar(200) NULL,
    [轉換序號] int NOT NULL,
    [只能1模] bit NOT NULL,
    CONSTRAINT [PK_PA2合版產品] PRIMARY KEY ([PP序號])
)
GO

CREATE TABLE [Gra].[PA3合版價格] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [啟用日期] date NOT NULL,
    [數量] money NOT NULL,
    [P01] money NOT NULL,
    [P02] money NOT NULL,
    [P03] money NOT NULL,
    [P04] money NOT NULL,
    [P05] money NOT NULL,
    [P06] money NOT NULL,
    [P07] money NOT NULL,
    [P08] money NOT NULL,
    [P09] money NOT NULL,
    [P10] money NOT NULL,
    [P11] money NOT NULL,
    [P12] money NOT NULL,
    [P13] money NOT NULL,
    [P14] money NOT NULL,
    [P15] money NOT NULL,
    [B101] money NOT NULL,
    [B102] money NOT NULL,
    [B103] money NOT NULL,
    [B104] money NOT NULL,
    [B105] money NOT NULL,
    [B106] money NOT NULL,
    [B107] money NOT NULL,
    [B108] money NOT NULL,
    [B109] money NOT NULL,
    [B110] money NOT NULL,
    [B111] money NOT NULL,
    [B112] money NOT NULL,
    [B113] money NOT NULL,
    [B114] money NOT NULL,
    [B115] money NOT NULL,
    CONSTRAINT [PK_PA3合版價格] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[PA3轉換商品] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [數量] money NOT NULL,
    [轉換數量] money NOT NULL,
    [轉換模數] int NOT NULL,
    CONSTRAINT [PK_PA3轉換商品] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Gra].[PA5廠商採購] (
    [序] int IDENTITY(1,1) NOT NULL,
    [PP序號] int NOT NULL,
    [啟用日期] date NOT NULL,
    [數量] money NOT NULL,
    [廠商代號] varchar(8) NULL,
    [P16採購] money NOT NULL,
    [B116採購] money NOT NULL,
    CONSTRAINT [PK_PA5廠商採購] PRIMARY KEY ([序])
)
GO

-- Gra.PP印品分類
-- gang-run product tree (frm.A1 DC17). [階層] is a hierarchyid in SQL Server, written by the code as text
-- ('/', '/1/'); here it holds that text.
CREATE TABLE [Gra].[PP印品分類] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [項目] nvarchar(100) NOT NULL,
    [合圖雕] tinyint NOT NULL DEFAULT ((0)),
    [停用] bit NOT NULL DEFAULT ((0)),
    [階層] nvarchar(400) NOT NULL,
    CONSTRAINT [PK_PP印品分類] PRIMARY KEY ([序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[PP展開PA2] (
    [PA2序號] int NOT NULL,
    [P1PP] int NOT NULL,
    [P2PP] int NOT NULL,
    [P3PP] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [分類1] nvarchar(100) NOT NULL,
    [分類2] nvarchar(100) NULL,
    [分類3] nvarchar(100) NULL,
    [階層數] smallint NULL,
    [檔名代號] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [M1序號] int NOT NULL,
    [免運費金額] int NOT NULL,
    [單位] nvarchar(10) NULL,
    [數量級距] nvarchar(300) NULL,
    [計算價別] tinyint NOT NULL,
    [計算模數] tinyint NOT NULL,
    [計算數量] tinyint NOT NULL,
    [交貨天數] int NOT NULL,
    [開版日] nvarchar(20) NULL,
    [轉換名稱] nvarchar(50) NULL,
    [停用] bit NOT NULL,
    [雙面] bit NOT NULL,
    [商品備註] nvarchar(200) NULL,
    [VW] nvarchar(1) NULL,
    [轉換序號] int NOT NULL,
    [只能1模] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[PP展開PA3] (
    [PA3序號] int NOT NULL,
    [P1PP] int NOT NULL,
    [P2PP] int NOT NULL,
    [PP序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [分類1] nvarchar(100) NOT NULL,
    [分類2] nvarchar(100) NULL,
    [分類3] nvarchar(100) NULL,
    [階層數] smallint NULL,
    [啟用日期] date NULL,
    [數量] money NULL,
    [P01] money NULL,
    [P02] money NULL,
    [P03] money NULL,
    [P04] money NULL,
    [P05] money NULL,
    [P06] money NULL,
    [P07] money NULL,
    [P08] money NULL,
    [P09] money NULL,
    [P10] money NULL,
    [P11] money NULL,
    [P12] money NULL,
    [P13] money NULL,
    [P14] money NULL,
    [P15] money NULL,
    [B101] money NULL,
    [B102] money NULL,
    [B103] money NULL,
    [B104] money NULL,
    [B105] money NULL,
    [B106] money NULL,
    [B107] money NULL,
    [B108] money NULL,
    [B109] money NULL,
    [B110] money NULL,
    [B111] money NULL,
    [B112] money NULL,
    [B113] money NULL,
    [B114] money NULL,
    [B115] money NULL,
    [廠商代號] varchar(8) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[PP展開PA5] (
    [PA5序號] int NOT NULL,
    [P1PP] int NOT NULL,
    [P2PP] int NOT NULL,
    [PP序號] int NOT NULL,
    [分類1] nvarchar(100) NOT NULL,
    [分類2] nvarchar(100) NULL,
    [分類3] nvarchar(100) NULL,
    [廠商代號] varchar(8) NULL,
    [啟用日期] date NOT NULL,
    [數量] money NOT NULL,
    [P16採購] money NOT NULL,
    [B116採購] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[PP展開全部] (
    [P1PP] int NOT NULL,
    [P2PP] int NOT NULL,
    [P3PP] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [PA2序號] int NOT NULL,
    [PA3序號] int NOT NULL,
    [分類1] nvarchar(100) NOT NULL,
    [分類2] nvarchar(100) NULL,
    [分類3] nvarchar(100) NULL,
    [階層數] smallint NULL,
    [檔名代號] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [M1序號] int NULL,
    [免運費金額] int NULL,
    [單位] nvarchar(10) NULL,
    [數量級距] nvarchar(300) NULL,
    [計算價別] tinyint NULL,
    [計算模數] tinyint NULL,
    [計算數量] tinyint NULL,
    [啟用日期] date NULL,
    [數量] money NULL,
    [P01] money NULL,
    [P02] money NULL,
    [P03] money NULL,
    [P04] money NULL,
    [P05] money NULL,
    [P06] money NULL,
    [P07] money NULL,
    [P08] money NULL,
    [P09] money NULL,
    [P10] money NULL,
    [P11] money NULL,
    [P12] money NULL,
    [P13] money NULL,
    [P14] money NULL,
    [P15] money NULL,
    [B101] money NULL,
    [B102] money NULL,
    [B103] money NULL,
    [B104] money NULL,
    [B105] money NULL,
    [B106] money NULL,
    [B107] money NULL,
    [B108] money NULL,
    [B109] money NULL,
    [B110] money NULL,
    [B111] money NULL,
    [B112] money NULL,
    [B113] money NULL,
    [B114] money NULL,
    [B115] money NULL,
    [交貨天數] int NULL,
    [停用] bit NOT NULL,
    [開版日] nvarchar(20) NULL,
    [轉換名稱] nvarchar(50) NULL,
    [雙面] bit NULL,
    [商品備註] nvarchar(200) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[PP展開轉品] (
    [轉換序號] int NOT NULL,
    [P1PP] int NOT NULL,
    [P2PP] int NOT NULL,
    [PP序號] int NOT NULL,
    [分類1] nvarchar(100) NOT NULL,
    [分類2] nvarchar(100) NULL,
    [分類3] nvarchar(100) NULL,
    [轉換名稱] nvarchar(50) NULL,
    [數量] money NOT NULL,
    [轉換數量] money NOT NULL,
    [轉換模數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[Qa01加工單] (
    [D13序號] int NOT NULL,
    [D11序號] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [機台名稱] nvarchar(30) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [廠商電話] nvarchar(32) NULL,
    [廠商接洽] nvarchar(MAX) NULL,
    [工作項目] nvarchar(50) NULL,
    [計算價別] tinyint NOT NULL,
    [價格] money NOT NULL,
    [數量] money NOT NULL,
    [金額] money NOT NULL,
    [加工備註] nvarchar(100) NULL,
    [單位] nvarchar(4) NULL,
    [M1序號] int NOT NULL,
    [順序] int NOT NULL,
    [應付月份] char(4) NOT NULL,
    [完工日期] datetime NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [組數] money NOT NULL,
    [完工員工] int NOT NULL,
    [完工姓名] nvarchar(12) NULL,
    [長] smallmoney NOT NULL,
    [寬] smallmoney NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [案名] nvarchar(250) NULL,
    [新檔名] nvarchar(250) NULL,
    [訂單單價] money NOT NULL,
    [訂單數量] money NOT NULL,
    [訂單膜數] money NOT NULL,
    [訂單組數] money NOT NULL,
    [訂單金額] money NOT NULL,
    [預交日期] datetime NOT NULL,
    [工單編號] nchar(20) NULL,
    [序5碼] char(5) NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[Qa11待出訂單] (
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(20) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [原檔名] nvarchar(250) NULL,
    [新檔名] nvarchar(250) NULL,
    [入單來源] int NOT NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] datetime NOT NULL,
    [價格序號] int NOT NULL,
    [等級代碼] nvarchar(4) NULL,
    [等級名稱] nvarchar(8) NULL,
    [稅別] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [進度出貨] tinyint NOT NULL,
    [單位] nvarchar(4) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [總價] money NOT NULL,
    [金額] money NOT NULL,
    [預交日期] datetime NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [送貨簡稱] nvarchar(12) NULL,
    [XL2序號] int NOT NULL,
    [貨運公司] nvarchar(50) NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [審稿人員] int NOT NULL,
    [審稿姓名] nvarchar(12) NULL,
    [PP序號] int NOT NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [M1序號] int NOT NULL,
    [急件] bit NOT NULL,
    [另計金額] money NOT NULL,
    [計價控制] tinyint NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [廠商稅別] tinyint NOT NULL,
    [廠商稅率] decimal(5,2) NOT NULL,
    [生產方式] tinyint NOT NULL,
    [合版價別] tinyint NOT NULL,
    [採購單價] money NOT NULL,
    [採購總價] money NOT NULL,
    [採購金額] money NOT NULL,
    [應付月份] char(4) NULL,
    [完工日期] date NULL,
    [完工數量] int NOT NULL,
    [工單編號] nchar(20) NULL,
    [製程金額] money NOT NULL,
    [雙面] bit NOT NULL,
    [比率] int NOT NULL,
    [改後檔名] nvarchar(250) NULL,
    [轉換商品] nvarchar(50) NULL,
    [轉換數量] smallmoney NOT NULL,
    [轉換模數] int NOT NULL,
    [轉換名稱] nvarchar(50) NULL,
    [PP來源] int NOT NULL,
    [開版日期] date NOT NULL,
    [發出日期] date NULL,
    [合圖雕] tinyint NOT NULL,
    [項目1] nvarchar(100) NULL,
    [項目2] nvarchar(100) NULL,
    [項目3] nvarchar(100) NULL,
    [進度加工] tinyint NOT NULL,
    [進度進貨] tinyint NOT NULL,
    [進度配件] tinyint NOT NULL,
    [印出] bit NOT NULL,
    [材料料號] nvarchar(20) NOT NULL,
    [材料品名] nvarchar(60) NOT NULL,
    [擱置] tinyint NOT NULL,
    [配件金額] money NOT NULL,
    [小計] money NOT NULL,
    [D02序號] int NOT NULL,
    [指定機台] nvarchar(20) NOT NULL,
    [序5碼] char(5) NULL,
    [印出加工] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[Tm12配件加工] (
    [條碼] int NOT NULL,
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [改後檔名] nvarchar(250) NULL,
    [進度加工] tinyint NOT NULL,
    [進度配件] tinyint NOT NULL,
    [秀出1] nvarchar(30) NULL,
    [秀出2] nvarchar(50) NULL,
    [完工日期] datetime NULL,
    [完工員工] int NOT NULL,
    [完工姓名] nvarchar(12) NULL,
    [價格] money NOT NULL,
    [組數] money NOT NULL,
    [數量] money NOT NULL,
    [金額] money NOT NULL,
    [成本單價] money NOT NULL,
    [成本金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[Tm36客戶交易金額] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單金額] money NOT NULL,
    [銷貨金額] money NOT NULL,
    [收款金額] money NOT NULL,
    [訂單餘額] money NULL,
    [銷貨餘額] money NULL,
    [最近訂單] datetime NULL,
    [距今日數] int NULL,
    [地區] nvarchar(20) NOT NULL,
    [客戶等級] tinyint NOT NULL,
    [等級代碼] nvarchar(4) NOT NULL,
    [等級名稱] nvarchar(8) NOT NULL,
    [客戶分類] nvarchar(8) NULL,
    [負責人] nvarchar(8) NULL,
    [電話] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [交易控制] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [營業稅別] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[Tm進度03工單] (
    [D11序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單日期] datetime NOT NULL,
    [預交日期] datetime NOT NULL,
    [審稿姓名] nvarchar(12) NULL,
    [改後檔名] nvarchar(250) NULL,
    [進度進貨] tinyint NOT NULL,
    [進度配件] tinyint NOT NULL,
    [進度加工] tinyint NOT NULL,
    [進度出貨] tinyint NOT NULL,
    [品名] nvarchar(200) NULL,
    [摘要] nvarchar(200) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [新檔名] nvarchar(250) NULL,
    [訂單號碼] varchar(20) NOT NULL,
    [單位] nvarchar(4) NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [序5碼] char(5) NULL,
    [指定機台] nvarchar(20) NOT NULL,
    [擱置] tinyint NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [服務姓名] nvarchar(12) NULL,
    [助理姓名] nvarchar(12) NULL,
    [等級代碼] nvarchar(4) NULL,
    [等級名稱] nvarchar(8) NULL,
    [金額] money NOT NULL,
    [早班車] bit NOT NULL,
    [訂單控制] tinyint NOT NULL,
    [送貨方式] nvarchar(30) NOT NULL,
    [X12序號] int NOT NULL,
    [送貨簡稱] nvarchar(12) NULL,
    [XL2序號] int NOT NULL,
    [貨運公司] nvarchar(50) NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [尺寸] nvarchar(18) NULL,
    [才數] int NOT NULL,
    [急件] bit NOT NULL,
    [M1序號] int NOT NULL,
    [計價控制] tinyint NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [另計金額] money NOT NULL,
    [PP序號] int NOT NULL,
    [生產方式] tinyint NOT NULL,
    [合版價別] tinyint NOT NULL,
    [採購單價] money NOT NULL,
    [採購總價] money NOT NULL,
    [採購金額] money NOT NULL,
    [應付月份] char(4) NULL,
    [完工日期] date NULL,
    [製程金額] money NOT NULL,
    [比率] int NOT NULL,
    [合圖雕] tinyint NOT NULL,
    [項目3] nvarchar(100) NULL,
    [配件金額] money NOT NULL,
    [小計] money NOT NULL,
    [A0] nvarchar(52) NULL,
    [A1] nvarchar(52) NULL,
    [A2] nvarchar(52) NULL,
    [A3] nvarchar(52) NULL,
    [A4] nvarchar(52) NULL,
    [A5] nvarchar(52) NULL,
    [A6] nvarchar(52) NULL,
    [A7] nvarchar(52) NULL,
    [A8] nvarchar(52) NULL,
    [A9] nvarchar(52) NULL,
    [B0] nvarchar(52) NULL,
    [B1] nvarchar(52) NULL,
    [B2] nvarchar(52) NULL,
    [B3] nvarchar(52) NULL,
    [B4] nvarchar(52) NULL,
    [B5] nvarchar(52) NULL,
    [B6] nvarchar(52) NULL,
    [B7] nvarchar(52) NULL,
    [B8] nvarchar(52) NULL,
    [B9] nvarchar(52) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[VH01進貨明細] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [年月日] char(10) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [改後檔名] nvarchar(250) NULL,
    [新檔名] nvarchar(250) NULL,
    [服務業務] int NOT NULL,
    [服務姓名] nvarchar(12) NULL,
    [審稿人員] int NOT NULL,
    [審稿姓名] nvarchar(12) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [採購金額] money NOT NULL,
    [應付月份] char(4) NULL,
    [完工日期] date NULL,
    [項目3] nvarchar(100) NULL,
    [指定機台] nvarchar(20) NULL,
    [合圖雕] tinyint NOT NULL,
    [進度進貨] tinyint NOT NULL,
    [單價] money NOT NULL,
    [數量] money NOT NULL,
    [模數] money NOT NULL,
    [組數] money NOT NULL,
    [品名] nvarchar(200) NULL,
    [金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[VH02機台每日] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [年月日] char(10) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [指定機台] nvarchar(20) NULL,
    [金額] money NULL,
    [採購金額] money NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[VH03機台月份] (
    [年] char(4) NULL,
    [年月] char(7) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [指定機台] nvarchar(20) NULL,
    [金額] money NULL,
    [採購金額] money NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Gra].[VH04機台年度] (
    [年] char(4) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [指定機台] nvarchar(20) NULL,
    [金額] money NULL,
    [採購金額] money NULL,
    [筆數] int NULL
)
GO

CREATE TABLE [POrder].[O1訂單] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [接洽人員] nvarchar(40) NULL,
    [來源檔名] nvarchar(250) NULL,
    [入單來源] int NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] date NOT NULL,
    [會員等級] int NOT NULL,
    [稅別] tinyint NOT NULL,
    [未稅金額] money NOT NULL,
    [送貨簽單] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [發票號碼] varchar(20) NULL,
    [發票日期] date NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [應收月份] char(4) NULL,
    [進度] tinyint NOT NULL,
    [收款金額] money NOT NULL,
    [會員點數] decimal(5,1) NOT NULL,
    [進度製作] tinyint NOT NULL DEFAULT ((0)),
    [進度出貨] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_O1訂單] PRIMARY KEY ([序號])
)
GO

-- mappings differ, widest kept: 預交日期: smalldatetime/date
CREATE TABLE [POrder].[O2訂單明細] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [O1序號] int NULL,
    [摘要] nvarchar(200) NULL,
    [單價] money NOT NULL,
    [數量] int NOT NULL,
    [計價數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [促銷序號] int NULL,
    [折扣] int NULL,
    [預交日期] smalldatetime NULL,
    [送貨方式] int NOT NULL,
    [轉單] bit NOT NULL,
    [加強提示] int NULL,
    [分批出貨] bit NOT NULL,
    [說明] nvarchar(200) NULL,
    [備註] nvarchar(200) NULL,
    [進度] tinyint NOT NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [業績點數] decimal(5,1) NOT NULL,
    [美工人員] int NULL,
    [品名] nvarchar(100) NULL,
    [AX42序號] int NULL,
    [A批號] nvarchar(30) NULL,
    [BPP序號] int NULL,
    [B單雙面] bit NULL,
    [B樣式] nvarchar(20) NULL,
    [B模數] int NOT NULL,
    [B免運費] bit NULL,
    [CM1序號] int NULL,
    [C尺寸] nvarchar(18) NULL,
    [C才數] int NULL,
    [C基本價] int NULL,
    [D急件] bit NULL,
    [DPW序號] int NULL,
    [DC1序號] int NULL,
    [金額] money NOT NULL,
    [狀態] int NOT NULL,
    [進度製作] tinyint NOT NULL DEFAULT ((0)),
    [進度出貨] tinyint NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    CONSTRAINT [PK_O2訂單明細] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [POrder].[O3A送貨地址] (
    [O2序號] int NOT NULL,
    [X12序號] int NOT NULL,
    [數量] int NOT NULL,
    [出貨單號] int NULL,
    CONSTRAINT [PK_O3A送貨地址] PRIMARY KEY ([O2序號], [X12序號])
)
GO

CREATE TABLE [POrder].[O3B另計費用] (
    [序] int IDENTITY(1,1) NOT NULL,
    [O2序號] int NULL,
    [大圖另計] tinyint NULL,
    [項目] nvarchar(50) NULL,
    [摘要] nvarchar(50) NULL,
    [尺寸] nvarchar(18) NULL,
    [單價] smallmoney NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    [PB2序號] int NULL,
    [PB3序號] int NULL,
    [基本價] smallmoney NULL,
    [計價基數] int NULL,
    [攤提] bit NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_O3B另計費用] PRIMARY KEY ([序])
)
GO

CREATE TABLE [POrder].[O3C備註說明] (
    [O2序號] int NOT NULL,
    [說明] nvarchar(MAX) NULL,
    [備註] nvarchar(MAX) NULL,
    CONSTRAINT [PK_O3C備註說明] PRIMARY KEY ([O2序號])
)
GO

CREATE TABLE [POrder].[OT傳檔] (
    [序] int IDENTITY(1,1) NOT NULL,
    [日期] smalldatetime NOT NULL DEFAULT (getdate()),
    [客戶代號] varchar(8) NULL,
    [檔名] nvarchar(250) NULL,
    [內容] xml NULL,
    [狀態] tinyint NOT NULL,
    [O1序號] int NULL,
    [備註] nvarchar(300) NULL,
    CONSTRAINT [PK_OT傳檔] PRIMARY KEY ([序])
)
GO

CREATE TABLE [POrder].[OW訂單製作] (
    [O2序號] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [模數] decimal(9,4) NOT NULL,
    [製作數量] int NOT NULL,
    [損耗數量] int NOT NULL,
    [出庫存] int NOT NULL,
    [入庫序號] int NULL,
    [組] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_OW訂單製作] PRIMARY KEY ([O2序號], [工單編號])
)
GO

CREATE TABLE [POrder].[S1出貨單] (
    [出貨單號] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [出貨日期] date NOT NULL,
    [出貨時間] time NOT NULL,
    [發票號碼] varchar(20) NULL,
    [送貨方式] int NOT NULL,
    [送貨簽單] tinyint NOT NULL,
    [收件人] nvarchar(40) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [郵遞區號] varchar(6) NULL,
    [縣市鄉鎮] nvarchar(20) NULL,
    [送貨地址] nvarchar(60) NULL,
    [貨號] nvarchar(20) NULL,
    [打包人員] int NULL,
    [打包時間] smalldatetime NULL,
    [送貨人員] int NULL,
    [應收月份] char(4) NULL,
    [出貨進度] tinyint NOT NULL,
    [備註] nvarchar(MAX) NULL,
    [折讓] smallmoney NOT NULL,
    [代收金額] money NOT NULL,
    [代收處理] tinyint NOT NULL,
    [代收備註] nvarchar(60) NULL,
    [手續費] smallmoney NOT NULL,
    [已列印] bit NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [收件簡稱] nvarchar(12) NULL,
    [Email] nvarchar(200) NULL,
    [會員等級] int NOT NULL DEFAULT ((0)),
    [稅別] tinyint NOT NULL DEFAULT ((0)),
    [發票方式] tinyint NOT NULL DEFAULT ((0)),
    [結帳方式] tinyint NOT NULL DEFAULT ((0)),
    [支付方式] nvarchar(8) NULL,
    [不印單價] bit NOT NULL DEFAULT ((0)),
    [合計] money NOT NULL DEFAULT ((0)),
    [業務姓名] nvarchar(12) NULL,
    [助理姓名] nvarchar(12) NULL,
    [訂單筆數] int NOT NULL DEFAULT ((0)),
    [服務業務] int NOT NULL DEFAULT ((0)),
    [助理業務] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_S1出貨單] PRIMARY KEY ([出貨單號])
)
GO

CREATE TABLE [POrder].[S2出貨明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [出貨單號] int NULL,
    [順序] int NULL,
    [O2序號] int NULL,
    [MS3序號] int NULL,
    [數量] decimal(14,4) NOT NULL,
    [金額] money NOT NULL,
    [理貨人員] int NULL,
    [理貨時間] smalldatetime NULL,
    [備註] nvarchar(60) NULL,
    [計價數量] decimal(14,4) NOT NULL,
    [出庫序號] int NOT NULL,
    [件數] int NOT NULL,
    [發票號碼] varchar(20) NULL,
    [貨號] nvarchar(20) NULL,
    [公斤] decimal(14,4) NOT NULL,
    [O3金額] money NOT NULL,
    [材數] money NOT NULL,
    [計價單價] money NOT NULL,
    CONSTRAINT [PK_S2出貨明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [POrder].[SS送貨方式] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(20) NOT NULL,
    [送貨地點] tinyint NOT NULL,
    [收款] bit NOT NULL,
    [單獨打包] bit NOT NULL,
    [運費到付] bit NOT NULL,
    [查貨網址] nvarchar(300) NULL,
    [小貼1] int NULL,
    [小貼2] int NULL,
    [小貼3] int NULL,
    [順序] int NULL,
    [停用] bit NOT NULL,
    CONSTRAINT [PK_SS送貨方式] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [POrder].[ST出貨標示] (
    [序] int IDENTITY(1,1) NOT NULL,
    [出貨標示] nvarchar(20) NOT NULL,
    [ColorR] tinyint NOT NULL,
    [ColorG] tinyint NOT NULL,
    [ColorB] tinyint NOT NULL,
    [BColorR] tinyint NOT NULL,
    [BColorG] tinyint NOT NULL,
    [BColorB] tinyint NOT NULL,
    CONSTRAINT [PK_ST出貨標示] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VOP待出材料] (
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [稅別] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [送貨簽單] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [不印單價] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [X12簡稱] nvarchar(12) NOT NULL,
    [訂單數量] int NOT NULL,
    [AX42序號] int NULL,
    [A批號] nvarchar(30) NULL,
    [已出數量] decimal(38,4) NOT NULL,
    [備註] nvarchar(200) NULL,
    [X12序號] int NULL,
    [送貨方式] int NOT NULL,
    [送貨名稱] nvarchar(20) NULL,
    [送貨地點] tinyint NULL,
    [訂單日期] date NOT NULL,
    [單價] smallmoney NOT NULL,
    [分送多處] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [狀態] int NOT NULL,
    [轉出] bit NULL,
    [印出] bit NULL,
    [預交日期] date NULL,
    [計價數量] int NOT NULL,
    [CM1序號] int NULL,
    [料號] nvarchar(20) NULL,
    [品名規格] nvarchar(60) NULL,
    [分類] nvarchar(8) NULL,
    [分類2] nvarchar(8) NULL,
    [單位] nvarchar(4) NULL,
    [組件] bit NOT NULL,
    [MS1序號] int NULL,
    [倉庫名稱] nvarchar(30) NULL,
    [庫存量] decimal(38,4) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VOP待出訂單] (
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [稅別] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [送貨簽單] tinyint NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [不印單價] bit NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [X12簡稱] nvarchar(12) NOT NULL,
    [訂單數量] int NOT NULL,
    [AX42序號] int NULL,
    [A批號] nvarchar(30) NULL,
    [產品編號] nvarchar(50) NOT NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [庫存量] int NOT NULL,
    [已出數量] decimal(38,4) NOT NULL,
    [備註] nvarchar(200) NULL,
    [X12序號] int NULL,
    [送貨方式] int NOT NULL,
    [送貨名稱] nvarchar(20) NULL,
    [送貨地點] tinyint NULL,
    [訂單日期] date NOT NULL,
    [單價] money NOT NULL,
    [分送多處] int NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [狀態] int NOT NULL,
    [轉出] bit NULL,
    [印出] bit NULL,
    [預交日期] date NULL,
    [計價數量] int NOT NULL,
    [未出數量] int NULL,
    [O3金額] money NOT NULL,
    [產品型式] nvarchar(16) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [分類業助] nvarchar(16) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VOP待製訂單] (
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [訂單日期] date NOT NULL,
    [預交日期] date NULL,
    [單價] money NOT NULL,
    [訂單數量] int NOT NULL,
    [已製數量] int NOT NULL,
    [應製數量] int NULL,
    [出庫存] int NOT NULL,
    [金額] money NOT NULL,
    [幣別] tinyint NOT NULL,
    [AX42序號] int NULL,
    [產品編號] nvarchar(50) NULL,
    [品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [長] decimal(9,2) NULL,
    [寬] decimal(9,2) NULL,
    [高] decimal(9,2) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [條碼] varchar(50) NULL,
    [顏色1] nvarchar(16) NULL,
    [顏色2] nvarchar(16) NULL,
    [顏色3] nvarchar(16) NULL,
    [顏色4] nvarchar(16) NULL,
    [顏色5] nvarchar(16) NULL,
    [顏色6] nvarchar(16) NULL,
    [單位] nvarchar(4) NULL,
    [損耗率] money NULL,
    [自定1] nvarchar(30) NULL,
    [自定2] nvarchar(30) NULL,
    [自定3] nvarchar(30) NULL,
    [自定4] nvarchar(30) NULL,
    [自定5] nvarchar(30) NULL,
    [自定6] nvarchar(30) NULL,
    [自定7] nvarchar(30) NULL,
    [自定8] nvarchar(30) NULL,
    [自定9] nvarchar(30) NULL,
    [工單備註] nvarchar(MAX) NULL,
    [庫存位置] nvarchar(12) NULL,
    [安全量] int NULL,
    [庫存量] int NULL,
    [訂單類別] tinyint NOT NULL,
    [BPP序號] int NULL,
    [B單雙面] bit NULL,
    [B樣式] nvarchar(20) NULL,
    [B模數] int NOT NULL,
    [BPP品名] nvarchar(120) NULL,
    [狀態] int NOT NULL,
    [轉出] bit NULL,
    [印出] bit NULL,
    [收貨人] nvarchar(12) NULL,
    [批號] nvarchar(30) NULL,
    [分類業助] nvarchar(16) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VOW訂單製作量] (
    [O2序號] int NOT NULL,
    [製作數量] int NULL,
    [損耗數量] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 訂單號碼: varchar(30)/varchar(20); O1說明: nvarchar(200)/nvarchar(MAX); O1備註: nvarchar(200)/nvarchar(MAX); 預交日期: date/smalldatetime; 顏色1: nvarchar(16)/nvarchar(8)
CREATE TABLE [POrder].[VO訂單明細] (
    [O2序號] int NOT NULL,
    [O1序號] int NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [接洽人員] nvarchar(40) NULL,
    [來源檔名] nvarchar(250) NULL,
    [入單來源] int NOT NULL,
    [入單公司] nvarchar(8) NULL,
    [服務業務] int NOT NULL,
    [業務姓名] nvarchar(12) NULL,
    [助理業務] int NOT NULL,
    [助理姓名] nvarchar(12) NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] date NOT NULL,
    [會員等級] int NOT NULL,
    [等級名稱] nvarchar(8) NULL,
    [價格序號] tinyint NULL,
    [稅別] tinyint NOT NULL,
    [O1未稅金額] money NOT NULL,
    [送貨簽單] tinyint NOT NULL,
    [發票方式] tinyint NOT NULL,
    [發票號碼] varchar(20) NULL,
    [結帳方式] tinyint NOT NULL,
    [支付方式] nvarchar(8) NULL,
    [O1說明] nvarchar(max) NULL,
    [O1備註] nvarchar(max) NULL,
    [應收月份] char(4) NULL,
    [O1進度] tinyint NOT NULL,
    [收款金額] money NOT NULL,
    [品名] nvarchar(100) NULL,
    [摘要] nvarchar(200) NULL,
    [單價] money NOT NULL,
    [數量] int NOT NULL,
    [計價數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [促銷序號] int NULL,
    [折扣] int NULL,
    [預交日期] smalldatetime NULL,
    [送貨方式] int NOT NULL,
    [送貨名稱] nvarchar(20) NULL,
    [轉單] bit NOT NULL,
    [加強提示] int NULL,
    [分批出貨] bit NOT NULL,
    [O2說明] nvarchar(MAX) NULL,
    [O2備註] nvarchar(MAX) NULL,
    [O2進度] tinyint NOT NULL,
    [不列帳] bit NOT NULL,
    [不印單價] bit NOT NULL,
    [業績點數] decimal(5,1) NOT NULL,
    [美工人員] int NULL,
    [美工姓名] nvarchar(12) NULL,
    [A批號] nvarchar(30) NULL,
    [AX42序號] int NULL,
    [BPP序號] int NULL,
    [B單雙面] bit NULL,
    [B樣式] nvarchar(20) NULL,
    [B模數] int NOT NULL,
    [B免運費] bit NULL,
    [送貨地點] tinyint NULL,
    [SS收款] bit NULL,
    [單獨打包] bit NULL,
    [運費到付] bit NULL,
    [等級代碼] nvarchar(4) NULL,
    [是否會員] bit NULL,
    [加工免費] bit NULL,
    [啟用超額] bit NULL,
    [超額提醒] int NULL,
    [超額鎖定] int NULL,
    [提醒文字] nvarchar(100) NULL,
    [出貨備註] nvarchar(500) NULL,
    [O2金額] money NOT NULL,
    [O3金額] money NOT NULL,
    [小計] money NULL,
    [CM1序號] int NULL,
    [C尺寸] nvarchar(18) NULL,
    [C才數] int NULL,
    [C基本價] int NULL,
    [D急件] bit NULL,
    [DPW序號] int NULL,
    [DC1序號] int NULL,
    [狀態] int NOT NULL,
    [補做] bit NULL,
    [轉出] bit NULL,
    [印出] bit NULL,
    [派工單] bit NULL,
    [作廢] bit NULL,
    [產品編號] nvarchar(50) NULL,
    [產品分類] nvarchar(16) NULL,
    [產品型式] nvarchar(16) NULL,
    [磅數] nvarchar(8) NULL,
    [顏色1] nvarchar(16) NULL,
    [會員點數] decimal(5,1) NOT NULL,
    [發票日期] date NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [分類業助] nvarchar(16) NOT NULL,
    [累計請款] int NOT NULL,
    [累計出貨] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VS1出貨工單件數] (
    [出貨單號] int NOT NULL,
    [工單編號] varchar(12) NULL,
    [件數] int NULL,
    [公斤] decimal(38,4) NULL,
    [材數] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VS1到付未收金額] (
    [出貨單號] int NOT NULL,
    [稅後金額] int NULL,
    [訂金金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VS2出貨ITEM] (
    [S2序] int NOT NULL,
    [O2序號] int NULL,
    [O1序號] int NULL,
    [出貨單號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [訂單號碼] varchar(30) NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [訂單類別] tinyint NOT NULL,
    [訂單日期] date NOT NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [摘要] nvarchar(200) NULL,
    [單價] money NOT NULL,
    [訂單數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [出貨數量] decimal(14,4) NOT NULL,
    [計價數量] decimal(14,4) NOT NULL,
    [金額] money NOT NULL,
    [O3金額] money NOT NULL,
    [出貨日期] date NOT NULL,
    [收件人] nvarchar(40) NULL,
    [應收月份] char(4) NULL,
    [出貨進度] tinyint NOT NULL,
    [產品編號] nvarchar(50) NULL,
    [產品品名] nvarchar(100) NULL,
    [產品分類] nvarchar(16) NOT NULL,
    [產品型式] nvarchar(16) NOT NULL,
    [服務姓名] nvarchar(12) NOT NULL,
    [助理姓名] nvarchar(12) NOT NULL,
    [工單編號] varchar(12) NULL,
    [結帳方式] tinyint NOT NULL,
    [計價單價] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VS2出貨另計L] (
    [序] int IDENTITY(1,1) NOT NULL,
    [O2序號] int NULL,
    [O3金額] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VS2出貨另計明細L] (
    [序] int NOT NULL,
    [S2序號] int NOT NULL,
    [O2序號] int NULL,
    [大圖另計] tinyint NULL,
    [項目] nvarchar(50) NULL,
    [摘要] nvarchar(50) NULL,
    [尺寸] nvarchar(18) NULL,
    [單價] smallmoney NOT NULL,
    [數量] int NOT NULL,
    [單位] nvarchar(4) NULL,
    [金額] money NOT NULL,
    [攤提] bit NOT NULL,
    [計價數量] decimal(14,4) NOT NULL,
    [出貨順序] bigint NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VSS銷售統計] (
    [會員等級] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [出貨日期] date NOT NULL,
    [訂單筆數] int NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [金額] money NULL,
    [結帳方式] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VXN3客戶訂單統計] (
    [年度] int NULL,
    [年月] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [最近訂單日] date NULL,
    [距今日數] int NULL,
    [小計] money NOT NULL,
    [未稅金額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VXO3客戶交易統計] (
    [年度] int NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [最近訂單日] date NULL,
    [距今日數] int NULL,
    [應收月份] char(4) NULL,
    [未稅] money NULL,
    [稅額] money NULL,
    [含稅] money NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VXO客戶交易狀況] (
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [服務業務] int NOT NULL,
    [助理業務] int NOT NULL,
    [結帳方式] tinyint NOT NULL,
    [客戶等級] tinyint NOT NULL,
    [最近訂單日] date NULL,
    [距今日數] int NOT NULL,
    [現金未收] money NOT NULL,
    [月結未收] money NOT NULL,
    [現金餘額] money NOT NULL,
    [月結餘額] money NOT NULL,
    [預繳餘額] money NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VXP1客戶毛利明細] (
    [年月] varchar(8) NULL,
    [工單編號] varchar(12) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [產品編號] nvarchar(50) NULL,
    [訂單量] int NOT NULL,
    [製作量] int NOT NULL,
    [出庫存] int NOT NULL,
    [單價] smallmoney NOT NULL,
    [金額] money NULL,
    [另計] money NOT NULL,
    [稅別] tinyint NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [POrder].[VXP2客戶毛利統計] (
    [客戶代號] varchar(8) NOT NULL,
    [年月] varchar(8) NULL,
    [未稅金額] decimal(38,7) NULL,
    [未稅成本] decimal(38,6) NULL
)
GO

CREATE TABLE [PWork].[P01印工業績] (
    [起始日期] smalldatetime NOT NULL,
    [比率2] int NOT NULL,
    [比率3A] int NOT NULL,
    [比率3B] int NOT NULL,
    CONSTRAINT [PK_P01印工業績] PRIMARY KEY ([起始日期])
)
GO

CREATE TABLE [PWork].[P02印刷機台] (
    [序] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(8) NOT NULL,
    [順序] int NOT NULL,
    [停用] bit NOT NULL DEFAULT ((0)),
    [廠商代號] varchar(8) NULL,
    [幣別] tinyint NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_P02印刷機台] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[P03機台業績] (
    [機台序號] int NOT NULL,
    [起始日期] smalldatetime NOT NULL,
    [係數] decimal(5,2) NOT NULL,
    CONSTRAINT [PK_P03機台業績] PRIMARY KEY ([機台序號], [起始日期])
)
GO

CREATE TABLE [PWork].[P04班別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [班別] nvarchar(4) NOT NULL,
    [上班時間] smalldatetime NOT NULL,
    [下班時間] smalldatetime NOT NULL,
    CONSTRAINT [PK_P04班別] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[P05班別業績] (
    [班別序號] int NOT NULL,
    [起始日期] smalldatetime NOT NULL,
    [係數] decimal(5,2) NOT NULL,
    CONSTRAINT [PK_P05班別業績] PRIMARY KEY ([班別序號], [起始日期])
)
GO

CREATE TABLE [PWork].[P06停機原因] (
    [序] int IDENTITY(1,1) NOT NULL,
    [停機原因] int NOT NULL,
    [摘要] nvarchar(50) NULL,
    CONSTRAINT [PK_P06停機原因] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[P5K1價目] (
    [序] int IDENTITY(1,1) NOT NULL,
    [紙張厚薄] tinyint NOT NULL,
    [付印規格] nvarchar(14) NOT NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [計價基數] int NOT NULL,
    [價格] int NOT NULL,
    [基本量] int NOT NULL,
    CONSTRAINT [PK_P5K1價目] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[P5L1刀模] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [順序] int NOT NULL,
    [起始才] smallmoney NOT NULL,
    [單模價] int NOT NULL,
    [每模加] int NOT NULL,
    CONSTRAINT [PK_P5L1刀模] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[PW1印刷排程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [機台序號] int NOT NULL,
    [印刷序號] int NOT NULL,
    [組別] nvarchar(12) NOT NULL,
    [日期] smalldatetime NOT NULL,
    [工時] int NOT NULL,
    [順序] int NOT NULL,
    [付印版數] int NOT NULL,
    [進度] tinyint NOT NULL,
    [扣午休] int NOT NULL,
    CONSTRAINT [PK_PW1印刷排程] PRIMARY KEY ([序])
)
GO

CREATE TABLE [PWork].[PW2印刷工作班別] (
    [印工序號] int IDENTITY(1,1) NOT NULL,
    [機台序號] int NOT NULL,
    [班別序號] int NOT NULL,
    [日期] date NOT NULL DEFAULT (getdate()),
    [上班時間] smalldatetime NOT NULL,
    [下班時間] smalldatetime NULL,
    [工時] int NOT NULL,
    [領機] int NOT NULL,
    [二手] int NULL,
    [三手] int NULL,
    [人數] int NULL,
    CONSTRAINT [PK_PW2印刷工作班別] PRIMARY KEY ([印工序號])
)
GO

CREATE TABLE [PWork].[PW3印刷工作明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [印工序號] int NOT NULL,
    [印刷序號] int NOT NULL,
    [組別] nvarchar(12) NOT NULL,
    [開工時間] smalldatetime NULL,
    [完工時間] smalldatetime NULL,
    [完成數量] int NOT NULL,
    [完成版數] int NOT NULL,
    [金額比率] decimal(7,6) NOT NULL,
    [留版狀態] tinyint NOT NULL,
    [異常原因] tinyint NOT NULL,
    [完工] bit NOT NULL,
    [分批生產] bit NOT NULL,
    [排班序號] int NULL,
    [工時] int NOT NULL,
    CONSTRAINT [PK_PW3印刷工作明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [PWork].[VCP工單付印] (
    [工單編號] nvarchar(12) NOT NULL,
    [客戶] nvarchar(12) NOT NULL,
    [品名] nvarchar(60) NULL,
    [業務姓名] nvarchar(8) NULL,
    [工務姓名] nvarchar(8) NULL,
    [機台序號] int NULL,
    [印刷摘要] nvarchar(60) NULL,
    [付印時間] smalldatetime NULL,
    [版到] bit NOT NULL,
    [紙到] float NOT NULL,
    [付印數量] int NULL,
    [磅數] nvarchar(8) NULL,
    [紙名] nvarchar(14) NULL,
    [進度] tinyint NOT NULL,
    [起始台號] int NOT NULL,
    [台號編台] nvarchar(30) NOT NULL,
    [印刷序號] int NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    [版數] int NOT NULL,
    [組數] int NOT NULL,
    [模數] bit NULL,
    [抽離] bit NULL,
    [出貨日期] smalldatetime NULL,
    [項目] nvarchar(10) NULL,
    [付印規格] nvarchar(14) NULL,
    [付印尺寸] nvarchar(18) NOT NULL,
    [板] nvarchar(1) NULL,
    [看印人員] nvarchar(MAX) NULL,
    [墨客] int NOT NULL
)
GO

CREATE TABLE [Paper].[A1庫存位置] (
    [位置序號] int IDENTITY(1,1) NOT NULL,
    [位置名稱] nvarchar(10) NOT NULL,
    [僅供調撥] bit NOT NULL,
    [停用] bit NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_A1庫存位置] PRIMARY KEY ([位置序號])
)
GO

CREATE TABLE [Paper].[A2正式規格] (
    [紙別序號] int IDENTITY(1,1) NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [單位] tinyint NOT NULL,
    [停用] bit NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_A2正式規格] PRIMARY KEY ([紙別序號])
)
GO

CREATE TABLE [Paper].[A3安全存量] (
    [紙別序號] int NOT NULL,
    [位置序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [安全存量] int NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [安存序號] int IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_A3安全存量] PRIMARY KEY ([紙別序號], [位置序號], [客戶代號])
)
GO

CREATE TABLE [Paper].[A4紙張異動] (
    [異動序號] int IDENTITY(1,1) NOT NULL,
    [紙別序號] int NOT NULL,
    [位置序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [日期] date NOT NULL,
    [張數] int NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [關聯序號] int NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    CONSTRAINT [PK_A4紙張異動] PRIMARY KEY ([異動序號])
)
GO

CREATE TABLE [Paper].[B1紙張採購] (
    [採購序號] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [採購日期] date NULL,
    [採購人員] int NOT NULL,
    [採購狀態] tinyint NOT NULL,
    [送達日期] date NULL,
    [送達時間] nvarchar(8) NOT NULL,
    [送達地點] nvarchar(14) NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [基重] nvarchar(8) NOT NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [捲筒] bit NOT NULL,
    [總長米數] int NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本金額2] money NOT NULL,
    [成本金額3] money NOT NULL,
    [折扣] int NOT NULL,
    [張數] int NOT NULL,
    [單位] tinyint NOT NULL,
    [應付月份] char(4) NULL,
    [應付關帳] bit NOT NULL,
    [應付沖銷] bit NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [工作說明] nvarchar(100) NOT NULL,
    [成本單價] smallmoney NOT NULL DEFAULT ((0)),
    [成本牌價] smallmoney NOT NULL DEFAULT ((0)),
    [成本金額] money NOT NULL DEFAULT ((0)),
    [記帳] bit NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [報價姓名] nvarchar(14) NULL,
    [交貨日] date NULL,
    [工單編號] varchar(12) NULL,
    [已對] bit NOT NULL,
    [進度] tinyint NOT NULL,
    [到貨量] int NOT NULL,
    [在途量] int NOT NULL,
    [入庫量] int NOT NULL,
    [備品] int NOT NULL,
    [可付款] bit NOT NULL,
    [到貨金額] money NOT NULL,
    [基本價] int NOT NULL,
    [單張價] money NOT NULL,
    [已付款] bit NOT NULL,
    [付款廠代] varchar(8) NULL,
    CONSTRAINT [PK_B1紙張採購] PRIMARY KEY ([採購序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[B1紙張採購V] (
    [採購序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [營業稅別] tinyint NOT NULL,
    [營業稅率] decimal(5,2) NOT NULL,
    [採購日期] date NULL,
    [採購人員] int NOT NULL,
    [採購狀態] tinyint NOT NULL,
    [送達日期] date NULL,
    [送達時間] nvarchar(8) NOT NULL,
    [送達地點] nvarchar(14) NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [基重] nvarchar(8) NOT NULL,
    [令重] decimal(9,4) NOT NULL,
    [價別] tinyint NOT NULL,
    [捲筒] bit NOT NULL,
    [總長米數] int NOT NULL,
    [總平方米] decimal(15,2) NOT NULL,
    [成本單價1] smallmoney NOT NULL,
    [成本牌價1] smallmoney NOT NULL,
    [成本金額1] money NOT NULL,
    [成本單價2] smallmoney NOT NULL,
    [成本牌價2] smallmoney NOT NULL,
    [成本金額2] money NOT NULL,
    [成本單價3] smallmoney NOT NULL,
    [成本牌價3] smallmoney NOT NULL,
    [成本金額3] money NOT NULL,
    [成本單價] smallmoney NOT NULL,
    [成本牌價] smallmoney NOT NULL,
    [成本金額] money NOT NULL,
    [折扣] int NOT NULL,
    [張數] int NOT NULL,
    [單位] tinyint NOT NULL,
    [應付月份] char(4) NULL,
    [應付關帳] bit NOT NULL,
    [應付沖銷] bit NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [工作說明] nvarchar(100) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [統一編號] varchar(20) NULL,
    [發票抬頭] nvarchar(40) NULL,
    [結帳日] tinyint NULL,
    [採購姓名] nvarchar(12) NOT NULL,
    [帳款幣別] tinyint NULL,
    [數量單位] nvarchar(20) NULL,
    [規格尺寸] nvarchar(80) NULL,
    [廠商寶號] nvarchar(40) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [採購備註] nvarchar(MAX) NOT NULL,
    [修改日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NULL,
    [記帳] bit NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [簽核姓名] nvarchar(12) NOT NULL,
    [報價姓名] nvarchar(14) NULL,
    [交貨日] date NULL,
    [工單編號] varchar(12) NOT NULL,
    [數量令張] nvarchar(30) NULL,
    [已對] bit NOT NULL,
    [進度] tinyint NOT NULL,
    [到貨量] int NOT NULL,
    [在途量] int NOT NULL,
    [入庫量] int NOT NULL,
    [備品] int NOT NULL,
    [可付款] bit NOT NULL,
    [紙別序號] int NOT NULL,
    [基本價] int NOT NULL,
    [到貨金額] money NOT NULL,
    [單張價] money NOT NULL,
    [已付款] bit NOT NULL,
    [付款廠代] varchar(8) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[LA2正式規格] (
    [紙別序號] int NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [來紙規格] nvarchar(14) NOT NULL,
    [單位] tinyint NOT NULL,
    [停用] bit NOT NULL,
    [順序] int NULL,
    [庫存張數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[LA3安全存量] (
    [位置名稱] nvarchar(10) NOT NULL,
    [安全存量] int NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [單位] tinyint NOT NULL,
    [紙別序號] int NOT NULL,
    [位置序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [來紙規格] nvarchar(14) NOT NULL,
    [數量張數] nvarchar(20) NULL,
    [安存序號] int NOT NULL,
    [修改日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[LA42紙張異動明細] (
    [異動序號] int NOT NULL,
    [紙別序號] int NOT NULL,
    [位置序號] int NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [日期] date NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [磅數] nvarchar(8) NULL,
    [紙別] nvarchar(14) NULL,
    [尺寸] nvarchar(18) NULL,
    [單位] tinyint NULL,
    [關聯序號] int NOT NULL,
    [位置名稱] nvarchar(10) NULL,
    [張數] int NOT NULL,
    [數量單位] nvarchar(20) NULL,
    [數量令張] nvarchar(30) NULL,
    [結餘張數] int NULL,
    [結餘單位] nvarchar(20) NULL,
    [結餘令張] nvarchar(30) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[LA44紙張庫存統計] (
    [紙別序號] int NOT NULL,
    [位置序號] int NOT NULL,
    [庫存張數] int NULL,
    [最近日期] date NULL,
    [最近序號] int NULL,
    [位置名稱] nvarchar(10) NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [備註] nvarchar(100) NOT NULL,
    [庫存單位] nvarchar(20) NULL,
    [庫存令張] nvarchar(30) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Paper].[LA45紙張庫存總量] (
    [紙別序號] int NOT NULL,
    [磅數] nvarchar(8) NOT NULL,
    [紙別] nvarchar(14) NOT NULL,
    [尺寸] nvarchar(18) NOT NULL,
    [庫存張數] int NULL
)
GO

CREATE TABLE [Sender].[Z01傳檔紀錄] (
    [序] int IDENTITY(1,1) NOT NULL,
    [日期] smalldatetime NOT NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [傳檔網址] nvarchar(50) NULL,
    [傳檔帳號] nvarchar(20) NULL,
    [傳檔密碼] nvarchar(20) NULL,
    [檔名] nvarchar(250) NULL,
    [訂單說明] nvarchar(50) NULL,
    [檔案狀態] tinyint NOT NULL,
    [訂單序號] int NULL,
    [備註] nvarchar(300) NULL,
    CONSTRAINT [PK_Z01傳檔紀錄] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 廠商品名: nvarchar(60)/nvarchar(100); 廠商料號: nvarchar(20)/nvarchar(100); 廠商單價: smallmoney/money; 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100)
CREATE TABLE [Stock].[LM2廠商材料] (
    [廠商代號] varchar(8) NOT NULL,
    [M1序號] int NOT NULL,
    [廠商品名] nvarchar(100) NULL,
    [廠商料號] nvarchar(100) NULL,
    [廠商單價] money NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] tinyint NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [單位] nvarchar(4) NULL,
    [停售] bit NULL,
    [組件] bit NULL,
    [領料部門] nvarchar(20) NULL,
    [停用] bit NULL,
    [條碼] varchar(50) NULL,
    [品圖] bit NULL,
    [簽核人員] int NULL,
    [簽核日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100); 數量: decimal(16,4)/decimal(19,4)
CREATE TABLE [Stock].[LMOS3部門工資領料] (
    [序號] int NOT NULL,
    [日期] date NULL,
    [年月] char(4) NULL,
    [領料部門] nvarchar(20) NOT NULL,
    [M1序號] int NOT NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [數量] decimal(19,4) NULL,
    [單位] nvarchar(4) NULL,
    [備註] nvarchar(100) NULL,
    [廠商代號] nvarchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [帳款幣別] int NULL,
    [單價] money NOT NULL,
    [金額] money NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [簽核姓名] nvarchar(12) NOT NULL,
    [可庫存] bit NULL,
    [條碼] varchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100); 廠商品名: nvarchar(60)/nvarchar(100); 廠商料號: nvarchar(20)/nvarchar(100)
CREATE TABLE [Stock].[LMO材料採購] (
    [序號] int NOT NULL,
    [採購日期] date NULL,
    [採購人員] int NULL,
    [代號] varchar(8) NULL,
    [姓名] nvarchar(12) NULL,
    [M1序號] int NOT NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [廠商寶號] nvarchar(40) NULL,
    [電話] nvarchar(32) NULL,
    [傳真] nvarchar(32) NULL,
    [接洽人員] nvarchar(MAX) NULL,
    [採購備註] nvarchar(MAX) NULL,
    [廠商表尾] nvarchar(MAX) NULL,
    [帳款幣別] tinyint NULL,
    [稅別] tinyint NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [單價1] money NOT NULL,
    [單價2] money NOT NULL,
    [單價3] money NOT NULL,
    [數量] money NOT NULL,
    [備註] nvarchar(100) NULL,
    [貨到日期] date NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [單位] nvarchar(4) NULL,
    [進位才數] int NULL,
    [計價方法] tinyint NOT NULL DEFAULT ((0)),
    [組件] bit NOT NULL DEFAULT ((0)),
    [給大圖] bit NOT NULL DEFAULT ((0)),
    [停售] bit NOT NULL DEFAULT ((0)),
    [上架] bit NOT NULL DEFAULT ((0)),
    [條碼標籤] bit NOT NULL DEFAULT ((0)),
    [廠商品名] nvarchar(100) NULL,
    [廠商料號] nvarchar(100) NULL,
    [單價] money NOT NULL,
    [金額] money NULL,
    [採購狀態] tinyint NOT NULL,
    [簽核人員] int NOT NULL,
    [簽核日期] smalldatetime NULL,
    [簽核姓名] nvarchar(12) NOT NULL,
    [報價姓名] nvarchar(14) NULL,
    [工作說明] nvarchar(100) NULL,
    [領料部門] nvarchar(8) NULL,
    [年月] char(4) NULL,
    [給合版] bit NOT NULL DEFAULT ((0)),
    [給雕刻] bit NOT NULL DEFAULT ((0)),
    [可採購] bit NOT NULL,
    [可銷售] bit NOT NULL DEFAULT ((0)),
    [可庫存] bit NOT NULL,
    [條碼號] int NULL,
    [停用] bit NOT NULL DEFAULT ((0)),
    [條碼] varchar(50) NULL,
    [進度] tinyint NOT NULL DEFAULT ((0)),
    [品圖] bit NOT NULL DEFAULT ((0)),
    [已對] bit NOT NULL DEFAULT ((0)),
    [到貨量] int NOT NULL DEFAULT ((0)),
    [在途量] int NOT NULL DEFAULT ((0)),
    [入庫量] int NOT NULL DEFAULT ((0)),
    [備品] int NOT NULL DEFAULT ((0)),
    [可付款] bit NOT NULL DEFAULT ((0)),
    [發出日期] smalldatetime NULL,
    [單張價] money NOT NULL DEFAULT ((0)),
    [已付款] bit NOT NULL DEFAULT ((0)),
    [付款廠代] varchar(8) NULL,
    [高图] nvarchar(2) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100)
CREATE TABLE [Stock].[LMS2安全存量] (
    [MS1序號] int NOT NULL,
    [名稱] nvarchar(30) NULL,
    [M1序號] int NOT NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [單位] nvarchar(4) NULL,
    [組件] bit NOT NULL DEFAULT ((0)),
    [安全存量] decimal(14,4) NOT NULL,
    [安存序號] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [安全存量單位] nvarchar(20) NULL,
    [停售] bit NOT NULL DEFAULT ((0)),
    [倉管] nvarchar(50) NOT NULL,
    [領料部門] nvarchar(20) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100)
CREATE TABLE [Stock].[LMS3出庫明細] (
    [年月] char(4) NULL,
    [日期] date NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [數量] decimal(14,4) NOT NULL,
    [領料人員] int NULL,
    [領料部門] nvarchar(20) NULL,
    [備註] nvarchar(60) NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [單位] nvarchar(4) NULL,
    [MS3序號] int NOT NULL,
    [M1序號] int NOT NULL,
    [MS1序號] int NOT NULL,
    [倉庫名稱] nvarchar(30) NULL,
    [倉管] nvarchar(50) NULL,
    [可庫存] bit NULL,
    [條碼] varchar(50) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Stock].[LMS3材料庫存] (
    [M1序號] int NOT NULL,
    [MS1序號] int NOT NULL,
    [庫存量] decimal(38,4) NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100); 領料部門: nvarchar(8)/nvarchar(20)
CREATE TABLE [Stock].[LMS3材料異動] (
    [序號] int NOT NULL,
    [日期] date NOT NULL,
    [M1序號] int NOT NULL,
    [MS1序號] int NOT NULL,
    [名稱] nvarchar(30) NULL,
    [數量] decimal(14,4) NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [關聯序號] int NULL,
    [備註] nvarchar(60) NULL,
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [組件] bit NULL,
    [單位] nvarchar(4) NULL,
    [代號] varchar(8) NULL,
    [姓名] nvarchar(12) NULL,
    [修改日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NULL,
    [PKeyInt] int NULL,
    [領料數量單位] nvarchar(20) NULL,
    [領料人員] int NULL,
    [領料部門] nvarchar(20) NULL,
    [倉管] nvarchar(50) NULL,
    [條碼] varchar(50) NULL,
    [回收舊品] money NOT NULL DEFAULT ((0))
)
GO

-- mappings differ, widest kept: 料號: nvarchar(20)/nvarchar(100); 品名規格: nvarchar(60)/nvarchar(100); 分類: nvarchar(20)/nvarchar(8); 分類2: nvarchar(20)/nvarchar(8); 領料部門: nvarchar(20)/nvarchar(8)
CREATE TABLE [Stock].[M1商品材料] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [高图] nvarchar(2) NOT NULL DEFAULT (N''),
    [料號] nvarchar(100) NULL,
    [品名規格] nvarchar(100) NULL,
    [分類] nvarchar(20) NULL,
    [分類2] nvarchar(20) NULL,
    [單位] nvarchar(4) NULL,
    [備註] nvarchar(60) NULL,
    [進位才數] int NULL,
    [計價方法] tinyint NOT NULL DEFAULT ((0)),
    [組件] bit NOT NULL DEFAULT ((0)),
    [給大圖] bit NOT NULL DEFAULT ((0)),
    [給合版] bit NOT NULL DEFAULT ((0)),
    [給雕刻] bit NOT NULL DEFAULT ((0)),
    [停售] bit NOT NULL DEFAULT ((0)),
    [上架] bit NOT NULL DEFAULT ((0)),
    [條碼標籤] bit NOT NULL DEFAULT ((0)),
    [領料部門] nvarchar(20) NULL,
    [可採購] bit NOT NULL DEFAULT ((0)),
    [可銷售] bit NOT NULL DEFAULT ((0)),
    [可庫存] bit NOT NULL DEFAULT ((0)),
    [售單價] money NOT NULL DEFAULT ((0)),
    [停用] bit NOT NULL DEFAULT ((0)),
    [條碼] varchar(50) NULL,
    [品圖] bit NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    [出庫類別] tinyint NOT NULL DEFAULT ((0)),
    [大圖] bit NOT NULL DEFAULT ((0)),
    [單價16] smallmoney NOT NULL DEFAULT ((0)),
    [單價15] smallmoney NOT NULL DEFAULT ((0)),
    [單價14] smallmoney NOT NULL DEFAULT ((0)),
    [單價13] smallmoney NOT NULL DEFAULT ((0)),
    [單價12] smallmoney NOT NULL DEFAULT ((0)),
    [單價11] smallmoney NOT NULL DEFAULT ((0)),
    [單價10] smallmoney NOT NULL DEFAULT ((0)),
    [單價9] smallmoney NOT NULL DEFAULT ((0)),
    [單價8] smallmoney NOT NULL DEFAULT ((0)),
    [單價7] smallmoney NOT NULL DEFAULT ((0)),
    [單價6] smallmoney NOT NULL DEFAULT ((0)),
    [單價5] smallmoney NOT NULL DEFAULT ((0)),
    [單價4] smallmoney NOT NULL DEFAULT ((0)),
    [單價3] smallmoney NOT NULL DEFAULT ((0)),
    [單價2] smallmoney NOT NULL DEFAULT ((0)),
    [單價1] smallmoney NOT NULL DEFAULT ((0)),
    [基本價16] smallmoney NOT NULL DEFAULT ((0)),
    [基本價15] smallmoney NOT NULL DEFAULT ((0)),
    [基本價14] smallmoney NOT NULL DEFAULT ((0)),
    [基本價13] smallmoney NOT NULL DEFAULT ((0)),
    [基本價12] smallmoney NOT NULL DEFAULT ((0)),
    [基本價11] smallmoney NOT NULL DEFAULT ((0)),
    [基本價10] smallmoney NOT NULL DEFAULT ((0)),
    [基本價9] smallmoney NOT NULL DEFAULT ((0)),
    [基本價8] smallmoney NOT NULL DEFAULT ((0)),
    [基本價7] smallmoney NOT NULL DEFAULT ((0)),
    [基本價6] smallmoney NOT NULL DEFAULT ((0)),
    [基本價5] smallmoney NOT NULL DEFAULT ((0)),
    [基本價4] smallmoney NOT NULL DEFAULT ((0)),
    [基本價3] smallmoney NOT NULL DEFAULT ((0)),
    [基本價2] smallmoney NOT NULL DEFAULT ((0)),
    [基本價1] smallmoney NOT NULL DEFAULT ((0)),
    [禁止單買] bit NOT NULL DEFAULT ((0)),
    [基本價17] smallmoney NOT NULL DEFAULT ((0)),
    [單價17] smallmoney NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_M1商品材料] PRIMARY KEY ([序號])
)
GO

-- mappings differ, widest kept: 品名規格: nvarchar(60)/nvarchar(100); 編號: nvarchar(20)/nvarchar(100); 單價: smallmoney/money
CREATE TABLE [Stock].[M2廠商材料] (
    [廠商代號] varchar(8) NOT NULL,
    [M1序號] int NOT NULL,
    [品名規格] nvarchar(100) NULL,
    [編號] nvarchar(100) NULL,
    [單價] money NOT NULL,
    CONSTRAINT [PK_M2廠商材料] PRIMARY KEY ([廠商代號], [M1序號])
)
GO

-- mappings differ, widest kept: 數量: smallmoney/int
CREATE TABLE [Stock].[M3材料組件] (
    [M1序號P] int NOT NULL,
    [M1序號C] int NOT NULL,
    [數量] smallmoney NOT NULL,
    [另計單價] smallmoney NOT NULL,
    CONSTRAINT [PK_M3材料組件] PRIMARY KEY ([M1序號P], [M1序號C])
)
GO

CREATE TABLE [Stock].[M9分類管理] (
    [序] int IDENTITY(1,1) NOT NULL,
    [欄位資料1] nvarchar(50) NULL,
    [欄位資料2] nvarchar(50) NULL,
    [順序] int NULL,
    CONSTRAINT [PK_M9分類管理] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Stock].[MO材料採購] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [高图] nvarchar(2) NULL,
    [採購日期] date NULL,
    [採購人員] int NULL,
    [M1序號] int NOT NULL DEFAULT ((0)),
    [廠商代號] varchar(8) NOT NULL DEFAULT (N''),
    [稅別] tinyint NOT NULL DEFAULT ((0)),
    [稅率] decimal(5,2) NOT NULL DEFAULT ((0)),
    [單價1] money NOT NULL DEFAULT ((0)),
    [單價2] money NOT NULL DEFAULT ((0)),
    [單價3] money NOT NULL DEFAULT ((0)),
    [數量] money NOT NULL DEFAULT ((0)),
    [備註] nvarchar(100) NULL,
    [貨到日期] date NULL,
    [應付月份] char(4) NULL,
    [應付沖銷] bit NOT NULL DEFAULT ((0)),
    [單價] money NOT NULL DEFAULT ((0)),
    [採購狀態] tinyint NOT NULL DEFAULT ((0)),
    [簽核人員] int NOT NULL DEFAULT ((0)),
    [簽核日期] smalldatetime NULL,
    [報價姓名] nvarchar(14) NULL,
    [工作說明] nvarchar(100) NULL,
    [領料部門] nvarchar(8) NULL,
    [已對] bit NOT NULL DEFAULT ((0)),
    [進度] tinyint NOT NULL DEFAULT ((0)),
    [到貨量] int NOT NULL DEFAULT ((0)),
    [在途量] int NOT NULL DEFAULT ((0)),
    [入庫量] int NOT NULL DEFAULT ((0)),
    [備品] int NOT NULL DEFAULT ((0)),
    [可付款] bit NOT NULL DEFAULT ((0)),
    [單張價] money NOT NULL DEFAULT ((0)),
    [已付款] bit NOT NULL DEFAULT ((0)),
    [付款廠代] varchar(8) NULL,
    CONSTRAINT [PK_MO材料採購] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Stock].[MPW配件加工] (
    [M1序號] int NOT NULL,
    [PW序號] int NOT NULL,
    CONSTRAINT [PK_MPW配件加工] PRIMARY KEY ([M1序號], [PW序號])
)
GO

CREATE TABLE [Stock].[MS1倉庫] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [名稱] nvarchar(30) NULL,
    [關閉] date NULL,
    [備註] nvarchar(50) NULL,
    [倉管] nvarchar(50) NOT NULL,
    CONSTRAINT [PK_MS1倉庫] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [Stock].[MS2安全存量] (
    [M1序號] int NOT NULL,
    [MS1序號] int NOT NULL,
    [安全存量] decimal(14,4) NOT NULL,
    [備註] nvarchar(50) NULL,
    [安存序號] int IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_MS2安全存量] PRIMARY KEY ([M1序號], [MS1序號])
)
GO

CREATE TABLE [Stock].[MS3材料異動] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [日期] date NOT NULL,
    [M1序號] int NOT NULL,
    [MS1序號] int NOT NULL,
    [數量] decimal(14,4) NOT NULL,
    [異動狀態] tinyint NOT NULL,
    [關聯序號] int NULL,
    [備註] nvarchar(60) NULL,
    [領料人員] int NULL,
    [領料部門] nvarchar(20) NULL,
    [回收舊品] money NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_MS3材料異動] PRIMARY KEY ([序號])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Stock].[VM1大圖配件] (
    [序號] int NOT NULL,
    [料號] nvarchar(20) NULL,
    [品名規格] nvarchar(60) NULL,
    [分類] nvarchar(8) NULL,
    [單位] nvarchar(4) NULL,
    [備註] nvarchar(60) NULL,
    [進位才數] int NULL,
    [出庫類別] tinyint NOT NULL,
    [計價方法] tinyint NOT NULL,
    [組件] bit NOT NULL,
    [禁止單買] bit NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Stock].[VM1材料單價] (
    [序號] int NOT NULL,
    [等級] nvarchar(128) NOT NULL,
    [單價] smallmoney NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Stock].[VM1材料基本價] (
    [序號] int NOT NULL,
    [等級B] nvarchar(128) NOT NULL,
    [基本價] smallmoney NOT NULL
)
GO

CREATE TABLE [Tax].[F11進項發票] (
    [序] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [發票日期] date NOT NULL,
    [格式代號] int NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [檢查碼] int NOT NULL,
    [賣方統編] varchar(20) NOT NULL,
    [銷售額] int NOT NULL,
    [營業稅] int NOT NULL,
    [總計] int NOT NULL,
    [課稅別] nvarchar(10) NOT NULL,
    [免稅銷售額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [發票抬頭] nvarchar(40) NULL,
    CONSTRAINT [PK_F11進項發票] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[F11進項發票V] (
    [F11序號] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [發票日期] date NOT NULL,
    [格式代號] int NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [檢查碼] int NOT NULL,
    [賣方統編] varchar(20) NOT NULL,
    [銷售額] int NOT NULL,
    [營業稅] int NOT NULL,
    [總計] int NOT NULL,
    [課稅別] nvarchar(10) NOT NULL,
    [免稅銷售額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [年月] char(4) NULL,
    [發票抬頭] nvarchar(40) NOT NULL
)
GO

CREATE TABLE [Tax].[F12進折讓單] (
    [序] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓單類別] nvarchar(4) NOT NULL,
    [折讓日期] date NOT NULL,
    [折讓金額] int NOT NULL,
    [折讓稅額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    CONSTRAINT [PK_F12進折讓單] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[F12進折讓單V] (
    [F12序號] int NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓單類別] nvarchar(4) NOT NULL,
    [折讓日期] date NOT NULL,
    [折讓金額] int NOT NULL,
    [折讓稅額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [F11序號] int NULL,
    [發票狀態] nvarchar(4) NULL,
    [發票日期] date NULL,
    [賣方統編] varchar(20) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [課稅別] nvarchar(10) NULL,
    [免稅銷售額] int NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [格式代號] int NULL,
    [稅率] decimal(5,2) NULL,
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [年月] char(4) NULL
)
GO

CREATE TABLE [Tax].[F13銷項發票] (
    [序] int IDENTITY(1,1) NOT NULL,
    [F31序號] int NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [發票日期] date NOT NULL,
    [檢查碼] int NOT NULL,
    [買方統編] varchar(20) NOT NULL,
    [銷售額] int NOT NULL,
    [營業稅] int NOT NULL,
    [總計] int NOT NULL,
    [課稅別] nvarchar(10) NOT NULL,
    [免稅銷售額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [發票抬頭] nvarchar(40) NULL,
    CONSTRAINT [PK_F13銷項發票] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[F13銷項發票V] (
    [F13序號] int NOT NULL,
    [F31序號] int NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [發票日期] date NOT NULL,
    [檢查碼] int NOT NULL,
    [買方統編] varchar(20) NOT NULL,
    [銷售額] int NOT NULL,
    [營業稅] int NOT NULL,
    [總計] int NOT NULL,
    [課稅別] nvarchar(10) NOT NULL,
    [免稅銷售額] int NOT NULL,
    [格式代號] int NULL,
    [稅率] decimal(5,2) NULL,
    [備註] nvarchar(50) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [年月] char(4) NULL,
    [發票抬頭] nvarchar(40) NOT NULL
)
GO

CREATE TABLE [Tax].[F14銷折讓單] (
    [序] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓單類別] nvarchar(4) NOT NULL,
    [折讓日期] date NOT NULL,
    [折讓金額] int NOT NULL,
    [折讓稅額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    CONSTRAINT [PK_F14銷折讓單] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[F14銷折讓單V] (
    [F14序號] int NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓單類別] nvarchar(4) NOT NULL,
    [折讓日期] date NOT NULL,
    [折讓金額] int NOT NULL,
    [折讓稅額] int NOT NULL,
    [備註] nvarchar(50) NULL,
    [F13序號] int NULL,
    [發票狀態] nvarchar(4) NULL,
    [發票日期] date NULL,
    [買方統編] varchar(20) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [課稅別] nvarchar(10) NULL,
    [免稅銷售額] int NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [格式代號] int NULL,
    [F31序號] int NULL,
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [年月] char(4) NULL
)
GO

CREATE TABLE [Tax].[F21進項明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [順序] int NOT NULL,
    [品名] nvarchar(200) NULL,
    [數量] money NOT NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    CONSTRAINT [PK_F21進項明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Tax].[F22進折明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [順序] int NOT NULL,
    [品名] nvarchar(200) NULL,
    [數量] money NOT NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    CONSTRAINT [PK_F22進折明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Tax].[F23銷項明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [發票號碼] varchar(20) NOT NULL,
    [順序] int NOT NULL,
    [品名] nvarchar(200) NULL,
    [數量] money NOT NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    CONSTRAINT [PK_F23銷項明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Tax].[F24銷折明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [折讓單號碼] varchar(20) NOT NULL,
    [順序] int NOT NULL,
    [品名] nvarchar(200) NULL,
    [數量] money NOT NULL,
    [單價] money NOT NULL,
    [金額] money NOT NULL,
    CONSTRAINT [PK_F24銷折明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Tax].[F31發票期別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [格式代號] int NOT NULL,
    [年度] nvarchar(4) NOT NULL,
    [期別] nvarchar(10) NOT NULL,
    [字軌] varchar(6) NOT NULL,
    [起號] int NOT NULL,
    [份數] int NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    CONSTRAINT [PK_F31發票期別] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[F31發票期別V] (
    [F31序號] int IDENTITY(1,1) NOT NULL,
    [格式代號] int NOT NULL,
    [年度] nvarchar(4) NOT NULL,
    [期別] nvarchar(10) NOT NULL,
    [字軌] varchar(6) NOT NULL,
    [起號] int NOT NULL,
    [份數] int NOT NULL,
    [稅率] decimal(5,2) NOT NULL,
    [銷售額] int NULL,
    [稅額] int NULL,
    [總計] int NULL,
    [開立筆數] int NULL,
    [作廢筆數] int NULL,
    [存在筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To總進銷月份全] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [銷項總額] int NULL,
    [銷項稅額] int NULL,
    [銷項總計] int NULL,
    [銷項筆數] int NULL,
    [銷折金額] int NULL,
    [銷折稅額] int NULL,
    [銷折筆數] int NULL,
    [進項總額] int NOT NULL,
    [進項稅額] int NOT NULL,
    [進項總計] int NOT NULL,
    [進項筆數] int NOT NULL,
    [進折金額] int NOT NULL,
    [進折稅額] int NOT NULL,
    [進折筆數] int NOT NULL,
    [應繳稅額] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進折廠商月份] (
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進折廠商月單] (
    [年度] char(4) NULL,
    [年月] char(4) NULL,
    [廠商代號] varchar(8) NULL,
    [廠商簡稱] nvarchar(12) NULL,
    [格式代號] int NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進折月份] (
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進項廠商月份] (
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進項廠商月單] (
    [年度] char(4) NULL,
    [年月] char(4) NULL,
    [廠商代號] varchar(8) NOT NULL,
    [廠商簡稱] nvarchar(12) NOT NULL,
    [格式代號] int NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進項月份] (
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進項月份全] (
    [年度] char(4) NULL,
    [期別] nvarchar(7) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [折讓筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To進項月單全] (
    [年度] char(4) NULL,
    [年月] char(4) NULL,
    [格式代號] int NOT NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [折讓筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷折客戶月份] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷折客戶月單] (
    [年度] char(4) NULL,
    [年月] char(4) NULL,
    [客戶代號] varchar(8) NULL,
    [客戶簡稱] nvarchar(12) NULL,
    [格式代號] int NULL,
    [折讓單狀態] nvarchar(4) NOT NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷折月份] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷項客戶月份] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷項客戶月單] (
    [年度] nvarchar(4) NULL,
    [年月] char(4) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [格式代號] int NULL,
    [發票狀態] nvarchar(4) NOT NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷項月份] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷項月份全] (
    [年度] nvarchar(4) NULL,
    [期別] nvarchar(10) NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [折讓筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Tax].[To銷項月單全] (
    [年度] nvarchar(4) NULL,
    [年月] char(4) NULL,
    [格式代號] int NULL,
    [銷售額] int NULL,
    [營業稅] int NULL,
    [總計] int NULL,
    [筆數] int NULL,
    [折讓金額] int NULL,
    [折讓稅額] int NULL,
    [折讓筆數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [VPublic].[V異動明細C] (
    [建檔日期] smalldatetime NULL,
    [建檔人員] nvarchar(12) NOT NULL,
    [建檔電腦] nvarchar(20) NOT NULL,
    [修改日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NOT NULL,
    [修改電腦] nvarchar(20) NOT NULL,
    [資料表] int NULL,
    [PKeyChar] nvarchar(16) NULL,
    [備註] nvarchar(60) NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [VPublic].[V異動明細I] (
    [建檔日期] smalldatetime NULL,
    [建檔人員] nvarchar(12) NOT NULL,
    [建檔電腦] nvarchar(20) NOT NULL,
    [修改日期] smalldatetime NULL,
    [修改人員] nvarchar(12) NOT NULL,
    [修改電腦] nvarchar(20) NOT NULL,
    [資料表] int NULL,
    [PKeyInt] int NULL,
    [備註] nvarchar(60) NOT NULL
)
GO

CREATE TABLE [VPublic].[印刷方式] (
    [序] int IDENTITY(1,1) NOT NULL,
    [印刷名稱] nvarchar(8) NOT NULL,
    [印刷方式] tinyint NOT NULL,
    [順序] int NULL,
    [前版數] int NOT NULL,
    [後版數] int NOT NULL,
    CONSTRAINT [PK_印刷方式] PRIMARY KEY ([序])
)
GO

CREATE TABLE [VPublic].[操作紀錄] (
    [序] int IDENTITY(1,1) NOT NULL,
    [使用者] int NULL,
    [電腦名稱] nvarchar(20) NULL,
    [登入時間] smalldatetime NOT NULL DEFAULT (getdate()),
    [登出時間] smalldatetime NULL,
    [備註] nvarchar(10) NULL,
    CONSTRAINT [PK_操作紀錄] PRIMARY KEY ([序])
)
GO

CREATE TABLE [VPublic].[權限內容] (
    [代號] int NOT NULL,
    [項目] nvarchar(8) NOT NULL,
    [權限] int NOT NULL,
    [序] int IDENTITY(1,1) NOT NULL,
    CONSTRAINT [PK_權限內容] PRIMARY KEY ([序])
)
GO

CREATE TABLE [VPublic].[權限等級] (
    [代號] int IDENTITY(1,1) NOT NULL,
    [等級] nvarchar(8) NOT NULL,
    [描述] nvarchar(30) NULL,
    [跨區] bit NOT NULL,
    CONSTRAINT [PK_權限等級] PRIMARY KEY ([代號])
)
GO

-- mappings differ, widest kept: 資料表: int/tinyint
-- mappings disagree on the kind of type, the one most mappings use is kept: 使用者: int/nvarchar(12) -> int
CREATE TABLE [VPublic].[異動紀錄] (
    [序] int IDENTITY(1,1) NOT NULL,
    [時間] smalldatetime NOT NULL,
    [使用者] int NULL,
    [電腦] nvarchar(20) NULL,
    [動作] tinyint NOT NULL,
    [摘要] xml NULL,
    [備註] nvarchar(30) NULL,
    [資料表] int NULL,
    [PkeyChar] nvarchar(16) NULL,
    [PKeyInt] int NULL,
    [主鍵值] nvarchar(12) NULL,
    CONSTRAINT [PK_異動紀錄] PRIMARY KEY ([序])
)
GO

-- mappings differ, widest kept: A公司代號: nvarchar(8)/varchar(8); A郵遞區號: nvarchar(10)/varchar(6); A公司地址: nvarchar(50)/nvarchar(60); C午休時間: smalldatetime/time; C午休結束: smalldatetime/time; D單一密碼: nvarchar(16)/varchar(16)
CREATE TABLE [VPublic].[系統參數] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [員工代號] varchar(8) NOT NULL DEFAULT (N''),
    [電腦名稱] nvarchar(20) NOT NULL DEFAULT (N''),
    [識別頁面] int NOT NULL DEFAULT ((0)),
    [參數] nvarchar(2048) NULL,
    [A公司代號] nvarchar(8) NULL,
    [A公司名稱] nvarchar(50) NOT NULL DEFAULT (N''),
    [A公司電話] nvarchar(20) NULL,
    [A傳真電話] nvarchar(20) NULL,
    [A郵遞區號] nvarchar(10) NULL,
    [A公司地址] nvarchar(60) NULL,
    [A電子信箱] nvarchar(50) NULL,
    [A公司網址] nvarchar(50) NULL,
    [B尺寸單位] int NOT NULL DEFAULT ((0)),
    [B營業稅率] decimal(4,2) NOT NULL DEFAULT ((0)),
    [B標準規格] nvarchar(20) NULL,
    [B變更單位] bit NOT NULL DEFAULT ((0)),
    [B裝訂紙類] bit NOT NULL DEFAULT ((0)),
    [B帳單前帳] bit NOT NULL DEFAULT ((0)),
    [B帳單備註] nvarchar(MAX) NULL,
    [B臨時牌價] nvarchar(8) NULL,
    [B圖檔路徑] nvarchar(120) NULL,
    [C基本數量] int NOT NULL DEFAULT ((0)),
    [C加工放損] int NOT NULL DEFAULT ((0)),
    [C單面放損] int NOT NULL DEFAULT ((0)),
    [C雙面放損] int NOT NULL DEFAULT ((0)),
    [C續放比率] decimal(3,2) NOT NULL DEFAULT ((0)),
    [C捨個位數] bit NOT NULL DEFAULT ((0)),
    [C午休時間] datetime NOT NULL DEFAULT (getdate()),
    [C午休結束] datetime NOT NULL DEFAULT (getdate()),
    [D啟用權限] int NOT NULL DEFAULT ((0)),
    [D隱藏功能] bit NOT NULL DEFAULT ((0)),
    [D單一密碼] nvarchar(16) NOT NULL DEFAULT (N''),
    [D密碼長度] int NOT NULL DEFAULT ((0)),
    [D密碼原則] bit NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_系統參數] PRIMARY KEY ([A公司名稱])
)
GO

CREATE TABLE [VPublic].[系統參數A] (
    [決算幣別] tinyint NOT NULL,
    [合版幣別] tinyint NOT NULL,
    [業務分組] bit NOT NULL,
    [免運費金額] int NOT NULL,
    [免運費大圖] int NOT NULL,
    [待開資料夾] nvarchar(250) NULL,
    [已開資料夾] nvarchar(250) NULL,
    [問題資料夾] nvarchar(250) NULL,
    [待開Excel資料夾] nvarchar(250) NULL,
    [已開Excel資料夾] nvarchar(250) NULL,
    [檔案客戶代號] nvarchar(8) NULL,
    [產品自定1] nvarchar(8) NULL,
    [產品自定2] nvarchar(8) NULL,
    [產品自定3] nvarchar(8) NULL,
    [產品自定4] nvarchar(8) NULL,
    [產品自定5] nvarchar(8) NULL,
    [產品自定6] nvarchar(8) NULL,
    [產品自定7] nvarchar(8) NULL,
    [產品自定8] nvarchar(8) NULL,
    [產品自定9] nvarchar(8) NULL,
    [合版倍率2] smallmoney NOT NULL,
    [合版倍率3] smallmoney NOT NULL,
    [合版倍率4] smallmoney NOT NULL,
    [合版倍率5] smallmoney NOT NULL,
    [合版倍率6] smallmoney NOT NULL,
    [採購備註] nvarchar(MAX) NULL,
    [估價備註] nvarchar(MAX) NULL,
    [公版URL] nvarchar(250) NULL,
    CONSTRAINT [PK_系統參數A] PRIMARY KEY ([決算幣別])
)
GO

CREATE TABLE [VPublic].[系統設定] (
    [序號] int NOT NULL,
    [資料] nvarchar(2048) NOT NULL DEFAULT (N''),
    [相片] varbinary(MAX) NULL,
    CONSTRAINT [PK_系統設定] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [VPublic].[系統設定2] (
    [序號] int NOT NULL,
    [使用者] int NOT NULL,
    [資料] nvarchar(2048) NOT NULL,
    CONSTRAINT [PK_系統設定2] PRIMARY KEY ([序號])
)
GO

CREATE TABLE [VPublic].[預設項目] (
    [序] int IDENTITY(1,1) NOT NULL,
    [欄位名稱] nvarchar(8) NULL,
    [欄位資料] nvarchar(200) NULL,
    [順序] int NULL,
    CONSTRAINT [PK_預設項目] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot薪資_年度] (
    [年度] nchar(4) NOT NULL,
    [月份] nchar(7) NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [基本薪資] int NULL,
    [全勤獎金] int NULL,
    [總津貼] int NULL,
    [總加班費] int NULL,
    [應領金額] int NULL,
    [應扣金額] int NULL,
    [實領金額] int NULL,
    [公司負擔] int NULL,
    [個人負擔] int NULL,
    [退休金] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot薪資_年結] (
    [年度] nchar(4) NOT NULL,
    [基本薪資] int NULL,
    [全勤獎金] int NULL,
    [總津貼] int NULL,
    [總加班費] int NULL,
    [應領金額] int NULL,
    [應扣金額] int NULL,
    [實領金額] int NULL,
    [公司負擔] int NULL,
    [個人負擔] int NULL,
    [退休金] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot薪資_月結] (
    [年度] nchar(4) NOT NULL,
    [月份] nchar(7) NOT NULL,
    [基本薪資] int NULL,
    [全勤獎金] int NULL,
    [總津貼] int NULL,
    [總加班費] int NULL,
    [應領金額] int NULL,
    [應扣金額] int NULL,
    [實領金額] int NULL,
    [公司負擔] int NULL,
    [退休金] int NULL,
    [勞保個人] int NULL,
    [勞保公司] int NULL,
    [健保個人] int NULL,
    [健保公司] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot薪資_月結部門] (
    [月份] nchar(7) NOT NULL,
    [部門別] nvarchar(50) NULL,
    [基本薪資] int NULL,
    [全勤獎金] int NULL,
    [總津貼] int NULL,
    [總加班費] int NULL,
    [應領金額] int NULL,
    [應扣金額] int NULL,
    [實領金額] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot請假_年度] (
    [年度] varchar(7) NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [請假別] nvarchar(10) NOT NULL,
    [分鐘數] int NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[Tot請假_月份] (
    [年度] varchar(7) NULL,
    [月份] char(7) NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [請假別] nvarchar(10) NOT NULL,
    [分鐘數] int NULL,
    [筆數] int NULL
)
GO

CREATE TABLE [Wag].[W01薪資設定] (
    [X01序號] int NOT NULL,
    [雇主] bit NOT NULL,
    [勞保投保日期] date NOT NULL,
    [勞保退保日期] date NULL,
    [勞保投保金額] int NOT NULL,
    [職災保險費率] smallmoney NOT NULL,
    [健保投保日期] date NULL,
    [健保退保日期] date NULL,
    [健保投保金額] int NOT NULL,
    [健保眷口數] int NOT NULL,
    [銀行名稱] nvarchar(50) NULL,
    [銀行帳號] nvarchar(50) NULL,
    [部門別] nvarchar(50) NULL,
    [計薪別] tinyint NOT NULL,
    [薪資金] int NOT NULL,
    [津貼1] int NOT NULL,
    [津貼2] int NOT NULL,
    [津貼3] int NOT NULL,
    [津貼4] int NOT NULL,
    [津貼5] int NOT NULL,
    [津貼6] int NOT NULL,
    [津貼7] int NOT NULL,
    [津貼8] int NOT NULL,
    [扣所得稅] int NOT NULL,
    [扣借支] int NOT NULL,
    [扣勞保費] int NOT NULL,
    [扣健保費] int NOT NULL,
    [扣繳5] int NOT NULL,
    [扣繳6] int NOT NULL,
    [扣繳7] int NOT NULL,
    [扣繳8] int NOT NULL,
    [備註] nvarchar(200) NULL,
    [勞保自提退休金] int NOT NULL,
    [已退休] bit NOT NULL,
    [加時費] int NOT NULL,
    [扣薪每日] money NOT NULL,
    [津貼5C] nvarchar(10) NOT NULL,
    [津貼6C] nvarchar(10) NOT NULL,
    [津貼7C] nvarchar(10) NOT NULL,
    [津貼8C] nvarchar(10) NOT NULL,
    [扣繳5C] nvarchar(10) NOT NULL,
    [扣繳6C] nvarchar(10) NOT NULL,
    [扣繳7C] nvarchar(10) NOT NULL,
    [扣繳8C] nvarchar(10) NOT NULL,
    [年資算法] int NOT NULL,
    CONSTRAINT [PK_W01薪資設定] PRIMARY KEY ([X01序號])
)
GO

CREATE TABLE [Wag].[W02調薪記錄] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [調薪日期] date NOT NULL,
    [調薪備註] nvarchar(200) NULL,
    CONSTRAINT [PK_W02調薪記錄] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W03請假別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [請假別] nvarchar(10) NOT NULL,
    [給薪比率] int NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_W03請假別] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W04班別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [班別] nvarchar(10) NULL,
    [上班時間] time NOT NULL,
    [下班時間] time NOT NULL,
    [下班1] time NOT NULL,
    [上班2] time NOT NULL,
    [下班2] time NOT NULL,
    [上班3] time NOT NULL,
    [午休分鐘數] int NOT NULL,
    [加班時段1起點] time NOT NULL,
    [加班時段2起點] time NOT NULL,
    [停用] bit NOT NULL,
    [啟用中午刷卡] bit NOT NULL,
    [加班時段1倍率] smallmoney NOT NULL,
    [加班時段2倍率] smallmoney NOT NULL,
    CONSTRAINT [PK_W04班別] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W04班別週] (
    [序] int IDENTITY(1,1) NOT NULL,
    [週班別] nvarchar(20) NULL,
    [週0上班時間] time NOT NULL,
    [週0下班時間] time NOT NULL,
    [週0中間休息分鐘數] int NOT NULL,
    [週0時數] smallmoney NOT NULL,
    [週0加班時段1起點] time NOT NULL,
    [週0加班時段1倍率] smallmoney NOT NULL,
    [週0加班時段2起點] time NOT NULL,
    [週0加班時段2倍率] smallmoney NOT NULL,
    [週0工作日] bit NOT NULL,
    [週1上班時間] time NOT NULL,
    [週1下班時間] time NOT NULL,
    [週1中間休息分鐘數] int NOT NULL,
    [週1時數] smallmoney NOT NULL,
    [週1加班時段1起點] time NOT NULL,
    [週1加班時段1倍率] smallmoney NOT NULL,
    [週1加班時段2起點] time NOT NULL,
    [週1加班時段2倍率] smallmoney NOT NULL,
    [週1工作日] bit NOT NULL,
    [週2上班時間] time NOT NULL,
    [週2下班時間] time NOT NULL,
    [週2中間休息分鐘數] int NOT NULL,
    [週2時數] smallmoney NOT NULL,
    [週2加班時段1起點] time NOT NULL,
    [週2加班時段1倍率] smallmoney NOT NULL,
    [週2加班時段2起點] time NOT NULL,
    [週2加班時段2倍率] smallmoney NOT NULL,
    [週2工作日] bit NOT NULL,
    [週3上班時間] time NOT NULL,
    [週3下班時間] time NOT NULL,
    [週3中間休息分鐘數] int NOT NULL,
    [週3時數] smallmoney NOT NULL,
    [週3加班時段1起點] time NOT NULL,
    [週3加班時段1倍率] smallmoney NOT NULL,
    [週3加班時段2起點] time NOT NULL,
    [週3加班時段2倍率] smallmoney NOT NULL,
    [週3工作日] bit NOT NULL,
    [週4上班時間] time NOT NULL,
    [週4下班時間] time NOT NULL,
    [週4中間休息分鐘數] int NOT NULL,
    [週4時數] smallmoney NOT NULL,
    [週4加班時段1起點] time NOT NULL,
    [週4加班時段1倍率] smallmoney NOT NULL,
    [週4加班時段2起點] time NOT NULL,
    [週4加班時段2倍率] smallmoney NOT NULL,
    [週4工作日] bit NOT NULL,
    [週5上班時間] time NOT NULL,
    [週5下班時間] time NOT NULL,
    [週5中間休息分鐘數] int NOT NULL,
    [週5時數] smallmoney NOT NULL,
    [週5加班時段1起點] time NOT NULL,
    [週5加班時段1倍率] smallmoney NOT NULL,
    [週5加班時段2起點] time NOT NULL,
    [週5加班時段2倍率] smallmoney NOT NULL,
    [週5工作日] bit NOT NULL,
    [週6上班時間] time NOT NULL,
    [週6下班時間] time NOT NULL,
    [週6中間休息分鐘數] int NOT NULL,
    [週6時數] smallmoney NOT NULL,
    [週6加班時段1起點] time NOT NULL,
    [週6加班時段1倍率] smallmoney NOT NULL,
    [週6加班時段2起點] time NOT NULL,
    [週6加班時段2倍率] smallmoney NOT NULL,
    [週6工作日] bit NOT NULL,
    [週時數] smallmoney NOT NULL,
    [停用] bit NOT NULL,
    CONSTRAINT [PK_W04班別週] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W05特休假] (
    [序] int IDENTITY(1,1) NOT NULL,
    [滿年] money NOT NULL,
    [日數] int NOT NULL,
    CONSTRAINT [PK_W05特休假] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W06特休年度] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [特休開始] date NULL,
    [特休結束] date NULL,
    [特休分鐘數] int NOT NULL,
    [年度] int NOT NULL,
    CONSTRAINT [PK_W06特休年度] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W07發卡] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [卡片號碼] char(10) NOT NULL,
    [發卡日期] date NOT NULL,
    [回收日期] date NULL,
    CONSTRAINT [PK_W07發卡] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W07發卡V] (
    [序] int NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [卡片號碼] char(10) NOT NULL,
    [發卡日期] date NOT NULL,
    [回收日期] date NULL
)
GO

CREATE TABLE [Wag].[W08指定上班] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [起始日期] date NOT NULL,
    [W04序號] int NOT NULL,
    [W04序號週] int NOT NULL,
    CONSTRAINT [PK_W08指定上班] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W08指定上班V] (
    [W08序號] int NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [起始日期] date NOT NULL,
    [W04序號] int NOT NULL,
    [班別] nvarchar(10) NULL,
    [上班時間] time NOT NULL,
    [下班時間] time NOT NULL,
    [下班1] time NOT NULL,
    [上班2] time NOT NULL,
    [下班2] time NOT NULL,
    [上班3] time NOT NULL,
    [午休分鐘數] int NOT NULL,
    [加班時段1起點] time NOT NULL,
    [加班時段2起點] time NOT NULL,
    [停用] bit NOT NULL,
    [啟用中午刷卡] bit NOT NULL,
    [加班時段1倍率] smallmoney NOT NULL,
    [加班時段2倍率] smallmoney NOT NULL,
    [離職日期] smalldatetime NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W08指定上班週V] (
    [W08序號] int NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [起始日期] date NOT NULL,
    [W04序號週] int NOT NULL,
    [週班別] nvarchar(20) NULL,
    [週0上班時間] time NOT NULL,
    [週0下班時間] time NOT NULL,
    [週0中間休息分鐘數] int NOT NULL,
    [週0時數] smallmoney NOT NULL,
    [週0加班時段1起點] time NOT NULL,
    [週0加班時段1倍率] smallmoney NOT NULL,
    [週0加班時段2起點] time NOT NULL,
    [週0加班時段2倍率] smallmoney NOT NULL,
    [週0工作日] bit NOT NULL,
    [週1上班時間] time NOT NULL,
    [週1下班時間] time NOT NULL,
    [週1中間休息分鐘數] int NOT NULL,
    [週1時數] smallmoney NOT NULL,
    [週1加班時段1起點] time NOT NULL,
    [週1加班時段1倍率] smallmoney NOT NULL,
    [週1加班時段2起點] time NOT NULL,
    [週1加班時段2倍率] smallmoney NOT NULL,
    [週1工作日] bit NOT NULL,
    [週2上班時間] time NOT NULL,
    [週2下班時間] time NOT NULL,
    [週2中間休息分鐘數] int NOT NULL,
    [週2時數] smallmoney NOT NULL,
    [週2加班時段1起點] time NOT NULL,
    [週2加班時段1倍率] smallmoney NOT NULL,
    [週2加班時段2起點] time NOT NULL,
    [週2加班時段2倍率] smallmoney NOT NULL,
    [週2工作日] bit NOT NULL,
    [週3上班時間] time NOT NULL,
    [週3下班時間] time NOT NULL,
    [週3中間休息分鐘數] int NOT NULL,
    [週3時數] smallmoney NOT NULL,
    [週3加班時段1起點] time NOT NULL,
    [週3加班時段1倍率] smallmoney NOT NULL,
    [週3加班時段2起點] time NOT NULL,
    [週3加班時段2倍率] smallmoney NOT NULL,
    [週3工作日] bit NOT NULL,
    [週4上班時間] time NOT NULL,
    [週4下班時間] time NOT NULL,
    [週4中間休息分鐘數] int NOT NULL,
    [週4時數] smallmoney NOT NULL,
    [週4加班時段1起點] time NOT NULL,
    [週4加班時段1倍率] smallmoney NOT NULL,
    [週4加班時段2起點] time NOT NULL,
    [週4加班時段2倍率] smallmoney NOT NULL,
    [週4工作日] bit NOT NULL,
    [週5上班時間] time NOT NULL,
    [週5下班時間] time NOT NULL,
    [週5中間休息分鐘數] int NOT NULL,
    [週5時數] smallmoney NOT NULL,
    [週5加班時段1起點] time NOT NULL,
    [週5加班時段1倍率] smallmoney NOT NULL,
    [週5加班時段2起點] time NOT NULL,
    [週5加班時段2倍率] smallmoney NOT NULL,
    [週5工作日] bit NOT NULL,
    [週6上班時間] time NOT NULL,
    [週6下班時間] time NOT NULL,
    [週6中間休息分鐘數] int NOT NULL,
    [週6時數] smallmoney NOT NULL,
    [週6加班時段1起點] time NOT NULL,
    [週6加班時段1倍率] smallmoney NOT NULL,
    [週6加班時段2起點] time NOT NULL,
    [週6加班時段2倍率] smallmoney NOT NULL,
    [週6工作日] bit NOT NULL,
    [週時數] smallmoney NOT NULL,
    [停用] bit NOT NULL,
    [離職日期] smalldatetime NULL
)
GO

CREATE TABLE [Wag].[W09其他項目] (
    [序] int IDENTITY(1,1) NOT NULL,
    [項目名稱] nvarchar(10) NULL,
    [項目政策] tinyint NOT NULL,
    [項目單價] int NOT NULL,
    [加項] bit NOT NULL,
    [順序] int NULL,
    CONSTRAINT [PK_W09其他項目] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W11薪資明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [年度] nchar(4) NOT NULL,
    [月份] nchar(7) NOT NULL,
    [發薪別] nvarchar(10) NOT NULL,
    [雇主] bit NOT NULL,
    [勞保投保金額] int NOT NULL,
    [勞保提撥退休金] int NOT NULL,
    [勞保自提退休金] int NOT NULL,
    [勞保普通費率] smallmoney NOT NULL,
    [勞保普通個人負擔] int NOT NULL,
    [勞保普通公司負擔] int NOT NULL,
    [勞退提撥比率] smallmoney NOT NULL,
    [就業保險費率] smallmoney NOT NULL,
    [就業保險個人負擔] int NOT NULL,
    [就業保險公司負擔] int NOT NULL,
    [職災保險費率] smallmoney NOT NULL,
    [職災公司負擔] int NOT NULL,
    [健保投保金額] int NOT NULL,
    [健保費率] smallmoney NOT NULL,
    [健保平均眷口數] smallmoney NOT NULL,
    [健保眷口數] int NOT NULL,
    [健保費個人負擔] int NOT NULL,
    [健保費公司負擔] int NOT NULL,
    [銀行名稱] nvarchar(50) NULL,
    [銀行帳號] nvarchar(50) NULL,
    [部門別] nvarchar(50) NULL,
    [計薪別] tinyint NOT NULL,
    [薪資金] int NOT NULL,
    [津貼1] int NOT NULL,
    [津貼2] int NOT NULL,
    [津貼3] int NOT NULL,
    [津貼4] int NOT NULL,
    [津貼5] int NOT NULL,
    [津貼6] int NOT NULL,
    [津貼7] int NOT NULL,
    [津貼8] int NOT NULL,
    [扣所得稅] int NOT NULL,
    [扣借支] int NOT NULL,
    [扣勞保費] int NOT NULL,
    [扣健保費] int NOT NULL,
    [扣繳5] int NOT NULL,
    [扣繳6] int NOT NULL,
    [扣繳7] int NOT NULL,
    [扣繳8] int NOT NULL,
    [加班費率1] smallmoney NOT NULL,
    [加班費率2] smallmoney NOT NULL,
    [加班費率3] smallmoney NOT NULL,
    [加班分鐘數1] int NOT NULL,
    [加班分鐘數2] int NOT NULL,
    [加班分鐘數3] int NOT NULL,
    [請假扣薪分鐘數] int NOT NULL,
    [請假半薪分鐘數] int NOT NULL,
    [請假給薪分鐘數] int NOT NULL,
    [遲到分鐘數] int NOT NULL,
    [早退分鐘數] int NOT NULL,
    [出勤分鐘數] int NOT NULL,
    [基本薪資] int NOT NULL,
    [全勤獎金] int NOT NULL,
    [總津貼] int NOT NULL,
    [總加班費] int NOT NULL,
    [扣請假] int NOT NULL,
    [扣遲到] int NOT NULL,
    [扣早退] int NOT NULL,
    [應領金額] int NOT NULL,
    [應扣金額] int NOT NULL,
    [實領金額] int NOT NULL,
    [公司負擔金額] int NOT NULL,
    [出勤日時數] money NOT NULL,
    [已退休] bit NOT NULL,
    [加時費] int NOT NULL,
    [扣薪每日] money NOT NULL,
    [津貼1C] nvarchar(10) NOT NULL,
    [津貼2C] nvarchar(10) NOT NULL,
    [津貼3C] nvarchar(10) NOT NULL,
    [津貼4C] nvarchar(10) NOT NULL,
    [津貼5A] smallmoney NOT NULL,
    [津貼5B] smallmoney NOT NULL,
    [津貼5C] nvarchar(10) NOT NULL,
    [津貼6A] smallmoney NOT NULL,
    [津貼6B] smallmoney NOT NULL,
    [津貼6C] nvarchar(10) NOT NULL,
    [津貼7A] smallmoney NOT NULL,
    [津貼7B] smallmoney NOT NULL,
    [津貼7C] nvarchar(10) NOT NULL,
    [津貼8A] smallmoney NOT NULL,
    [津貼8B] smallmoney NOT NULL,
    [津貼8C] nvarchar(10) NOT NULL,
    [扣繳5A] smallmoney NOT NULL,
    [扣繳5B] smallmoney NOT NULL,
    [扣繳5C] nvarchar(10) NOT NULL,
    [扣繳6A] smallmoney NOT NULL,
    [扣繳6B] smallmoney NOT NULL,
    [扣繳6C] nvarchar(10) NOT NULL,
    [扣繳7A] smallmoney NOT NULL,
    [扣繳7B] smallmoney NOT NULL,
    [扣繳7C] nvarchar(10) NOT NULL,
    [扣繳8A] smallmoney NOT NULL,
    [扣繳8B] smallmoney NOT NULL,
    [扣繳8C] nvarchar(10) NOT NULL,
    [曠職分鐘數] int NOT NULL,
    [曠職日期] nvarchar(20) NULL,
    CONSTRAINT [PK_W11薪資明細] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Wag].[W12請假明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [請假別] nvarchar(10) NOT NULL,
    [起始日期時間] smalldatetime NOT NULL,
    [終止日期時間] smalldatetime NOT NULL,
    [分鐘數] int NOT NULL,
    [事由] nvarchar(50) NULL,
    [簽核人員] int NOT NULL,
    [簽核時間] smalldatetime NULL,
    [天數] int NOT NULL,
    CONSTRAINT [PK_W12請假明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W12請假明細V] (
    [W12序號] int NOT NULL,
    [年度] varchar(8) NULL,
    [月份] varchar(10) NULL,
    [日期] char(10) NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(6) NULL,
    [到職日期] smalldatetime NOT NULL,
    [請假別] nvarchar(10) NOT NULL,
    [給薪比率] int NOT NULL,
    [起始日期時間] smalldatetime NOT NULL,
    [終止日期時間] smalldatetime NOT NULL,
    [分鐘數] int NOT NULL,
    [事由] nvarchar(50) NULL,
    [簽核人員] int NOT NULL,
    [簽核時間] smalldatetime NULL,
    [天數] int NOT NULL
)
GO

CREATE TABLE [Wag].[W13刷卡明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [W04序號] int NOT NULL,
    [W04序號週] int NOT NULL,
    [W07序號] int NOT NULL,
    [日期時間1] smalldatetime NOT NULL,
    [下班1] smalldatetime NULL,
    [上班2] smalldatetime NULL,
    [下班2] smalldatetime NULL,
    [上班3] smalldatetime NULL,
    [日期時間3] smalldatetime NULL,
    [外出1] smalldatetime NULL,
    [回來1] smalldatetime NULL,
    [外出2] smalldatetime NULL,
    [回來2] smalldatetime NULL,
    [加班分鐘數1] int NOT NULL,
    [加班分鐘數2] int NOT NULL,
    [請假扣薪分鐘數] int NOT NULL,
    [請假半薪分鐘數] int NOT NULL,
    [請假給薪分鐘數] int NOT NULL,
    [遲到分鐘數] int NOT NULL,
    [早退分鐘數] int NOT NULL,
    [出勤分鐘數] int NOT NULL,
    [曠職分鐘數] int NOT NULL,
    CONSTRAINT [PK_W13刷卡明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W13刷卡明細V] (
    [W13序號] int NOT NULL,
    [W04序號] int NOT NULL,
    [W07序號] int NOT NULL,
    [年度] varchar(7) NULL,
    [月份] char(7) NULL,
    [日期] char(10) NULL,
    [星期] int NULL,
    [日期時間1] smalldatetime NOT NULL,
    [下班1] smalldatetime NULL,
    [上班2] smalldatetime NULL,
    [下班2] smalldatetime NULL,
    [上班3] smalldatetime NULL,
    [日期時間3] smalldatetime NULL,
    [外出1] smalldatetime NULL,
    [回來1] smalldatetime NULL,
    [外出2] smalldatetime NULL,
    [回來2] smalldatetime NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [卡片號碼] char(10) NOT NULL,
    [發卡日期] date NOT NULL,
    [回收日期] date NULL,
    [班別] nvarchar(10) NULL,
    [上班時間] time NOT NULL,
    [下班時間] time NOT NULL,
    [午休分鐘數] int NOT NULL,
    [加班時段1起點] time NOT NULL,
    [加班時段2起點] time NOT NULL,
    [加班分鐘數1] int NOT NULL,
    [加班分鐘數2] int NOT NULL,
    [請假扣薪分鐘數] int NOT NULL,
    [請假半薪分鐘數] int NOT NULL,
    [請假給薪分鐘數] int NOT NULL,
    [遲到分鐘數] int NOT NULL,
    [早退分鐘數] int NOT NULL,
    [出勤分鐘數] int NOT NULL,
    [曠職分鐘數] int NOT NULL
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W13刷卡明細週V] (
    [W13序號] int NOT NULL,
    [W04序號週] int NOT NULL,
    [W07序號] int NOT NULL,
    [年度] varchar(7) NULL,
    [月份] char(7) NULL,
    [日期] char(10) NULL,
    [星期] int NULL,
    [日期時間1] smalldatetime NOT NULL,
    [下班1] smalldatetime NULL,
    [上班2] smalldatetime NULL,
    [下班2] smalldatetime NULL,
    [上班3] smalldatetime NULL,
    [日期時間3] smalldatetime NULL,
    [外出1] smalldatetime NULL,
    [回來1] smalldatetime NULL,
    [外出2] smalldatetime NULL,
    [回來2] smalldatetime NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [卡片號碼] char(10) NOT NULL,
    [發卡日期] date NOT NULL,
    [回收日期] date NULL,
    [週班別] nvarchar(20) NULL,
    [週0上班時間] time NOT NULL,
    [週0下班時間] time NOT NULL,
    [週0中間休息分鐘數] int NOT NULL,
    [週0時數] smallmoney NOT NULL,
    [週0加班時段1起點] time NOT NULL,
    [週0加班時段1倍率] smallmoney NOT NULL,
    [週0加班時段2起點] time NOT NULL,
    [週0加班時段2倍率] smallmoney NOT NULL,
    [週0工作日] bit NOT NULL,
    [週1上班時間] time NOT NULL,
    [週1下班時間] time NOT NULL,
    [週1中間休息分鐘數] int NOT NULL,
    [週1時數] smallmoney NOT NULL,
    [週1加班時段1起點] time NOT NULL,
    [週1加班時段1倍率] smallmoney NOT NULL,
    [週1加班時段2起點] time NOT NULL,
    [週1加班時段2倍率] smallmoney NOT NULL,
    [週1工作日] bit NOT NULL,
    [週2上班時間] time NOT NULL,
    [週2下班時間] time NOT NULL,
    [週2中間休息分鐘數] int NOT NULL,
    [週2時數] smallmoney NOT NULL,
    [週2加班時段1起點] time NOT NULL,
    [週2加班時段1倍率] smallmoney NOT NULL,
    [週2加班時段2起點] time NOT NULL,
    [週2加班時段2倍率] smallmoney NOT NULL,
    [週2工作日] bit NOT NULL,
    [週3上班時間] time NOT NULL,
    [週3下班時間] time NOT NULL,
    [週3中間休息分鐘數] int NOT NULL,
    [週3時數] smallmoney NOT NULL,
    [週3加班時段1起點] time NOT NULL,
    [週3加班時段1倍率] smallmoney NOT NULL,
    [週3加班時段2起點] time NOT NULL,
    [週3加班時段2倍率] smallmoney NOT NULL,
    [週3工作日] bit NOT NULL,
    [週4上班時間] time NOT NULL,
    [週4下班時間] time NOT NULL,
    [週4中間休息分鐘數] int NOT NULL,
    [週4時數] smallmoney NOT NULL,
    [週4加班時段1起點] time NOT NULL,
    [週4加班時段1倍率] smallmoney NOT NULL,
    [週4加班時段2起點] time NOT NULL,
    [週4加班時段2倍率] smallmoney NOT NULL,
    [週4工作日] bit NOT NULL,
    [週5上班時間] time NOT NULL,
    [週5下班時間] time NOT NULL,
    [週5中間休息分鐘數] int NOT NULL,
    [週5時數] smallmoney NOT NULL,
    [週5加班時段1起點] time NOT NULL,
    [週5加班時段1倍率] smallmoney NOT NULL,
    [週5加班時段2起點] time NOT NULL,
    [週5加班時段2倍率] smallmoney NOT NULL,
    [週5工作日] bit NOT NULL,
    [週6上班時間] time NOT NULL,
    [週6下班時間] time NOT NULL,
    [週6中間休息分鐘數] int NOT NULL,
    [週6時數] smallmoney NOT NULL,
    [週6加班時段1起點] time NOT NULL,
    [週6加班時段1倍率] smallmoney NOT NULL,
    [週6加班時段2起點] time NOT NULL,
    [週6加班時段2倍率] smallmoney NOT NULL,
    [週6工作日] bit NOT NULL,
    [週時數] smallmoney NOT NULL,
    [停用] bit NOT NULL,
    [加班分鐘數1] int NOT NULL,
    [加班分鐘數2] int NOT NULL,
    [請假扣薪分鐘數] int NOT NULL,
    [請假半薪分鐘數] int NOT NULL,
    [請假給薪分鐘數] int NOT NULL,
    [遲到分鐘數] int NOT NULL,
    [早退分鐘數] int NOT NULL,
    [出勤分鐘數] int NOT NULL,
    [曠職分鐘數] int NOT NULL
)
GO

CREATE TABLE [Wag].[W14調班明細] (
    [序] int IDENTITY(1,1) NOT NULL,
    [X01序號] int NOT NULL,
    [來源日期] date NOT NULL,
    [目標日期] date NOT NULL,
    [上班時間] time NOT NULL,
    [下班時間] time NOT NULL,
    [中間休息分鐘數] int NOT NULL,
    [時數] smallmoney NOT NULL,
    [加班時段1起點] time NOT NULL,
    [加班時段1倍率] smallmoney NOT NULL,
    [加班時段2起點] time NOT NULL,
    [加班時段2倍率] smallmoney NOT NULL,
    CONSTRAINT [PK_W14調班明細] PRIMARY KEY ([序])
)
GO

-- view in the real database; its definition is not in the code, so it stands here as a table with the mapped columns
CREATE TABLE [Wag].[W14調班明細V] (
    [W14序號] int NOT NULL,
    [X01序號] int NOT NULL,
    [代號] nvarchar(8) NOT NULL,
    [姓名] nvarchar(12) NULL,
    [部門] nvarchar(50) NULL,
    [來源日期] date NOT NULL,
    [目標日期] date NOT NULL,
    [上班時間] time NOT NULL,
    [下班時間] time NOT NULL,
    [中間休息分鐘數] int NOT NULL,
    [時數] smallmoney NOT NULL,
    [加班時段1起點] time NOT NULL,
    [加班時段1倍率] smallmoney NOT NULL,
    [加班時段2起點] time NOT NULL,
    [加班時段2倍率] smallmoney NOT NULL
)
GO


-- ===== Tables named only in SQL text (TableAdapters, ExecuteQuery/ExecuteCommand, SqlCommand) =====

-- Gang-run product tree of OK (dbo). In SQL Server [階層] is a hierarchyid; here it holds its text form
-- ('/', '/1/', '/1/3/'), [父階層] the text form of the parent node (NULL at the root).
CREATE TABLE [dbo].[PP印品分類] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [項目] nvarchar(30) NOT NULL,
    [資料型態] tinyint NOT NULL DEFAULT ((0)),
    [停用] bit NOT NULL DEFAULT ((0)),
    [階層] nvarchar(400) NOT NULL,
    [父階層] nvarchar(400) NULL,
    [Order] int NULL,
    CONSTRAINT [PK_PP印品分類] PRIMARY KEY ([序號])
)
GO

-- permission levels (OK Ds人事 ta權限等級)
CREATE TABLE [dbo].[Z01權限等級] (
    [代號] int IDENTITY(1,1) NOT NULL,
    [等級] nvarchar(20) NOT NULL,
    [描述] nvarchar(100) NULL,
    CONSTRAINT [PK_Z01權限等級] PRIMARY KEY ([代號])
)
GO

-- permission contents (OK Ds人事 ta權限內容)
CREATE TABLE [dbo].[Z02權限內容] (
    [代號] int NOT NULL,
    [項目] nvarchar(50) NOT NULL,
    [權限] int NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_Z02權限內容] PRIMARY KEY ([代號], [項目])
)
GO

-- counted per customer/vendor before a delete (frm.A1 DC12/DC13 Take_訂單筆數)
CREATE TABLE [dbo].[D1案件總簿] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NULL,
    CONSTRAINT [PK_D1案件總簿] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Box].[T16紙箱料號] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NULL,
    CONSTRAINT [PK_T16紙箱料號] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Box].[T31訂單資料] (
    [序] int IDENTITY(1,1) NOT NULL,
    [客戶代號] varchar(8) NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_T31訂單資料] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Box].[T33製造流程] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_T33製造流程] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Stock].[材料進貨] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_材料進貨] PRIMARY KEY ([序])
)
GO

CREATE TABLE [Stock].[紙張採購] (
    [序] int IDENTITY(1,1) NOT NULL,
    [廠商代號] varchar(8) NULL,
    CONSTRAINT [PK_紙張採購] PRIMARY KEY ([序])
)
GO

-- quantity price list of a gang-run product (OK Ds合版價目.PA3價格): per quantity step, 16 price grades for [Pa] one side / [Pb] two sides / [Pc] base price. Table name not in the code (its TableAdapter is missing); named here.
CREATE TABLE [dbo].[PA3合版價格] (
    [PP序號] int NOT NULL,
    [數量] int NOT NULL,
    [Pa1] money NULL,
    [Pa2] money NULL,
    [Pa3] money NULL,
    [Pa4] money NULL,
    [Pa5] money NULL,
    [Pa6] money NULL,
    [Pa7] money NULL,
    [Pa8] money NULL,
    [Pa9] money NULL,
    [Pa10] money NULL,
    [Pa11] money NULL,
    [Pa12] money NULL,
    [Pa13] money NULL,
    [Pa14] money NULL,
    [Pa15] money NULL,
    [Pa16] money NULL,
    [Pb1] money NULL,
    [Pb2] money NULL,
    [Pb3] money NULL,
    [Pb4] money NULL,
    [Pb5] money NULL,
    [Pb6] money NULL,
    [Pb7] money NULL,
    [Pb8] money NULL,
    [Pb9] money NULL,
    [Pb10] money NULL,
    [Pb11] money NULL,
    [Pb12] money NULL,
    [Pb13] money NULL,
    [Pb14] money NULL,
    [Pb15] money NULL,
    [Pb16] money NULL,
    [Pc1] money NULL,
    [Pc2] money NULL,
    [Pc3] money NULL,
    [Pc4] money NULL,
    [Pc5] money NULL,
    [Pc6] money NULL,
    [Pc7] money NULL,
    [Pc8] money NULL,
    [Pc9] money NULL,
    [Pc10] money NULL,
    [Pc11] money NULL,
    [Pc12] money NULL,
    [Pc13] money NULL,
    [Pc14] money NULL,
    [Pc15] money NULL,
    [Pc16] money NULL,
    [P1] nvarchar(400) NULL,
    [P1A] nvarchar(400) NULL,
    [P2] nvarchar(400) NULL,
    [P2A] nvarchar(400) NULL,
    [P3] nvarchar(400) NULL,
    [P3A] nvarchar(400) NULL,
    CONSTRAINT [PK_PA3合版價格] PRIMARY KEY ([PP序號], [數量])
)
GO

-- area price list of a gang-run product (OK Ds合版價目.PA4價格, PricePA4): per quantity step, 16 grades of [Pa] unit price / [Pb] base price / [Pc] total base price. Table name not in the code (its TableAdapter is missing); named here.
CREATE TABLE [dbo].[PA4面積價格] (
    [PP序號] int NOT NULL,
    [數量] int NOT NULL,
    [Pa1] money NULL,
    [Pa2] money NULL,
    [Pa3] money NULL,
    [Pa4] money NULL,
    [Pa5] money NULL,
    [Pa6] money NULL,
    [Pa7] money NULL,
    [Pa8] money NULL,
    [Pa9] money NULL,
    [Pa10] money NULL,
    [Pa11] money NULL,
    [Pa12] money NULL,
    [Pa13] money NULL,
    [Pa14] money NULL,
    [Pa15] money NULL,
    [Pa16] money NULL,
    [Pb1] money NULL,
    [Pb2] money NULL,
    [Pb3] money NULL,
    [Pb4] money NULL,
    [Pb5] money NULL,
    [Pb6] money NULL,
    [Pb7] money NULL,
    [Pb8] money NULL,
    [Pb9] money NULL,
    [Pb10] money NULL,
    [Pb11] money NULL,
    [Pb12] money NULL,
    [Pb13] money NULL,
    [Pb14] money NULL,
    [Pb15] money NULL,
    [Pb16] money NULL,
    [Pc1] money NULL,
    [Pc2] money NULL,
    [Pc3] money NULL,
    [Pc4] money NULL,
    [Pc5] money NULL,
    [Pc6] money NULL,
    [Pc7] money NULL,
    [Pc8] money NULL,
    [Pc9] money NULL,
    [Pc10] money NULL,
    [Pc11] money NULL,
    [Pc12] money NULL,
    [Pc13] money NULL,
    [Pc14] money NULL,
    [Pc15] money NULL,
    [Pc16] money NULL,
    [P1] nvarchar(400) NULL,
    [P1A] nvarchar(400) NULL,
    [P2] nvarchar(400) NULL,
    [P2A] nvarchar(400) NULL,
    [P3] nvarchar(400) NULL,
    [P3A] nvarchar(400) NULL,
    CONSTRAINT [PK_PA4面積價格] PRIMARY KEY ([PP序號], [數量])
)
GO


-- step discounts per cost item and list-price grade (OK Ds價目 ta科目折數)
CREATE TABLE [dbo].[BYB科目折數] (
    [製程序號] int NOT NULL,
    [牌價等級] nvarchar(8) NOT NULL,
    [起始數量] decimal(14,4) NOT NULL,
    [折數] decimal(5,2) NOT NULL DEFAULT ((10)),
    CONSTRAINT [PK_BYB科目折數] PRIMARY KEY ([製程序號], [牌價等級], [起始數量])
)
GO

-- deleted work orders / estimates (OK Ds系統 ta作廢工單 / ta作廢估價, read only by the program; in the real
-- database they are filled when a row of B0C工單編號 / B0B估價編號 is deleted, which the code does not show)
CREATE TABLE [dbo].[作廢工單] (
    [序] int IDENTITY(1,1) NOT NULL,
    [工單編號] varchar(12) NOT NULL,
    [品名] nvarchar(60) NULL,
    [刪除者] int NULL,
    [刪除時間] smalldatetime NULL DEFAULT (getdate()),
    [使用電腦] nvarchar(20) NULL,
    [客戶代號] varchar(8) NULL,
    CONSTRAINT [PK_作廢工單] PRIMARY KEY ([序])
)
GO

CREATE TABLE [dbo].[作廢估價] (
    [序] int IDENTITY(1,1) NOT NULL,
    [估價編號] varchar(12) NOT NULL,
    [刪除時間] smalldatetime NULL DEFAULT (getdate()),
    [刪除者] int NULL,
    [使用電腦] nvarchar(20) NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶] nvarchar(12) NULL,
    [品名] nvarchar(60) NULL,
    CONSTRAINT [PK_作廢估價] PRIMARY KEY ([序])
)
GO

-- view in the real database, mapped by OK's DC訂單 without any column (read by nobody); stands here as a
-- table shaped like its counterpart Account.VAN付款月結餘額
CREATE TABLE [Account].[VAM收款月結餘額] (
    [序號] int NOT NULL,
    [收款日期] date NOT NULL,
    [客戶代號] varchar(8) NOT NULL,
    [客戶簡稱] nvarchar(12) NOT NULL,
    [餘額] money NOT NULL,
    [沖銷筆數] int NOT NULL
)
GO

-- view in the real database, mapped by OK's DC訂單 without any column (read by nobody); stands here as a table
CREATE TABLE [POrder].[VOX產品訂單] (
    [序號] int NOT NULL,
    [訂單號碼] nvarchar(20) NULL
)
GO

-- construction / finishing items (OK DC訂單.VPW施工 writes through dbo.vsp_Insert/Update/DeletePW施工;
-- the change log knows the table as PW施工). The price tiers are kept packed as text ('p1,p2,…,p8').
CREATE TABLE [dbo].[PW施工] (
    [序號] int IDENTITY(1,1) NOT NULL,
    [分類] nvarchar(20) NOT NULL,
    [項目] nvarchar(40) NOT NULL,
    [CB序號] int NULL,
    [價格分級] bit NOT NULL DEFAULT ((0)),
    [裁切小張] bit NOT NULL DEFAULT ((0)),
    [加工類型] tinyint NOT NULL DEFAULT ((0)),
    [計價方式] tinyint NOT NULL DEFAULT ((0)),
    [單位] nvarchar(4) NULL,
    [單價] smallmoney NULL,
    [基本價] int NULL,
    [備註] nvarchar(60) NULL,
    [單價A] varchar(100) NULL,
    [單價B] varchar(100) NULL,
    [基本價A] varchar(100) NULL,
    [基本價B] varchar(100) NULL,
    [前置加工] int NULL,
    [免費低才數] int NULL,
    [免費高才數] int NULL,
    [材料費] smallmoney NULL,
    [耗材費] int NULL,
    [順序] int NULL,
    CONSTRAINT [PK_PW施工] PRIMARY KEY ([序號])
)
GO

-- print groups of a press schedule marked finished (OK A42 DC: PW1排程.dbPW3印刷組別, 付印DataTier.AddP2Row)
CREATE TABLE [PWork].[PW3印刷組別] (
    [序] int IDENTITY(1,1) NOT NULL,
    [排班序號] int NOT NULL,
    [印刷序號] int NOT NULL,
    [組別] nvarchar(10) NULL,
    [完工] bit NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_PW3印刷組別] PRIMARY KEY ([序])
)
GO

-- view in the real database, mapped by OK's A4 DataClasses without any column (read by nobody); stands here as a table
CREATE TABLE [dbo].[VCC工單現況] (
    [工單編號] varchar(12) NOT NULL
)
GO


-- ===== Views =====

-- sort key of a tree path ('/1/10/3/' -> '000010001000003…'): each of the first six levels as five digits, so
-- siblings sort by number (as hierarchyid does) and not as text ('/10/' after '/9/'). Each '/' becomes 50 blanks,
-- so level n stands alone in characters n*50+1 .. n*50+50.
CREATE FUNCTION [dbo].[vfn_Get階層排序] (@h nvarchar(400))
RETURNS nvarchar(30)
AS
BEGIN
    RETURN RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 51, 50))), 5)
         + RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 101, 50))), 5)
         + RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 151, 50))), 5)
         + RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 201, 50))), 5)
         + RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 251, 50))), 5)
         + RIGHT(N'00000' + LTRIM(RTRIM(SUBSTRING(REPLACE(@h, N'/', SPACE(50)), 301, 50))), 5)
END
GO

-- OK's product tree (DC價目.PP階層, A3訂單.VPP階層) over dbo.PP印品分類; [階層]/[父階層] are the text forms
-- of the hierarchyid, [階層數] its level, [順序] the depth-first position.
CREATE VIEW [dbo].[VPP階層] AS
SELECT P.[序號], P.[項目], P.[資料型態], P.[停用],
       P.[階層], P.[父階層],
       P.[階層] AS [階層S], P.[父階層] AS [父階層S],
       CAST(LEN(P.[階層]) - LEN(REPLACE(P.[階層], N'/', N'')) - 1 AS smallint) AS [階層數],
       CAST(ROW_NUMBER() OVER (ORDER BY [dbo].[vfn_Get階層排序](P.[階層])) AS bigint) AS [順序]
FROM [dbo].[PP印品分類] AS P
GO

-- one row per gang-run product (PA2合版產品 leaf) with the settings of its main level (the nearest PA1主分類 node
-- above it in the tree): DC訂單.VPP合版明細, DC價目.VPP明細, Ds合版價目.VPP明細.
CREATE VIEW [dbo].[VPP合版明細] AS
SELECT PA1.[PP序號] AS [PA1PP], PA2.[PP序號], PP.[項目] AS [品名],
       PA1.[單位], PA1.[任意數量], PA1.[價格表], PA1.[價格區分], PA1.[類型], PA1.[免運費],
       PA1.[說明] AS [主說明], PA1.[點數], PA1.[公版], PA1.[大圖],
       PA2.[檔名代號], PA2.[計價參考], PA2.[參考序號], PA2.[倍率金額], PA2.[說明], PA2.[耗材費],
       PA2.[列印寬度], PA2.[M1序號], PA1.[基本才], PA1.[價格位數], PA1.[價格取捨], PA2.[額外選單],
       H.[順序], PA2.[免運費金額], PA2.[損耗寬度], PA2.[預設廠商]
FROM [dbo].[PA2合版產品] AS PA2
INNER JOIN [dbo].[VPP階層] AS H ON H.[序號] = PA2.[PP序號]
INNER JOIN [dbo].[PP印品分類] AS PP ON PP.[序號] = PA2.[PP序號]
INNER JOIN [dbo].[PP印品分類] AS P1 ON PP.[階層] LIKE P1.[階層] + N'%' AND PP.[序號] <> P1.[序號]
INNER JOIN [dbo].[PA1主分類] AS PA1 ON PA1.[PP序號] = P1.[序號]
-- the nearest PA1 node above (a group carries a PA1 row of its own too)
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[PP印品分類] AS Q INNER JOIN [dbo].[PA1主分類] AS QA ON QA.[PP序號] = Q.[序號]
                  WHERE PP.[階層] LIKE Q.[階層] + N'%' AND Q.[序號] <> PP.[序號] AND LEN(Q.[階層]) > LEN(P1.[階層]))
GO

-- the products of VPP合版明細 that are switched off (停用), with their main-level settings (OK DC價目.VPP停用)
CREATE VIEW [dbo].[VPP合版停用] AS
SELECT M.[PA1PP], M.[PP序號], M.[品名], M.[單位], M.[任意數量], M.[價格表], M.[價格區分], M.[類型], M.[免運費],
       M.[主說明], M.[點數], M.[價格位數], M.[價格取捨], M.[公版], M.[大圖], M.[基本才], M.[檔名代號], M.[計價參考],
       M.[參考序號], M.[倍率金額], M.[說明], M.[額外選單], M.[耗材費], M.[列印寬度], M.[損耗寬度], M.[M1序號],
       M.[免運費金額], M.[順序]
FROM [dbo].[VPP合版明細] AS M
INNER JOIN [dbo].[PP印品分類] AS P ON P.[序號] = M.[PP序號]
WHERE P.[停用] = 1
GO

-- short list form of VPP合版停用 (OK DC價目.VPP合版停用L)
CREATE VIEW [dbo].[VPP合版停用L] AS
SELECT M.[PA1PP], M.[PP序號], M.[品名], M.[單位], M.[任意數量], M.[價格表], M.[價格區分], M.[類型], M.[免運費],
       M.[主說明], M.[點數], M.[價格位數], M.[價格取捨], M.[公版], M.[大圖], M.[基本才], M.[檔名代號], M.[順序]
FROM [dbo].[VPP合版停用] AS M
GO

-- customer row as the upload program (TELRAREL DC傳檔) reads it at login: X11客戶資料 with its price grade
-- (XL1客戶等級 by 客戶等級 = 序); types as the TELRAREL entity reads them.
CREATE VIEW [dbo].[LSX11客戶傳檔] AS
SELECT X.[客戶代號], CAST(X.[查貨密碼] AS nvarchar(20)) AS [查貨密碼], ISNULL(X.[客戶簡稱], N'') AS [客戶簡稱],
       X.[傳檔網址], CAST(X.[傳檔帳號] AS nvarchar(20)) AS [傳檔帳號], CAST(X.[傳檔密碼] AS nvarchar(20)) AS [傳檔密碼],
       X.[美工人員], X.[不秀金額], X.[結帳方式], X.[出貨備註] AS [客戶出貨備註], X.[電話], X.[郵遞區號],
       X.[縣市鄉鎮], X.[公司地址], X.[營業稅別], X.[營業稅率], CAST(ISNULL(X.[檔名前導], N'') AS nvarchar(10)) AS [檔名前導],
       X.[送貨方式], CAST(ISNULL(L.[等級名稱], N'') AS nvarchar(20)) AS [等級名稱],
       ISNULL(L.[啟用等級], CAST(0 AS bit)) AS [啟用等級], CAST(ISNULL(L.[價格序號], 0) AS int) AS [價格序號],
       X.[接洽人員], X.[服務業務], X.[助理業務], X.[送貨簽單], X.[發票方式], X.[支付方式], X.[不印單價]
FROM [dbo].[X11客戶資料] AS X
LEFT OUTER JOIN [dbo].[XL1客戶等級] AS L ON L.[序] = X.[客戶等級]
GO

-- customer pick list (frm.A1 DC21)
CREATE VIEW [dbo].[LSX11客戶] AS
SELECT X.[客戶代號], X.[客戶簡稱], X.[客戶寶號], X.[客戶分類], X.[營業稅別], X.[營業稅率], X.[客戶等級],
       L.[等級名稱], X.[帳款幣別], X.[結帳方式], X.[交易控制], X.[結帳日], X.[牌價等級], X.[業務歸屬],
       X.[開發業務], X.[服務業務], X.[助理業務], X.[業務組別], X.[暫停交易], X.[稅列金額], X.[統一編號]
FROM [dbo].[X11客戶資料] AS X
LEFT OUTER JOIN [dbo].[XL1客戶等級] AS L ON L.[序] = X.[客戶等級]
GO

-- delivery addresses of an order line (O3A送貨地址 with the X12送貨地點 row); written through
-- POrder.vsp_UpdateO3A送貨地址 / vsp_DeleteO3A送貨地址.
CREATE VIEW [POrder].[VO送貨地址] AS
SELECT A.[O2序號], A.[X12序號], A.[數量], X.[稱呼], X.[簡稱], X.[電話], X.[接洽人], X.[郵遞區號],
       X.[縣市鄉鎮], X.[送貨地址], X.[備註], X.[順序], A.[出貨單號], X.[傳真]
FROM [POrder].[O3A送貨地址] AS A
INNER JOIN [dbo].[X12送貨地點] AS X ON X.[序] = A.[X12序號]
GO

-- shipment header with delivery method, customer, grade and staff names (TELRAREL S02出貨記錄Form)
CREATE VIEW [POrder].[VS1出貨單] AS
SELECT S.[出貨單號], S.[客戶代號], S.[出貨日期], S.[出貨時間], S.[發票號碼], S.[送貨方式], S.[收件人], S.[電話],
       S.[郵遞區號], S.[縣市鄉鎮], S.[送貨地址], S.[送貨簽單], S.[貨號], S.[打包人員], S.[打包時間], S.[送貨人員],
       S.[應收月份], S.[出貨進度], S.[備註], S.[折讓], S.[代收金額], S.[代收處理], S.[代收備註], S.[手續費],
       P1.[姓名] AS [打包姓名], P2.[姓名] AS [送貨姓名], SS.[名稱] AS [送貨名稱], SS.[送貨地點], SS.[收款],
       SS.[單獨打包], SS.[運費到付], SS.[查貨網址], X.[客戶簡稱], S.[會員等級], S.[稅別], S.[發票方式],
       S.[結帳方式], S.[支付方式], S.[不印單價], S.[合計], L.[等級代碼], L.[等級名稱], L.[是否會員],
       L.[啟用超額], L.[超額提醒], L.[超額鎖定], L.[提醒文字], L.[出貨備註], S.[業務姓名], S.[助理姓名],
       S.[已列印], S.[稅率], S.[傳真], S.[收件簡稱], S.[Email], S.[訂單筆數], S.[服務業務], S.[助理業務],
       S.[出貨單號] AS [出貨編號]
FROM [POrder].[S1出貨單] AS S
LEFT OUTER JOIN [POrder].[SS送貨方式] AS SS ON SS.[序號] = S.[送貨方式]
LEFT OUTER JOIN [dbo].[X11客戶資料] AS X ON X.[客戶代號] = S.[客戶代號]
LEFT OUTER JOIN [dbo].[XL1客戶等級] AS L ON L.[序] = S.[會員等級]
LEFT OUTER JOIN [dbo].[X01人事資料] AS P1 ON P1.[序] = S.[打包人員]
LEFT OUTER JOIN [dbo].[X01人事資料] AS P2 ON P2.[序] = S.[送貨人員]
GO

-- shipment lines with their order line (O2) and order (O1); O3金額 = extra charges of the line
CREATE VIEW [POrder].[VS2出貨明細] AS
SELECT S2.[序], S2.[出貨單號], O1.[訂單號碼], S2.[順序], O2.[O1序號], S2.[O2序號], S2.[MS3序號], S2.[數量],
       S2.[理貨人員], S2.[理貨時間], S2.[備註], O2.[品名], O2.[單價], O2.[數量] AS [O2數量], O2.[單位],
       O2.[不印單價], O2.[說明] AS [O2說明], O2.[備註] AS [O2備註], O2.[B免運費], S2.[金額],
       O2.[金額] AS [O2金額], S2.[O3金額], O1.[會員等級], O1.[稅別], O1.[發票方式], L.[等級代碼], L.[等級名稱],
       L.[是否會員], L.[加工免費], L.[啟用超額], L.[超額提醒], L.[超額鎖定], L.[提醒文字], L.[出貨備註],
       S1.[業務姓名], S1.[助理姓名], O2.[摘要], O2.[AX42序號], O2.[BPP序號], O2.[B模數], O2.[CM1序號],
       O2.[C尺寸], O2.[C才數], O2.[D急件], O2.[DPW序號], O2.[DC1序號], O2.[狀態],
       CAST(0 AS bit) AS [補做], CAST(0 AS bit) AS [作廢],
       S2.[計價數量], S2.[出庫序號], S2.[件數], CAST(NULL AS nvarchar(50)) AS [產品編號], S2.[發票號碼], S2.[貨號],
       S2.[公斤], O2.[A批號], S2.[材數], S2.[計價單價],
       CAST(ROW_NUMBER() OVER (PARTITION BY S2.[出貨單號] ORDER BY S2.[順序], S2.[序]) AS bigint) AS [出貨順序],
       CAST(NULL AS int) AS [累計請款], CAST(NULL AS int) AS [累計出貨]
FROM [POrder].[S2出貨明細] AS S2
INNER JOIN [POrder].[S1出貨單] AS S1 ON S1.[出貨單號] = S2.[出貨單號]
LEFT OUTER JOIN [POrder].[O2訂單明細] AS O2 ON O2.[序號] = S2.[O2序號]
LEFT OUTER JOIN [POrder].[O1訂單] AS O1 ON O1.[序號] = O2.[O1序號]
LEFT OUTER JOIN [dbo].[XL1客戶等級] AS L ON L.[序] = O1.[會員等級]
GO

-- press crew shifts with machine, shift and crew names (OK Ds印工 ta印工班別)
CREATE VIEW [PWork].[VWS印工班別] AS
SELECT W.[印工序號], W.[機台序號], W.[班別序號], W.[上班時間], W.[下班時間], W.[工時], W.[領機], W.[二手], W.[三手],
       W.[人數], M.[名稱] AS [機台], S.[班別], X1.[姓名] AS [領機姓名], X2.[姓名] AS [二手姓名], X3.[姓名] AS [三手姓名],
       CAST(W.[上班時間] AS date) AS [上班日期]
FROM [PWork].[PW2印刷工作班別] AS W
LEFT OUTER JOIN [PWork].[P02印刷機台] AS M ON M.[序] = W.[機台序號]
LEFT OUTER JOIN [PWork].[P04班別] AS S ON S.[序] = W.[班別序號]
LEFT OUTER JOIN [dbo].[X01人事資料] AS X1 ON X1.[序] = W.[領機]
LEFT OUTER JOIN [dbo].[X01人事資料] AS X2 ON X2.[序] = W.[二手]
LEFT OUTER JOIN [dbo].[X01人事資料] AS X3 ON X3.[序] = W.[三手]
GO

-- press work lines with the work order's print line (B4C工單印刷明細 → B9C工單明細 → VC1工單狀態) (OK Ds印工 ta印工明細)
CREATE VIEW [PWork].[VWD印工明細] AS
SELECT D.[序], D.[印工序號], D.[印刷序號], D.[組別], D.[開工時間], D.[完工時間], D.[完成數量], D.[完成版數], D.[金額比率],
       D.[留版狀態], D.[異常原因], D.[完工], B9.[工單編號], C.[客戶簡稱] AS [客戶], C.[工單名稱], C.[印版來源], B9.[項目],
       B4.[印刷正數], C.[付印數量], B9.[工作說明], D.[分批生產], D.[排班序號], D.[工時],
       CAST(B9.[實際金額] * D.[金額比率] AS money) AS [印刷金額]
FROM [PWork].[PW3印刷工作明細] AS D
LEFT OUTER JOIN [dbo].[B4C工單印刷明細] AS B4 ON B4.[序] = D.[印刷序號]
LEFT OUTER JOIN [dbo].[B9C工單明細] AS B9 ON B9.[序號] = B4.[B9C序號]
LEFT OUTER JOIN [dbo].[VC1工單狀態] AS C ON C.[工單編號] = B9.[工單編號]
GO

-- plate groups of each work order and how many have arrived (OK Ds印刷 ta付印)
CREATE VIEW [dbo].[V0E工單明細統計] AS
SELECT B9.[工單編號], SUM(B4.[總組數]) AS [版總組數],
       SUM(CASE WHEN B4.[版到] = 1 THEN B4.[總組數] ELSE 0 END) AS [版到組數]
FROM [dbo].[B4C工單印刷明細] AS B4
INNER JOIN [dbo].[B9C工單明細] AS B9 ON B9.[序號] = B4.[B9C序號]
GROUP BY B9.[工單編號]
GO

-- the gang-run tree of frm.A1 (DC17) with path texts, parent key, level, child count and depth-first order
CREATE VIEW [Gra].[PP印品0全部] AS
SELECT P.[序號] AS [PP序號], P.[項目], P.[合圖雕], P.[階層] AS [階層S],
       F.[階層] AS [父階層S], F.[序號] AS [父PP序號],
       CAST(LEN(P.[階層]) - LEN(REPLACE(P.[階層], N'/', N'')) - 1 AS smallint) AS [階層數],
       (SELECT COUNT(*) FROM [Gra].[PP印品分類] AS C
        WHERE C.[階層] LIKE P.[階層] + N'%' AND C.[序號] <> P.[序號]
          AND LEN(C.[階層]) - LEN(REPLACE(C.[階層], N'/', N'')) = LEN(P.[階層]) - LEN(REPLACE(P.[階層], N'/', N'')) + 1) AS [子階數量],
       CAST(ROW_NUMBER() OVER (ORDER BY [dbo].[vfn_Get階層排序](P.[階層])) AS bigint) AS [順序], P.[停用]
FROM [Gra].[PP印品分類] AS P
LEFT OUTER JOIN [Gra].[PP印品分類] AS F
  ON P.[階層] LIKE F.[階層] + N'%' AND F.[序號] <> P.[序號]
 AND LEN(F.[階層]) - LEN(REPLACE(F.[階層], N'/', N'')) = LEN(P.[階層]) - LEN(REPLACE(P.[階層], N'/', N'')) - 1
GO

-- level-1 nodes of the gang-run tree
CREATE VIEW [Gra].[PP印品1分類1] AS
SELECT A.[PP序號], A.[項目], A.[合圖雕], A.[父PP序號], A.[階層數], A.[子階數量], A.[順序], CAST(A.[停用] AS int) AS [停用]
FROM [Gra].[PP印品0全部] AS A WHERE A.[階層數] = 1
GO

-- level-2 nodes of the gang-run tree
CREATE VIEW [Gra].[PP印品2分類2] AS
SELECT A.[PP序號], A.[項目], A.[合圖雕], A.[父PP序號], A.[階層數], A.[子階數量], A.[順序], CAST(A.[停用] AS int) AS [停用]
FROM [Gra].[PP印品0全部] AS A WHERE A.[階層數] = 2
GO

-- level-3 nodes (products) of the gang-run tree; [配方數] = number of nodes below, [VW] not derivable (NULL)
CREATE VIEW [Gra].[PP印品3分類3] AS
SELECT A.[PP序號], A.[項目], A.[合圖雕], A.[父PP序號], A.[階層數], A.[順序],
       A.[子階數量] AS [配方數], A.[停用], CAST(NULL AS nvarchar(1)) AS [VW]
FROM [Gra].[PP印品0全部] AS A WHERE A.[階層數] = 3
GO

-- each level-3 product with its level-1 and level-2 ancestors
CREATE VIEW [Gra].[PP展開] AS
SELECT A1.[PP序號] AS [P1PP], A2.[PP序號] AS [P2PP], A3.[PP序號] AS [P3PP],
       A1.[項目] AS [分類1], A2.[項目] AS [分類2], A3.[項目] AS [分類3], A3.[階層數], A3.[合圖雕], A3.[停用]
FROM [Gra].[PP印品0全部] AS A3
INNER JOIN [Gra].[PP印品0全部] AS A2 ON A2.[PP序號] = A3.[父PP序號]
INNER JOIN [Gra].[PP印品0全部] AS A1 ON A1.[PP序號] = A2.[父PP序號]
WHERE A3.[階層數] = 3
GO


-- n-th price (1..8) of a packed price list 'p1,p2,…,p8' (dbo.PW施工.單價A …), NULL when empty: each comma
-- becomes 100 blanks, so the n-th value stands alone in characters (n-1)*100+1 .. n*100.
CREATE FUNCTION [dbo].[vfn_GetPW價格] (@t varchar(100), @n int)
RETURNS money
AS
BEGIN
    RETURN CAST(NULLIF(LTRIM(RTRIM(SUBSTRING(REPLACE(@t, ',', SPACE(100)), (@n - 1) * 100 + 1, 100))), '') AS money)
END
GO

-- OK's construction items (DC訂單.VPW施工): dbo.PW施工 with the cost item's name and the packed tiers unpacked
CREATE VIEW [dbo].[VPW施工] AS
SELECT W.[序號], W.[分類], W.[項目], W.[CB序號], CB.[製程], W.[價格分級], W.[加工類型], W.[計價方式], W.[單位],
       W.[單價], W.[基本價], CAST(W.[單價A] AS nvarchar(4000)) AS [單價A], CAST(W.[單價B] AS nvarchar(4000)) AS [單價B],
       CAST(W.[基本價A] AS nvarchar(4000)) AS [基本價A], CAST(W.[基本價B] AS nvarchar(4000)) AS [基本價B], W.[備註],
       [dbo].[vfn_GetPW價格](W.[單價A], 1) AS [P1],
       [dbo].[vfn_GetPW價格](W.[單價A], 2) AS [P2],
       [dbo].[vfn_GetPW價格](W.[單價A], 3) AS [P3],
       [dbo].[vfn_GetPW價格](W.[單價A], 4) AS [P4],
       [dbo].[vfn_GetPW價格](W.[單價A], 5) AS [P5],
       [dbo].[vfn_GetPW價格](W.[單價A], 6) AS [P6],
       [dbo].[vfn_GetPW價格](W.[單價A], 7) AS [P7],
       [dbo].[vfn_GetPW價格](W.[單價A], 8) AS [P8],
       [dbo].[vfn_GetPW價格](W.[單價B], 1) AS [P9],
       [dbo].[vfn_GetPW價格](W.[單價B], 2) AS [P10],
       [dbo].[vfn_GetPW價格](W.[單價B], 3) AS [P11],
       [dbo].[vfn_GetPW價格](W.[單價B], 4) AS [P12],
       [dbo].[vfn_GetPW價格](W.[單價B], 5) AS [P13],
       [dbo].[vfn_GetPW價格](W.[單價B], 6) AS [P14],
       [dbo].[vfn_GetPW價格](W.[單價B], 7) AS [P15],
       [dbo].[vfn_GetPW價格](W.[單價B], 8) AS [P16],
       [dbo].[vfn_GetPW價格](W.[基本價A], 1) AS [B1],
       [dbo].[vfn_GetPW價格](W.[基本價A], 2) AS [B2],
       [dbo].[vfn_GetPW價格](W.[基本價A], 3) AS [B3],
       [dbo].[vfn_GetPW價格](W.[基本價A], 4) AS [B4],
       [dbo].[vfn_GetPW價格](W.[基本價A], 5) AS [B5],
       [dbo].[vfn_GetPW價格](W.[基本價A], 6) AS [B6],
       [dbo].[vfn_GetPW價格](W.[基本價A], 7) AS [B7],
       [dbo].[vfn_GetPW價格](W.[基本價A], 8) AS [B8],
       [dbo].[vfn_GetPW價格](W.[基本價B], 1) AS [B9],
       [dbo].[vfn_GetPW價格](W.[基本價B], 2) AS [B10],
       [dbo].[vfn_GetPW價格](W.[基本價B], 3) AS [B11],
       [dbo].[vfn_GetPW價格](W.[基本價B], 4) AS [B12],
       [dbo].[vfn_GetPW價格](W.[基本價B], 5) AS [B13],
       [dbo].[vfn_GetPW價格](W.[基本價B], 6) AS [B14],
       [dbo].[vfn_GetPW價格](W.[基本價B], 7) AS [B15],
       [dbo].[vfn_GetPW價格](W.[基本價B], 8) AS [B16],
       W.[裁切小張], W.[前置加工], W.[免費低才數], W.[免費高才數], W.[材料費], W.[耗材費], W.[順序]
FROM [dbo].[PW施工] AS W
LEFT OUTER JOIN [dbo].[CB製程科目] AS CB ON CB.[序號] = W.[CB序號]
GO

-- switched-off nodes of OK's product tree (DC價目.VPP階層停用)
CREATE VIEW [dbo].[VPP階層停用] AS
SELECT P.[序號], P.[項目], P.[停用]
FROM [dbo].[PP印品分類] AS P
WHERE P.[停用] = 1
GO

-- change log by key (frm.A1 DC221: Get_異動_建檔 / 修改 / 刪除): VPublic.異動紀錄 rows with a text key / an integer key
CREATE VIEW [VPublic].[V異動ByChar] AS
SELECT [時間], [使用者], [電腦], [摘要], [備註], [資料表], [PkeyChar], [動作]
FROM [VPublic].[異動紀錄]
WHERE [PkeyChar] IS NOT NULL
GO

CREATE VIEW [VPublic].[V異動ByInt] AS
SELECT [時間], [使用者], [電腦], [摘要], [備註], [資料表], [PKeyInt] AS [PkeyInt], [動作]
FROM [VPublic].[異動紀錄]
WHERE [PKeyInt] IS NOT NULL
GO

-- shipments per day (mapped by OK's DC訂單 without any column; read by nobody)
CREATE VIEW [POrder].[VS1日累計] AS
SELECT S1.[出貨日期], COUNT(*) AS [筆數], SUM(S1.[合計]) AS [合計]
FROM [POrder].[S1出貨單] AS S1
GROUP BY S1.[出貨日期]
GO


-- ===== Functions and procedures called by the code =====

-- current balance of a customer kept on 餘額管理 (TELRAREL greeting; OK DC訂單/DC統計.Get目前餘額):
-- everything received (Account.收款明細) less everything shipped (POrder.S1出貨單.合計).
CREATE FUNCTION [Account].[vfn_Get目前餘額] (@客代 nvarchar(8))
RETURNS money
AS
BEGIN
    RETURN ISNULL((SELECT SUM(R.[金額]) FROM [Account].[收款明細] AS R WHERE R.[客戶代號] = @客代), 0)
         - ISNULL((SELECT SUM(S.[合計]) FROM [POrder].[S1出貨單] AS S WHERE S.[客戶代號] = @客代), 0)
END
GO

-- discount factor of a customer on a gang-run product (1 = none): the customer's discount groups
-- (X14客戶折扣) and the rate each group gives the product (PO2折扣內容.折數); the lowest rate wins.
CREATE FUNCTION [dbo].[vfn_GetPP客戶折扣] (@客代 varchar(8), @PP序號 int)
RETURNS decimal(5,2)
AS
BEGIN
    RETURN ISNULL((SELECT MIN(P.[折數])
                   FROM [dbo].[X14客戶折扣] AS X
                   INNER JOIN [dbo].[PO2折扣內容] AS P ON P.[PO1序號] = X.[PO1序號]
                   WHERE X.[客戶代號] = @客代 AND P.[PP序號] = @PP序號), 1)
END
GO

-- paper weight of a product: the 項目 text of the nearest node on its path (itself or above) whose
-- 資料型態 is 磅數 (2), e.g. N'157g'; callers take Val() of it.
CREATE FUNCTION [dbo].[vfn_GetPP磅數] (@序 int)
RETURNS nvarchar(30)
AS
BEGIN
    RETURN (SELECT TOP (1) A.[項目]
            FROM [dbo].[PP印品分類] AS P
            INNER JOIN [dbo].[PP印品分類] AS A ON P.[階層] LIKE A.[階層] + N'%'
            WHERE P.[序號] = @序 AND A.[資料型態] = 2
            ORDER BY LEN(A.[階層]) DESC)
END
GO

-- size area of a product in mm²: the nearest node on its path whose 資料型態 is 規格 (1) holds the size as
-- text N'90x54' (or 90*54, 90×54); the area is width × height, 0 with no such node (OK's 加工DataTier reads it
-- into an Integer).
CREATE FUNCTION [dbo].[vfn_GetPP規格面積] (@序 int)
RETURNS int
AS
BEGIN
    RETURN ISNULL((SELECT TOP (1) CAST(LEFT(S.[t], CHARINDEX(N'x', S.[t]) - 1) AS int)
                         * CAST(SUBSTRING(S.[t], CHARINDEX(N'x', S.[t]) + 1, 20) AS int)
            FROM (SELECT REPLACE(REPLACE(LOWER(A.[項目]), N'*', N'x'), N'×', N'x') AS [t], LEN(A.[階層]) AS [d]
                  FROM [dbo].[PP印品分類] AS P
                  INNER JOIN [dbo].[PP印品分類] AS A ON P.[階層] LIKE A.[階層] + N'%'
                  WHERE P.[序號] = @序 AND A.[資料型態] = 1) AS S
            WHERE CHARINDEX(N'x', S.[t]) > 1
            ORDER BY S.[d] DESC), 0)
END
GO

-- name of a product node (its 項目)
CREATE FUNCTION [dbo].[vfn_GetPP品名] (@序 int)
RETURNS nvarchar(max)
AS
BEGIN
    RETURN (SELECT P.[項目] FROM [dbo].[PP印品分類] AS P WHERE P.[序號] = @序)
END
GO

-- update of a VO送貨地址 row (LINQ to SQL custom update in OK DC訂單)
CREATE PROCEDURE [POrder].[vsp_UpdateO3A送貨地址] @O2序 int, @X12序 int, @數量 int
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [POrder].[O3A送貨地址] SET [數量] = @數量 WHERE [O2序號] = @O2序 AND [X12序號] = @X12序
    RETURN 0
END
GO

-- delete of a VO送貨地址 row (LINQ to SQL custom delete in OK DC訂單)
CREATE PROCEDURE [POrder].[vsp_DeleteO3A送貨地址] @O2序 int, @X12序 int
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [POrder].[O3A送貨地址] WHERE [O2序號] = @O2序 AND [X12序號] = @X12序
    RETURN 0
END
GO

-- sets the progress of an order line (OK DC___tool.UpdateO2訂單進度)
CREATE PROCEDURE [POrder].[vsp_UpdateO2訂單進度] @序號 int, @進度 tinyint
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [POrder].[O2訂單明細] SET [進度] = @進度 WHERE [序號] = @序號
    RETURN 0
END
GO

-- recomputes a shipment header from its lines (OK DC訂單.Take_寫入_調整S1出貨單): 合計 = line amounts +
-- extra charges, 訂單筆數 = distinct order lines.
CREATE PROCEDURE [POrder].[Lsp_調整S1出貨單] @nn出貨單號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @合計 money
    DECLARE @筆數 int
    SELECT @合計 = ISNULL(SUM(ISNULL(S2.[金額], 0) + ISNULL(S2.[O3金額], 0)), 0), @筆數 = COUNT(DISTINCT S2.[O2序號])
    FROM [POrder].[S2出貨明細] AS S2 WHERE S2.[出貨單號] = @nn出貨單號
    UPDATE [POrder].[S1出貨單] SET [合計] = @合計, [訂單筆數] = @筆數 WHERE [出貨單號] = @nn出貨單號
    RETURN 0
END
GO

-- takes a product node off (下架 = 1) or back on sale (OK DC價目.UpdatePP上架/下架)
CREATE PROCEDURE [dbo].[vsp_Update印品上下架] @序 int, @下架 bit
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [dbo].[PP印品分類] SET [停用] = @下架 WHERE [序號] = @序
    RETURN 0
END
GO

-- the same for a node and everything below it
CREATE PROCEDURE [dbo].[vsp_Update印品上下架L] @序 int, @下架 bit
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @h nvarchar(400)
    SELECT @h = [階層] FROM [dbo].[PP印品分類] WHERE [序號] = @序
    UPDATE [dbo].[PP印品分類] SET [停用] = @下架 WHERE [階層] LIKE @h + N'%'
    RETURN 0
END
GO

-- copies the spec price rows (PB3規格計價) of one processing item to another (OK 加工DataTier.CopyTo項目)
CREATE PROCEDURE [dbo].[vsp_CopyPB3項目] @PB2序S int, @PB2序D int
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序D
    INSERT INTO [dbo].[PB3規格計價] ([PB2序號], [規格], [磅數], [數量], [單價], [基本價], [計價基數], [附加名稱], [附加費用], [順序])
    SELECT @PB2序D, [規格], [磅數], [數量], [單價], [基本價], [計價基數], [附加名稱], [附加費用], [順序]
    FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序S
    RETURN 0
END
GO

-- copies only the quantity steps of one item to another (prices left empty)
CREATE PROCEDURE [dbo].[vsp_CopyPB3數量] @PB2序S int, @PB2序D int
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序D
    INSERT INTO [dbo].[PB3規格計價] ([PB2序號], [規格], [磅數], [數量], [單價], [基本價], [計價基數], [附加名稱], [附加費用], [順序])
    SELECT @PB2序D, NULL, NULL, [數量], 0, 0, [計價基數], NULL, 0, [順序]
    FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序S
    RETURN 0
END
GO

-- copies only the paper-weight steps of one item to another (prices left empty)
CREATE PROCEDURE [dbo].[vsp_CopyPB3磅數] @PB2序S int, @PB2序D int
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序D
    INSERT INTO [dbo].[PB3規格計價] ([PB2序號], [規格], [磅數], [數量], [單價], [基本價], [計價基數], [附加名稱], [附加費用], [順序])
    SELECT @PB2序D, NULL, [磅數], [數量], 0, 0, [計價基數], NULL, 0, [順序]
    FROM [dbo].[PB3規格計價] WHERE [PB2序號] = @PB2序S
    RETURN 0
END
GO

-- computes grades 2..16 of a product's quantity price list from grade 1 times the given ratios
-- (OK 合版DataTier.Compute價格表)
CREATE PROCEDURE [dbo].[vsp_ComputePA3價格] @序 int, @p2 smallmoney, @p3 smallmoney, @p4 smallmoney, @p5 smallmoney, @p6 smallmoney, @p7 smallmoney, @p8 smallmoney, @p9 smallmoney, @p10 smallmoney, @p11 smallmoney, @p12 smallmoney, @p13 smallmoney, @p14 smallmoney, @p15 smallmoney, @p16 smallmoney
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [dbo].[PA3合版價格] SET
        [Pa2] = ROUND([Pa1] * @p2, 0),
        [Pa3] = ROUND([Pa1] * @p3, 0),
        [Pa4] = ROUND([Pa1] * @p4, 0),
        [Pa5] = ROUND([Pa1] * @p5, 0),
        [Pa6] = ROUND([Pa1] * @p6, 0),
        [Pa7] = ROUND([Pa1] * @p7, 0),
        [Pa8] = ROUND([Pa1] * @p8, 0),
        [Pa9] = ROUND([Pa1] * @p9, 0),
        [Pa10] = ROUND([Pa1] * @p10, 0),
        [Pa11] = ROUND([Pa1] * @p11, 0),
        [Pa12] = ROUND([Pa1] * @p12, 0),
        [Pa13] = ROUND([Pa1] * @p13, 0),
        [Pa14] = ROUND([Pa1] * @p14, 0),
        [Pa15] = ROUND([Pa1] * @p15, 0),
        [Pa16] = ROUND([Pa1] * @p16, 0),
        [Pb2] = ROUND([Pb1] * @p2, 0),
        [Pb3] = ROUND([Pb1] * @p3, 0),
        [Pb4] = ROUND([Pb1] * @p4, 0),
        [Pb5] = ROUND([Pb1] * @p5, 0),
        [Pb6] = ROUND([Pb1] * @p6, 0),
        [Pb7] = ROUND([Pb1] * @p7, 0),
        [Pb8] = ROUND([Pb1] * @p8, 0),
        [Pb9] = ROUND([Pb1] * @p9, 0),
        [Pb10] = ROUND([Pb1] * @p10, 0),
        [Pb11] = ROUND([Pb1] * @p11, 0),
        [Pb12] = ROUND([Pb1] * @p12, 0),
        [Pb13] = ROUND([Pb1] * @p13, 0),
        [Pb14] = ROUND([Pb1] * @p14, 0),
        [Pb15] = ROUND([Pb1] * @p15, 0),
        [Pb16] = ROUND([Pb1] * @p16, 0),
        [Pc2] = ROUND([Pc1] * @p2, 0),
        [Pc3] = ROUND([Pc1] * @p3, 0),
        [Pc4] = ROUND([Pc1] * @p4, 0),
        [Pc5] = ROUND([Pc1] * @p5, 0),
        [Pc6] = ROUND([Pc1] * @p6, 0),
        [Pc7] = ROUND([Pc1] * @p7, 0),
        [Pc8] = ROUND([Pc1] * @p8, 0),
        [Pc9] = ROUND([Pc1] * @p9, 0),
        [Pc10] = ROUND([Pc1] * @p10, 0),
        [Pc11] = ROUND([Pc1] * @p11, 0),
        [Pc12] = ROUND([Pc1] * @p12, 0),
        [Pc13] = ROUND([Pc1] * @p13, 0),
        [Pc14] = ROUND([Pc1] * @p14, 0),
        [Pc15] = ROUND([Pc1] * @p15, 0),
        [Pc16] = ROUND([Pc1] * @p16, 0)
    WHERE [PP序號] = @序
    RETURN 0
END
GO

-- computes grades 2..16 of a product's area price list from grade 1 times the given ratios
-- (OK 合版DataTier.Compute價格表)
CREATE PROCEDURE [dbo].[vsp_ComputePA4價格] @序 int, @p2 smallmoney, @p3 smallmoney, @p4 smallmoney, @p5 smallmoney, @p6 smallmoney, @p7 smallmoney, @p8 smallmoney, @p9 smallmoney, @p10 smallmoney, @p11 smallmoney, @p12 smallmoney, @p13 smallmoney, @p14 smallmoney, @p15 smallmoney, @p16 smallmoney
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [dbo].[PA4面積價格] SET
        [Pa2] = ROUND([Pa1] * @p2, 0),
        [Pa3] = ROUND([Pa1] * @p3, 0),
        [Pa4] = ROUND([Pa1] * @p4, 0),
        [Pa5] = ROUND([Pa1] * @p5, 0),
        [Pa6] = ROUND([Pa1] * @p6, 0),
        [Pa7] = ROUND([Pa1] * @p7, 0),
        [Pa8] = ROUND([Pa1] * @p8, 0),
        [Pa9] = ROUND([Pa1] * @p9, 0),
        [Pa10] = ROUND([Pa1] * @p10, 0),
        [Pa11] = ROUND([Pa1] * @p11, 0),
        [Pa12] = ROUND([Pa1] * @p12, 0),
        [Pa13] = ROUND([Pa1] * @p13, 0),
        [Pa14] = ROUND([Pa1] * @p14, 0),
        [Pa15] = ROUND([Pa1] * @p15, 0),
        [Pa16] = ROUND([Pa1] * @p16, 0),
        [Pb2] = ROUND([Pb1] * @p2, 0),
        [Pb3] = ROUND([Pb1] * @p3, 0),
        [Pb4] = ROUND([Pb1] * @p4, 0),
        [Pb5] = ROUND([Pb1] * @p5, 0),
        [Pb6] = ROUND([Pb1] * @p6, 0),
        [Pb7] = ROUND([Pb1] * @p7, 0),
        [Pb8] = ROUND([Pb1] * @p8, 0),
        [Pb9] = ROUND([Pb1] * @p9, 0),
        [Pb10] = ROUND([Pb1] * @p10, 0),
        [Pb11] = ROUND([Pb1] * @p11, 0),
        [Pb12] = ROUND([Pb1] * @p12, 0),
        [Pb13] = ROUND([Pb1] * @p13, 0),
        [Pb14] = ROUND([Pb1] * @p14, 0),
        [Pb15] = ROUND([Pb1] * @p15, 0),
        [Pb16] = ROUND([Pb1] * @p16, 0),
        [Pc2] = ROUND([Pc1] * @p2, 0),
        [Pc3] = ROUND([Pc1] * @p3, 0),
        [Pc4] = ROUND([Pc1] * @p4, 0),
        [Pc5] = ROUND([Pc1] * @p5, 0),
        [Pc6] = ROUND([Pc1] * @p6, 0),
        [Pc7] = ROUND([Pc1] * @p7, 0),
        [Pc8] = ROUND([Pc1] * @p8, 0),
        [Pc9] = ROUND([Pc1] * @p9, 0),
        [Pc10] = ROUND([Pc1] * @p10, 0),
        [Pc11] = ROUND([Pc1] * @p11, 0),
        [Pc12] = ROUND([Pc1] * @p12, 0),
        [Pc13] = ROUND([Pc1] * @p13, 0),
        [Pc14] = ROUND([Pc1] * @p14, 0),
        [Pc15] = ROUND([Pc1] * @p15, 0),
        [Pc16] = ROUND([Pc1] * @p16, 0)
    WHERE [PP序號] = @序
    RETURN 0
END
GO

-- books a product issue (negative movement) in X43產品異動 and returns its key (OK DC訂單.Insert產品出庫)
CREATE PROCEDURE [dbo].[vsp_Insert產品Item出庫] @X42序號 int, @日期 date, @數量 int, @序 int OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO [dbo].[X43產品異動] ([X42序號], [日期], [數量], [異動狀態], [關聯序號], [備註])
    VALUES (@X42序號, @日期, -@數量, 1, 0, N'')
    SET @序 = SCOPE_IDENTITY()
    RETURN 0
END
GO

-- books the receipt of a work order's product into stock (X43產品異動) and returns its key
-- (OK DC工單.Add工單入庫)
CREATE PROCEDURE [dbo].[vsp_Insert工單Item入庫] @X42序號 int, @數量 int, @o2序 int, @工編 varchar(12), @序 int OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO [dbo].[X43產品異動] ([X42序號], [日期], [數量], [異動狀態], [關聯序號], [工單編號], [備註])
    VALUES (@X42序號, CAST(GETDATE() AS date), @數量, 0, @o2序, @工編, N'')
    SET @序 = SCOPE_IDENTITY()
    RETURN 0
END
GO

-- the gang-run products under a main-level node with their forwarding settings, paper weight text and
-- sheet area in m² (OK 合版DataTier.UpdatePA1轉發價格)
CREATE PROCEDURE [dbo].[vsp_Select印品紙重磅數] @序 int
AS
BEGIN
    SET NOCOUNT ON;
    SELECT M.[PP序號], M.[品名], M.[計價參考], M.[參考序號], M.[倍率金額], M.[預設廠商],
           CAST(dbo.vfn_GetPP規格面積(M.[PP序號]) AS decimal(18,6)) / 1000000 AS [紙重],
           dbo.vfn_GetPP磅數(M.[PP序號]) AS [磅數]
    FROM [dbo].[VPP合版明細] AS M
    WHERE M.[PA1PP] = @序
    ORDER BY M.[順序]
END
GO

-- forwarding cost rows of a product (OK 合版DataTier.subpPA9轉發成本 sums 成本金額): every forwarding
-- process (PA9轉發製程) priced from the vendor's cost tiers (BXC成本級數, highest 起始數量 not above the
-- quantity); the quantity is the order quantity plus the spoilage (@放數), or the piece count when the
-- process does not count by quantity.
CREATE PROCEDURE [dbo].[Lsp_SelectPA9轉發成本] @PP序號 int, @數量 decimal(14,4), @件數 int, @放數 int
AS
BEGIN
    SET NOCOUNT ON;
    SELECT P9.[序], P9.[PP序號], P9.[製程序號], P9.[廠商代號], P9.[計算數量], P9.[扣庫存料], P9.[牌價序號],
           B0.[製程名稱], B0.[計價公式], CAST(NULL AS nvarchar(100)) AS [工作類別], 0 AS [單價依據], P9.[基本價],
           B0.[製程順序],
           CASE WHEN P9.[計算數量] = 1 THEN @數量 + @放數 ELSE @件數 END AS [成本數量],
           ISNULL((SELECT TOP (1) C.[成本價] FROM [dbo].[BXC成本級數] AS C
                   WHERE C.[價目序號] = P9.[牌價序號] AND C.[廠商代號] = P9.[廠商代號] AND C.[起始數量] <= @數量
                   ORDER BY C.[起始數量] DESC), 0) AS [成本單價],
           CASE WHEN P9.[計算數量] = 1 THEN @數量 + @放數 ELSE @件數 END
           * ISNULL((SELECT TOP (1) C.[成本價] FROM [dbo].[BXC成本級數] AS C
                   WHERE C.[價目序號] = P9.[牌價序號] AND C.[廠商代號] = P9.[廠商代號] AND C.[起始數量] <= @數量
                   ORDER BY C.[起始數量] DESC), 0) AS [成本金額]
    FROM [dbo].[PA9轉發製程] AS P9
    INNER JOIN [dbo].[B0A製程科目] AS B0 ON B0.[製程序號] = P9.[製程序號]
    WHERE P9.[PP序號] = @PP序號
    ORDER BY B0.[製程順序]
END
GO

-- copies one vendor's cost tiers (BXC成本級數) of a process to another vendor (OK 價目DataTier.Copy廠商成本,
-- TableAdapter ta成本級數, CommandType.StoredProcedure)
CREATE PROCEDURE [dbo].[vsp_Copy廠商成本L] @製程序號 int, @FromNo varchar(8), @ToNo varchar(8)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[BXC成本級數]
    WHERE [廠商代號] = @ToNo
      AND [價目序號] IN (SELECT C.[價目序號] FROM [dbo].[BXC成本級數] AS C WHERE C.[廠商代號] = @FromNo)
      AND [價目序號] IN (SELECT [一般序號] FROM [dbo].[B1A一般牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [面積序號] FROM [dbo].[B2A面積牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [紙張序號] FROM [dbo].[B3A紙張牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [印刷序號] FROM [dbo].[B4A印刷牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [裝訂序號] FROM [dbo].[B5A裝訂牌價] WHERE [製程序號] = @製程序號)
    INSERT INTO [dbo].[BXC成本級數] ([價目序號], [廠商代號], [起始數量], [成本價], [異動日期], [底價], [基本量], [基本價], [基本面積])
    SELECT C.[價目序號], @ToNo, C.[起始數量], C.[成本價], CAST(GETDATE() AS date), C.[底價], C.[基本量], C.[基本價], C.[基本面積]
    FROM [dbo].[BXC成本級數] AS C
    WHERE C.[廠商代號] = @FromNo
      AND C.[價目序號] IN (SELECT [一般序號] FROM [dbo].[B1A一般牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [面積序號] FROM [dbo].[B2A面積牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [紙張序號] FROM [dbo].[B3A紙張牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [印刷序號] FROM [dbo].[B4A印刷牌價] WHERE [製程序號] = @製程序號
                         UNION SELECT [裝訂序號] FROM [dbo].[B5A裝訂牌價] WHERE [製程序號] = @製程序號)
    RETURN 0
END
GO

-- adds a node at the end of a parent's children in the gang-run tree and returns its key
-- (frm.A1 DC17.Take_階層_新增一筆); the path is the parent's path plus the next free number.
CREATE PROCEDURE [Gra].[vsp_Insert印品分類] @序 int, @項目 nvarchar(100), @合圖雕 tinyint
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @p nvarchar(400)
    DECLARE @n int
    SELECT @p = [階層] FROM [Gra].[PP印品分類] WHERE [序號] = @序
    SELECT @n = MAX(CAST(SUBSTRING(C.[階層], LEN(@p) + 1, LEN(C.[階層]) - LEN(@p) - 1) AS int))
    FROM [Gra].[PP印品分類] AS C
    WHERE C.[階層] LIKE @p + N'%' AND LEN(C.[階層]) > LEN(@p)
      AND CHARINDEX(N'/', SUBSTRING(C.[階層], LEN(@p) + 1, 400)) = LEN(C.[階層]) - LEN(@p)
    INSERT INTO [Gra].[PP印品分類] ([項目], [合圖雕], [停用], [階層])
    VALUES (@項目, @合圖雕, 0, @p + CAST(ISNULL(@n, 0) + 1 AS nvarchar(10)) + N'/')
    SELECT CAST(SCOPE_IDENTITY() AS int) AS [序號]
END
GO

-- marks whether a material has a picture (frm.A1 Gra___.vb after writing / deleting it in the image DB)
CREATE PROCEDURE [East].[Lsp_調整M1品圖] @nnM1序號 int, @bb品圖 bit
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [Stock].[M1商品材料] SET [品圖] = @bb品圖 WHERE [序號] = @nnM1序號
    RETURN 0
END
GO

-- total stock of a material over all warehouses: the sum of its movements (frm.A1 DC62.Take_材料_總庫存)
CREATE FUNCTION [Stock].[Lvfn_材料料號總結餘] (@M1序號 int)
RETURNS decimal(14,4)
AS
BEGIN
    RETURN (SELECT SUM(M.[數量]) FROM [Stock].[MS3材料異動] AS M WHERE M.[M1序號] = @M1序號)
END
GO

-- the print colours of a product side as a comma list (frm.A1 DC612.Take_X42印刷顏色Arr):
-- 面別 N'正' → 印刷正色, otherwise 印刷背色.
CREATE FUNCTION [East].[Lfn_GetX42印刷顏色] (@nnX42 int, @ss面別 nvarchar(2))
RETURNS nvarchar(100)
AS
BEGIN
    RETURN (SELECT CASE WHEN @ss面別 = N'正' THEN X.[印刷正色] ELSE X.[印刷背色] END
            FROM [dbo].[X42產品配件] AS X WHERE X.[序號] = @nnX42)
END
GO

-- deletes a node of OK's product tree with everything below it and their main-level, product and price rows
-- (OK Ds合版價目 ta印品.Delete印品階層)
CREATE PROCEDURE [dbo].[vsp_Delete印品階層] @序 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @h nvarchar(400)
    SELECT @h = [階層] FROM [dbo].[PP印品分類] WHERE [序號] = @序
    IF ISNULL(@h, N'') = N'' RETURN 0
    DELETE FROM [dbo].[PA3合版價格] WHERE [PP序號] IN (SELECT [序號] FROM [dbo].[PP印品分類] WHERE [階層] LIKE @h + N'%')
    DELETE FROM [dbo].[PA4面積價格] WHERE [PP序號] IN (SELECT [序號] FROM [dbo].[PP印品分類] WHERE [階層] LIKE @h + N'%')
    DELETE FROM [dbo].[PA2合版產品] WHERE [PP序號] IN (SELECT [序號] FROM [dbo].[PP印品分類] WHERE [階層] LIKE @h + N'%')
    DELETE FROM [dbo].[PA1主分類] WHERE [PP序號] IN (SELECT [序號] FROM [dbo].[PP印品分類] WHERE [階層] LIKE @h + N'%')
    DELETE FROM [dbo].[PP印品分類] WHERE [階層] LIKE @h + N'%'
    RETURN 0
END
GO

-- moves a node (with its subtree) among its siblings to just after @preNo (or to @nextNo's place when @preNo
-- is not a sibling), shifting the later siblings down by one (OK Ds合版價目 ta印品.Update印品順序).
-- Paths are text: the moving subtree is parked under segment 0 (never used) while the others shift.
CREATE PROCEDURE [dbo].[vsp_Update印品順序] @preNo int = NULL, @nextNo int = NULL, @no int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @old nvarchar(400)
    DECLARE @p nvarchar(400)
    DECLARE @tmp nvarchar(400)
    DECLARE @t int
    SELECT @old = [階層], @p = [父階層] FROM [dbo].[PP印品分類] WHERE [序號] = @no
    IF ISNULL(@p, N'') = N'' RETURN 0
    SELECT @t = CAST(SUBSTRING([階層], LEN(@p) + 1, LEN([階層]) - LEN(@p) - 1) AS int) + 1
    FROM [dbo].[PP印品分類] WHERE [序號] = @preNo AND [父階層] = @p
    IF @t IS NULL
        SELECT @t = CAST(SUBSTRING([階層], LEN(@p) + 1, LEN([階層]) - LEN(@p) - 1) AS int)
        FROM [dbo].[PP印品分類] WHERE [序號] = @nextNo AND [父階層] = @p
    IF @t IS NULL SET @t = 1
    SET @tmp = @p + N'0/'
    UPDATE [dbo].[PP印品分類]
    SET [階層] = @tmp + SUBSTRING([階層], LEN(@old) + 1, 400),
        [父階層] = CASE WHEN [序號] = @no THEN [父階層] ELSE @tmp + SUBSTRING([父階層], LEN(@old) + 1, 400) END
    WHERE [階層] LIKE @old + N'%'
    UPDATE [dbo].[PP印品分類]
    SET [階層] = @p + CAST(CAST(SUBSTRING([階層], LEN(@p) + 1, CHARINDEX(N'/', [階層], LEN(@p) + 1) - LEN(@p) - 1) AS int) + 1 AS nvarchar(10))
                 + SUBSTRING([階層], CHARINDEX(N'/', [階層], LEN(@p) + 1), 400),
        [父階層] = CASE WHEN [父階層] = @p THEN [父階層]
                   ELSE @p + CAST(CAST(SUBSTRING([父階層], LEN(@p) + 1, CHARINDEX(N'/', [父階層], LEN(@p) + 1) - LEN(@p) - 1) AS int) + 1 AS nvarchar(10))
                        + SUBSTRING([父階層], CHARINDEX(N'/', [父階層], LEN(@p) + 1), 400) END
    WHERE [階層] LIKE @p + N'%' AND LEN([階層]) > LEN(@p) AND [階層] NOT LIKE @tmp + N'%'
      AND CAST(SUBSTRING([階層], LEN(@p) + 1, CHARINDEX(N'/', [階層], LEN(@p) + 1) - LEN(@p) - 1) AS int) >= @t
    UPDATE [dbo].[PP印品分類]
    SET [階層] = @p + CAST(@t AS nvarchar(10)) + N'/' + SUBSTRING([階層], LEN(@tmp) + 1, 400),
        [父階層] = CASE WHEN [序號] = @no THEN [父階層] ELSE @p + CAST(@t AS nvarchar(10)) + N'/' + SUBSTRING([父階層], LEN(@tmp) + 1, 400) END
    WHERE [階層] LIKE @tmp + N'%'
    RETURN 0
END
GO

-- ----- East (東莞) order / work-order adjustments (frm.A1 DC63 / DC64 / DC612 / DC42 / DC65 / A1_05) -----
-- Progress bytes follow Data_Module.Data_進度東莞: 0 = not started, 1 = partly (△), 2 = done (◎), 3 = none needed.

-- recomputes a D12 line (to be shipped) from its shipment lines: shipped / billed totals and shipping progress
-- (DC63.Take_寫入_調整D12應出 / D41出貨 / D42出貨, after shipment lines changed)
CREATE PROCEDURE [East].[Lsp_調整D12應出] @nnD12序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @出貨 int
    DECLARE @請款 int
    SELECT @出貨 = ISNULL(SUM(D42.[出貨數量]), 0), @請款 = ISNULL(SUM(D42.[請款數量]), 0)
    FROM [East].[D42出貨明細] AS D42 WHERE D42.[D12序號] = @nnD12序號
    UPDATE [East].[D12應出]
    SET [累計出貨量] = @出貨, [累計請款量] = @請款,
        [進度出貨] = CASE WHEN @出貨 <= 0 THEN 0 WHEN @出貨 < [訂單量] THEN 1 ELSE 2 END
    WHERE [序] = @nnD12序號
    RETURN 0
END
GO

-- recomputes a D13 component line from the work-order rows (D22工單製作) of its order and group:
-- made quantity and production progress (DC63.Take_寫入_調整D11訂單 / D13配方)
CREATE PROCEDURE [East].[Lsp_調整D13生產] @nnD13序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @D11序號 int
    DECLARE @組別 int
    DECLARE @製作 int
    SELECT @D11序號 = [D11序號], @組別 = [工單組別] FROM [East].[D13配方] WHERE [序] = @nnD13序號
    SELECT @製作 = ISNULL(SUM(D22.[製作量]), 0)
    FROM [East].[D22工單製作] AS D22 WHERE D22.[D11序號] = @D11序號 AND D22.[工單組別] = @組別
    UPDATE [East].[D13配方]
    SET [累計製作量] = @製作, [已製數量] = @製作,
        [進度製作] = CASE WHEN @製作 <= 0 THEN 0 WHEN @製作 < [訂單量] THEN 1 ELSE 2 END
    WHERE [序] = @nnD13序號
    RETURN 0
END
GO

-- shares the order's unit price out over its component lines in proportion to their cost price
-- (DC63.Take_寫入_調整D11訂單 then scales the lines whose quantity reads '1/n' by n)
CREATE PROCEDURE [East].[Lsp_UpdateD13持分單價] @nnD11序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @單價 real
    DECLARE @成本 real
    SELECT @單價 = [單價] FROM [East].[D11訂單] WHERE [序] = @nnD11序號
    SELECT @成本 = SUM([成本單價]) FROM [East].[D13配方] WHERE [D11序號] = @nnD11序號
    IF @單價 IS NULL OR @成本 IS NULL OR @成本 = 0 RETURN 0
    UPDATE [East].[D13配方]
    SET [持分單價] = ROUND(@單價 * [成本單價] / @成本, 4)
    WHERE [D11序號] = @nnD11序號
    RETURN 0
END
GO

-- recomputes an order's amounts: 金額 = 數量 × 單價 (at least 基本價, as DC63.Take_調整D42另計_傳出_請款金額),
-- 另計 = its extra charges (D14另計), 小計 = 金額 + 另計, 退款金額 = its approved refunds (D37退款審核)
CREATE PROCEDURE [East].[Lsp_調整D11訂單] @nnD11序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @另計 money
    DECLARE @退款 money
    SELECT @另計 = ISNULL(SUM(D14.[金額]), 0) FROM [East].[D14另計] AS D14 WHERE D14.[D11序號] = @nnD11序號
    SELECT @退款 = ISNULL(SUM(D37.[退款金額]), 0) FROM [East].[D37退款審核] AS D37 WHERE D37.[D11序號] = @nnD11序號
    UPDATE [East].[D11訂單]
    SET [金額] = CASE WHEN [數量] * [單價] < [基本價] THEN [基本價] ELSE CAST(ROUND([數量] * [單價], 2) AS money) END,
        [另計] = @另計, [退款金額] = @退款
    WHERE [序] = @nnD11序號
    UPDATE [East].[D11訂單] SET [小計] = [金額] + [另計] WHERE [序] = @nnD11序號
    RETURN 0
END
GO

-- recomputes a shipment's totals from its lines: weight and number of lines (DC63.Take_寫入_調整D41出貨 / D42出貨)
CREATE PROCEDURE [East].[Lsp_調整D41出貨] @nn出貨單號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @公斤 money
    DECLARE @筆數 int
    SELECT @公斤 = ISNULL(SUM(D42.[公斤]), 0), @筆數 = COUNT(*)
    FROM [East].[D42出貨明細] AS D42 WHERE D42.[出貨單號] = @nn出貨單號
    UPDATE [East].[D41出貨單號] SET [公斤] = @公斤, [筆數] = @筆數 WHERE [出貨單號] = @nn出貨單號
    RETURN 0
END
GO

-- recomputes a work order's totals: sales = subtotals of the orders it makes (D22工單製作), cost = its steps'
-- cost amounts (D39工單明細 not 不列帳), margin and margin rate in percent (DC64.Take_寫入_調整D21工單 / D39採購)
CREATE PROCEDURE [East].[Lsp_調整D21工單] @ss工單 varchar(12)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @總額 money
    DECLARE @成本 money
    SELECT @總額 = ISNULL(SUM(D11.[小計]), 0) FROM [East].[D11訂單] AS D11
    WHERE D11.[序] IN (SELECT D22.[D11序號] FROM [East].[D22工單製作] AS D22 WHERE D22.[工單編號] = @ss工單)
    SELECT @成本 = ISNULL(SUM(D39.[成本金額]), 0) FROM [East].[D39工單明細] AS D39
    WHERE D39.[工單編號] = @ss工單 AND D39.[不列帳] = 0
    UPDATE [East].[D21工單編號]
    SET [未稅總額] = @總額, [未稅成本] = @成本, [未稅毛利] = @總額 - @成本,
        [未稅利率] = CASE WHEN @總額 = 0 THEN 0 ELSE ROUND((@總額 - @成本) * 100 / @總額, 2) END,
        [金額總額] = @總額, [金額成本] = @成本, [金額毛利] = @總額 - @成本,
        [金額利率] = CASE WHEN @總額 = 0 THEN 0 ELSE ROUND((@總額 - @成本) * 100 / @總額, 2) END
    WHERE [工單編號] = @ss工單
    RETURN 0
END
GO

-- The following East routines rebuild scheduling / purchasing flags and the progress text columns (D23 A01..C10)
-- by rules the code does not show (DC64 Code_TOOLS only calls them and re-reads the tables); they are kept in
-- their plainest working form: they change nothing and return 0.
CREATE PROCEDURE [East].[Lsp_調整D23組別] @ss工單 nvarchar(12), @nn組別 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

CREATE PROCEDURE [East].[Lsp_調整D23組別秀出] @ss工單 nvarchar(12), @nn組別 int, @nnD39 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

CREATE PROCEDURE [East].[Lsp_調整D39採購_旗標] @nnD39 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

CREATE PROCEDURE [East].[Lsp_調整D39採購_267] @nnD39 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

CREATE PROCEDURE [East].[Lsp_調整D39採購_0134] @nnD39 int, @ss工單 nvarchar(12), @nn組別 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

-- called only by DC612.Take_寫入_調整產品, which nothing calls; what it adjusts is not in the code: plainest form
CREATE PROCEDURE [East].[Lsp_調整X42產品] @nnX42序號 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

-- paper purchase / material purchase adjustments (DC42.Take_寫入_調整B1紙張, DC62.Take_寫入_調整MO採購): the code
-- only calls them and discards the result; what they recompute is not shown: plainest working form
CREATE PROCEDURE [East].[Lsp_調整B1紙張] @nnB1 int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

CREATE PROCEDURE [East].[Lsp_調整MO採購] @nnMO int
AS
BEGIN
    SET NOCOUNT ON;
    RETURN 0
END
GO

-- modules (模數) of a work-order group: the sum over its D22工單製作 rows (DC64.Take_工單_組別_模數)
CREATE FUNCTION [East].[Lfn_Get工單流程組別模數] (@ss工單 nvarchar(12), @nn組別 int)
RETURNS decimal(18,4)
AS
BEGIN
    RETURN (SELECT SUM(D22.[模數]) FROM [East].[D22工單製作] AS D22
            WHERE D22.[工單編號] = @ss工單 AND D22.[工單組別] = @nn組別)
END
GO

-- modules of one order within a work-order group (DC64.Take_工單_組別_項目_模數); @ssID項目 does not narrow it
-- further, since no table of the code links an item name to D22工單製作
CREATE FUNCTION [East].[Lfn_Get工單流程ID模數] (@ss工單 varchar(12), @nn組別 int, @ssID項目 nvarchar(10), @nnD11序號 int)
RETURNS decimal(18,4)
AS
BEGIN
    RETURN (SELECT SUM(D22.[模數]) FROM [East].[D22工單製作] AS D22
            WHERE D22.[工單編號] = @ss工單 AND D22.[工單組別] = @nn組別 AND D22.[D11序號] = @nnD11序號)
END
GO

-- called only by DC64 wrappers nothing calls (Take_工單_流程_類別 / Take_工單_組別_項目_D39序號); their rules are
-- not in the code: plainest working form (NULL, which the wrappers turn into "" / 0)
CREATE FUNCTION [East].[Lfn_Get工單流程類別] (@nn計價公式 int, @nnD39序號 int, @ss工單 varchar(12), @nn組別 int, @ss摘要 varchar(160))
RETURNS nvarchar(200)
AS
BEGIN
    RETURN CAST(NULL AS nvarchar(200))
END
GO

CREATE FUNCTION [East].[Lfn_GetD39印刷序號] (@ss工單 nvarchar(12), @nn組別 int, @ss面別 nvarchar(2))
RETURNS int
AS
BEGIN
    RETURN CAST(NULL AS int)
END
GO

-- ----- Gra (gang-run) order / shipment adjustments (frm.A1 DC52 / DC54) -----

-- recomputes a gang-run order's amounts and progress from its extra charges (D12另計), finishing steps (D13製程)
-- and accessories (D16配件): 小計 = 金額 + 另計 + 配件 + 製程 (as DC52 D11訂單V.金額進度S shows them);
-- 進度加工 / 進度配件 from the steps' / accessories' 完工日期, 進度出貨 = 2 once the order is on a shipment
CREATE PROCEDURE [Gra].[Lsp_調整D11訂單] @D11序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @另計 money
    DECLARE @配件 money
    DECLARE @製程 money
    DECLARE @n加工 int
    DECLARE @完加工 int
    DECLARE @n配件 int
    DECLARE @完配件 int
    DECLARE @n出貨 int
    SELECT @另計 = ISNULL(SUM(D12.[金額]), 0) FROM [Gra].[D12另計] AS D12 WHERE D12.[D11序號] = @D11序號
    SELECT @製程 = ISNULL(SUM(D13.[金額]), 0), @n加工 = COUNT(*), @完加工 = COUNT(D13.[完工日期])
    FROM [Gra].[D13製程] AS D13 WHERE D13.[D11序號] = @D11序號
    SELECT @配件 = ISNULL(SUM(D16.[金額]), 0), @n配件 = COUNT(*), @完配件 = COUNT(D16.[完工日期])
    FROM [Gra].[D16配件] AS D16 WHERE D16.[D11序號] = @D11序號
    SELECT @n出貨 = COUNT(*) FROM [Gra].[D22出貨明細] AS D22 WHERE D22.[D11序號] = @D11序號
    UPDATE [Gra].[D11訂單]
    SET [另計金額] = @另計, [配件金額] = @配件, [製程金額] = @製程,
        [訂單金額] = [金額] + @另計, [小計] = [金額] + @另計 + @配件 + @製程,
        [進度加工] = CASE WHEN @n加工 = 0 OR @完加工 = 0 THEN 0 WHEN @完加工 < @n加工 THEN 1 ELSE 2 END,
        [進度配件] = CASE WHEN @n配件 = 0 OR @完配件 = 0 THEN 0 WHEN @完配件 < @n配件 THEN 1 ELSE 2 END,
        [進度出貨] = CASE WHEN @n出貨 > 0 THEN 2 ELSE 0 END
    WHERE [序] = @D11序號
    RETURN 0
END
GO

-- recomputes a gang-run shipment from the orders on it (D22出貨明細 -> D11訂單, those not 不列帳), with the
-- tax type / rate DC54.Take_寫入_調整D21出貨 passes (營業稅別: 0 tax-free, 1 added on top, 2 included; rate in %):
-- 稅前 / 稅額 / 稅後, 成本 = purchase + step + accessory cost of those orders, 毛利 = 稅前 - 成本, 筆數 = lines
CREATE PROCEDURE [Gra].[Lsp_調整D21出貨] @nn出貨單號 int, @稅別 int, @稅率 decimal(5,2)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @合計 money
    DECLARE @稅前 money
    DECLARE @稅額 money
    DECLARE @成本 money
    DECLARE @筆數 int
    SELECT @筆數 = COUNT(*) FROM [Gra].[D22出貨明細] AS D22 WHERE D22.[出貨單號] = @nn出貨單號
    SELECT @合計 = ISNULL(SUM(D11.[小計]), 0), @成本 = ISNULL(SUM(D11.[採購金額]), 0)
    FROM [Gra].[D11訂單] AS D11
    WHERE D11.[不列帳] = 0 AND D11.[序] IN (SELECT D22.[D11序號] FROM [Gra].[D22出貨明細] AS D22 WHERE D22.[出貨單號] = @nn出貨單號)
    SELECT @成本 = @成本 + ISNULL(SUM(D13.[成本金額]), 0) FROM [Gra].[D13製程] AS D13
    WHERE D13.[D11序號] IN (SELECT D22.[D11序號] FROM [Gra].[D22出貨明細] AS D22 WHERE D22.[出貨單號] = @nn出貨單號)
    SELECT @成本 = @成本 + ISNULL(SUM(D16.[成本金額]), 0) FROM [Gra].[D16配件] AS D16
    WHERE D16.[D11序號] IN (SELECT D22.[D11序號] FROM [Gra].[D22出貨明細] AS D22 WHERE D22.[出貨單號] = @nn出貨單號)
    SET @稅前 = ROUND(@合計, 0)
    SET @稅額 = 0
    IF @稅別 = 1 SET @稅額 = ROUND(@合計 * ISNULL(@稅率, 0) / 100, 0)
    IF @稅別 = 2
    BEGIN
        SET @稅前 = ROUND(@合計 * 100 / (100 + ISNULL(@稅率, 0)), 0)
        SET @稅額 = ROUND(@合計, 0) - @稅前
    END
    UPDATE [Gra].[D21出貨單號]
    SET [稅前] = CAST(@稅前 AS int), [稅額] = CAST(@稅額 AS int), [稅後] = CAST(@稅前 + @稅額 AS int),
        [成本] = CAST(ROUND(@成本, 0) AS int), [毛利] = CAST(@稅前 - ROUND(@成本, 0) AS int),
        [筆數] = @筆數
    WHERE [出貨單號] = @nn出貨單號
    RETURN 0
END
GO

-- recomputes a packing's number of shipments (DC54.Take_寫入_調整D23裝箱); its other figures (金額, 件數, 運費)
-- are the carrier's and are not derivable from the code
CREATE PROCEDURE [Gra].[Lsp_調整D23裝箱] @nn裝箱號碼 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @筆數 int
    SELECT @筆數 = COUNT(*) FROM [Gra].[D21出貨單號] AS D21 WHERE D21.[裝箱號碼] = @nn裝箱號碼
    UPDATE [Gra].[D23裝箱號碼] SET [筆數] = @筆數 WHERE [裝箱號碼] = @nn裝箱號碼
    RETURN 0
END
GO

-- moves a node of the gang-run tree (with its subtree) under another node, as its last child
-- (DC17.Take_階層_寫入_移動子樹); nothing happens when the target lies inside the moved subtree
CREATE PROCEDURE [Gra].[vsp_Update移動子樹] @old序號 int, @new序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @old nvarchar(400)
    DECLARE @new nvarchar(400)
    DECLARE @dest nvarchar(400)
    DECLARE @n int
    SELECT @old = [階層] FROM [Gra].[PP印品分類] WHERE [序號] = @old序號
    SELECT @new = [階層] FROM [Gra].[PP印品分類] WHERE [序號] = @new序號
    IF ISNULL(@old, N'') = N'' OR ISNULL(@new, N'') = N'' RETURN 0
    IF @new LIKE @old + N'%' RETURN 0
    SELECT @n = MAX(CAST(SUBSTRING(C.[階層], LEN(@new) + 1, LEN(C.[階層]) - LEN(@new) - 1) AS int))
    FROM [Gra].[PP印品分類] AS C
    WHERE C.[階層] LIKE @new + N'%' AND LEN(C.[階層]) > LEN(@new)
      AND CHARINDEX(N'/', SUBSTRING(C.[階層], LEN(@new) + 1, 400)) = LEN(C.[階層]) - LEN(@new)
    SET @dest = @new + CAST(ISNULL(@n, 0) + 1 AS nvarchar(10)) + N'/'
    UPDATE [Gra].[PP印品分類]
    SET [階層] = @dest + SUBSTRING([階層], LEN(@old) + 1, 400)
    WHERE [階層] LIKE @old + N'%'
    RETURN 0
END
GO

-- moves a node (with its subtree) among its siblings to just after @序前 (or to @序後's place when @序前 is not
-- a sibling), shifting the later siblings by one (DC17.Take_階層_寫入_印品順序). Same steps as
-- dbo.vsp_Update印品順序; the parent's path is found by prefix (Gra.PP印品分類 keeps no 父階層).
CREATE PROCEDURE [Gra].[vsp_Update印品順序] @序前 int, @序後 int, @序現在 int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @old nvarchar(400)
    DECLARE @p nvarchar(400)
    DECLARE @tmp nvarchar(400)
    DECLARE @lv int
    DECLARE @t int
    SELECT @old = [階層] FROM [Gra].[PP印品分類] WHERE [序號] = @序現在
    IF ISNULL(@old, N'') = N'' RETURN 0
    SET @lv = LEN(@old) - LEN(REPLACE(@old, N'/', N''))
    SELECT @p = [階層] FROM [Gra].[PP印品分類]
    WHERE @old LIKE [階層] + N'%' AND LEN([階層]) - LEN(REPLACE([階層], N'/', N'')) = @lv - 1
    IF ISNULL(@p, N'') = N'' RETURN 0
    SELECT @t = CAST(SUBSTRING([階層], LEN(@p) + 1, LEN([階層]) - LEN(@p) - 1) AS int) + 1
    FROM [Gra].[PP印品分類]
    WHERE [序號] = @序前 AND [階層] LIKE @p + N'%' AND LEN([階層]) - LEN(REPLACE([階層], N'/', N'')) = @lv
    IF @t IS NULL
        SELECT @t = CAST(SUBSTRING([階層], LEN(@p) + 1, LEN([階層]) - LEN(@p) - 1) AS int)
        FROM [Gra].[PP印品分類]
        WHERE [序號] = @序後 AND [階層] LIKE @p + N'%' AND LEN([階層]) - LEN(REPLACE([階層], N'/', N'')) = @lv
    IF @t IS NULL SET @t = 1
    SET @tmp = @p + N'0/'
    UPDATE [Gra].[PP印品分類]
    SET [階層] = @tmp + SUBSTRING([階層], LEN(@old) + 1, 400)
    WHERE [階層] LIKE @old + N'%'
    UPDATE [Gra].[PP印品分類]
    SET [階層] = @p + CAST(CAST(SUBSTRING([階層], LEN(@p) + 1, CHARINDEX(N'/', [階層], LEN(@p) + 1) - LEN(@p) - 1) AS int) + 1 AS nvarchar(10))
                 + SUBSTRING([階層], CHARINDEX(N'/', [階層], LEN(@p) + 1), 400)
    WHERE [階層] LIKE @p + N'%' AND LEN([階層]) > LEN(@p) AND [階層] NOT LIKE @tmp + N'%'
      AND CAST(SUBSTRING([階層], LEN(@p) + 1, CHARINDEX(N'/', [階層], LEN(@p) + 1) - LEN(@p) - 1) AS int) >= @t
    UPDATE [Gra].[PP印品分類]
    SET [階層] = @p + CAST(@t AS nvarchar(10)) + N'/' + SUBSTRING([階層], LEN(@tmp) + 1, 400)
    WHERE [階層] LIKE @tmp + N'%'
    RETURN 0
END
GO

-- ----- dbo -----

-- OK DC訂單 writes VPW施工 (a view) through these three (InsertVPW施工 / UpdateVPW施工 / DeleteVPW施工)
CREATE PROCEDURE [dbo].[vsp_InsertPW施工] @分類 nvarchar(20), @項目 nvarchar(40), @CB序號 int, @價格分級 bit, @裁切小張 bit,
    @加工類型 tinyint, @計價方式 tinyint, @單位 nvarchar(4), @單價 smallmoney, @基本價 int, @備註 nvarchar(60),
    @單價A varchar(100), @單價B varchar(100), @基本價A varchar(100), @基本價B varchar(100), @前置加工 int,
    @免費低才數 int, @免費高才數 int, @材料費 smallmoney, @耗材費 int, @順序 int, @序號 int OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO [dbo].[PW施工] ([分類], [項目], [CB序號], [價格分級], [裁切小張], [加工類型], [計價方式], [單位], [單價], [基本價],
        [備註], [單價A], [單價B], [基本價A], [基本價B], [前置加工], [免費低才數], [免費高才數], [材料費], [耗材費], [順序])
    VALUES (@分類, @項目, @CB序號, @價格分級, @裁切小張, @加工類型, @計價方式, @單位, @單價, @基本價,
        @備註, @單價A, @單價B, @基本價A, @基本價B, @前置加工, @免費低才數, @免費高才數, @材料費, @耗材費, @順序)
    SET @序號 = SCOPE_IDENTITY()
    RETURN 0
END
GO

CREATE PROCEDURE [dbo].[vsp_UpdatePW施工] @序號 int, @分類 nvarchar(20), @項目 nvarchar(40), @CB序號 int, @價格分級 bit, @裁切小張 bit,
    @加工類型 tinyint, @計價方式 tinyint, @單位 nvarchar(4), @單價 smallmoney, @基本價 int, @備註 nvarchar(60),
    @單價A varchar(100), @單價B varchar(100), @基本價A varchar(100), @基本價B varchar(100), @前置加工 int,
    @免費低才數 int, @免費高才數 int, @材料費 smallmoney, @順序 int, @耗材費 int
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE [dbo].[PW施工]
    SET [分類] = @分類, [項目] = @項目, [CB序號] = @CB序號, [價格分級] = @價格分級, [裁切小張] = @裁切小張,
        [加工類型] = @加工類型, [計價方式] = @計價方式, [單位] = @單位, [單價] = @單價, [基本價] = @基本價, [備註] = @備註,
        [單價A] = @單價A, [單價B] = @單價B, [基本價A] = @基本價A, [基本價B] = @基本價B, [前置加工] = @前置加工,
        [免費低才數] = @免費低才數, [免費高才數] = @免費高才數, [材料費] = @材料費, [耗材費] = @耗材費, [順序] = @順序
    WHERE [序號] = @序號
    RETURN 0
END
GO

CREATE PROCEDURE [dbo].[vsp_DeletePW施工] @序號 int
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[PW施工] WHERE [序號] = @序號
    RETURN 0
END
GO

-- work orders to print, filtered (OK DsPrint ta付印.FillBy條件 from 付印DataTier.FillBy付印(filter, count)): the
-- columns of ta付印.Fill over all work orders; @SQLWhere is the program's own filter text on alias C
-- (VC1工單狀態), @SQLCount > 0 limits the rows
CREATE PROCEDURE [dbo].[vsp_Select工單付印] @SQLCount int, @SQLWhere nvarchar(1000)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @sql nvarchar(2000)
    SET @sql = N'SELECT ' + CASE WHEN @SQLCount > 0 THEN N'TOP (' + CAST(@SQLCount AS nvarchar(10)) + N') ' ELSE N'' END
        + N'C.[工單編號], C.[客戶代號], C.[客戶簡稱], C.[業務姓名], C.[工單名稱], C.[付印時間], C.[印版來源], C.[狀態], V.[版總組數], V.[版到組數]'
        + N' FROM [dbo].[VC1工單狀態] AS C INNER JOIN (SELECT [工單編號] AS [V工單編號], [版總組數], [版到組數] FROM [dbo].[V0E工單明細統計]) AS V ON C.[工單編號] = V.[V工單編號]'
        + CASE WHEN ISNULL(@SQLWhere, N'') <> N'' THEN N' WHERE ' + @SQLWhere ELSE N'' END
        + N' ORDER BY C.[工單編號] DESC'
    EXEC (@sql)
    RETURN 0
END
GO
