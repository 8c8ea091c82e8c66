Option Strict Off
Option Explicit On

Namespace Ds選單TableAdapters
    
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
    Friend Class 客戶等級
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
            tableMapping.DataSetTable = "客戶等級"
            tableMapping.ColumnMappings.Add("序", "序")
            tableMapping.ColumnMappings.Add("價格序號", "價格序號")
            tableMapping.ColumnMappings.Add("等級代碼", "等級代碼")
            tableMapping.ColumnMappings.Add("等級名稱", "等級名稱")
            tableMapping.ColumnMappings.Add("是否會員", "是否會員")
            tableMapping.ColumnMappings.Add("加工免費", "加工免費")
            tableMapping.ColumnMappings.Add("啟用等級", "啟用等級")
            tableMapping.ColumnMappings.Add("啟用超額", "啟用超額")
            tableMapping.ColumnMappings.Add("超額提醒", "超額提醒")
            tableMapping.ColumnMappings.Add("超額鎖定", "超額鎖定")
            tableMapping.ColumnMappings.Add("提醒文字", "提醒文字")
            tableMapping.ColumnMappings.Add("出貨備註", "出貨備註")
            tableMapping.ColumnMappings.Add("順序", "順序")
            tableMapping.ColumnMappings.Add("會員點數", "會員點數")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [XL1客戶等級] SET [價格序號] = @價格序號, [等級代碼] = @等級代碼, [等級名稱] = "& _ 
                "@等級名稱, [是否會員] = @是否會員, [加工免費] = @加工免費, [啟用等級] = @啟用等級, [啟用超"& _ 
                "額] = @啟用超額, [超額提醒] = @超額提醒, [超額鎖定] = @超額鎖定, [提醒文字] = @提醒文字, [出"& _ 
                "貨備註] = @出貨備註, [順序] = @順序, [會員點數] = @會員點數 WHERE (([序] = @Original_序)"& _ 
                " AND ([價格序號] = @Original_價格序號) AND ([等級代碼] = @Original_等級代碼) AND "& _ 
                "([等級名稱] = @Original_等級名稱) AND ([是否會員] = @Original_是否會員) AND ([加工免費"& _ 
                "] = @Original_加工免費) AND ([啟用等級] = @Original_啟用等級) AND ([啟用超額] = @Original"& _ 
                "_啟用超額) AND ([超額提醒] = @Original_超額提醒) AND ([超額鎖定] = @Original_超額"& _ 
                "鎖定) AND ([提醒文字] = @Original_提醒文字) AND ([出貨備註] = @Original_出貨備註) AND "& _ 
                "([順序] = @Original_順序) AND ([會員點數] = @Original_會員點數));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 序, 價格序號, 等級代碼, 等級名稱, 是"& _ 
                "否會員, 加工免費, 啟用等級, 啟用超額, 超額提醒, 超額鎖定, 提醒文字, 出貨備註, 順序, 會員點"& _ 
                "數 FROM XL1客戶等級 WHERE (序 = @序)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@價格序號", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "價格序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@等級代碼", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "等級代碼", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@等級名稱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "等級名稱", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@是否會員", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "是否會員", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@加工免費", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加工免費", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@啟用等級", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "啟用等級", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@啟用超額", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "啟用超額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@超額提醒", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "超額提醒", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@超額鎖定", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "超額鎖定", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@提醒文字", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "提醒文字", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@出貨備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "出貨備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@順序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "順序", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@會員點數", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 1, "會員點數", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_價格序號", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "價格序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_等級代碼", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "等級代碼", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_等級名稱", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "等級名稱", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_是否會員", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "是否會員", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_加工免費", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "加工免費", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_啟用等級", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "啟用等級", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_啟用超額", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "啟用超額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_超額提醒", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "超額提醒", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_超額鎖定", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "超額鎖定", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_提醒文字", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "提醒文字", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_出貨備註", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "出貨備註", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_順序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "順序", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_會員點數", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 1, "會員點數", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "序", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 序, 價格序號, 等級代碼, 等級名稱, 是否會員, 加工免費, 啟用等級, 啟用超額, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  超額提"& _ 
                "醒, 超額鎖定, 提醒文字, 出貨備註, 順序, 會員點數"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     X"& _ 
                "L1客戶等級"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds選單.客戶等級DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As Ds選單.客戶等級DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Ds選單.客戶等級DataTable = New Ds選單.客戶等級DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds選單.客戶等級DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds選單) As Integer
            Return Me.Adapter.Update(dataSet, "客戶等級")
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 價格序號 As Byte,  _
                    ByVal 等級代碼 As String,  _
                    ByVal 等級名稱 As String,  _
                    ByVal 是否會員 As Boolean,  _
                    ByVal 加工免費 As Boolean,  _
                    ByVal 啟用等級 As Boolean,  _
                    ByVal 啟用超額 As Boolean,  _
                    ByVal 超額提醒 As Integer,  _
                    ByVal 超額鎖定 As Integer,  _
                    ByVal 提醒文字 As String,  _
                    ByVal 出貨備註 As String,  _
                    ByVal 順序 As Integer,  _
                    ByVal 會員點數 As Decimal,  _
                    ByVal Original_序 As Integer,  _
                    ByVal Original_價格序號 As Byte,  _
                    ByVal Original_等級代碼 As String,  _
                    ByVal Original_等級名稱 As String,  _
                    ByVal Original_是否會員 As Boolean,  _
                    ByVal Original_加工免費 As Boolean,  _
                    ByVal Original_啟用等級 As Boolean,  _
                    ByVal Original_啟用超額 As Boolean,  _
                    ByVal Original_超額提醒 As Integer,  _
                    ByVal Original_超額鎖定 As Integer,  _
                    ByVal Original_提醒文字 As String,  _
                    ByVal Original_出貨備註 As String,  _
                    ByVal Original_順序 As Integer,  _
                    ByVal Original_會員點數 As Decimal,  _
                    ByVal 序 As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(價格序號,Byte)
            If (等級代碼 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("等級代碼")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(等級代碼,String)
            End If
            If (等級名稱 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("等級名稱")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(等級名稱,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(是否會員,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(加工免費,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(啟用等級,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(啟用超額,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(超額提醒,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(超額鎖定,Integer)
            If (提醒文字 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("提醒文字")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(提醒文字,String)
            End If
            If (出貨備註 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("出貨備註")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(出貨備註,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(順序,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(會員點數,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_序,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_價格序號,Byte)
            If (Original_等級代碼 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_等級代碼")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_等級代碼,String)
            End If
            If (Original_等級名稱 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_等級名稱")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_等級名稱,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_是否會員,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_加工免費,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_啟用等級,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_啟用超額,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_超額提醒,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_超額鎖定,Integer)
            If (Original_提醒文字 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_提醒文字")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_提醒文字,String)
            End If
            If (Original_出貨備註 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_出貨備註")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_出貨備註,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_順序,Integer)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_會員點數,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(序,Integer)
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
                    ByVal 價格序號 As Byte,  _
                    ByVal 等級代碼 As String,  _
                    ByVal 等級名稱 As String,  _
                    ByVal 是否會員 As Boolean,  _
                    ByVal 加工免費 As Boolean,  _
                    ByVal 啟用等級 As Boolean,  _
                    ByVal 啟用超額 As Boolean,  _
                    ByVal 超額提醒 As Integer,  _
                    ByVal 超額鎖定 As Integer,  _
                    ByVal 提醒文字 As String,  _
                    ByVal 出貨備註 As String,  _
                    ByVal 順序 As Integer,  _
                    ByVal 會員點數 As Decimal,  _
                    ByVal Original_序 As Integer,  _
                    ByVal Original_價格序號 As Byte,  _
                    ByVal Original_等級代碼 As String,  _
                    ByVal Original_等級名稱 As String,  _
                    ByVal Original_是否會員 As Boolean,  _
                    ByVal Original_加工免費 As Boolean,  _
                    ByVal Original_啟用等級 As Boolean,  _
                    ByVal Original_啟用超額 As Boolean,  _
                    ByVal Original_超額提醒 As Integer,  _
                    ByVal Original_超額鎖定 As Integer,  _
                    ByVal Original_提醒文字 As String,  _
                    ByVal Original_出貨備註 As String,  _
                    ByVal Original_順序 As Integer,  _
                    ByVal Original_會員點數 As Decimal) As Integer
            Return Me.Update(價格序號, 等級代碼, 等級名稱, 是否會員, 加工免費, 啟用等級, 啟用超額, 超額提醒, 超額鎖定, 提醒文字, 出貨備註, 順序, 會員點數, Original_序, Original_價格序號, Original_等級代碼, Original_等級名稱, Original_是否會員, Original_加工免費, Original_啟用等級, Original_啟用超額, Original_超額提醒, Original_超額鎖定, Original_提醒文字, Original_出貨備註, Original_順序, Original_會員點數, Original_序)
        End Function
    End Class
    
End Namespace
