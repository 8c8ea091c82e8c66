' TableAdapters of Ds進度 that its data tier calls but no designer file held, written as the DataSet
' designer writes them, on the tables of Ds進度, with the queries their callers name.
Namespace Ds進度TableAdapters

    '''<summary>
    '''Work orders with progress-managed process lines (V1工單); Filter adds a condition on its columns.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta工單
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The {0} slot takes either nothing or a whole WHERE clause from Filter. The inner query
        ''' keeps a work order only if at least one B9C工單明細 row for it has 進度管理 = 1. Because it uses
        ''' IN, an order with several such lines still appears once. Wrapping it as V1 lets a
        ''' condition name 預交日期 or the computed 業務歸屬 as plain columns. 業務歸屬 becomes 0 when no
        ''' X11客戶資料 row matches the left join. For example, Filter "業務 = 'A'" gives "... AS V1 WHERE
        ''' 業務 = 'A' ORDER BY 工單編號 DESC".
        ''' </summary>
        Private m_SQL As String = "SELECT * FROM (SELECT C.工單編號, C.客戶簡稱, C.業務姓名, C.工務姓名, C.工單名稱, C.加工備註, C.客戶代號, C.業務, C.工務, B0.預交日期, ISNULL(X.業務歸屬, 0) AS 業務歸屬, C.工單備註 FROM dbo.VC1工單狀態 AS C INNER JOIN dbo.B0C工單編號 AS B0 ON B0.工單編號 = C.工單編號 LEFT OUTER JOIN dbo.X11客戶資料 AS X ON X.客戶代號 = C.客戶代號 WHERE C.工單編號 IN (SELECT 工單編號 FROM dbo.B9C工單明細 WHERE (進度管理 = 1))) AS V1 {0} ORDER BY 工單編號 DESC"
        ''' <summary>
        ''' Holds either "" or a complete "WHERE ..." clause, so formatting it into {0} yields no
        ''' condition or exactly one. It starts empty, so the first Fill reads every matching work
        ''' order.
        ''' </summary>
        Private m_Filter As String = ""
        '''<summary>Condition on the columns of V1工單; empty reads without one.</summary>
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                ' Null and empty are treated alike: both clear the condition, so setting Filter to
                ' "" after a filtered read brings back the full list.
                If String.IsNullOrEmpty(value) Then
                    m_Filter = ""
                Else
                    ' The keyword is added here, so callers pass only the bare condition; a value
                    ' that already began with WHERE would produce the keyword twice.
                    m_Filter = "WHERE " & value
                End If
                ' m_Filter must be assigned before this call, because ChangeSelect reads it. If
                ' the commands do not exist yet, ChangeSelect creates them through
                ' CommandCollection, and InitCommandCollection already picks up the new condition.
                ChangeSelect()
            End Set
        End Property
        Private Sub ChangeSelect()
            ' Fill runs command 0 itself, not a copy, so the next Fill uses this rewritten text.
            Me.CommandCollection(0).CommandText = String.Format(m_SQL, m_Filter)
        End Sub

        ''' <summary>
        ''' Created on first read of Adapter, without a select command; Fill assigns one before each
        ''' read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' One connection shared by every command and the adapter, created on first read of
        ''' Connection from the ConnString setting.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' One slot, index 0: the select whose text Filter rewrites.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so each Fill replaces the table's rows instead of adding to them.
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
                ' InitCommandCollection reads this property, so building the commands also builds
                ' the connection if it does not exist yet.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' _connection is stored first, so if reading CommandCollection below has to build
                ' the commands, they are built with the new connection.
                Me._connection = value
                ' The update command is repointed only when one has been set on the adapter.
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Every command slot gets the new connection, so every later Fill runs against it;
                ' empty slots are skipped.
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
                ' The commands are built on first use, after which Filter only changes their text.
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
            ' Only table mappings are set here; the select command is assigned by each Fill.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name DataAdapter.Fill gives the first result set, so this mapping
            ' routes the query's rows into V1工單. Each column keeps its own name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "V1工單"
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("業務姓名", "業務姓名")
            tableMapping.ColumnMappings.Add("工務姓名", "工務姓名")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("加工備註", "加工備註")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("業務", "業務")
            tableMapping.ColumnMappings.Add("工務", "工務")
            tableMapping.ColumnMappings.Add("預交日期", "預交日期")
            tableMapping.ColumnMappings.Add("業務歸屬", "業務歸屬")
            tableMapping.ColumnMappings.Add("工單備註", "工單備註")
            ' InitAdapter runs only while _adapter is Nothing, so this mapping is added once.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The setting is read only when the connection is created; a later change to
            ' ConnString does not reach an adapter whose connection already exists.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB declares arrays by upper bound, so (0) makes one element.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Built from the current m_Filter, so a condition set before first use is already in
            ' place.
            Me._commandCollection(0).CommandText = String.Format(m_SQL, m_Filter)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds進度.V1工單DataTable) As Integer
            ' Command 0 is assigned again on every call, so the adapter always runs the latest
            ' text ChangeSelect wrote.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' With ClearBeforeFill False, the rows read are added to the rows already in the
                ' table.
                dataTable.Clear
            End If
            ' Adapter.Fill opens a closed connection and closes it again afterwards. It returns
            ' the number of rows added or refreshed, which is 0 when nothing matches.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''The progress-managed process lines of the work orders with their vendor (V2明細).
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta明細
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' One row per B9C工單明細 line with 進度管理 = 1, so a work order repeats once for each such line.
        ''' The inner joins drop lines whose work order is missing from VC1工單狀態 or B0C工單編號. The left
        ''' joins keep lines with no customer or vendor match: 廠商簡稱 and 電話 are then null and 業務歸屬 is
        ''' 0. Rows come newest work order first, then by 項目順序 within each order.
        ''' </summary>
        Private m_SQL As String = "SELECT * FROM (SELECT C.工單編號, C.客戶簡稱, C.業務姓名, C.工務姓名, C.工單名稱, C.加工備註, C.客戶代號, C.業務, C.工務, B0.預交日期, ISNULL(X.業務歸屬, 0) AS 業務歸屬, B9.序號, B9.計價公式, B9.製程大綱, B9.項目順序, B9.製程名稱, B9.發包方式, B9.廠商代號, F.廠商簡稱, F.電話, B9.摘要, B9.數量, B9.工作說明, B9.完成日期, B9.完成數量, B9.進度, B9.付款備註, C.工單備註, B9.請款備註 FROM dbo.B9C工單明細 AS B9 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 INNER JOIN dbo.B0C工單編號 AS B0 ON B0.工單編號 = B9.工單編號 LEFT OUTER JOIN dbo.X11客戶資料 AS X ON X.客戶代號 = C.客戶代號 LEFT OUTER JOIN dbo.X21廠商資料 AS F ON F.廠商代號 = B9.廠商代號 WHERE (B9.進度管理 = 1)) AS V2 {0} ORDER BY 工單編號 DESC, 項目順序"
        ''' <summary>
        ''' Either "" or a full "WHERE ..." clause for the {0} slot; empty reads every managed line.
        ''' </summary>
        Private m_Filter As String = ""
        '''<summary>Condition on the columns of V2明細; empty reads without one.</summary>
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                ' Null or empty removes the condition from command 0.
                If String.IsNullOrEmpty(value) Then
                    m_Filter = ""
                Else
                    ' The keyword is added here, so callers pass only the condition on V2's
                    ' columns.
                    m_Filter = "WHERE " & value
                End If
                ' m_Filter is set before this call because ChangeSelect formats it into the text.
                ChangeSelect()
            End Set
        End Property
        ''' <summary>
        ''' Only command 0 is rewritten; FillBy工編 and FillBy序號 run fixed text, so a Filter has no
        ''' effect on them.
        ''' </summary>
        Private Sub ChangeSelect()
            Me.CommandCollection(0).CommandText = String.Format(m_SQL, m_Filter)
        End Sub

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so each of the three fills replaces the table's contents.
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
                ' The three commands all take this same connection when InitCommandCollection
                ' runs.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the commands are touched, so commands built inside this setter
                ' already get the new value.
                Me._connection = value
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' All three commands get the new connection, so switching between Fill and the
                ' FillBy methods keeps one connection.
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
                ' Building here creates all three commands at once, whichever of them is needed
                ' first.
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
            ' All three commands return the same column list, so one mapping into V2明細 serves Fill
            ' and both FillBy methods.
            tableMapping.DataSetTable = "V2明細"
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("業務姓名", "業務姓名")
            tableMapping.ColumnMappings.Add("工務姓名", "工務姓名")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("加工備註", "加工備註")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("業務", "業務")
            tableMapping.ColumnMappings.Add("工務", "工務")
            tableMapping.ColumnMappings.Add("預交日期", "預交日期")
            tableMapping.ColumnMappings.Add("業務歸屬", "業務歸屬")
            tableMapping.ColumnMappings.Add("序號", "序號")
            tableMapping.ColumnMappings.Add("計價公式", "計價公式")
            tableMapping.ColumnMappings.Add("製程大綱", "製程大綱")
            tableMapping.ColumnMappings.Add("項目順序", "項目順序")
            tableMapping.ColumnMappings.Add("製程名稱", "製程名稱")
            tableMapping.ColumnMappings.Add("發包方式", "發包方式")
            tableMapping.ColumnMappings.Add("廠商代號", "廠商代號")
            tableMapping.ColumnMappings.Add("廠商簡稱", "廠商簡稱")
            tableMapping.ColumnMappings.Add("電話", "電話")
            tableMapping.ColumnMappings.Add("摘要", "摘要")
            tableMapping.ColumnMappings.Add("數量", "數量")
            tableMapping.ColumnMappings.Add("工作說明", "工作說明")
            tableMapping.ColumnMappings.Add("完成日期", "完成日期")
            tableMapping.ColumnMappings.Add("完成數量", "完成數量")
            tableMapping.ColumnMappings.Add("進度", "進度")
            tableMapping.ColumnMappings.Add("付款備註", "付款備註")
            tableMapping.ColumnMappings.Add("工單備註", "工單備註")
            tableMapping.ColumnMappings.Add("請款備註", "請款備註")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Same ConnString setting as the other adapters here, read once when the connection is
            ' created.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Upper bound 2 gives three commands: 0 filterable, 1 by 工單編號, 2 by 序號.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Uses the current m_Filter, so a condition set before first use applies from the
            ' first Fill.
            Me._commandCollection(0).CommandText = String.Format(m_SQL, m_Filter)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Same columns and joins as the inner query of m_SQL, but not wrapped and with no {0}
            ' slot. It orders only by 項目順序 because every row shares the one 工單編號 given.
            Me._commandCollection(1).CommandText = "SELECT C.工單編號, C.客戶簡稱, C.業務姓名, C.工務姓名, C.工單名稱, C.加工備註, C.客戶代號, C.業務, C.工務, B0.預交日期, ISNULL(X.業務歸屬, 0) AS 業務歸屬, B9.序號, B9.計價公式, B9.製程大綱, B9.項目順序, B9.製程名稱, B9.發包方式, B9.廠商代號, F.廠商簡稱, F.電話, B9.摘要, B9.數量, B9.工作說明, B9.完成日期, B9.完成數量, B9.進度, B9.付款備註, C.工單備註, B9.請款備註 FROM dbo.B9C工單明細 AS B9 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 INNER JOIN dbo.B0C工單編號 AS B0 ON B0.工單編號 = B9.工單編號 LEFT OUTER JOIN dbo.X11客戶資料 AS X ON X.客戶代號 = C.客戶代號 LEFT OUTER JOIN dbo.X21廠商資料 AS F ON F.廠商代號 = B9.廠商代號 WHERE (B9.進度管理 = 1) AND (B9.工單編號 = @工單編號) ORDER BY B9.項目順序"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' An NVarChar input with size 0; FillBy工編 sets its value before each run.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Selects lines by 序號 with no ORDER BY. It still requires 進度管理 = 1, so a 序號 whose line
            ' is not managed returns no rows.
            Me._commandCollection(2).CommandText = "SELECT C.工單編號, C.客戶簡稱, C.業務姓名, C.工務姓名, C.工單名稱, C.加工備註, C.客戶代號, C.業務, C.工務, B0.預交日期, ISNULL(X.業務歸屬, 0) AS 業務歸屬, B9.序號, B9.計價公式, B9.製程大綱, B9.項目順序, B9.製程名稱, B9.發包方式, B9.廠商代號, F.廠商簡稱, F.電話, B9.摘要, B9.數量, B9.工作說明, B9.完成日期, B9.完成數量, B9.進度, B9.付款備註, C.工單備註, B9.請款備註 FROM dbo.B9C工單明細 AS B9 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 INNER JOIN dbo.B0C工單編號 AS B0 ON B0.工單編號 = B9.工單編號 LEFT OUTER JOIN dbo.X11客戶資料 AS X ON X.客戶代號 = C.客戶代號 LEFT OUTER JOIN dbo.X21廠商資料 AS F ON F.廠商代號 = B9.廠商代號 WHERE (B9.進度管理 = 1) AND (B9.序號 = @序號)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' An Int input, set by FillBy序號 before each run.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds進度.V2明細DataTable) As Integer
            ' Command 0 is put back on every call, because the FillBy methods leave SelectCommand
            ' pointing at command 1 or 2.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy工編(ByVal dataTable As Ds進度.V2明細DataTable, ByVal 工單編號 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The null check comes before the clear, so on this exception the table keeps its
            ' rows.
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                ' The parameter holds its value between calls; each call overwrites it.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' If no managed line has this 工單編號, this returns 0 and, with ClearBeforeFill True,
            ' leaves the table empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy序號(ByVal dataTable As Ds進度.V2明細DataTable, ByVal 序號 As Integer) As Integer
            ' An Integer cannot be Nothing, so unlike FillBy工編 there is no argument check.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of lines read for this 序號, which is 0 when none is managed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''Production progress of each work order (V3進度): plates and paper arrived, print and finishing done.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta進度
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' {0} is the TOP count and {1} the WHERE clause. 總版數 sums B4C工單印刷明細.總版數 over all lines of
        ''' the order and is null when there are none. 印刷 is the smallest 進度 among lines with 製程大綱 =
        ''' 1, and 最後印刷 is their latest 完成日期. The inner join with V0E工單明細統計 drops work orders that
        ''' have no row there.
        ''' </summary>
        Private m_SQL As String = "SELECT TOP {0} * FROM (SELECT C.工單編號, C.客戶簡稱, C.工單名稱, (SELECT SUM(B4.總版數) FROM dbo.B4C工單印刷明細 AS B4 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 WHERE B9.工單編號 = C.工單編號) AS 總版數, CAST(V.版到組數 AS float) / NULLIF(V.版總組數, 0) AS 版到, (SELECT CAST(SUM(CASE WHEN B9.進度 = 2 THEN 1 ELSE 0 END) AS float) / COUNT(*) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = C.工單編號 AND B9.計價公式 = 6) AS 紙到, C.付印時間 AS 付印, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = C.工單編號 AND B9.製程大綱 = 1) AS 印刷, (SELECT MAX(B9.完成日期) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = C.工單編號 AND B9.製程大綱 = 1) AS 最後印刷, (SELECT CAST(SUM(CASE WHEN B9.進度 = 2 THEN 1 ELSE 0 END) AS float) / COUNT(*) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = C.工單編號 AND B9.製程大綱 IN (2, 3)) AS 加工, C.客戶代號, C.狀態 & 4096 AS 色樣 FROM dbo.VC1工單狀態 AS C INNER JOIN dbo.V0E工單明細統計 AS V ON V.工單編號 = C.工單編號) AS V3 {1} ORDER BY 工單編號 DESC"
        ''' <summary>
        ''' Either "" or a "WHERE ..." clause; it fills slot {1}.
        ''' </summary>
        Private m_Filter As String = ""
        ''' <summary>
        ''' "100 PERCENT" makes TOP return every row, so one template serves both limited and
        ''' unlimited reads. For example, FilterCount = 50 gives "SELECT TOP 50 * FROM ...".
        ''' </summary>
        Private m_count As String = "100 PERCENT"

        '''<summary>Rows read by Fill: 0 or less reads all.</summary>
        Public WriteOnly Property FilterCount() As Integer
            Set(ByVal value As Integer)
                ' Zero and negatives both go back to all rows; TOP 0 would return nothing.
                If value > 0 Then
                    m_count = value.ToString
                Else
                    m_count = "100 PERCENT"
                End If
                ' ChangeSelect formats both current values, so FilterCount and Filter may be set
                ' in either order and each keeps the other's last setting.
                ChangeSelect()
            End Set
        End Property
        '''<summary>Condition on the columns of V3進度; empty reads without one.</summary>
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                ' Null or empty drops the condition but keeps the current row limit.
                If String.IsNullOrEmpty(value) Then
                    m_Filter = ""
                Else
                    m_Filter = "WHERE " & value
                End If
                ' m_count is reused unchanged, so a limit set earlier still applies to the
                ' filtered read.
                ChangeSelect()
            End Set
        End Property
        Private Sub ChangeSelect()
            ' Argument order matches the template: m_count goes into {0} after TOP, m_Filter into
            ' {1} after the V3 alias.
            Me.CommandCollection(0).CommandText = String.Format(m_SQL, m_count, m_Filter)
        End Sub

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so each Fill replaces the table's rows.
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
                ' The connection is created from the ConnString setting the first time it is read.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                ' The commands are built on first use, with the current m_count and m_Filter.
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
            tableMapping.DataSetTable = "V3進度"
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            ' 總版數 is null when the order has no B4C工單印刷明細 rows.
            tableMapping.ColumnMappings.Add("總版數", "總版數")
            ' 版到 is the float ratio 版到組數 / 版總組數, for example 3 of 4 gives 0.75. NULLIF turns a
            ' zero 版總組數 into null, so the ratio is null instead of a division error.
            tableMapping.ColumnMappings.Add("版到", "版到")
            ' 紙到 is the share of the order's lines with 計價公式 = 6 whose 進度 is 2. For example, 2 of
            ' 3 such lines gives 0.666…; the CAST to float keeps the fraction.
            tableMapping.ColumnMappings.Add("紙到", "紙到")
            tableMapping.ColumnMappings.Add("付印", "付印")
            ' 印刷 is the minimum 進度, so it reaches a given value only once every line with 製程大綱 = 1
            ' has reached it.
            tableMapping.ColumnMappings.Add("印刷", "印刷")
            tableMapping.ColumnMappings.Add("最後印刷", "最後印刷")
            ' 加工 uses the same ratio as 紙到, taken over lines whose 製程大綱 is 2 or 3.
            tableMapping.ColumnMappings.Add("加工", "加工")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            ' 色樣 is 狀態 with only its 4096 bit kept, so it reads either 0 or 4096.
            tableMapping.ColumnMappings.Add("色樣", "色樣")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The same setting as the other two adapters, so all three share one database.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 gives the single filterable command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Formatted with both values, so a row limit or condition set before first use is
            ' already in place.
            Me._commandCollection(0).CommandText = String.Format(m_SQL, m_count, m_Filter)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds進度.V3進度DataTable) As Integer
            ' Command 0 is assigned on every call, so the adapter runs the text last written by
            ' ChangeSelect.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the rows read, which is at most the FilterCount when a positive one is set.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

End Namespace
