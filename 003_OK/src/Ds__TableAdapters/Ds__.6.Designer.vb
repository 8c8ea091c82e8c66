Option Strict Off
Option Explicit On

Namespace Ds客戶TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Friend Class ta客戶資料
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "X11客戶資料"
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("客戶寶號", "客戶寶號")
            tableMapping.ColumnMappings.Add("客戶分類", "客戶分類")
            tableMapping.ColumnMappings.Add("發票抬頭", "發票抬頭")
            tableMapping.ColumnMappings.Add("統一編號", "統一編號")
            tableMapping.ColumnMappings.Add("負責人", "負責人")
            tableMapping.ColumnMappings.Add("電話", "電話")
            tableMapping.ColumnMappings.Add("傳真", "傳真")
            tableMapping.ColumnMappings.Add("接洽人員", "接洽人員")
            tableMapping.ColumnMappings.Add("郵遞區號", "郵遞區號")
            tableMapping.ColumnMappings.Add("縣市鄉鎮", "縣市鄉鎮")
            tableMapping.ColumnMappings.Add("公司地址", "公司地址")
            tableMapping.ColumnMappings.Add("公司網址", "公司網址")
            tableMapping.ColumnMappings.Add("電子信箱", "電子信箱")
            tableMapping.ColumnMappings.Add("說明", "說明")
            tableMapping.ColumnMappings.Add("備註", "備註")
            tableMapping.ColumnMappings.Add("營業稅別", "營業稅別")
            tableMapping.ColumnMappings.Add("營業稅率", "營業稅率")
            tableMapping.ColumnMappings.Add("業務歸屬", "業務歸屬")
            tableMapping.ColumnMappings.Add("開發業務", "開發業務")
            tableMapping.ColumnMappings.Add("服務業務", "服務業務")
            tableMapping.ColumnMappings.Add("助理業務", "助理業務")
            tableMapping.ColumnMappings.Add("美工人員", "美工人員")
            tableMapping.ColumnMappings.Add("大圖人員", "大圖人員")
            tableMapping.ColumnMappings.Add("結帳日", "結帳日")
            tableMapping.ColumnMappings.Add("列印明細", "列印明細")
            tableMapping.ColumnMappings.Add("不印單價", "不印單價")
            tableMapping.ColumnMappings.Add("送貨方式", "送貨方式")
            tableMapping.ColumnMappings.Add("送貨簽單", "送貨簽單")
            tableMapping.ColumnMappings.Add("客戶等級", "客戶等級")
            tableMapping.ColumnMappings.Add("帳款幣別", "帳款幣別")
            tableMapping.ColumnMappings.Add("結帳方式", "結帳方式")
            tableMapping.ColumnMappings.Add("發票方式", "發票方式")
            tableMapping.ColumnMappings.Add("支付方式", "支付方式")
            tableMapping.ColumnMappings.Add("帳單備註", "帳單備註")
            tableMapping.ColumnMappings.Add("檔名前導", "檔名前導")
            tableMapping.ColumnMappings.Add("暫停交易", "暫停交易")
            tableMapping.ColumnMappings.Add("查貨密碼", "查貨密碼")
            tableMapping.ColumnMappings.Add("傳檔網址", "傳檔網址")
            tableMapping.ColumnMappings.Add("傳檔帳號", "傳檔帳號")
            tableMapping.ColumnMappings.Add("傳檔密碼", "傳檔密碼")
            tableMapping.ColumnMappings.Add("交易控制", "交易控制")
            tableMapping.ColumnMappings.Add("不印標籤", "不印標籤")
            tableMapping.ColumnMappings.Add("出貨備註", "出貨備註")
            tableMapping.ColumnMappings.Add("牌價等級", "牌價等級")
            tableMapping.ColumnMappings.Add("業務組別", "業務組別")
            tableMapping.ColumnMappings.Add("不秀等級", "不秀等級")
            tableMapping.ColumnMappings.Add("不秀金額", "不秀金額")
            tableMapping.ColumnMappings.Add("帳單排序", "帳單排序")
            tableMapping.ColumnMappings.Add("帳單格式", "帳單格式")
            tableMapping.ColumnMappings.Add("INVOICE", "INVOICE")
            tableMapping.ColumnMappings.Add("INVOICE首碼", "INVOICE首碼")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [X11客戶資料] WHERE (([客戶代號] = @Original_客戶代號))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_客戶代號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [X11客戶資料] ([客戶代號], [客戶簡稱], [客戶寶號], [客戶分類], [發票抬頭]"& _ 
                ", [統一編號], [負責人], [電話], [傳真], [接洽人員], [郵遞區號], [縣市鄉鎮], [公司地址], "& _ 
                "[公司網址], [電子信箱], [說明], [備註], [營業稅別], [營業稅率], [業務歸屬], [開發業務"& _ 
                "], [服務業務], [助理業務], [美工人員], [大圖人員], [結帳日], [列印明細], [不印單價]"& _ 
                ", [送貨方式], [送貨簽單], [客戶等級], [帳款幣別], [結帳方式], [發票方式], [支付方式], "& _ 
                "[帳單備註], [檔名前導], [暫停交易], [查貨密碼], [傳檔網址], [傳檔帳號], [傳檔密碼]"& _ 
                ", [交易控制], [不印標籤], [出貨備註], [牌價等級], [業務組別], [不秀等級], [不秀金額"& _ 
                "], [帳單排序], [帳單格式], [INVOICE], [INVOICE首碼]) VALUES (@客戶代號, @客戶簡稱, "& _ 
                "@客戶寶號, @客戶分類, @發票抬頭, @統一編號, @負責人, @電話, @傳真, @接洽人員, @郵遞區"& _ 
                "號, @縣市鄉鎮, @公司地址, @公司網址, @電子信箱, @說明, @備註, @營業稅別, @營業稅率, "& _ 
                "@業務歸屬, @開發業務, @服務業務, @助理業務, @美工人員, @大圖人員, @結帳日, @列印明細"& _ 
                ", @不印單價, @送貨方式, @送貨簽單, @客戶等級, @帳款幣別, @結帳方式, @發票方式, @支付方"& _ 
                "式, @帳單備註, @檔名前導, @暫停交易, @查貨密碼, @傳檔網址, @傳檔帳號, @傳檔密碼, @交"& _ 
                "易控制, @不印標籤, @出貨備註, @牌價等級, @業務組別, @不秀等級, @不秀金額, @帳單排序"& _ 
                ", @帳單格式, @INVOICE, @INVOICE首碼);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 客戶代號, 客戶簡稱, 客戶寶號, "& _ 
                "客戶分類, 發票抬頭, 統一編號, 負責人, 電話, 傳真, 接洽人員, 郵遞區號, 縣市鄉鎮, 公司地址"& _ 
                ", 公司網址, 電子信箱, 說明, 備註, 營業稅別, 營業稅率, 業務歸屬, 開發業務, 服務業務, 助"& _ 
                "理業務, 美工人員, 大圖人員, 結帳日, 列印明細, 不印單價, 送貨方式, 送貨簽單, 客戶等級,"& _ 
                " 帳款幣別, 結帳方式, 發票方式, 支付方式, 帳單備註, 檔名前導, 暫停交易, 查貨密碼, 傳"& _ 
                "檔網址, 傳檔帳號, 傳檔密碼, 交易控制, 不印標籤, 出貨備註, 牌價等級, 業務組別, 不秀等"& _ 
                "級, 不秀金額, 帳單排序, 帳單格式, INVOICE, INVOICE首碼 FROM X11客戶資料 WHERE (客戶代"& _ 
                "號 = @客戶代號)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶代號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶簡稱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶簡稱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶寶號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶寶號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶分類", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶分類", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@發票抬頭", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "發票抬頭", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@統一編號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "統一編號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@負責人", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "負責人", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳真", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳真", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接洽人員", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接洽人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵遞區號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵遞區號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@縣市鄉鎮", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "縣市鄉鎮", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@公司地址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "公司地址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@公司網址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "公司網址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電子信箱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電子信箱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@說明", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "說明", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@營業稅別", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "營業稅別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@營業稅率", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "營業稅率", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@業務歸屬", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "業務歸屬", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@開發業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "開發業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@服務業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "服務業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@助理業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "助理業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@美工人員", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "美工人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@大圖人員", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "大圖人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@結帳日", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "結帳日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@列印明細", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "列印明細", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不印單價", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不印單價", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送貨方式", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "送貨方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送貨簽單", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "送貨簽單", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶等級", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳款幣別", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳款幣別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@結帳方式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "結帳方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@發票方式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "發票方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支付方式", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支付方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@檔名前導", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "檔名前導", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@暫停交易", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "暫停交易", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@查貨密碼", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "查貨密碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔網址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔網址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔帳號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔帳號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔密碼", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔密碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@交易控制", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "交易控制", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不印標籤", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不印標籤", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@出貨備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "出貨備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@牌價等級", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "牌價等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@業務組別", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "業務組別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不秀等級", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不秀等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不秀金額", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不秀金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單排序", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單排序", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單格式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單格式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INVOICE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INVOICE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INVOICE首碼", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INVOICE首碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [X11客戶資料] SET [客戶代號] = @客戶代號, [客戶簡稱] = @客戶簡稱, [客戶寶號] ="& _ 
                " @客戶寶號, [客戶分類] = @客戶分類, [發票抬頭] = @發票抬頭, [統一編號] = @統一編號, [負"& _ 
                "責人] = @負責人, [電話] = @電話, [傳真] = @傳真, [接洽人員] = @接洽人員, [郵遞區號] = @"& _ 
                "郵遞區號, [縣市鄉鎮] = @縣市鄉鎮, [公司地址] = @公司地址, [公司網址] = @公司網址, [電子信"& _ 
                "箱] = @電子信箱, [說明] = @說明, [備註] = @備註, [營業稅別] = @營業稅別, [營業稅率] = @"& _ 
                "營業稅率, [業務歸屬] = @業務歸屬, [開發業務] = @開發業務, [服務業務] = @服務業務, [助理"& _ 
                "業務] = @助理業務, [美工人員] = @美工人員, [大圖人員] = @大圖人員, [結帳日] = @結帳日, ["& _ 
                "列印明細] = @列印明細, [不印單價] = @不印單價, [送貨方式] = @送貨方式, [送貨簽單] = @送"& _ 
                "貨簽單, [客戶等級] = @客戶等級, [帳款幣別] = @帳款幣別, [結帳方式] = @結帳方式, [發票方"& _ 
                "式] = @發票方式, [支付方式] = @支付方式, [帳單備註] = @帳單備註, [檔名前導] = @檔名前"& _ 
                "導, [暫停交易] = @暫停交易, [查貨密碼] = @查貨密碼, [傳檔網址] = @傳檔網址, [傳檔帳號]"& _ 
                " = @傳檔帳號, [傳檔密碼] = @傳檔密碼, [交易控制] = @交易控制, [不印標籤] = @不印標籤, "& _ 
                "[出貨備註] = @出貨備註, [牌價等級] = @牌價等級, [業務組別] = @業務組別, [不秀等級] = @"& _ 
                "不秀等級, [不秀金額] = @不秀金額, [帳單排序] = @帳單排序, [帳單格式] = @帳單格式, [INVO"& _ 
                "ICE] = @INVOICE, [INVOICE首碼] = @INVOICE首碼 WHERE (([客戶代號] = @Original_客戶代號))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 客戶代號, 客戶簡稱, 客戶寶號, 客戶分類, 發票抬頭, 統一編"& _ 
                "號, 負責人, 電話, 傳真, 接洽人員, 郵遞區號, 縣市鄉鎮, 公司地址, 公司網址, 電子信箱, "& _ 
                "說明, 備註, 營業稅別, 營業稅率, 業務歸屬, 開發業務, 服務業務, 助理業務, 美工人員, 大"& _ 
                "圖人員, 結帳日, 列印明細, 不印單價, 送貨方式, 送貨簽單, 客戶等級, 帳款幣別, 結帳方式"& _ 
                ", 發票方式, 支付方式, 帳單備註, 檔名前導, 暫停交易, 查貨密碼, 傳檔網址, 傳檔帳號, 傳"& _ 
                "檔密碼, 交易控制, 不印標籤, 出貨備註, 牌價等級, 業務組別, 不秀等級, 不秀金額, 帳單排"& _ 
                "序, 帳單格式, INVOICE, INVOICE首碼 FROM X11客戶資料 WHERE (客戶代號 = @客戶代號)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶代號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶簡稱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶簡稱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶寶號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶寶號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶分類", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶分類", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@發票抬頭", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "發票抬頭", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@統一編號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "統一編號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@負責人", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "負責人", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳真", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳真", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接洽人員", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接洽人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵遞區號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵遞區號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@縣市鄉鎮", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "縣市鄉鎮", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@公司地址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "公司地址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@公司網址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "公司網址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電子信箱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電子信箱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@說明", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "說明", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@營業稅別", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "營業稅別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@營業稅率", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "營業稅率", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@業務歸屬", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "業務歸屬", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@開發業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "開發業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@服務業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "服務業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@助理業務", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "助理業務", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@美工人員", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "美工人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@大圖人員", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "大圖人員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@結帳日", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "結帳日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@列印明細", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "列印明細", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不印單價", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不印單價", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送貨方式", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "送貨方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送貨簽單", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "送貨簽單", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶等級", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳款幣別", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳款幣別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@結帳方式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "結帳方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@發票方式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "發票方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支付方式", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支付方式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@檔名前導", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "檔名前導", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@暫停交易", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "暫停交易", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@查貨密碼", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "查貨密碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔網址", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔網址", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔帳號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔帳號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@傳檔密碼", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "傳檔密碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@交易控制", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "交易控制", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不印標籤", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不印標籤", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@出貨備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "出貨備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@牌價等級", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "牌價等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@業務組別", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "業務組別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不秀等級", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不秀等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@不秀金額", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "不秀金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單排序", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單排序", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@帳單格式", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "帳單格式", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INVOICE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INVOICE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INVOICE首碼", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INVOICE首碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_客戶代號", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.華山彩印ConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  客戶代號, 客戶簡稱, 客戶寶號, 客戶分類, 發票抬頭, 統一編號, 負責人, 電話, 傳真, 接"& _ 
                "洽人員, 郵遞區號, 縣市鄉鎮, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   公司地址, 公司網址, 電子信箱, 說明, 備註, 營業稅"& _ 
                "別, 營業稅率, 業務歸屬, 開發業務, 服務業務, 助理業務, 美工人員, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   大圖人"& _ 
                "員, 結帳日, 列印明細, 不印單價, 送貨方式, 送貨簽單, 客戶等級, 帳款幣別, 結帳方式, 發票"& _ 
                "方式, 支付方式, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   帳單備註, 檔名前導, 暫停交易, 查貨密碼, 傳檔網址, 傳檔帳號, 傳檔密"& _ 
                "碼, 交易控制, 不印標籤, 出貨備註, 牌價等級, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   業務組別, 不秀等級, 不秀金額, 帳單排序, "& _ 
                "帳單格式, INVOICE, INVOICE首碼"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      X11客戶資料"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE X11客戶資料"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          客戶代號 = @客戶代號"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (客戶代號 = @Origina"& _ 
                "l_客戶代號)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶代號", Global.System.Data.SqlDbType.NVarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_客戶代號", Global.System.Data.SqlDbType.NVarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT INVOICE, INVOICE首碼, 不印單價, 不印標籤, 不秀等級, 不秀金額, 交易控制, 備註,"& _ 
                " 傳檔密碼, 傳檔帳號, 傳檔網址, 傳真, 公司地址, 公司網址, 出貨備註, 列印明細, 助理業務, 大圖人"& _ 
                "員, 客戶代號, 客戶分類, 客戶寶號, 客戶等級, 客戶簡稱, 帳單備註, 帳單排序, 帳單格式, 帳"& _ 
                "款幣別, 接洽人員, 支付方式, 暫停交易, 服務業務, 查貨密碼, 業務歸屬, 業務組別, 檔名前導,"& _ 
                " 營業稅別, 營業稅率, 牌價等級, 發票抬頭, 發票方式, 結帳方式, 結帳日, 統一編號, 縣市鄉鎮"& _ 
                ", 美工人員, 說明, 負責人, 送貨方式, 送貨簽單, 郵遞區號, 開發業務, 電子信箱, 電話 FROM "& _ 
                "X11客戶資料 WHERE (客戶代號 = @代號)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代號", Global.System.Data.SqlDbType.VarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT TOP (1) 客戶代號"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     X11客戶資料"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (客戶代號 LIKE @客戶代號"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY 客戶代號 DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客戶代號", Global.System.Data.SqlDbType.NVarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT COUNT(*) AS iCount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     X11客戶資料"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (客戶代號 "& _ 
                "= @No)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No", Global.System.Data.SqlDbType.NVarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶代號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT COUNT(*) AS iCount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     X11客戶資料"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (客戶簡稱 "& _ 
                "= @Name)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "客戶簡稱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds客戶.X11客戶資料DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Ds客戶.X11客戶資料DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Ds客戶.X11客戶資料DataTable = New Ds客戶.X11客戶資料DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNo(ByVal dataTable As Ds客戶.X11客戶資料DataTable, ByVal 代號 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("代號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(代號,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByNo(ByVal 代號 As String) As Ds客戶.X11客戶資料DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("代號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(代號,String)
            End If
            Dim dataTable As Ds客戶.X11客戶資料DataTable = New Ds客戶.X11客戶資料DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds客戶.X11客戶資料DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds客戶) As Integer
            Return Me.Adapter.Update(dataSet, "X11客戶資料")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_客戶代號 As String) As Integer
            If (Original_客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_客戶代號")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_客戶代號,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal 客戶代號 As String, _
                    ByVal 客戶簡稱 As String, _
                    ByVal 客戶寶號 As String, _
                    ByVal 客戶分類 As String, _
                    ByVal 發票抬頭 As String, _
                    ByVal 統一編號 As String, _
                    ByVal 負責人 As String, _
                    ByVal 電話 As String, _
                    ByVal 傳真 As String, _
                    ByVal 接洽人員 As String, _
                    ByVal 郵遞區號 As String, _
                    ByVal 縣市鄉鎮 As String, _
                    ByVal 公司地址 As String, _
                    ByVal 公司網址 As String, _
                    ByVal 電子信箱 As String, _
                    ByVal 說明 As String, _
                    ByVal 備註 As String, _
                    ByVal 營業稅別 As Byte, _
                    ByVal 營業稅率 As Decimal, _
                    ByVal 業務歸屬 As Integer, _
                    ByVal 開發業務 As Integer, _
                    ByVal 服務業務 As Integer, _
                    ByVal 助理業務 As Integer, _
                    ByVal 美工人員 As Integer, _
                    ByVal 大圖人員 As Integer, _
                    ByVal 結帳日 As Byte, _
                    ByVal 列印明細 As Boolean, _
                    ByVal 不印單價 As Boolean, _
                    ByVal 送貨方式 As Integer, _
                    ByVal 送貨簽單 As Byte, _
                    ByVal 客戶等級 As Byte, _
                    ByVal 帳款幣別 As Byte, _
                    ByVal 結帳方式 As Byte, _
                    ByVal 發票方式 As Byte, _
                    ByVal 支付方式 As String, _
                    ByVal 帳單備註 As String, _
                    ByVal 檔名前導 As String, _
                    ByVal 暫停交易 As Global.System.Nullable(Of Date), _
                    ByVal 查貨密碼 As String, _
                    ByVal 傳檔網址 As String, _
                    ByVal 傳檔帳號 As String, _
                    ByVal 傳檔密碼 As String, _
                    ByVal 交易控制 As Byte, _
                    ByVal 不印標籤 As Boolean, _
                    ByVal 出貨備註 As String, _
                    ByVal 牌價等級 As String, _
                    ByVal 業務組別 As String, _
                    ByVal 不秀等級 As Boolean, _
                    ByVal 不秀金額 As Boolean, _
                    ByVal 帳單排序 As Byte, _
                    ByVal 帳單格式 As Byte, _
                    ByVal INVOICE As Byte, _
                    ByVal INVOICE首碼 As String) As Integer
            If (客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶代號")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(客戶代號,String)
            End If
            If (客戶簡稱 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶簡稱")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(客戶簡稱,String)
            End If
            If (客戶寶號 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(客戶寶號,String)
            End If
            If (客戶分類 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(客戶分類,String)
            End If
            If (發票抬頭 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(發票抬頭,String)
            End If
            If (統一編號 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(統一編號,String)
            End If
            If (負責人 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(負責人,String)
            End If
            If (電話 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(電話,String)
            End If
            If (傳真 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(傳真,String)
            End If
            If (接洽人員 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(接洽人員,String)
            End If
            If (郵遞區號 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(郵遞區號,String)
            End If
            If (縣市鄉鎮 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(縣市鄉鎮,String)
            End If
            If (公司地址 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(公司地址,String)
            End If
            If (公司網址 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(公司網址,String)
            End If
            If (電子信箱 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(電子信箱,String)
            End If
            If (說明 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(說明,String)
            End If
            If (備註 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(備註,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(營業稅別,Byte)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(營業稅率,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(業務歸屬,Integer)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(開發業務,Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(服務業務,Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(助理業務,Integer)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(美工人員,Integer)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(大圖人員,Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(結帳日,Byte)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(列印明細,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(不印單價,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(送貨方式,Integer)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(送貨簽單,Byte)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(客戶等級,Byte)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(帳款幣別,Byte)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(結帳方式,Byte)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(發票方式,Byte)
            If (支付方式 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支付方式")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(支付方式,String)
            End If
            If (帳單備註 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(帳單備註,String)
            End If
            If (檔名前導 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(檔名前導,String)
            End If
            If (暫停交易.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(暫停交易.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (查貨密碼 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(查貨密碼,String)
            End If
            If (傳檔網址 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(傳檔網址,String)
            End If
            If (傳檔帳號 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(傳檔帳號,String)
            End If
            If (傳檔密碼 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(傳檔密碼,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(交易控制,Byte)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(不印標籤,Boolean)
            If (出貨備註 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(出貨備註,String)
            End If
            If (牌價等級 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(牌價等級,String)
            End If
            If (業務組別 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("業務組別")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(業務組別,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(不秀等級,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(不秀金額,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(帳單排序,Byte)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(帳單格式,Byte)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(INVOICE,Byte)
            If (INVOICE首碼 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(INVOICE首碼,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 客戶代號 As String, _
                    ByVal 客戶簡稱 As String, _
                    ByVal 客戶寶號 As String, _
                    ByVal 客戶分類 As String, _
                    ByVal 發票抬頭 As String, _
                    ByVal 統一編號 As String, _
                    ByVal 負責人 As String, _
                    ByVal 電話 As String, _
                    ByVal 傳真 As String, _
                    ByVal 接洽人員 As String, _
                    ByVal 郵遞區號 As String, _
                    ByVal 縣市鄉鎮 As String, _
                    ByVal 公司地址 As String, _
                    ByVal 公司網址 As String, _
                    ByVal 電子信箱 As String, _
                    ByVal 說明 As String, _
                    ByVal 備註 As String, _
                    ByVal 營業稅別 As Byte, _
                    ByVal 營業稅率 As Decimal, _
                    ByVal 業務歸屬 As Integer, _
                    ByVal 開發業務 As Integer, _
                    ByVal 服務業務 As Integer, _
                    ByVal 助理業務 As Integer, _
                    ByVal 美工人員 As Integer, _
                    ByVal 大圖人員 As Integer, _
                    ByVal 結帳日 As Byte, _
                    ByVal 列印明細 As Boolean, _
                    ByVal 不印單價 As Boolean, _
                    ByVal 送貨方式 As Integer, _
                    ByVal 送貨簽單 As Byte, _
                    ByVal 客戶等級 As Byte, _
                    ByVal 帳款幣別 As Byte, _
                    ByVal 結帳方式 As Byte, _
                    ByVal 發票方式 As Byte, _
                    ByVal 支付方式 As String, _
                    ByVal 帳單備註 As String, _
                    ByVal 檔名前導 As String, _
                    ByVal 暫停交易 As Global.System.Nullable(Of Date), _
                    ByVal 查貨密碼 As String, _
                    ByVal 傳檔網址 As String, _
                    ByVal 傳檔帳號 As String, _
                    ByVal 傳檔密碼 As String, _
                    ByVal 交易控制 As Byte, _
                    ByVal 不印標籤 As Boolean, _
                    ByVal 出貨備註 As String, _
                    ByVal 牌價等級 As String, _
                    ByVal 業務組別 As String, _
                    ByVal 不秀等級 As Boolean, _
                    ByVal 不秀金額 As Boolean, _
                    ByVal 帳單排序 As Byte, _
                    ByVal 帳單格式 As Byte, _
                    ByVal INVOICE As Byte, _
                    ByVal INVOICE首碼 As String, _
                    ByVal Original_客戶代號 As String) As Integer
            If (客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶代號")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(客戶代號,String)
            End If
            If (客戶簡稱 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶簡稱")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(客戶簡稱,String)
            End If
            If (客戶寶號 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(客戶寶號,String)
            End If
            If (客戶分類 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(客戶分類,String)
            End If
            If (發票抬頭 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(發票抬頭,String)
            End If
            If (統一編號 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(統一編號,String)
            End If
            If (負責人 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(負責人,String)
            End If
            If (電話 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(電話,String)
            End If
            If (傳真 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(傳真,String)
            End If
            If (接洽人員 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(接洽人員,String)
            End If
            If (郵遞區號 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(郵遞區號,String)
            End If
            If (縣市鄉鎮 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(縣市鄉鎮,String)
            End If
            If (公司地址 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(公司地址,String)
            End If
            If (公司網址 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(公司網址,String)
            End If
            If (電子信箱 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(電子信箱,String)
            End If
            If (說明 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(說明,String)
            End If
            If (備註 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(備註,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(營業稅別,Byte)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(營業稅率,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(業務歸屬,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(開發業務,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(服務業務,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(助理業務,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(美工人員,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(大圖人員,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(結帳日,Byte)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(列印明細,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(不印單價,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(送貨方式,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(送貨簽單,Byte)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(客戶等級,Byte)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(帳款幣別,Byte)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(結帳方式,Byte)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(發票方式,Byte)
            If (支付方式 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("支付方式")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(支付方式,String)
            End If
            If (帳單備註 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(帳單備註,String)
            End If
            If (檔名前導 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(檔名前導,String)
            End If
            If (暫停交易.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(暫停交易.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (查貨密碼 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(查貨密碼,String)
            End If
            If (傳檔網址 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(傳檔網址,String)
            End If
            If (傳檔帳號 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(傳檔帳號,String)
            End If
            If (傳檔密碼 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(傳檔密碼,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(交易控制,Byte)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(不印標籤,Boolean)
            If (出貨備註 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(出貨備註,String)
            End If
            If (牌價等級 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(牌價等級,String)
            End If
            If (業務組別 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("業務組別")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(業務組別,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(不秀等級,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(不秀金額,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(帳單排序,Byte)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(帳單格式,Byte)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(INVOICE,Byte)
            If (INVOICE首碼 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(INVOICE首碼,String)
            End If
            If (Original_客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_客戶代號")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_客戶代號,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 客戶簡稱 As String, _
                    ByVal 客戶寶號 As String, _
                    ByVal 客戶分類 As String, _
                    ByVal 發票抬頭 As String, _
                    ByVal 統一編號 As String, _
                    ByVal 負責人 As String, _
                    ByVal 電話 As String, _
                    ByVal 傳真 As String, _
                    ByVal 接洽人員 As String, _
                    ByVal 郵遞區號 As String, _
                    ByVal 縣市鄉鎮 As String, _
                    ByVal 公司地址 As String, _
                    ByVal 公司網址 As String, _
                    ByVal 電子信箱 As String, _
                    ByVal 說明 As String, _
                    ByVal 備註 As String, _
                    ByVal 營業稅別 As Byte, _
                    ByVal 營業稅率 As Decimal, _
                    ByVal 業務歸屬 As Integer, _
                    ByVal 開發業務 As Integer, _
                    ByVal 服務業務 As Integer, _
                    ByVal 助理業務 As Integer, _
                    ByVal 美工人員 As Integer, _
                    ByVal 大圖人員 As Integer, _
                    ByVal 結帳日 As Byte, _
                    ByVal 列印明細 As Boolean, _
                    ByVal 不印單價 As Boolean, _
                    ByVal 送貨方式 As Integer, _
                    ByVal 送貨簽單 As Byte, _
                    ByVal 客戶等級 As Byte, _
                    ByVal 帳款幣別 As Byte, _
                    ByVal 結帳方式 As Byte, _
                    ByVal 發票方式 As Byte, _
                    ByVal 支付方式 As String, _
                    ByVal 帳單備註 As String, _
                    ByVal 檔名前導 As String, _
                    ByVal 暫停交易 As Global.System.Nullable(Of Date), _
                    ByVal 查貨密碼 As String, _
                    ByVal 傳檔網址 As String, _
                    ByVal 傳檔帳號 As String, _
                    ByVal 傳檔密碼 As String, _
                    ByVal 交易控制 As Byte, _
                    ByVal 不印標籤 As Boolean, _
                    ByVal 出貨備註 As String, _
                    ByVal 牌價等級 As String, _
                    ByVal 業務組別 As String, _
                    ByVal 不秀等級 As Boolean, _
                    ByVal 不秀金額 As Boolean, _
                    ByVal 帳單排序 As Byte, _
                    ByVal 帳單格式 As Byte, _
                    ByVal INVOICE As Byte, _
                    ByVal INVOICE首碼 As String, _
                    ByVal Original_客戶代號 As String) As Integer
            Return Me.Update(Original_客戶代號, 客戶簡稱, 客戶寶號, 客戶分類, 發票抬頭, 統一編號, 負責人, 電話, 傳真, 接洽人員, 郵遞區號, 縣市鄉鎮, 公司地址, 公司網址, 電子信箱, 說明, 備註, 營業稅別, 營業稅率, 業務歸屬, 開發業務, 服務業務, 助理業務, 美工人員, 大圖人員, 結帳日, 列印明細, 不印單價, 送貨方式, 送貨簽單, 客戶等級, 帳款幣別, 結帳方式, 發票方式, 支付方式, 帳單備註, 檔名前導, 暫停交易, 查貨密碼, 傳檔網址, 傳檔帳號, 傳檔密碼, 交易控制, 不印標籤, 出貨備註, 牌價等級, 業務組別, 不秀等級, 不秀金額, 帳單排序, 帳單格式, INVOICE, INVOICE首碼, Original_客戶代號)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function Change代號(ByVal 客戶代號 As String, ByVal Original_客戶代號 As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶代號")
            Else
                command.Parameters(0).Value = CType(客戶代號,String)
            End If
            If (Original_客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_客戶代號")
            Else
                command.Parameters(1).Value = CType(Original_客戶代號,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetLastNo(ByVal 客戶代號 As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (客戶代號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("客戶代號")
            Else
                command.Parameters(0).Value = CType(客戶代號,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Query代號(ByVal No As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (No Is Nothing) Then
                Throw New Global.System.ArgumentNullException("No")
            Else
                command.Parameters(0).Value = CType(No,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Query簡稱(ByVal Name As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                command.Parameters(0).Value = CType(Name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        Private m_count As Integer = 0
        Private m_select As String = "100 PERCENT"
        Private m_filter As String = ""
        Private m_SQLW As String = "SELECT TOP {0} * FROM X11客戶資料 {1}"
        Public Property FilterCount() As Integer
            Get
                Return m_count
            End Get
            Set(ByVal value As Integer)
                m_count = Math.Max(value, 0)
                If m_count = 0 Then
                    m_select = "100 PERCENT"
                Else
                    m_select = String.Format("({0})", m_count)
                End If
                ChangeSelect()
            End Set
        End Property
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then
                    m_filter = ""
                Else
                    m_filter = "WHERE " & value
                End If
                ChangeSelect()
            End Set
        End Property
        Private Sub ChangeSelect()
            Dim sql As String = String.Format(m_SQLW, m_select, m_filter)
            CommandCollection(0).CommandText = sql

        End Sub

    End Class
    
End Namespace
