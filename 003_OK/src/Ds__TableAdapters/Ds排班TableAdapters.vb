' TableAdapters of Ds排班 that its data tier calls but no designer file held, written as the DataSet
' designer writes them, on the tables of Ds排班, with the queries their callers name.
Namespace Ds排班TableAdapters

    '''<summary>
    '''The press schedule of a day (P2排程), all presses or one; DepBy… run the same query on the command a query notification is bound to.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta排程
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created lazily by the Adapter getter. It holds the table mapping and the update command,
        ''' and each Fill-style method swaps its SelectCommand to the command it is about to run.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Every command of this class is bound to this one connection object, so replacing it must
        ''' go through the Connection setter or the commands keep using the old one.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' All six commands are built together on first use: 0 and 1 select a day, 2 and 3 select a
        ''' day and one press, 4 updates hours and plate count by 序, and 5 selects one schedule row
        ''' by 序.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, each Fill-style method empties the target table before loading; when False
        ''' the loaded rows are added to the rows already there.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The default is True, so each fill replaces the table's rows instead of appending to
            ' them.
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy: the first read builds the mapping and the update command, and that build
                ' reads Connection in turn.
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
                ' _connection is assigned before the adapter and commands are touched, so if
                ' Adapter or CommandCollection is built lazily inside this setter, their init code
                ' reads the new connection. The loop below then re-binds the commands that already
                ' existed to it.
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' The loop covers all six commands, including the UPDATE at index 4, so Update工時
                ' also runs on the replaced connection.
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
                ' The commands are bound to Connection as it stands at this moment; a later
                ' connection change reaches them only through the Connection setter.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        '''<summary>The select command i (for a query notification on it).</summary>
        Public Function vSelectCommand(ByVal i As Integer) As Global.System.Data.SqlClient.SqlCommand
            ' Returns an element of the same array the fill methods use, so index 1 is the very
            ' object DepBy日期 executes and index 2 the one DepBy機台 executes. Index 4 is the UPDATE
            ' command, not a select, and an index outside 0 to 5 throws IndexOutOfRangeException.
            Return Me.CommandCollection(i)
        End Function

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
            ' Called once, from the Adapter getter. It reads Connection, so a connection not
            ' created yet is built here from the settings.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name DataAdapter.Fill gives the first result set, so this mapping
            ' routes every select result into the P2排程 table, each column to the column of the
            ' same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "P2排程"
            tableMapping.ColumnMappings.Add("序", "序")
            tableMapping.ColumnMappings.Add("機台序號", "機台序號")
            tableMapping.ColumnMappings.Add("順序", "順序")
            tableMapping.ColumnMappings.Add("日期", "日期")
            tableMapping.ColumnMappings.Add("工時", "工時")
            tableMapping.ColumnMappings.Add("工單編號", "工單編號")
            tableMapping.ColumnMappings.Add("客戶", "客戶")
            tableMapping.ColumnMappings.Add("工單名稱", "工單名稱")
            tableMapping.ColumnMappings.Add("印刷序號", "印刷序號")
            tableMapping.ColumnMappings.Add("印刷摘要", "印刷摘要")
            tableMapping.ColumnMappings.Add("版", "版")
            tableMapping.ColumnMappings.Add("紙", "紙")
            tableMapping.ColumnMappings.Add("組別", "組別")
            tableMapping.ColumnMappings.Add("付印版數", "付印版數")
            tableMapping.ColumnMappings.Add("付印尺寸", "付印尺寸")
            tableMapping.ColumnMappings.Add("印刷正數", "印刷正數")
            tableMapping.ColumnMappings.Add("加工放損", "加工放損")
            tableMapping.ColumnMappings.Add("印刷放損", "印刷放損")
            tableMapping.ColumnMappings.Add("磅數", "磅數")
            tableMapping.ColumnMappings.Add("紙名", "紙名")
            tableMapping.ColumnMappings.Add("色樣", "色樣")
            tableMapping.ColumnMappings.Add("看印", "看印")
            tableMapping.ColumnMappings.Add("留版", "留版")
            tableMapping.ColumnMappings.Add("進度", "進度")
            tableMapping.ColumnMappings.Add("付印時間", "付印時間")
            tableMapping.ColumnMappings.Add("簡表序號", "簡表序號")
            tableMapping.ColumnMappings.Add("項目", "項目")
            tableMapping.ColumnMappings.Add("完成數量", "完成數量")
            tableMapping.ColumnMappings.Add("完成版數", "完成版數")
            tableMapping.ColumnMappings.Add("完工", "完工")
            tableMapping.ColumnMappings.Add("開工時間", "開工時間")
            tableMapping.ColumnMappings.Add("客戶代號", "客戶代號")
            tableMapping.ColumnMappings.Add("B3C進度", "B3C進度")
            tableMapping.ColumnMappings.Add("B3C已裁", "B3C已裁")
            tableMapping.ColumnMappings.Add("扣午休", "扣午休")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The adapter gets only an update command, so Update can save modified rows. A table
            ' holding added or deleted rows makes SqlDataAdapter.Update throw, because it finds no
            ' insert or delete command.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes back only six schedule columns; the order, print and work columns brought in
            ' by the joins are never saved. Rows are matched on the original 序 alone, with no
            ' comparison of other columns, so the last write wins. If 序 no longer exists, 0 rows
            ' are affected, and the adapter reports that as a DBConcurrencyException.
            Me._adapter.UpdateCommand.CommandText = "UPDATE PWork.PW1印刷排程 SET 機台序號 = @機台序號, 日期 = @日期, 工時 = @工時, 順序 = @順序, 付印版數 = @付印版數, 扣午休 = @扣午休 WHERE (序 = @Original_序)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each SET parameter takes the Current value of the row column named as its
            ' SourceColumn. Renaming a DataTable column therefore means changing the mapping and
            ' this SourceColumn together.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "機台序號", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "日期", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工時", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "工時", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@順序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "順序", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@付印版數", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "付印版數", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@扣午休", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扣午休", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Uses the Original row version, so a row whose 序 was edited in memory still updates
            ' the database row it was loaded from.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "序", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The connection is created closed. Fill opens and closes it when needed, and Update工時
            ' does the same explicitly.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array bound of 5 gives six slots, indices 0 through 5.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Every select here returns the same 35 columns the mapping lists. The INNER JOINs
            ' drop any schedule row that has no matching order-print row, status row or
            ' print-detail row. W aggregates the work detail rows per schedule row: two rows with
            ' 完成數量 300 and 200 and 完工 0 and 1 give 完成數量 500 and 完工 1, read as True. With no work
            ' rows, ISNULL yields 0 and False and 開工時間 stays NULL. 色樣 is True when 狀態 & 4096 is
            ' nonzero. 簡表序號 is always 0 and B3C已裁 always NULL.
            Me._commandCollection(0).CommandText = "SELECT P.序, P.機台序號, P.順序, P.日期, P.工時, V.工單編號, V.客戶, V.品名 AS 工單名稱, P.印刷序號, V.印刷摘要, CAST(V.版到 AS int) AS 版, V.紙到 AS 紙, P.組別, P.付印版數, V.付印尺寸, B4.印刷正數, B4.加工放損, B4.印刷放損, V.磅數, V.紙名, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, V.看印人員 AS 看印, C.留版, P.進度, V.付印時間, 0 AS 簡表序號, V.項目, ISNULL(W.完成數量, 0) AS 完成數量, ISNULL(W.完成版數, 0) AS 完成版數, CAST(ISNULL(W.完工, 0) AS bit) AS 完工, W.開工時間, C.客戶代號, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = V.工單編號 AND B9.計價公式 = 6) AS B3C進度, CAST(NULL AS bit) AS B3C已裁, P.扣午休 FROM PWork.PW1印刷排程 AS P INNER JOIN PWork.VCP工單付印 AS V ON V.印刷序號 = P.印刷序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = V.工單編號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 LEFT OUTER JOIN (SELECT 排班序號, SUM(完成數量) AS 完成數量, SUM(完成版數) AS 完成版數, MAX(CAST(完工 AS int)) AS 完工, MIN(開工時間) AS 開工時間 FROM PWork.PW3印刷工作明細 GROUP BY 排班序號) AS W ON W.排班序號 = P.序 WHERE (P.日期 = @日期) ORDER BY P.機台序號, P.順序"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' P.日期 is compared for equality with the full DateTime passed in, so any time part of
            ' the argument must match the stored value as well.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Same text and parameter as command 0, but a separate SqlCommand object. A
            ' notification set up on this object through vSelectCommand(1) therefore registers
            ' only when DepBy日期 executes it, not when Fill runs command 0.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT P.序, P.機台序號, P.順序, P.日期, P.工時, V.工單編號, V.客戶, V.品名 AS 工單名稱, P.印刷序號, V.印刷摘要, CAST(V.版到 AS int) AS 版, V.紙到 AS 紙, P.組別, P.付印版數, V.付印尺寸, B4.印刷正數, B4.加工放損, B4.印刷放損, V.磅數, V.紙名, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, V.看印人員 AS 看印, C.留版, P.進度, V.付印時間, 0 AS 簡表序號, V.項目, ISNULL(W.完成數量, 0) AS 完成數量, ISNULL(W.完成版數, 0) AS 完成版數, CAST(ISNULL(W.完工, 0) AS bit) AS 完工, W.開工時間, C.客戶代號, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = V.工單編號 AND B9.計價公式 = 6) AS B3C進度, CAST(NULL AS bit) AS B3C已裁, P.扣午休 FROM PWork.PW1印刷排程 AS P INNER JOIN PWork.VCP工單付印 AS V ON V.印刷序號 = P.印刷序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = V.工單編號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 LEFT OUTER JOIN (SELECT 排班序號, SUM(完成數量) AS 完成數量, SUM(完成版數) AS 完成版數, MAX(CAST(完工 AS int)) AS 完工, MIN(開工時間) AS 開工時間 FROM PWork.PW3印刷工作明細 GROUP BY 排班序號) AS W ON W.排班序號 = P.序 WHERE (P.日期 = @日期) ORDER BY P.機台序號, P.順序"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Adds the press filter. With a single press, the ORDER BY in effect sorts by 順序 only.
            Me._commandCollection(2).CommandText = "SELECT P.序, P.機台序號, P.順序, P.日期, P.工時, V.工單編號, V.客戶, V.品名 AS 工單名稱, P.印刷序號, V.印刷摘要, CAST(V.版到 AS int) AS 版, V.紙到 AS 紙, P.組別, P.付印版數, V.付印尺寸, B4.印刷正數, B4.加工放損, B4.印刷放損, V.磅數, V.紙名, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, V.看印人員 AS 看印, C.留版, P.進度, V.付印時間, 0 AS 簡表序號, V.項目, ISNULL(W.完成數量, 0) AS 完成數量, ISNULL(W.完成版數, 0) AS 完成版數, CAST(ISNULL(W.完工, 0) AS bit) AS 完工, W.開工時間, C.客戶代號, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = V.工單編號 AND B9.計價公式 = 6) AS B3C進度, CAST(NULL AS bit) AS B3C已裁, P.扣午休 FROM PWork.PW1印刷排程 AS P INNER JOIN PWork.VCP工單付印 AS V ON V.印刷序號 = P.印刷序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = V.工單編號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 LEFT OUTER JOIN (SELECT 排班序號, SUM(完成數量) AS 完成數量, SUM(完成版數) AS 完成版數, MAX(CAST(完工 AS int)) AS 完工, MIN(開工時間) AS 開工時間 FROM PWork.PW3印刷工作明細 GROUP BY 排班序號) AS W ON W.排班序號 = P.序 WHERE (P.日期 = @日期) AND (P.機台序號 = @機台序號) ORDER BY P.機台序號, P.順序"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameter order matters: the fill methods set Parameters(0) to the date and
            ' Parameters(1) to the press by position, not by name.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Same text as command 2, on its own object. FillBy機台 runs this one, which leaves
            ' command 2 to DepBy機台 and whatever notification is bound to it.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT P.序, P.機台序號, P.順序, P.日期, P.工時, V.工單編號, V.客戶, V.品名 AS 工單名稱, P.印刷序號, V.印刷摘要, CAST(V.版到 AS int) AS 版, V.紙到 AS 紙, P.組別, P.付印版數, V.付印尺寸, B4.印刷正數, B4.加工放損, B4.印刷放損, V.磅數, V.紙名, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, V.看印人員 AS 看印, C.留版, P.進度, V.付印時間, 0 AS 簡表序號, V.項目, ISNULL(W.完成數量, 0) AS 完成數量, ISNULL(W.完成版數, 0) AS 完成版數, CAST(ISNULL(W.完工, 0) AS bit) AS 完工, W.開工時間, C.客戶代號, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = V.工單編號 AND B9.計價公式 = 6) AS B3C進度, CAST(NULL AS bit) AS B3C已裁, P.扣午休 FROM PWork.PW1印刷排程 AS P INNER JOIN PWork.VCP工單付印 AS V ON V.印刷序號 = P.印刷序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = V.工單編號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 LEFT OUTER JOIN (SELECT 排班序號, SUM(完成數量) AS 完成數量, SUM(完成版數) AS 完成版數, MAX(CAST(完工 AS int)) AS 完工, MIN(開工時間) AS 開工時間 FROM PWork.PW3印刷工作明細 GROUP BY 排班序號) AS W ON W.排班序號 = P.序 WHERE (P.日期 = @日期) AND (P.機台序號 = @機台序號) ORDER BY P.機台序號, P.順序"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@機台序號", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Changes one schedule row directly, outside the adapter, and does not touch any
            ' loaded DataTable. A refill, such as FillBy序, is needed to see the new values. It
            ' affects 0 rows when 序 does not exist.
            Me._commandCollection(4).CommandText = "UPDATE PWork.PW1印刷排程 SET 工時 = @工時, 付印版數 = @付印版數 WHERE (序 = @序)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工時", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@付印版數", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Same columns and joins, filtered to the given 序 and with no ORDER BY. The table gets
            ' no row when 序 is missing or the inner joins find no match.
            Me._commandCollection(5).CommandText = "SELECT P.序, P.機台序號, P.順序, P.日期, P.工時, V.工單編號, V.客戶, V.品名 AS 工單名稱, P.印刷序號, V.印刷摘要, CAST(V.版到 AS int) AS 版, V.紙到 AS 紙, P.組別, P.付印版數, V.付印尺寸, B4.印刷正數, B4.加工放損, B4.印刷放損, V.磅數, V.紙名, CAST(CASE WHEN (C.狀態 & 4096) <> 0 THEN 1 ELSE 0 END AS bit) AS 色樣, V.看印人員 AS 看印, C.留版, P.進度, V.付印時間, 0 AS 簡表序號, V.項目, ISNULL(W.完成數量, 0) AS 完成數量, ISNULL(W.完成版數, 0) AS 完成版數, CAST(ISNULL(W.完工, 0) AS bit) AS 完工, W.開工時間, C.客戶代號, (SELECT MIN(B9.進度) FROM dbo.B9C工單明細 AS B9 WHERE B9.工單編號 = V.工單編號 AND B9.計價公式 = 6) AS B3C進度, CAST(NULL AS bit) AS B3C已裁, P.扣午休 FROM PWork.PW1印刷排程 AS P INNER JOIN PWork.VCP工單付印 AS V ON V.印刷序號 = P.印刷序號 INNER JOIN dbo.VC1工單狀態 AS C ON C.工單編號 = V.工單編號 INNER JOIN dbo.B4C工單印刷明細 AS B4 ON B4.序 = P.印刷序號 LEFT OUTER JOIN (SELECT 排班序號, SUM(完成數量) AS 完成數量, SUM(完成版數) AS 完成版數, MAX(CAST(完工 AS int)) AS 完工, MIN(開工時間) AS 開工時間 FROM PWork.PW3印刷工作明細 GROUP BY 排班序號) AS W ON W.排班序號 = P.序 WHERE (P.序 = @序)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds排班.P2排程DataTable, ByVal 日期 As Date) As Integer
            ' Each fill points the shared adapter at its own command before filling. Update does
            ' not use SelectCommand, so this swap only matters to fills.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Set by position: Parameters(0) is @日期.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期,Date)
            ' With ClearBeforeFill False, the rows of this day are added to whatever the table
            ' already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' SqlDataAdapter.Fill opens the connection if it is closed and closes it again
            ' afterwards. It returns the number of rows loaded, 0 for a day with no schedule.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function DepBy日期(ByVal dataTable As Ds排班.P2排程DataTable, ByVal 日期 As Date) As Integer
            ' Runs command 1, the object vSelectCommand(1) hands out, so a notification attached
            ' to it is registered on this execution.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function DepBy機台(ByVal dataTable As Ds排班.P2排程DataTable, ByVal 日期 As Date, ByVal 機台序號 As Integer) As Integer
            ' Runs command 2, reachable as vSelectCommand(2). Parameter 0 carries the date and
            ' parameter 1 the press.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(機台序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy機台(ByVal dataTable As Ds排班.P2排程DataTable, ByVal 日期 As Date, ByVal 機台序號 As Integer) As Integer
            ' Command 3 holds the same query as DepBy機台 but is a different object, so running it
            ' does not register a notification attached to command 2.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(日期,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(機台序號,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update工時(ByVal 工時 As Integer, ByVal 付印版數 As Integer, ByVal 序 As Integer) As Integer
            ' Uses the command directly rather than the adapter, so no row state in any DataTable
            ' changes.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(工時,Integer)
            command.Parameters(1).Value = CType(付印版數,Integer)
            command.Parameters(2).Value = CType(序,Integer)
            ' The previous state is remembered so the Finally block closes the connection only
            ' when this method opened it. A connection the caller already opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Bitwise test of the Open flag: any state that lacks it, such as Closed, leads to
            ' Open being called.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows affected: 1 when 序 exists, 0 when it does not.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The Finally block also runs when ExecuteNonQuery throws, so a failure does not
                ' leave a connection opened here behind.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy序(ByVal dataTable As Ds排班.P2排程DataTable, ByVal 序 As Integer) As Integer
            ' Parameters(0) is @序. Because ClearBeforeFill defaults to True, this single-row fill
            ' replaces the whole content of the table unless the caller turns clearing off first.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(序,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Ds排班.P2排程DataTable) As Integer
            ' Pushes each pending row change through the adapter's commands. Only UpdateCommand
            ' exists, so only modified rows can be saved. After success, those rows are accepted
            ' as unchanged. The return value is the count of rows updated.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    '''<summary>
    '''Queries on the press schedule; the data tier keeps its connection with the others.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("component"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta排程Q
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The connection is created lazily from the ConnString setting. The setter stores whatever
        ''' it is given, and there are no commands here that would need re-binding.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first read builds a closed connection; later reads return the same object
                ' until the setter replaces it.
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection()
                    Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
    End Class

    '''<summary>
    '''The presses in use (P0機台).
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ta機台
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created lazily with only a table mapping. It gets no update, insert or delete command,
        ''' so this class only reads.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Created on first read of Connection; the setter re-binds the select command to any
        ''' replacement.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds a single command, the select of the active presses.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, Fill empties the table first; the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The default is True, so a refill replaces the press list instead of duplicating it.
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy: the first read builds the adapter with its mapping.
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
                ' InitAdapter sets no update command, so this test normally finds Nothing and
                ' skips the assignment.
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' The loop re-binds the one select command to the new connection.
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
                ' Lazy: the command is built and bound to the connection current at that moment.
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
            ' Maps the result set to the P0機台 table, three columns under the same names.
            tableMapping.DataSetTable = "P0機台"
            tableMapping.ColumnMappings.Add("序", "序")
            tableMapping.ColumnMappings.Add("名稱", "名稱")
            tableMapping.ColumnMappings.Add("順序", "順序")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OK.My.MySettings.Default.ConnString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A bound of 0 gives one slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns only presses whose 停用 is 0, in 順序 order, so the table's row order follows
            ' that column.
            Me._commandCollection(0).CommandText = "SELECT 序, 名稱, 順序 FROM PWork.P02印刷機台 WHERE (停用 = 0) ORDER BY 順序"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Ds排班.P0機台DataTable) As Integer
            ' Points the adapter at the one select and fills. It returns the number of rows
            ' loaded, 0 when no press is active.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

End Namespace
