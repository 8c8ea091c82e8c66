' Stand-in for the maker's library (Vic): DataTierBase, the base of the typed-DataSet data tiers,
' written from its 13 subclasses in OK and their callers.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace Vic
    ''' <summary>
    ''' Base of a data tier: the constructor builds the DataSet (Initialize); setting
    ''' ConnectionBuilder points every adapter at it (ChangeConnString). Also helpers to bind
    ''' controls, move / renumber ordered rows, and run small queries on VFunction.ConnString.
    ''' </summary>
    Public MustInherit Class DataTierBase
        Private m_connb As DataV.VConnStringBuilder
        Private m_ds As DataSet

        Protected Sub New()
            m_ds = Initialize()
        End Sub

        ''' <summary>Builds the DataSet, its TableAdapters and BindingSources.</summary>
        Protected MustOverride Function Initialize() As DataSet

        ''' <summary>Copies ConnectionBuilder.ConnectionString into the adapters.</summary>
        Protected Overridable Sub ChangeConnString()
        End Sub

        ''' <summary>Fills every table; returns the rows read.</summary>
        Public Overridable Function FillAll() As Integer
            Return 0
        End Function

        Public Property ConnectionBuilder As DataV.VConnStringBuilder
            Get
                Return m_connb
            End Get
            Set(ByVal value As DataV.VConnStringBuilder)
                m_connb = value
                ChangeConnString()
            End Set
        End Property

        ''' <summary>Empties the DataSet built by Initialize.</summary>
        Public Sub ClearAll()
            If m_ds IsNot Nothing Then m_ds.Clear()
        End Sub

        ''' <summary>Writes the table's changes through a typed TableAdapter; returns the rows written.</summary>
        Public Function UpdateByAdapter(ByVal adapter As Object, ByVal table As DataTable) As Integer
            Return CInt(adapter.Update(table))
        End Function

#Region "Binding"
        ''' <summary>
        ''' Binds control.prop (default: Value / Checked / SelectedValue / Text by control kind) to
        ''' the column. When control.Tag is an enum Type the stored number shows as the member name.
        ''' </summary>
        Public Function BindingToControl(ByVal control As Control, ByVal bs As BindingSource, ByVal col As DataColumn, Optional ByVal prop As String = "") As Binding
            If String.IsNullOrEmpty(prop) Then prop = DefaultProperty(control)
            Dim b As New Binding(prop, bs, col.ColumnName, True)
            Dim enumType = TryCast(control.Tag, Type)
            If enumType IsNot Nothing AndAlso enumType.IsEnum Then
                AddHandler b.Format, Sub(s, e)
                                         If e.Value IsNot Nothing AndAlso Not TypeOf e.Value Is DBNull AndAlso e.DesiredType Is GetType(String) Then
                                             e.Value = [Enum].ToObject(enumType, e.Value).ToString()
                                         End If
                                     End Sub
                AddHandler b.Parse, Sub(s, e)
                                        If TypeOf e.Value Is String AndAlso CStr(e.Value) <> "" Then
                                            e.Value = Convert.ChangeType([Enum].Parse(enumType, CStr(e.Value)), col.DataType)
                                        End If
                                    End Sub
            End If
            Dim old = control.DataBindings(prop)
            If old IsNot Nothing Then control.DataBindings.Remove(old)
            control.DataBindings.Add(b)
            Return b
        End Function

        Private Shared Function DefaultProperty(ByVal control As Control) As String
            If TypeOf control Is CheckBox Then Return "Checked"
            If TypeOf control Is NumericUpDown OrElse TypeOf control Is VicNumeric _
               OrElse TypeOf control Is DateTimePicker OrElse TypeOf control Is VicDate Then Return "Value"
            If TypeOf control Is VicCombo AndAlso CType(control, VicCombo).DataSource IsNot Nothing Then Return "SelectedValue"
            If TypeOf control Is ComboBox AndAlso CType(control, ComboBox).DataSource IsNot Nothing Then Return "SelectedValue"
            Return "Text"
        End Function
#End Region

#Region "Columns and rows"
        ''' <summary>Adds the Boolean "選" (selected) column.</summary>
        Public Sub AddColumn選(ByVal table As DataTable)
            If Not table.Columns.Contains("選") Then
                Dim c = table.Columns.Add("選", GetType(Boolean))
                c.DefaultValue = False
                For Each r As DataRow In table.Rows
                    Dim st = r.RowState
                    r("選") = False
                    If st = DataRowState.Unchanged Then r.AcceptChanges()
                Next
            End If
        End Sub
        Public Sub RemoveColumn選(ByVal table As DataTable)
            If table.Columns.Contains("選") Then table.Columns.Remove("選")
        End Sub

        ''' <summary>The DataRow behind a DataRowView / DataRow item (Nothing otherwise).</summary>
        Public Shared Function GetRow(ByVal item As Object) As DataRow
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row
            Return TryCast(item, DataRow)
        End Function
        Public Shared Function GetRow(Of T As DataRow)(ByVal item As Object) As T
            Return TryCast(GetRow(item), T)
        End Function

        Private Shared Function ColumnName(ByVal column As Object) As String
            Return column.ToString()
        End Function

        ''' <summary>Swaps the order value of the current row with the previous one.</summary>
        Public Shared Sub RowMoveUp(ByVal bs As BindingSource, ByVal orderColumn As Object)
            Dim pos = bs.Position
            If pos <= 0 Then Return
            SwapOrder(bs, pos, pos - 1, ColumnName(orderColumn))
        End Sub
        ''' <summary>Swaps the order value of the current row with the next one.</summary>
        Public Shared Sub RowMoveDown(ByVal bs As BindingSource, ByVal orderColumn As Object)
            Dim pos = bs.Position
            If pos < 0 OrElse pos >= bs.Count - 1 Then Return
            SwapOrder(bs, pos, pos + 1, ColumnName(orderColumn))
        End Sub
        Private Shared Sub SwapOrder(ByVal bs As BindingSource, ByVal a As Integer, ByVal b As Integer, ByVal col As String)
            bs.EndEdit()
            Dim ra = GetRow(bs(a)), rb = GetRow(bs(b))
            If ra Is Nothing OrElse rb Is Nothing Then Return
            Dim va = ra(col), vb = rb(col)
            If TypeOf va Is DBNull OrElse TypeOf vb Is DBNull OrElse Object.Equals(va, vb) Then
                ResetRowOrder(bs, col)
                va = ra(col) : vb = rb(col)
            End If
            ra(col) = vb
            rb(col) = va
            bs.Position = bs.IndexOf(bs.List.Cast(Of Object)().First(Function(o) GetRow(o) Is ra))
        End Sub

        ''' <summary>Renumbers the order column 1..n in the current list order.</summary>
        Public Shared Sub ResetRowOrder(ByVal bs As BindingSource, ByVal orderColumn As Object)
            Dim col = ColumnName(orderColumn)
            Dim rows = bs.List.Cast(Of Object)().Select(Function(o) GetRow(o)).Where(Function(r) r IsNot Nothing).ToList()
            For i = 0 To rows.Count - 1
                If Not Object.Equals(rows(i)(col), i + 1) Then rows(i)(col) = i + 1
            Next
        End Sub

        ''' <summary>Value of the column (name, enum or index) in the last row; Nothing when the list is empty.</summary>
        Public Shared Function GetLastRowValue(ByVal bs As BindingSource, ByVal column As Object) As Object
            If bs.Count = 0 Then Return Nothing
            Dim r = GetRow(bs(bs.Count - 1))
            If r Is Nothing Then Return Nothing
            If TypeOf column Is Integer OrElse TypeOf column Is Short OrElse TypeOf column Is Byte Then Return r(CInt(column))
            Return r(ColumnName(column))
        End Function

        ''' <summary>Index of the first item whose column equals value; -1 when none.</summary>
        Public Shared Function Find(ByVal bs As BindingSource, ByVal column As Object, ByVal value As Object) As Integer
            Dim col = ColumnName(column)
            For i = 0 To bs.Count - 1
                Dim r = GetRow(bs(i))
                If r IsNot Nothing AndAlso Object.Equals(r(col), value) Then Return i
                If r IsNot Nothing AndAlso value IsNot Nothing AndAlso Not TypeOf r(col) Is DBNull AndAlso r(col).ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Distinct values of the column in list order (empty ones only when allowEmpty).</summary>
        Public Function GetColumnItems(Of T)(ByVal bs As BindingSource, ByVal column As String, ByVal allowEmpty As Boolean) As T()
            Dim result As New List(Of T)
            For Each o In bs.List
                Dim r = GetRow(o)
                If r Is Nothing Then Continue For
                Dim v = r(column)
                If TypeOf v Is DBNull OrElse v Is Nothing Then
                    If allowEmpty AndAlso Not result.Contains(Nothing) Then result.Add(Nothing)
                    Continue For
                End If
                Dim tv As T = CType(v, T)
                If Not allowEmpty AndAlso TypeOf v Is String AndAlso CStr(v) = "" Then Continue For
                If Not result.Contains(tv) Then result.Add(tv)
            Next
            Return result.ToArray()
        End Function

        ''' <summary>On ItemAdded gives the new row 順序 = largest 順序 + 1.</summary>
        Public Sub GetNewOrder(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.ItemAdded Then Return
            Dim bs = TryCast(sender, BindingSource)
            If bs Is Nothing OrElse e.NewIndex < 0 OrElse e.NewIndex >= bs.Count Then Return
            Dim row = GetRow(bs(e.NewIndex))
            If row Is Nothing OrElse Not row.Table.Columns.Contains("順序") Then Return
            If Not TypeOf row("順序") Is DBNull AndAlso CInt(row("順序")) > 0 Then Return
            Dim max = 0
            For Each o In bs.List
                Dim r = GetRow(o)
                If r IsNot Nothing AndAlso r IsNot row AndAlso Not TypeOf r("順序") Is DBNull Then max = Math.Max(max, CInt(r("順序")))
            Next
            row("順序") = max + 1
        End Sub
#End Region

#Region "Queries on VFunction.ConnString"
        ''' <summary>SELECT column FROM table + clause (clause as written by the caller); values as strings.</summary>
        Public Shared Function SqlQueryToArray(ByVal table As String, ByVal column As String, ByVal whereOrderClause As String) As String()
            Dim list As New List(Of String)
            Using cn As New SqlConnection(VFunction.ConnString)
                Using cmd As New SqlCommand(String.Format("SELECT {0} FROM {1} {2}", column, table, whereOrderClause), cn)
                    cn.Open()
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            list.Add(If(rd.IsDBNull(0), "", rd(0).ToString()))
                        End While
                    End Using
                End Using
            End Using
            Return list.ToArray()
        End Function

        ''' <summary>SELECT column FROM table + where clause; first value (Nothing when no row).</summary>
        Public Shared Function SqlQueryScalar(ByVal column As String, ByVal table As String, ByVal whereClause As String) As Object
            Using cn As New SqlConnection(VFunction.ConnString)
                Using cmd As New SqlCommand(String.Format("SELECT {0} FROM {1} {2}", column, table, whereClause), cn)
                    cn.Open()
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        End Function
#End Region
    End Class
End Namespace
