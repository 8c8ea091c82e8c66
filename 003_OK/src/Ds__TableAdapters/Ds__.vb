' Loads, counts and saves rows of the W2印工班別 table in dataset Ds印工 on SQL Server. Rows are read
' from view PWork.VWS印工班別 and written to table PWork.PW2印刷工作班別. The adapter, the connection and a
' three-entry command array are each built on first access through their properties. They all
' share one SqlConnection from the ConnString setting unless Connection is replaced. Fill and
' GetData methods put one array command into the adapter's SelectCommand, set its parameters by
' position and let the adapter run it, while Update passes changed rows to the adapter's insert,
' update and delete commands. Filter rewrites the text of command 0, so it must be set before Fill
' or GetData to take effect, and Query班別 runs command 2 directly as a scalar count.
Namespace Ds印工TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Friend Class ta印工班別
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' 查詢
        ''' </summary>
        ''' <remarks></remarks>
        Private m_count As Integer = 0 '計算
        ''' <summary>
        ''' Fills the {0} slot of m_SQL; TOP 100 PERCENT keeps every matching row, so the template
        ''' never truncates results.
        ''' </summary>
        Private m_select As String = "100 PERCENT" '參數
        ''' <summary>
        ''' Holds either an empty string or a complete "WHERE ..." clause for slot {1}; it changes
        ''' only through Filter.
        ''' </summary>
        Private m_filter As String = "" '篩選
        ''' <summary>
        ''' Template that replaces command 0's text once Filter has been set: {0} takes m_select,
        ''' {1} takes m_filter, and rows come back newest 上班時間 first. It selects * from the view, so
        ''' the view's column names must keep matching the table mappings in InitAdapter.
        ''' </summary>
        Private m_SQL As String = "SELECT TOP {0} * FROM PWork.VWS印工班別 {1} ORDER BY 上班時間 DESC"

        ''' <summary>
        ''' The value is a SQL condition without the WHERE keyword and is spliced into the query as
        ''' text; null or empty drops the clause. Example: "機台序號 = 3" gives "SELECT TOP 100 PERCENT
        ''' * FROM PWork.VWS印工班別 WHERE 機台序號 = 3 ORDER BY 上班時間 DESC", and "" gives the same text
        ''' without the WHERE part.
        ''' </summary>
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then
                    m_filter = ""
                Else
                    m_filter = "WHERE " & value
                End If
                ' Rebuilds at once so the next Fill or GetData uses it; FillBy日期, GetDataBy日期 and
                ' Query班別 use commands 1 and 2 and are unaffected.
                ChangeSelect()
            End Set
        End Property
        Private Sub ChangeSelect()
            ' Formatting always starts from the fixed template, so a new filter replaces the
            ' previous one instead of adding to it.
            Dim m_text As String = String.Format(m_SQL, m_select, m_filter)
            ' Reading CommandCollection builds the array if needed, so Filter may be set before
            ' any Fill; the new text stays for the life of this instance.
            Me.CommandCollection(0).CommandText = m_text
        End Sub

        ''' <summary>
        ''' Nothing until the Adapter property first runs InitAdapter; other members go through that
        ''' property rather than this field.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Kept so it can be pushed onto every command; Nothing means commands run outside a
        ''' transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, Fill and FillBy日期 empty the target table before loading; the GetData methods
        ''' always use a new table and ignore it.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' By default each Fill replaces the table's contents.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' Stored before Adapter is touched, so if the adapter does not exist yet,
                ' InitAdapter reads this new connection through the Connection getter.
                Me._connection = value
                ' Only the adapter's write commands are set here; its SelectCommand is always one
                ' of the CommandCollection entries, which the loop below covers.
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
                ' Reading CommandCollection may build the array here, and the new commands then
                ' take this connection as well.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                ' Enlisting the select and count commands together with the write commands means
                ' one transaction covers Fill, Update and Query班別; SqlClient requires the
                ' transaction to belong to the commands' connection.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter creates it when absent, so the write commands are enlisted even
                ' before the first Fill.
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The adapter names its first result set "Table"; this mapping sends it into DataTable
            ' W2印工班別 with each source column mapped to the same-named column.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "W2印工班別"
            tableMapping.ColumnMappings.Add("印工序號", "印工序號")
            tableMapping.ColumnMappings.Add("機台序號", "機台序號")
            tableMapping.ColumnMappings.Add("班別序號", "班別序號")
            tableMapping.ColumnMappings.Add("上班時間", "上班時間")
            tableMapping.ColumnMappings.Add("下班時間", "下班時間")
            tableMapping.ColumnMappings.Add("領機", "領機")
            tableMapping.ColumnMappings.Add("二手", "二手")
            tableMapping.ColumnMappings.Add("三手", "三手")
            ' 人數 and the columns after it, except 工時, are read from the view but appear in no
            ' insert or update command, so edits to them are never saved.
            tableMapping.ColumnMappings.Add("人數", "人數")
            tableMapping.ColumnMappings.Add("機台", "機台")
            tableMapping.ColumnMappings.Add("班別", "班別")
            tableMapping.ColumnMappings.Add("領機姓名", "領機姓名")
            tableMapping.ColumnMappings.Add("二手姓名", "二手姓名")
            tableMapping.ColumnMappings.Add("三手姓名", "三手姓名")
            tableMapping.ColumnMappings.Add("工時", "工時")
            tableMapping.ColumnMappings.Add("上班日期", "上班日期")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by the key the row had when loaded (Original version), so a row whose key
            ' was edited in memory still removes the database row it came from.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM PWork.PW2印刷工作班別 WHERE (印工序號 = @Original_印工序號)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Binds @Original_印工序號 to column 印工序號 at DataRowVersion.Original, as an Int input
            ' parameter.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_印工序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "印工序號", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The insert leaves out 印工序號, which the database assigns. The trailing SELECT reads
            ' the new row back from the view by SCOPE_IDENTITY(). The command's default
            ' UpdatedRowSource copies that row into the DataRow, filling in the key and the
            ' view-only columns such as 人數 and the 姓名 columns.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO PWork.PW2印刷工作班別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   (機台序號" & _
                ", 班別序號, 上班時間, 下班時間, 工時, 領機, 二手, 三手)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES  (@機台序號,@班別序號,@上" & _
                "班時間,@下班時間,@工時,@領機,@二手,@三手); SELECT * FROM  PWork.VWS印工班別 WHE" & _
                "RE (印工序號 = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each insert parameter takes the row's Current value from the same-named column; the
            ' SmallDateTime parameters store times to the minute.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "機台序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@班別序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "班別序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@上班時間", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@下班時間", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "下班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工時", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "工時", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@領機", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "領機", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@二手", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "二手", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@三手", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "三手", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes the same eight columns as the insert and finds the row only by its original
            ' 印工序號, so database values changed since loading are overwritten without comparison.
            ' Unlike the insert, it does not read the row back, so view columns stay as loaded
            ' until the next Fill.
            Me._adapter.UpdateCommand.CommandText = "UPDATE  PWork.PW2印刷工作班別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET           機台序號 = @機台序號, 班別序號 = @班別序號, 上班時間 = @上班時" & _
                "間, 下班時間 = @下班時間, 工時 = @工時, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   領機 = @領機, 二手 = @二手, 三手" & _
                " = @三手" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (印工序號 = @Original_印工序號)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "機台序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@班別序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "班別序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@上班時間", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@下班時間", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "下班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工時", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "工時", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@領機", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "領機", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@二手", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "二手", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@三手", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "三手", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Added last, but SqlClient binds parameters by name, so its position in the
            ' collection does not matter.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_印工序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "印工序號", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Created closed; adapter Fill and Update open and close it as needed, and Query班別
            ' manages it explicitly.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            ' In VB (2) is the upper bound, so the array holds three commands, indexes 0 to 2.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0 reads every row of the view in no set order; Filter replaces this text
            ' with the m_SQL form.
            Me._commandCollection(0).CommandText = "SELECT  印工序號, 機台序號, 班別序號, 上班時間, 下班時間, 工時, 領機, 二手, 三手, 人數" & _
                ", 機台, 班別, 領機姓名, 二手姓名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   三手姓名, 上班日期" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM      PWork.VWS印工班別"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Command 1 restricts the same columns to one 機台序號 and 班別序號, with 上班時間 in a half-open
            ' range from 日期S up to but not including 日期E. Example: 日期S at midnight of one day and
            ' 日期E at midnight of the next cover exactly that day, and a shift starting at 日期E is
            ' excluded.
            Me._commandCollection(1).CommandText = "SELECT  印工序號, 機台序號, 班別序號, 上班時間, 下班時間, 工時, 領機, 二手, 三手, 人數" & _
                ", 機台, 班別, 領機姓名, 二手姓名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   三手姓名, 上班日期" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "FROM      PWork.VWS印工班別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (上班時間 >" & _
                "= @日期S) AND (上班時間 < @日期E) AND (機台序號 = @機台序號) AND (班別序號 = @班別序號" & _
                ")"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Order here is 日期S, 日期E, 機台序號, 班別序號; FillBy日期 and GetDataBy日期 assign values by these
            ' indexes.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期S", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期E", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "機台序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@班別序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "班別序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Command 2 counts rows in the base table rather than the view, under the same four
            ' conditions as command 1; the count is aliased isExist, and any value above zero
            ' means a matching row exists.
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) AS isExist" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     PWork.PW2印刷工作班別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WH" & _
                "ERE  (機台序號 = @機台序號) AND (班別序號 = @班別序號) AND (上班時間 >= @日期S) " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  AND (上班時間 < @日期E)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Order here is 機台序號, 班別序號, 日期S, 日期E, unlike command 1; Query班別 fills them by index in
            ' this order.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "機台序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@班別序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "班別序號", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期S", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期E", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "上班時間", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.W2印工班別DataTable) As Integer
            ' Resets SelectCommand every time, because the By日期 methods leave command 1 installed.
            ' The return value is the number of rows the adapter loaded. The adapter opens and
            ' closes a closed connection itself.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As Ds印工.W2印工班別DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table from the True constructor, so ClearBeforeFill plays no part and the
            ' caller gets only this query's rows.
            Dim dataTable As Ds印工.W2印工班別DataTable = New Ds印工.W2印工班別DataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy日期(ByVal dataTable As Ds印工.W2印工班別DataTable, ByVal 日期S As Date, ByVal 日期E As Date, ByVal 機台序號 As Integer, ByVal 班別序號 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Values are placed by index to match command 1's order 日期S, 日期E, 機台序號, 班別序號; the
            ' CType calls keep the same types.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期S, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(日期E, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(機台序號, Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(班別序號, Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows loaded, zero when nothing falls in the range for that
            ' 機台序號 and 班別序號.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataBy日期(ByVal 日期S As Date, ByVal 日期E As Date, ByVal 機台序號 As Integer, ByVal 班別序號 As Integer) As Ds印工.W2印工班別DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Same positional filling as FillBy日期, but the rows go into a new table as in GetData.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期S, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(日期E, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(機台序號, Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(班別序號, Integer)
            Dim dataTable As Ds印工.W2印工班別DataTable = New Ds印工.W2印工班別DataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds印工.W2印工班別DataTable) As Integer
            ' The adapter runs DeleteCommand, InsertCommand or UpdateCommand for each changed row
            ' according to its RowState and accepts the row's changes on success. It returns the
            ' number of rows affected. A command that affects no row makes the adapter throw
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As Ds印工) As Integer
            ' Works on the dataset's table named W2印工班別, the name the table mapping in InitAdapter
            ' targets.
            Return Me.Adapter.Update(dataSet, "W2印工班別")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the array overload of the adapter
            ' handles it.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Query班別(ByVal 機台序號 As Integer, ByVal 班別序號 As Integer, ByVal 日期S As Date, ByVal 日期E As Date) As Global.System.Nullable(Of Integer)
            ' Fills command 2 by index in the order 機台序號, 班別序號, 日期S, 日期E; the method's parameters
            ' follow this order, which differs from FillBy日期.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(機台序號, Integer)
            command.Parameters(1).Value = CType(班別序號, Integer)
            command.Parameters(2).Value = CType(日期S, Date)
            command.Parameters(3).Value = CType(日期E, Date)
            ' The prior state is recorded so it can be restored: an already open connection, such
            ' as one carrying a transaction, stays open, and a closed one is closed again in
            ' Finally even if the query throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' State is a flag set, so Open is tested with a bitwise And rather than equality.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first row, here the COUNT(*)
                ' value.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' COUNT(*) without GROUP BY returns exactly one row, so a number normally comes back;
            ' Nothing or DBNull become an empty Nullable. Otherwise the count is returned, for
            ' example 2 when two rows match.
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

    End Class

End Namespace
