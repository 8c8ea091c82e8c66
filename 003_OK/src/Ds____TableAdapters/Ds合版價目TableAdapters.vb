' TableAdapters of Ds合版價目 that its data tier calls but no designer file held, written as the DataSet
' designer writes them, on the tables of Ds合版價目, with the queries their callers name.
Namespace Ds合版價目TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta印品
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "PP印品"
            tableMapping.ColumnMappings.Add("序號", "序號")
            tableMapping.ColumnMappings.Add("項目", "項目")
            tableMapping.ColumnMappings.Add("資料型態", "資料型態")
            tableMapping.ColumnMappings.Add("階層S", "階層S")
            tableMapping.ColumnMappings.Add("父階層S", "父階層S")
            tableMapping.ColumnMappings.Add("階層數", "階層數")
            tableMapping.ColumnMappings.Add("Order", "Order")
            tableMapping.ColumnMappings.Add("檔名代號", "檔名代號")
            tableMapping.ColumnMappings.Add("公版", "公版")
            tableMapping.ColumnMappings.Add("大圖", "大圖")
            tableMapping.ColumnMappings.Add("順序", "順序")
            tableMapping.ColumnMappings.Add("筆數", "筆數")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PP印品分類] WHERE ([序號] = @Original_序號)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PP印品分類] ([項目], [資料型態], [Order]) VALUES (@項目, @資料型態, @Order);
SELECT 序號, 項目, 資料型態, [Order] FROM [dbo].[PP印品分類] WHERE (序號 = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@項目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "項目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@資料型態", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "資料型態", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PP印品分類] SET [項目] = @項目, [資料型態] = @資料型態, [Order] = @Order WHERE ([序號] = @Original_序號);
SELECT 序號, 項目, 資料型態, [Order] FROM [dbo].[PP印品分類] WHERE (序號 = @序號)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@項目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "項目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@資料型態", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "資料型態", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT H.序號, H.項目, H.資料型態, H.階層S, H.父階層S, H.階層數, P.[Order], A2.檔名代號, H.順序 FROM dbo.VPP階層 AS H INNER JOIN dbo.PP印品分類 AS P ON P.序號 = H.序號 LEFT OUTER JOIN dbo.PA2合版產品 AS A2 ON A2.PP序號 = H.序號 WHERE H.序號 IN (SELECT X.序號 FROM dbo.PP印品分類 AS X INNER JOIN dbo.PP印品分類 AS R ON X.階層 LIKE R.階層 + N'%' WHERE R.序號 = @序號) AND (@停用 = 1 OR H.停用 = 0) ORDER BY H.階層"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@停用", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT H.序號, H.項目, H.資料型態, H.階層S, H.父階層S, H.階層數, P.[Order], A2.檔名代號, H.順序 FROM dbo.VPP階層 AS H INNER JOIN dbo.PP印品分類 AS P ON P.序號 = H.序號 LEFT OUTER JOIN dbo.PA2合版產品 AS A2 ON A2.PP序號 = H.序號 WHERE H.序號 IN (SELECT X.序號 FROM dbo.PP印品分類 AS X INNER JOIN dbo.PP印品分類 AS R ON X.階層 LIKE R.階層 + N'%' WHERE R.序號 = @序號) AND NOT EXISTS (SELECT * FROM dbo.PP印品分類 AS U INNER JOIN dbo.PP印品分類 AS R ON U.階層 LIKE R.階層 + N'%' WHERE R.序號 = @序號 AND H.階層 LIKE U.階層 + N'%' AND U.停用 = 1) ORDER BY H.階層"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT H.序號, H.項目, H.資料型態, H.階層S, H.父階層S, H.階層數, P.[Order], A2.檔名代號, H.順序 FROM dbo.VPP階層 AS H INNER JOIN dbo.PP印品分類 AS P ON P.序號 = H.序號 LEFT OUTER JOIN dbo.PA2合版產品 AS A2 ON A2.PP序號 = H.序號 WHERE (H.序號 = @序號)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO dbo.PP印品分類 (項目, 資料型態, 停用, 階層, 父階層) SELECT @項目, @資料型態, 0, P.階層 + CAST(ISNULL((SELECT MAX(CAST(REPLACE(SUBSTRING(C.階層, LEN(P.階層) + 1, 400), N'/', N'') AS int)) FROM dbo.PP印品分類 AS C WHERE C.父階層 = P.階層), 0) + 1 AS nvarchar(10)) + N'/', P.階層 FROM dbo.PP印品分類 AS P WHERE (P.序號 = @父序號);
SELECT CAST(SCOPE_IDENTITY() AS int)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@父序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@項目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@資料型態", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "dbo.vsp_Update印品順序"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@preNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nextNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@no", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "dbo.vsp_Delete印品階層"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT dbo.vfn_GetPP客戶折扣(@客代, @PP序號)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@客代", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy階層(ByVal dataTable As Ds合版價目.PP印品DataTable, ByVal 序號 As Integer, ByVal 停用 As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(停用,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy階層發佈L(ByVal dataTable As Ds合版價目.PP印品DataTable, ByVal 序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy序(ByVal dataTable As Ds合版價目.PP印品DataTable, ByVal 序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert分類(ByVal 父序號 As Integer, ByVal 項目 As String, ByVal 資料型態 As Byte) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(父序號,Integer)
            If (項目 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(項目,String)
            End If
            command.Parameters(2).Value = CType(資料型態,Byte)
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
        Public Overloads Overridable Function Update印品順序(ByVal preNo As Global.System.Nullable(Of Integer), ByVal nextNo As Global.System.Nullable(Of Integer), ByVal no As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (preNo.HasValue = true) Then
                command.Parameters(0).Value = CType(preNo.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (nextNo.HasValue = true) Then
                command.Parameters(1).Value = CType(nextNo.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(no,Integer)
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
        Public Overloads Overridable Function Delete印品階層(ByVal 序 As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(序,Integer)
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
        Public Overloads Overridable Function GetPP客戶折扣(ByVal 客代 As String, ByVal PP序號 As Integer) As Decimal
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (客代 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(客代,String)
            End If
            command.Parameters(1).Value = CType(PP序號,Integer)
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
                Return CType(returnValue,Decimal)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds合版價目.PP印品DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds合版價目) As Integer
            Return Me.Adapter.Update(dataSet, "PP印品")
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

    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta尾階
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "PA2尾階"
            tableMapping.ColumnMappings.Add("PP序號", "PP序號")
            tableMapping.ColumnMappings.Add("品名", "品名")
            tableMapping.ColumnMappings.Add("檔名代號", "檔名代號")
            tableMapping.ColumnMappings.Add("計價參考", "計價參考")
            tableMapping.ColumnMappings.Add("參考序號", "參考序號")
            tableMapping.ColumnMappings.Add("倍率金額", "倍率金額")
            tableMapping.ColumnMappings.Add("說明", "說明")
            tableMapping.ColumnMappings.Add("額外選單", "額外選單")
            tableMapping.ColumnMappings.Add("耗材費", "耗材費")
            tableMapping.ColumnMappings.Add("列印寬度", "列印寬度")
            tableMapping.ColumnMappings.Add("損耗寬度", "損耗寬度")
            tableMapping.ColumnMappings.Add("M1序號", "M1序號")
            tableMapping.ColumnMappings.Add("免運費金額", "免運費金額")
            tableMapping.ColumnMappings.Add("預設廠商", "預設廠商")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT A.PP序號, P.項目 AS 品名, A.檔名代號, A.計價參考, A.參考序號, A.倍率金額, A.說明, A.額外選單, A.耗材費, A.列印寬度, A.損耗寬度, A.M1序號, A.免運費金額, A.預設廠商 FROM dbo.PA2合版產品 AS A INNER JOIN dbo.PP印品分類 AS P ON P.序號 = A.PP序號 WHERE A.PP序號 IN (SELECT X.序號 FROM dbo.PP印品分類 AS X INNER JOIN dbo.PP印品分類 AS R ON X.階層 LIKE R.階層 + N'%' WHERE R.序號 = @序號) AND (@停用 = 1 OR P.停用 = 0) ORDER BY P.階層"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@停用", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT A.PP序號, P.項目 AS 品名, A.檔名代號, A.計價參考, A.參考序號, A.倍率金額, A.說明, A.額外選單, A.耗材費, A.列印寬度, A.損耗寬度, A.M1序號, A.免運費金額, A.預設廠商 FROM dbo.PA2合版產品 AS A INNER JOIN dbo.PP印品分類 AS P ON P.序號 = A.PP序號 WHERE A.PP序號 IN (SELECT X.序號 FROM dbo.PP印品分類 AS X INNER JOIN dbo.PP印品分類 AS R ON X.階層 LIKE R.階層 + N'%' WHERE R.序號 = @序號) AND (@停用 = 1 OR P.停用 = 0) ORDER BY P.項目"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@停用", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT A.PP序號, P.項目 AS 品名, A.檔名代號, A.計價參考, A.參考序號, A.倍率金額, A.說明, A.額外選單, A.耗材費, A.列印寬度, A.損耗寬度, A.M1序號, A.免運費金額, A.預設廠商 FROM dbo.PA2合版產品 AS A INNER JOIN dbo.PP印品分類 AS P ON P.序號 = A.PP序號 WHERE (A.PP序號 = @序號)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds合版價目.PA2尾階DataTable, ByVal 序號 As Integer, ByVal 停用 As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(停用,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy品名(ByVal dataTable As Ds合版價目.PA2尾階DataTable, ByVal 序號 As Integer, ByVal 停用 As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(停用,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy序(ByVal dataTable As Ds合版價目.PA2尾階DataTable, ByVal 序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta價格
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "PA3價格"
            tableMapping.ColumnMappings.Add("PP序號", "PP序號")
            tableMapping.ColumnMappings.Add("數量", "數量")
            tableMapping.ColumnMappings.Add("Pa1", "Pa1")
            tableMapping.ColumnMappings.Add("Pa2", "Pa2")
            tableMapping.ColumnMappings.Add("Pa3", "Pa3")
            tableMapping.ColumnMappings.Add("Pa4", "Pa4")
            tableMapping.ColumnMappings.Add("Pa5", "Pa5")
            tableMapping.ColumnMappings.Add("Pa6", "Pa6")
            tableMapping.ColumnMappings.Add("Pa7", "Pa7")
            tableMapping.ColumnMappings.Add("Pa8", "Pa8")
            tableMapping.ColumnMappings.Add("Pa9", "Pa9")
            tableMapping.ColumnMappings.Add("Pa10", "Pa10")
            tableMapping.ColumnMappings.Add("Pa11", "Pa11")
            tableMapping.ColumnMappings.Add("Pa12", "Pa12")
            tableMapping.ColumnMappings.Add("Pa13", "Pa13")
            tableMapping.ColumnMappings.Add("Pa14", "Pa14")
            tableMapping.ColumnMappings.Add("Pa15", "Pa15")
            tableMapping.ColumnMappings.Add("Pa16", "Pa16")
            tableMapping.ColumnMappings.Add("Pb1", "Pb1")
            tableMapping.ColumnMappings.Add("Pb2", "Pb2")
            tableMapping.ColumnMappings.Add("Pb3", "Pb3")
            tableMapping.ColumnMappings.Add("Pb4", "Pb4")
            tableMapping.ColumnMappings.Add("Pb5", "Pb5")
            tableMapping.ColumnMappings.Add("Pb6", "Pb6")
            tableMapping.ColumnMappings.Add("Pb7", "Pb7")
            tableMapping.ColumnMappings.Add("Pb8", "Pb8")
            tableMapping.ColumnMappings.Add("Pb9", "Pb9")
            tableMapping.ColumnMappings.Add("Pb10", "Pb10")
            tableMapping.ColumnMappings.Add("Pb11", "Pb11")
            tableMapping.ColumnMappings.Add("Pb12", "Pb12")
            tableMapping.ColumnMappings.Add("Pb13", "Pb13")
            tableMapping.ColumnMappings.Add("Pb14", "Pb14")
            tableMapping.ColumnMappings.Add("Pb15", "Pb15")
            tableMapping.ColumnMappings.Add("Pb16", "Pb16")
            tableMapping.ColumnMappings.Add("Pc1", "Pc1")
            tableMapping.ColumnMappings.Add("Pc2", "Pc2")
            tableMapping.ColumnMappings.Add("Pc3", "Pc3")
            tableMapping.ColumnMappings.Add("Pc4", "Pc4")
            tableMapping.ColumnMappings.Add("Pc5", "Pc5")
            tableMapping.ColumnMappings.Add("Pc6", "Pc6")
            tableMapping.ColumnMappings.Add("Pc7", "Pc7")
            tableMapping.ColumnMappings.Add("Pc8", "Pc8")
            tableMapping.ColumnMappings.Add("Pc9", "Pc9")
            tableMapping.ColumnMappings.Add("Pc10", "Pc10")
            tableMapping.ColumnMappings.Add("Pc11", "Pc11")
            tableMapping.ColumnMappings.Add("Pc12", "Pc12")
            tableMapping.ColumnMappings.Add("Pc13", "Pc13")
            tableMapping.ColumnMappings.Add("Pc14", "Pc14")
            tableMapping.ColumnMappings.Add("Pc15", "Pc15")
            tableMapping.ColumnMappings.Add("Pc16", "Pc16")
            tableMapping.ColumnMappings.Add("P1", "P1")
            tableMapping.ColumnMappings.Add("P1A", "P1A")
            tableMapping.ColumnMappings.Add("P2", "P2")
            tableMapping.ColumnMappings.Add("P2A", "P2A")
            tableMapping.ColumnMappings.Add("P3", "P3")
            tableMapping.ColumnMappings.Add("P3A", "P3A")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PA3合版價格] WHERE ([PP序號] = @Original_PP序號) AND ([數量] = @Original_數量)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PA3合版價格] ([PP序號], [數量], [Pa1], [Pa2], [Pa3], [Pa4], [Pa5], [Pa6], [Pa7], [Pa8], [Pa9], [Pa10], [Pa11], [Pa12], [Pa13], [Pa14], [Pa15], [Pa16], [Pb1], [Pb2], [Pb3], [Pb4], [Pb5], [Pb6], [Pb7], [Pb8], [Pb9], [Pb10], [Pb11], [Pb12], [Pb13], [Pb14], [Pb15], [Pb16], [Pc1], [Pc2], [Pc3], [Pc4], [Pc5], [Pc6], [Pc7], [Pc8], [Pc9], [Pc10], [Pc11], [Pc12], [Pc13], [Pc14], [Pc15], [Pc16], [P1], [P1A], [P2], [P2A], [P3], [P3A]) VALUES (@PP序號, @數量, @Pa1, @Pa2, @Pa3, @Pa4, @Pa5, @Pa6, @Pa7, @Pa8, @Pa9, @Pa10, @Pa11, @Pa12, @Pa13, @Pa14, @Pa15, @Pa16, @Pb1, @Pb2, @Pb3, @Pb4, @Pb5, @Pb6, @Pb7, @Pb8, @Pb9, @Pb10, @Pb11, @Pb12, @Pb13, @Pb14, @Pb15, @Pb16, @Pc1, @Pc2, @Pc3, @Pc4, @Pc5, @Pc6, @Pc7, @Pc8, @Pc9, @Pc10, @Pc11, @Pc12, @Pc13, @Pc14, @Pc15, @Pc16, @P1, @P1A, @P2, @P2A, @P3, @P3A);
SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM [dbo].[PA3合版價格] WHERE (PP序號 = @PP序號) AND (數量 = @數量)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PA3合版價格] SET [PP序號] = @PP序號, [數量] = @數量, [Pa1] = @Pa1, [Pa2] = @Pa2, [Pa3] = @Pa3, [Pa4] = @Pa4, [Pa5] = @Pa5, [Pa6] = @Pa6, [Pa7] = @Pa7, [Pa8] = @Pa8, [Pa9] = @Pa9, [Pa10] = @Pa10, [Pa11] = @Pa11, [Pa12] = @Pa12, [Pa13] = @Pa13, [Pa14] = @Pa14, [Pa15] = @Pa15, [Pa16] = @Pa16, [Pb1] = @Pb1, [Pb2] = @Pb2, [Pb3] = @Pb3, [Pb4] = @Pb4, [Pb5] = @Pb5, [Pb6] = @Pb6, [Pb7] = @Pb7, [Pb8] = @Pb8, [Pb9] = @Pb9, [Pb10] = @Pb10, [Pb11] = @Pb11, [Pb12] = @Pb12, [Pb13] = @Pb13, [Pb14] = @Pb14, [Pb15] = @Pb15, [Pb16] = @Pb16, [Pc1] = @Pc1, [Pc2] = @Pc2, [Pc3] = @Pc3, [Pc4] = @Pc4, [Pc5] = @Pc5, [Pc6] = @Pc6, [Pc7] = @Pc7, [Pc8] = @Pc8, [Pc9] = @Pc9, [Pc10] = @Pc10, [Pc11] = @Pc11, [Pc12] = @Pc12, [Pc13] = @Pc13, [Pc14] = @Pc14, [Pc15] = @Pc15, [Pc16] = @Pc16, [P1] = @P1, [P1A] = @P1A, [P2] = @P2, [P2A] = @P2A, [P3] = @P3, [P3A] = @P3A WHERE ([PP序號] = @Original_PP序號) AND ([數量] = @Original_數量);
SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM [dbo].[PA3合版價格] WHERE (PP序號 = @PP序號) AND (數量 = @數量)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM dbo.PA3合版價格 WHERE (PP序號 = @PP序號) ORDER BY 數量"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds合版價目.PA3價格DataTable, ByVal PP序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PP序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetData(ByVal PP序號 As Integer) As Ds合版價目.PA3價格DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PP序號,Integer)
            Dim dataTable As Ds合版價目.PA3價格DataTable = New Ds合版價目.PA3價格DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds合版價目.PA3價格DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds合版價目) As Integer
            Return Me.Adapter.Update(dataSet, "PA3價格")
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

    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta價格1
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "PA3價格"
            tableMapping.ColumnMappings.Add("PP序號", "PP序號")
            tableMapping.ColumnMappings.Add("數量", "數量")
            tableMapping.ColumnMappings.Add("Pa1", "Pa1")
            tableMapping.ColumnMappings.Add("Pa2", "Pa2")
            tableMapping.ColumnMappings.Add("Pa3", "Pa3")
            tableMapping.ColumnMappings.Add("Pa4", "Pa4")
            tableMapping.ColumnMappings.Add("Pa5", "Pa5")
            tableMapping.ColumnMappings.Add("Pa6", "Pa6")
            tableMapping.ColumnMappings.Add("Pa7", "Pa7")
            tableMapping.ColumnMappings.Add("Pa8", "Pa8")
            tableMapping.ColumnMappings.Add("Pa9", "Pa9")
            tableMapping.ColumnMappings.Add("Pa10", "Pa10")
            tableMapping.ColumnMappings.Add("Pa11", "Pa11")
            tableMapping.ColumnMappings.Add("Pa12", "Pa12")
            tableMapping.ColumnMappings.Add("Pa13", "Pa13")
            tableMapping.ColumnMappings.Add("Pa14", "Pa14")
            tableMapping.ColumnMappings.Add("Pa15", "Pa15")
            tableMapping.ColumnMappings.Add("Pa16", "Pa16")
            tableMapping.ColumnMappings.Add("Pb1", "Pb1")
            tableMapping.ColumnMappings.Add("Pb2", "Pb2")
            tableMapping.ColumnMappings.Add("Pb3", "Pb3")
            tableMapping.ColumnMappings.Add("Pb4", "Pb4")
            tableMapping.ColumnMappings.Add("Pb5", "Pb5")
            tableMapping.ColumnMappings.Add("Pb6", "Pb6")
            tableMapping.ColumnMappings.Add("Pb7", "Pb7")
            tableMapping.ColumnMappings.Add("Pb8", "Pb8")
            tableMapping.ColumnMappings.Add("Pb9", "Pb9")
            tableMapping.ColumnMappings.Add("Pb10", "Pb10")
            tableMapping.ColumnMappings.Add("Pb11", "Pb11")
            tableMapping.ColumnMappings.Add("Pb12", "Pb12")
            tableMapping.ColumnMappings.Add("Pb13", "Pb13")
            tableMapping.ColumnMappings.Add("Pb14", "Pb14")
            tableMapping.ColumnMappings.Add("Pb15", "Pb15")
            tableMapping.ColumnMappings.Add("Pb16", "Pb16")
            tableMapping.ColumnMappings.Add("Pc1", "Pc1")
            tableMapping.ColumnMappings.Add("Pc2", "Pc2")
            tableMapping.ColumnMappings.Add("Pc3", "Pc3")
            tableMapping.ColumnMappings.Add("Pc4", "Pc4")
            tableMapping.ColumnMappings.Add("Pc5", "Pc5")
            tableMapping.ColumnMappings.Add("Pc6", "Pc6")
            tableMapping.ColumnMappings.Add("Pc7", "Pc7")
            tableMapping.ColumnMappings.Add("Pc8", "Pc8")
            tableMapping.ColumnMappings.Add("Pc9", "Pc9")
            tableMapping.ColumnMappings.Add("Pc10", "Pc10")
            tableMapping.ColumnMappings.Add("Pc11", "Pc11")
            tableMapping.ColumnMappings.Add("Pc12", "Pc12")
            tableMapping.ColumnMappings.Add("Pc13", "Pc13")
            tableMapping.ColumnMappings.Add("Pc14", "Pc14")
            tableMapping.ColumnMappings.Add("Pc15", "Pc15")
            tableMapping.ColumnMappings.Add("Pc16", "Pc16")
            tableMapping.ColumnMappings.Add("P1", "P1")
            tableMapping.ColumnMappings.Add("P1A", "P1A")
            tableMapping.ColumnMappings.Add("P2", "P2")
            tableMapping.ColumnMappings.Add("P2A", "P2A")
            tableMapping.ColumnMappings.Add("P3", "P3")
            tableMapping.ColumnMappings.Add("P3A", "P3A")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PA4面積價格] WHERE ([PP序號] = @Original_PP序號) AND ([數量] = @Original_數量)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PA4面積價格] ([PP序號], [數量], [Pa1], [Pa2], [Pa3], [Pa4], [Pa5], [Pa6], [Pa7], [Pa8], [Pa9], [Pa10], [Pa11], [Pa12], [Pa13], [Pa14], [Pa15], [Pa16], [Pb1], [Pb2], [Pb3], [Pb4], [Pb5], [Pb6], [Pb7], [Pb8], [Pb9], [Pb10], [Pb11], [Pb12], [Pb13], [Pb14], [Pb15], [Pb16], [Pc1], [Pc2], [Pc3], [Pc4], [Pc5], [Pc6], [Pc7], [Pc8], [Pc9], [Pc10], [Pc11], [Pc12], [Pc13], [Pc14], [Pc15], [Pc16], [P1], [P1A], [P2], [P2A], [P3], [P3A]) VALUES (@PP序號, @數量, @Pa1, @Pa2, @Pa3, @Pa4, @Pa5, @Pa6, @Pa7, @Pa8, @Pa9, @Pa10, @Pa11, @Pa12, @Pa13, @Pa14, @Pa15, @Pa16, @Pb1, @Pb2, @Pb3, @Pb4, @Pb5, @Pb6, @Pb7, @Pb8, @Pb9, @Pb10, @Pb11, @Pb12, @Pb13, @Pb14, @Pb15, @Pb16, @Pc1, @Pc2, @Pc3, @Pc4, @Pc5, @Pc6, @Pc7, @Pc8, @Pc9, @Pc10, @Pc11, @Pc12, @Pc13, @Pc14, @Pc15, @Pc16, @P1, @P1A, @P2, @P2A, @P3, @P3A);
SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM [dbo].[PA4面積價格] WHERE (PP序號 = @PP序號) AND (數量 = @數量)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PA4面積價格] SET [PP序號] = @PP序號, [數量] = @數量, [Pa1] = @Pa1, [Pa2] = @Pa2, [Pa3] = @Pa3, [Pa4] = @Pa4, [Pa5] = @Pa5, [Pa6] = @Pa6, [Pa7] = @Pa7, [Pa8] = @Pa8, [Pa9] = @Pa9, [Pa10] = @Pa10, [Pa11] = @Pa11, [Pa12] = @Pa12, [Pa13] = @Pa13, [Pa14] = @Pa14, [Pa15] = @Pa15, [Pa16] = @Pa16, [Pb1] = @Pb1, [Pb2] = @Pb2, [Pb3] = @Pb3, [Pb4] = @Pb4, [Pb5] = @Pb5, [Pb6] = @Pb6, [Pb7] = @Pb7, [Pb8] = @Pb8, [Pb9] = @Pb9, [Pb10] = @Pb10, [Pb11] = @Pb11, [Pb12] = @Pb12, [Pb13] = @Pb13, [Pb14] = @Pb14, [Pb15] = @Pb15, [Pb16] = @Pb16, [Pc1] = @Pc1, [Pc2] = @Pc2, [Pc3] = @Pc3, [Pc4] = @Pc4, [Pc5] = @Pc5, [Pc6] = @Pc6, [Pc7] = @Pc7, [Pc8] = @Pc8, [Pc9] = @Pc9, [Pc10] = @Pc10, [Pc11] = @Pc11, [Pc12] = @Pc12, [Pc13] = @Pc13, [Pc14] = @Pc14, [Pc15] = @Pc15, [Pc16] = @Pc16, [P1] = @P1, [P1A] = @P1A, [P2] = @P2, [P2A] = @P2A, [P3] = @P3, [P3A] = @P3A WHERE ([PP序號] = @Original_PP序號) AND ([數量] = @Original_數量);
SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM [dbo].[PA4面積價格] WHERE (PP序號 = @PP序號) AND (數量 = @數量)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pa16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pa16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pb16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pb16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pc16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pc16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P1A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P1A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P2A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P2A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P3A", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P3A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_數量", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "數量", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PP序號, 數量, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13, Pa14, Pa15, Pa16, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15, Pb16, Pc1, Pc2, Pc3, Pc4, Pc5, Pc6, Pc7, Pc8, Pc9, Pc10, Pc11, Pc12, Pc13, Pc14, Pc15, Pc16, P1, P1A, P2, P2A, P3, P3A FROM dbo.PA4面積價格 WHERE (PP序號 = @PP序號) ORDER BY 數量"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds合版價目.PA3價格DataTable, ByVal PP序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PP序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetData(ByVal PP序號 As Integer) As Ds合版價目.PA3價格DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PP序號,Integer)
            Dim dataTable As Ds合版價目.PA3價格DataTable = New Ds合版價目.PA3價格DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds合版價目.PA3價格DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds合版價目) As Integer
            Return Me.Adapter.Update(dataSet, "PA3價格")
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

    End Class
End Namespace
