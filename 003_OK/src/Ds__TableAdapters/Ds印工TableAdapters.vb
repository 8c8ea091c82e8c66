' TableAdapters of Ds印工 that its data tier calls but no designer file held, written as the DataSet
' designer writes them, on the tables of Ds印工, with the queries their callers name.
Namespace Ds印工TableAdapters

    '''<summary>
    '''The print lines of one work order (B4C印刷).
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta印刷
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on the first read of Adapter by InitAdapter and then kept; it holds only the table
        ''' mapping, and Fill plugs the select command into it on every call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Nothing until Connection is first read or set; on a first read, InitConnection builds it
        ''' from the ConnString setting.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds one command, at index 0, which is the select query Fill runs;
        ''' InitCommandCollection builds it lazily.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Backing value of ClearBeforeFill; the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' With True, every Fill empties the table first, so calling Fill twice for the same
            ' order leaves one copy of its rows, not two.
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' InitAdapter runs only on the first read, so every later caller, Fill and the
                ' Connection setter included, shares the same adapter and mapping.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The connection is created here but not opened; SqlDataAdapter.Fill opens a
                ' closed connection itself and closes it again afterwards, and leaves an already
                ' open one open.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the commands are touched. If the command array does not exist yet,
                ' reading CommandCollection below builds it through InitCommandCollection, which
                ' reads Connection and so picks up this value instead of making a new one from
                ' settings.
                Me._connection = value
                ' InitAdapter sets no UpdateCommand, so this branch only acts once a caller has
                ' assigned one to Adapter; reading Adapter here also creates the adapter if it was
                ' not built yet.
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Points each command at the new connection, so the next Fill runs on it;
                ' assigning Nothing leaves the commands without a connection, and Fill fails until
                ' a connection is set again.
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
                ' Built once; afterwards the command keeps its connection unless the Connection
                ' setter changes it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Fill reads this just before the adapter runs, so a change takes effect on the next Fill.
        ''' </summary>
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
            ' Maps the adapter's default result name "Table" onto the typed table B4C印刷; each pair
            ' maps a result column to the table column of the same name, so the aliases in the
            ' SELECT must keep these exact names.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "B4C印刷"
            ' 印刷序號 is the query's alias for B4.序, not a stored column of that name; renaming the
            ' alias in the SQL breaks this mapping.
            tableMapping.ColumnMappings.Add("印刷序號", "印刷序號")
            tableMapping.ColumnMappings.Add("項目順序", "項目順序")
            tableMapping.ColumnMappings.Add("項目", "項目")
            tableMapping.ColumnMappings.Add("印刷名稱", "印刷名稱")
            tableMapping.ColumnMappings.Add("印刷方式", "印刷方式")
            ' 組數 and 版數 reach the table through aliases of B4.總組數 and B4.總版數.
            tableMapping.ColumnMappings.Add("組數", "組數")
            tableMapping.ColumnMappings.Add("版數", "版數")
            tableMapping.ColumnMappings.Add("進度", "進度")
            tableMapping.ColumnMappings.Add("印刷正數", "印刷正數")
            tableMapping.ColumnMappings.Add("付印數量", "付印數量")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("工作說明", "工作說明")
            tableMapping.ColumnMappings.Add("印版來源", "印版來源")
            tableMapping.ColumnMappings.Add("廠商代號", "廠商代號")
            tableMapping.ColumnMappings.Add("前版數", "前版數")
            tableMapping.ColumnMappings.Add("後版數", "後版數")
            tableMapping.ColumnMappings.Add("台號編台", "台號編台")
            ' 模數 is the computed CASE flag from the query, delivered as a SQL bit and so read as a
            ' Boolean.
            tableMapping.ColumnMappings.Add("模數", "模數")
            ' Added once only, because InitAdapter runs only on the first Adapter access.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read when the connection is built; a later change to the
            ' setting reaches only connections made after it.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Array of length one (upper bound 0); Fill always uses index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection creates the settings-based connection here if none has been set
            ' yet.
            Me._commandCollection(0).Connection = Me.Connection
            ' The inner joins drop any print line whose B9C工單明細 row or VC1工單狀態 row is missing. 模數
            ' is 1 only when 付印模數 is above 1: 2 gives 1, 1 gives 0, and NULL also gives 0, because
            ' NULL > 1 is not true and CASE falls to ELSE. Rows are sorted by item order, then by
            ' print-line number within an item.
            Me._commandCollection(0).CommandText = "SELECT B4.序 AS 印刷序號, B9.項目順序, B9.項目, B4.印刷名稱, B4.印刷方式, B4.總組數 AS 組數, B4.總版數 AS 版數, B9.進度, B4.印刷正數, C.付印數量, C.工單名稱, C.客戶簡稱, B9.工作說明, C.印版來源, B9.廠商代號, B4.前版數, B4.後版數, B4.台號編台, CAST(CASE WHEN B4.付印模數 > 1 THEN 1 ELSE 0 END AS bit) AS 模數 FROM dbo.B4C工單印刷明細 AS B4 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 WHERE (B9.工單編號 = @工單編號) ORDER BY B9.項目順序, B4.序"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The only parameter, reached as Parameters(0) in Fill; size 0 on an input NVarChar
            ' lets SqlClient size it from the value given.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.B4C印刷DataTable, ByVal 工單編號 As String) As Integer
            ' Set on every call, so the adapter runs this query even if another caller changed
            ' SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing order number throws before any query runs; there is no other check, so any
            ' non-null text is sent as given.
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            ' With ClearBeforeFill False the table keeps its rows and the adapter adds the new
            ' ones, refreshing rows whose primary key matches if the table defines one.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed. An order number with no print lines
            ' gives 0 and leaves the table empty, or as it was when it was not cleared.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''The plate groups of one work order that are on the press schedule (B4C組別), with the quantity printed so far; the other columns come from B4C印刷.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta組別
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Same lazy role as in ta印刷: InitAdapter creates it on the first Adapter access, and Fill
        ''' and the Connection setter share it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Stays Nothing until Connection is read or set; InitConnection then fills it from the
        ''' ConnString setting.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Default True, so each Fill replaces the rows of the previous order.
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
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigned before CommandCollection is read, so a first-time build of the commands
                ' takes this connection.
                Me._connection = value
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Moves every command in the array to the new connection; the array holds one
                ' command here.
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
            ' Maps the default result "Table" onto B4C組別; the six column names must stay equal to
            ' the aliases in the query.
            tableMapping.DataSetTable = "B4C組別"
            tableMapping.ColumnMappings.Add("印刷序號", "印刷序號")
            tableMapping.ColumnMappings.Add("組別", "組別")
            ' 版數 here is P.付印版數 from the schedule, not B4.總版數 as in ta印刷, so the two tables can
            ' show different plate counts for one print line.
            tableMapping.ColumnMappings.Add("版數", "版數")
            tableMapping.ColumnMappings.Add("進度", "進度")
            ' The subquery total from the query, never Null because of ISNULL.
            tableMapping.ColumnMappings.Add("完成數量", "完成數量")
            ' B4.起始台號, so every group of one print line shows the same value.
            tableMapping.ColumnMappings.Add("台號", "台號")
            Me._adapter.TableMappings.Add(tableMapping)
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
            ' Returns one row per PW1印刷排程 row of the order. 完成數量 comes from a subquery rather than
            ' a join, so work records do not multiply the schedule rows. For a group with work
            ' records of 500 and 300 the total is 800; with no records SUM gives NULL, and ISNULL
            ' turns it into 0. Rows are sorted by item order, then by group.
            Me._commandCollection(0).CommandText = "SELECT P.印刷序號, P.組別, P.付印版數 AS 版數, P.進度, ISNULL((SELECT SUM(D.完成數量) FROM PWork.PW3印刷工作明細 AS D WHERE D.印刷序號 = P.印刷序號 AND D.組別 = P.組別), 0) AS 完成數量, B4.起始台號 AS 台號 FROM PWork.PW1印刷排程 AS P INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 WHERE (B9.工單編號 = @工單編號) ORDER BY B9.項目順序, P.組別"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The only parameter, Parameters(0) in Fill.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.B4C組別DataTable, ByVal 工單編號 As String) As Integer
            ' Reset on each call, so this adapter always runs the schedule query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Rejects Nothing before the database is touched.
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            ' False keeps earlier rows, so the groups of several orders can be collected in one
            ' table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Count of rows added or refreshed; 0 when the order has no scheduled groups.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''The press work recorded on the plate groups of one work order (B4C狀態): shift, press, quantities, plates kept; the other columns come from B4C印刷.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta狀態
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on the first Adapter access; it holds only the mapping below until Fill assigns
        ''' the select command.
        ''' </summary>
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
                ' Stored first, so a command array built during this setter picks it up.
                Me._connection = value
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
            ' Maps the result "Table" onto B4C狀態; each name must match a column alias in the
            ' query.
            tableMapping.DataSetTable = "B4C狀態"
            tableMapping.ColumnMappings.Add("印刷序號", "印刷序號")
            tableMapping.ColumnMappings.Add("組別", "組別")
            tableMapping.ColumnMappings.Add("完成數量", "完成數量")
            tableMapping.ColumnMappings.Add("機台", "機台")
            tableMapping.ColumnMappings.Add("班別", "班別")
            tableMapping.ColumnMappings.Add("領機姓名", "領機姓名")
            tableMapping.ColumnMappings.Add("留版狀態", "留版狀態")
            tableMapping.ColumnMappings.Add("完工", "完工")
            tableMapping.ColumnMappings.Add("台號", "台號")
            ' 日期 is the shift's start time S.上班時間, while 排班日期 is the schedule date.
            tableMapping.ColumnMappings.Add("日期", "日期")
            tableMapping.ColumnMappings.Add("完成版數", "完成版數")
            ' Comes from the LEFT JOIN to PW1印刷排程, so it is Null for work recorded without a
            ' matching schedule row.
            tableMapping.ColumnMappings.Add("排班日期", "排班日期")
            tableMapping.ColumnMappings.Add("異常原因", "異常原因")
            Me._adapter.TableMappings.Add(tableMapping)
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
            ' Returns one row per PW3印刷工作明細 record of the order. The inner join to VWS印工班別 drops
            ' records whose 印工序號 has no shift row. The left join to PW1印刷排程 keeps records whose
            ' 排班序號 matches nothing, with 排班日期 Null. Rows come in shift start order, so the records
            ' of one group are spread by time rather than kept together.
            Me._commandCollection(0).CommandText = "SELECT D.印刷序號, D.組別, D.完成數量, S.機台, S.班別, S.領機姓名, D.留版狀態, D.完工, B4.起始台號 AS 台號, S.上班時間 AS 日期, D.完成版數, P.日期 AS 排班日期, D.異常原因 FROM PWork.PW3印刷工作明細 AS D INNER JOIN PWork.VWS印工班別 AS S ON S.印工序號 = D.印工序號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = D.印刷序號 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 LEFT OUTER JOIN PWork.PW1印刷排程 AS P ON P.序 = D.排班序號 WHERE (B9.工單編號 = @工單編號) ORDER BY S.上班時間"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.B4C狀態DataTable, ByVal 工單編號 As String) As Integer
            ' Reassigned on every call, which binds this adapter to its one query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing is refused with ArgumentNullException, and the query never runs.
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            ' False leaves earlier rows in place and adds this order's records to them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Number of rows added or refreshed; 0 when no work is recorded for the order.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''Press work finished between 日期S and 日期E (PF印刷完工), with the work order and the print line's vendor.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta印刷完工
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created lazily and shared by Fill and the Connection setter.
        ''' </summary>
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
                ' Assigned first, so building the command array here uses it.
                Me._connection = value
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
            ' Maps "Table" onto PF印刷完工; the seven names match the query's column list and aliases.
            tableMapping.DataSetTable = "PF印刷完工"
            tableMapping.ColumnMappings.Add("完工時間", "完工時間")
            ' The query's alias for C.客戶簡稱.
            tableMapping.ColumnMappings.Add("客戶", "客戶")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("完成數量", "完成數量")
            ' Comes from a LEFT JOIN, so it is Null when the detail row's 廠商代號 has no vendor row.
            tableMapping.ColumnMappings.Add("廠商簡稱", "廠商簡稱")
            tableMapping.ColumnMappings.Add("製程名稱", "製程名稱")
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            Me._adapter.TableMappings.Add(tableMapping)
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
            ' Keeps only records flagged 完工 = 1 whose finish time lies in the range, and BETWEEN
            ' includes both ends. If 日期E holds only a date, its time is midnight, so work finished
            ' later that day is left out. The inner joins drop records that lack a print line, a
            ' detail row or an order status; only the vendor join is outer. Rows are sorted by
            ' finish time.
            Me._commandCollection(0).CommandText = "SELECT D.完工時間, C.客戶簡稱 AS 客戶, C.工單名稱, D.完成數量, F.廠商簡稱, B9.製程名稱, B9.工單編號 FROM PWork.PW3印刷工作明細 AS D INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = D.印刷序號 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 LEFT OUTER JOIN dbo.X21廠商資料 AS F ON F.廠商代號 = B9.廠商代號 WHERE (D.完工 = 1) AND (D.完工時間 BETWEEN @日期S AND @日期E) ORDER BY D.完工時間"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The range start; Fill sets it as Parameters(0), so it relies on this order of
            ' adding.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期S", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The range end, Parameters(1) in Fill.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期E", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.PF印刷完工DataTable, ByVal 日期S As Date, ByVal 日期E As Date) As Integer
            ' Rebinds this adapter to its query on every call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Date is a value type, so there is no Nothing check. A Date left at its default value
            ' lies outside the SQL datetime range, and the query fails when it runs.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期S,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(日期E,Date)
            ' False keeps earlier rows, so several ranges can be loaded into one table;
            ' overlapping ranges then repeat rows unless the table's primary key merges them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Number of rows added or refreshed; 0 for a range with no finished work.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''Output of each press shift started between 日期S (inclusive) and 日期E (exclusive) (VD班別統計).
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class taVD統計
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created by InitAdapter on the first Adapter access.
        ''' </summary>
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
                ' Stored before the commands are built or updated.
                Me._connection = value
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
            ' Maps "Table" onto VD班別統計; the names must match the query aliases.
            tableMapping.DataSetTable = "VD班別統計"
            ' The start time cast to date, so its time part is always midnight.
            tableMapping.ColumnMappings.Add("日期", "日期")
            tableMapping.ColumnMappings.Add("機台", "機台")
            tableMapping.ColumnMappings.Add("班別", "班別")
            tableMapping.ColumnMappings.Add("領機", "領機")
            tableMapping.ColumnMappings.Add("二手", "二手")
            tableMapping.ColumnMappings.Add("三手", "三手")
            ' 總組數, 總車數 and 總金額 are aggregates from the GROUP BY query, and each is 0 for a shift
            ' with no work rows.
            tableMapping.ColumnMappings.Add("總組數", "總組數")
            tableMapping.ColumnMappings.Add("總車數", "總車數")
            tableMapping.ColumnMappings.Add("總金額", "總金額")
            Me._adapter.TableMappings.Add(tableMapping)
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
            ' Returns one row per shift, and S.印工序號 leads the GROUP BY, so two shifts with equal
            ' machine, crew and time stay apart. The LEFT JOIN keeps shifts with no VWD印工明細 rows:
            ' COUNT(D.序) then gives 0, and the ISNULLs turn the NULL sums into 0. A shift with
            ' detail rows of 1000 and 1500 gives 總組數 2 and 總車數 2500. 總金額 is cast to int, which
            ' drops any fraction (1234.6 becomes 1234) and fails with an overflow above the int
            ' range.
            Me._commandCollection(0).CommandText = "SELECT CAST(S.上班時間 AS date) AS 日期, S.機台, S.班別, S.領機姓名 AS 領機, S.二手姓名 AS 二手, S.三手姓名 AS 三手, COUNT(D.序) AS 總組數, ISNULL(SUM(D.完成數量), 0) AS 總車數, CAST(ISNULL(SUM(D.印刷金額), 0) AS int) AS 總金額 FROM PWork.VWS印工班別 AS S LEFT OUTER JOIN PWork.VWD印工明細 AS D ON D.印工序號 = S.印工序號 WHERE (S.上班時間 >= @日期S) AND (S.上班時間 < @日期E) GROUP BY S.印工序號, S.上班時間, S.機台, S.班別, S.領機姓名, S.二手姓名, S.三手姓名 ORDER BY S.上班時間, S.機台"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters(0), the inclusive start: a shift starting exactly at 日期S is counted.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期S", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameters(1), the exclusive end: passing the next day's midnight covers a whole
            ' day, with no overlap between consecutive days.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期E", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印工.VD班別統計DataTable, ByVal 日期S As Date, ByVal 日期E As Date) As Integer
            ' Rebinds the adapter to this query on each call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Date cannot be Nothing, so there is no check; a default Date falls outside the SQL
            ' datetime range, and the query fails.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期S,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(日期E,Date)
            ' False adds this range's shifts to the rows already present.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Number of rows added or refreshed; 0 when no shift started in the range.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

End Namespace
