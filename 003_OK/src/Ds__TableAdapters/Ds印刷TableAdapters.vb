' TableAdapters of Ds印刷 that its data tier calls but no designer file held, written as the DataSet
' designer writes them, on the tables of Ds印刷, with the queries their callers name.
Namespace Ds印刷TableAdapters

    '''<summary>
    '''The print lines of one work order and whether their plates have arrived (B4C印刷版到); Update saves 版到.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta版到
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on the first read of Adapter and kept for the life of the instance. Fill puts
        ''' its SELECT here and Update uses the UpdateCommand built in InitAdapter.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned. Every command of this instance
        ''' is pointed at this one connection.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, Fill empties the target table first, so afterwards it holds only the rows of
        ''' the latest query.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The default is True, so repeated Fill calls replace the table's rows rather than
            ' pile them up.
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The table mapping and UpdateCommand are built only once, on the first Fill,
                ' Update or Connection assignment.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' InitConnection only sets the connection string and does not open it.
                ' SqlDataAdapter opens a closed connection for each Fill or Update and closes it
                ' again afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are read. Reading them
                ' may run InitAdapter or InitCommandCollection, which read Connection, so commands
                ' built lazily here already get the new connection instead of a default one.
                Me._connection = value
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Repoints every query already built, so Fill and Update never run on different
                ' connections.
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
                ' Commands are built once. Later Fill calls reuse the same SqlCommand and only
                ' change its parameter value.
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
            ' "Table" is the name SqlDataAdapter gives the first result set. Mapping it to B4C印刷版到
            ' lets Fill and Update work on the typed table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "B4C印刷版到"
            ' These are identity pairs. They hold only because the SELECT aliases B4.序 as 序號 and
            ' the ISNULL expression as 版到, so renaming an alias in the query needs the same change
            ' here.
            tableMapping.ColumnMappings.Add("序號", "序號")
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("項目", "項目")
            tableMapping.ColumnMappings.Add("付印規格", "付印規格")
            tableMapping.ColumnMappings.Add("付印尺寸", "付印尺寸")
            tableMapping.ColumnMappings.Add("印刷名稱", "印刷名稱")
            tableMapping.ColumnMappings.Add("總組數", "總組數")
            tableMapping.ColumnMappings.Add("總版數", "總版數")
            tableMapping.ColumnMappings.Add("版到", "版到")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Only an UpdateCommand is given, so Update can save modified rows only. An added or
            ' deleted row in the table makes SqlDataAdapter.Update throw for the missing
            ' InsertCommand or DeleteCommand.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Only 版到 is written back, and edits to any other column are not saved. The WHERE
            ' compares only the key B4.序, so the new value is written whatever the other columns
            ' hold in the database.
            Me._adapter.UpdateCommand.CommandText = "UPDATE dbo.B4C工單印刷明細 SET 版到 = @版到 WHERE (序 = @Original_序號)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Takes the Current version of 版到, the value set in memory, as a Bit.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@版到", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "版到", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Takes the Original version of 序號, the key as it was loaded, so the row is found even
            ' if 序號 were changed in memory.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' ConnString is read from the settings when this instance builds its connection. A
            ' later change to the setting does not reach an instance that already has one.
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' One query only, and Fill uses index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' ISNULL turns a never-set 版到 into False, so the typed column always gets a Boolean.
            ' Lines reach the work order through their B9C detail row (B4.B9C序號 = B9.序號). Rows
            ' sort by the item's 項目順序, then by 序; for example, all lines of the item with order 1
            ' come before those of item 2.
            Me._commandCollection(0).CommandText = "SELECT B4.序 AS 序號, B9.工單編號, B9.項目, B4.付印規格, B4.付印尺寸, B4.印刷名稱, B4.總組數, B4.總版數, ISNULL(B4.版到, CAST(0 AS bit)) AS 版到 FROM dbo.B4C工單印刷明細 AS B4 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 WHERE (B9.工單編號 = @工單編號) ORDER BY B9.項目順序, B4.序"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets SqlClient size the NVarChar from the value at run time. Fill sets the
            ' value directly, so no source column is named.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Loads the print lines of one work order. A Nothing number throws ArgumentNullException
        ''' before any database work. Returns the count SqlDataAdapter.Fill reports, which is the
        ''' number of rows added or refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印刷.B4C印刷版到DataTable, ByVal 工單編號 As String) As Integer
            ' Assigned on every call, so the shared adapter always runs this query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            ' With ClearBeforeFill False, rows are added to those already in the table, or merged
            ' by primary key where the table has one.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds印刷.B4C印刷版到DataTable) As Integer
            ' Sends each modified row through the UpdateCommand and returns the number of rows
            ' updated. A row whose 序 no longer matches in the database affects zero rows, and
            ' SqlDataAdapter then raises DBConcurrencyException. Rows saved successfully return to
            ' Unchanged.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    '''<summary>
    '''Work orders with their plate groups (V4G印刷統計); Filter / FilterCount narrow Fill.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta印刷統計
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Query template where {0} takes the TOP count and {1} an optional WHERE clause. Wrapping
        ''' the join as derived table G lets a filter name the seven output columns, such as 版總組數,
        ''' directly. For example, FilterCount = 50 and Filter = "客戶代號 = 'K1'" give "SELECT TOP 50 *
        ''' FROM (...) AS G WHERE 客戶代號 = 'K1' ORDER BY 工單編號 DESC".
        ''' </summary>
        Private m_SQL As String = "SELECT TOP {0} * FROM (SELECT C.工單編號, C.客戶代號, C.客戶簡稱, C.業務姓名, V.版總組數, C.印版來源, C.工單名稱 FROM dbo.VC1工單狀態 AS C INNER JOIN dbo.V0E工單明細統計 AS V ON V.工單編號 = C.工單編號) AS G {1} ORDER BY 工單編號 DESC"
        ''' <summary>
        ''' Holds either nothing or a complete "WHERE ..." clause, so it drops into {1} as it is.
        ''' </summary>
        Private m_Filter As String = ""
        ''' <summary>
        ''' TOP 100 PERCENT returns every row, so an instance never given FilterCount reads all work
        ''' orders.
        ''' </summary>
        Private m_count As String = "100 PERCENT"

        '''<summary>Rows read by Fill: 0 or less reads all.</summary>
        Public WriteOnly Property FilterCount() As Integer
            Set(ByVal value As Integer)
                ' For example, 30 gives "TOP 30", which reads the 30 rows with the highest 工單編號. A
                ' value of 0 or -5 gives 100 PERCENT again.
                If value > 0 Then
                    m_count = value.ToString
                Else
                    m_count = "100 PERCENT"
                End If
                ' The command text is rebuilt on every set from both fields, so FilterCount and
                ' Filter can be assigned in either order and both stay in effect.
                ChangeSelect()
            End Set
        End Property
        '''<summary>Condition on the columns of V4G印刷統計; empty reads without one.</summary>
        Public WriteOnly Property Filter() As String
            Set(ByVal value As String)
                ' Nothing and "" both clear the condition. Any other text goes into the SQL as it
                ' is after WHERE, so it must be valid T-SQL over G's columns.
                If String.IsNullOrEmpty(value) Then
                    m_Filter = ""
                Else
                    m_Filter = "WHERE " & value
                End If
                ChangeSelect()
            End Set
        End Property
        ''' <summary>
        ''' Reading CommandCollection builds the commands if needed. InitCommandCollection formats
        ''' the same template from the same fields, so setting a filter before the first Fill loses
        ''' nothing.
        ''' </summary>
        Private Sub ChangeSelect()
            Me.CommandCollection(0).CommandText = String.Format(m_SQL, m_count, m_Filter)
        End Sub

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
                Me._connection = value
                ' InitAdapter here creates no UpdateCommand, so this check is skipped and only the
                ' SELECT commands get the new connection.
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
            ' The adapter gets only a table mapping and no update commands, so this class only
            ' reads.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "V4G印刷統計"
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("業務姓名", "業務姓名")
            tableMapping.ColumnMappings.Add("版總組數", "版總組數")
            tableMapping.ColumnMappings.Add("印版來源", "印版來源")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Builds two queries. Index 0 is the filtered template used by Fill, and index 1 is
            ' the lookup by order number used by FillByNo.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Formatted from the current fields. These are the defaults unless a Filter or
            ' FilterCount set ran earlier.
            Me._commandCollection(0).CommandText = String.Format(m_SQL, m_count, m_Filter)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The same join as the template, but with no TOP, no Filter and no ORDER BY. FillByNo
            ' is therefore unaffected by Filter and FilterCount.
            Me._commandCollection(1).CommandText = "SELECT C.工單編號, C.客戶代號, C.客戶簡稱, C.業務姓名, V.版總組數, C.印版來源, C.工單名稱 FROM dbo.VC1工單狀態 AS C INNER JOIN dbo.V0E工單明細統計 AS V ON V.工單編號 = C.工單編號 WHERE (C.工單編號 = @工單編號)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工單編號", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印刷.V4G印刷統計DataTable) As Integer
            ' Runs the text built by the most recent Filter or FilterCount assignment, or the
            ' default text.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Loads the joined row or rows of one work order. A Nothing number throws
        ''' ArgumentNullException before any query runs, and an order missing from either view
        ''' returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNo(ByVal dataTable As Ds印刷.V4G印刷統計DataTable, ByVal 工單編號 As String) As Integer
            ' Switches the shared adapter to the lookup query. The next Fill sets index 0 again,
            ' so the two methods can be called in any order.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (工單編號 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("工單編號")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(工單編號,String)
            End If
            ' The same clearing rule as Fill. With the default True, the table is left holding
            ' only the looked-up order.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''Print lines ready for press (V0印刷明細): FilterW narrows the work orders, FilterP the lines, FilterCount the rows.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta印刷明細
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' {1} filters work orders inside CTE W over VC1工單狀態, and the inner join to W keeps only
        ''' lines of those orders. {2} filters the assembled rows P by their output names, and TOP
        ''' {0} caps what is left. Rows sort by 工單編號 descending, then by 序號. 色樣 is 1 when bit 4096
        ''' of C.狀態 is set and 0 otherwise.
        ''' </summary>
        Private m_SQL As String = "WITH W AS (SELECT 工單編號 FROM dbo.VC1工單狀態 {1}) SELECT TOP {0} * FROM (SELECT B4.序 AS 序號, B9.工單編號, C.客戶代號, C.客戶簡稱, C.工單名稱, B9.項目, B9.摘要 AS 印刷摘要, C.付印數量, B4.磅數, B4.紙別名稱, B4.來紙規格, B4.來紙尺寸, B4.紙張厚薄, C.印版來源, ISNULL(B4.版到, CAST(0 AS bit)) AS 版到, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, C.付印時間 FROM dbo.B4C工單印刷明細 AS B4 INNER JOIN dbo.B9C工單明細 AS B9 ON B9.序號 = B4.B9C序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = B9.工單編號 INNER JOIN W ON W.工單編號 = B9.工單編號) AS P {2} ORDER BY 工單編號 DESC, 序號"
        Private m_FilterW As String = ""
        Private m_FilterP As String = ""
        ''' <summary>
        ''' The same default as in ta印刷統計: without FilterCount every line is read.
        ''' </summary>
        Private m_count As String = "100 PERCENT"

        '''<summary>Rows read by Fill: 0 or less reads all.</summary>
        Public WriteOnly Property FilterCount() As Integer
            Set(ByVal value As Integer)
                ' For example, 10 gives TOP 10, and 0 or less gives 100 PERCENT again.
                If value > 0 Then
                    m_count = value.ToString
                Else
                    m_count = "100 PERCENT"
                End If
                ChangeSelect()
            End Set
        End Property
        '''<summary>Condition on the columns of the work orders (VC1工單狀態); empty reads without one.</summary>
        Public WriteOnly Property FilterW() As String
            Set(ByVal value As String)
                ' This text lands inside the CTE, so it names columns of VC1工單狀態 directly, not
                ' names such as 色樣 that exist only in P. For example, FilterW = "客戶代號 = 'K1'" with
                ' FilterCount = 20 reads the first 20 lines of K1's orders in the sort order.
                If String.IsNullOrEmpty(value) Then
                    m_FilterW = ""
                Else
                    m_FilterW = "WHERE " & value
                End If
                ChangeSelect()
            End Set
        End Property
        '''<summary>Condition on the columns of V0印刷明細; empty reads without one.</summary>
        Public WriteOnly Property FilterP() As String
            Set(ByVal value As String)
                ' This text filters P, so it sees computed values. FilterP = "版到 = 0" also matches
                ' lines whose stored 版到 is NULL, because P carries the ISNULL result.
                If String.IsNullOrEmpty(value) Then
                    m_FilterP = ""
                Else
                    m_FilterP = "WHERE " & value
                End If
                ChangeSelect()
            End Set
        End Property
        ''' <summary>
        ''' All three placeholders are refilled on each call, so any setter keeps the values of the
        ''' other two.
        ''' </summary>
        Private Sub ChangeSelect()
            Me.CommandCollection(0).CommandText = String.Format(m_SQL, m_count, m_FilterW, m_FilterP)
        End Sub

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
                Me._connection = value
                ' No UpdateCommand exists in this class, so only the single query is repointed.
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
            ' 版到 and 色樣 come from computed expressions in the query. The alias names in m_SQL must
            ' stay equal to these names for the columns to fill.
            tableMapping.DataSetTable = "V0印刷明細"
            tableMapping.ColumnMappings.Add("序號", "序號")
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("客戶簡稱", "客戶簡稱")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("項目", "項目")
            tableMapping.ColumnMappings.Add("印刷摘要", "印刷摘要")
            tableMapping.ColumnMappings.Add("付印數量", "付印數量")
            tableMapping.ColumnMappings.Add("磅數", "磅數")
            tableMapping.ColumnMappings.Add("紙別名稱", "紙別名稱")
            tableMapping.ColumnMappings.Add("來紙規格", "來紙規格")
            tableMapping.ColumnMappings.Add("來紙尺寸", "來紙尺寸")
            tableMapping.ColumnMappings.Add("紙張厚薄", "紙張厚薄")
            tableMapping.ColumnMappings.Add("印版來源", "印版來源")
            tableMapping.ColumnMappings.Add("版到", "版到")
            tableMapping.ColumnMappings.Add("色樣", "色樣")
            tableMapping.ColumnMappings.Add("付印時間", "付印時間")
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
            ' Formatted with the same three fields as ChangeSelect, so filters set before the
            ' first use are already in the text.
            Me._commandCollection(0).CommandText = String.Format(m_SQL, m_count, m_FilterW, m_FilterP)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds印刷.V0印刷明細DataTable) As Integer
            ' Runs the current text of index 0, which the three setters keep rebuilding.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed. It is at most the FilterCount in
            ' effect when that is above 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

End Namespace
