' Loads and edits progress data for the screens: one typed Ds進度 dataset is filled by three table
' adapters (ta工單 into V1工單, ta明細 into V2明細, ta進度 into V3進度) and is exposed through binding sources
' for controls. Every fill uses the objects that Initialize creates. bs明細 follows the current bs工單
' row through the V1_V2 relation. A filter set on an adapter stays in place for later fills.
' Update完成日期 edits the current bs明細 row in memory, then writes the same values to the database
' through taUpdate.
Imports OK.Ds進度TableAdapters

Namespace A43進度
Public Class 進度DataTier : Inherits Vic.DataTierBase

    Friend WithEvents m_ds進度 As Ds進度
    Friend WithEvents ta工單 As OK.Ds進度TableAdapters.ta工單
    Friend WithEvents ta明細 As OK.Ds進度TableAdapters.ta明細
    Friend WithEvents ta進度 As Ds進度TableAdapters.ta進度
    Friend bs工單 As System.Windows.Forms.BindingSource
    Friend bs明細 As System.Windows.Forms.BindingSource
    Friend bs進度 As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Row filter template for V2明細 used by Get廠商工單; {0} is placed inside single quotes.
    ''' </summary>
    Private Const C_廠代 As String = "廠商代號 = '{0}'"

#Region " initail "
    Public Sub New()
    End Sub
    ''' <summary>
    ''' After the parameterless constructor runs, the builder is stored; ChangeConnString copies its
    ''' ConnectionString onto the connections of all three adapters.
    ''' </summary>
    Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        MyClass.New()
        MyClass.ConnectionBuilder = connb
    End Sub
#End Region

#Region "Public Override Function"

    Protected Overrides Sub ChangeConnString()
        ta工單.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta明細.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta進度.Connection.ConnectionString = ConnectionBuilder.ConnectionString
    End Sub
    ''' <summary>
    ''' Clears every table, then refills V1工單 and V2明細 using each adapter's current filter, which
    ''' leaves V3進度 empty. Returns only the value from ta工單.Fill.
    ''' </summary>
    Public Overrides Function FillAll() As Integer
        Try
            m_ds進度.Clear()
            Dim ret As Integer = ta工單.Fill(m_ds進度.V1工單)
            ta明細.Fill(m_ds進度.V2明細)
            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds the V1工單 rows for one 工單編號 without clearing rows already loaded. A quote in ss工單 is
    ''' doubled, so A'B becomes A''B inside the filter literal. The filter stays on ta工單 afterward
    ''' and applies to its later fills.
    ''' </summary>
    Public Function FillBy流程工單L(ByVal ss工單 As String) As Integer
        Try
            ta工單.ClearBeforeFill = False
            Dim ret As Integer
            Dim filter As String = String.Format("工單編號 = '{0}'", Replace(ss工單, "'", "''"))
            ta工單.Filter = filter
            ret = ta工單.Fill(m_ds進度.V1工單)
            ta工單.ClearBeforeFill = True
            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears the whole dataset, including any V2明細 rows, before loading V1工單. Call Fill流程明細
    ''' afterward if detail rows are needed.
    ''' </summary>
    Public Function Fill流程工單() As Integer
        Try
            Me.m_ds進度.Clear()
            Dim ret As Integer = Me.ta工單.Fill(Me.m_ds進度.V1工單)
            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads V2明細 with ta明細's current filter, without clearing the dataset first.
    ''' </summary>
    Public Function Fill流程明細() As Integer
        Try
            Dim ret As Integer = Me.ta明細.Fill(Me.m_ds進度.V2明細)
            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Protected Overrides Function Initialize() As System.Data.DataSet
        Me.m_ds進度 = New Ds進度
        Me.m_ds進度.DataSetName = "ds進度"
        Me.ta工單 = New Ds進度TableAdapters.ta工單
        Me.ta明細 = New Ds進度TableAdapters.ta明細
        Me.ta進度 = New Ds進度TableAdapters.ta進度

        ' bs明細 takes bs工單 as its source with relation member V1_V2, so it shows only the detail
        ' rows of the current 工單 row.
        Me.bs工單 = New BindingSource(m_ds進度, m_ds進度.V1工單.TableName)
        Me.bs明細 = New BindingSource(bs工單, "V1_V2")
        Return m_ds進度
    End Function

    Public WriteOnly Property Filter工單() As String
        Set(ByVal value As String)
            ta工單.Filter = value
        End Set
    End Property
    Public WriteOnly Property Filter明細() As String
        Set(ByVal value As String)
            ta明細.Filter = value
        End Set
    End Property
    ''' <summary>
    ''' Count and filter stay on ta進度, so the parameterless overload below reuses them.
    ''' </summary>
    Public Sub FillBy進度(ByVal filter As String, ByVal count As Integer)
        Try
            With ta進度
                .FilterCount = count
                .Filter = filter
                .Fill(Me.m_ds進度.V3進度)
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub FillBy進度()
        Try
            ta進度.Fill(Me.m_ds進度.V3進度)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Property "
    Public ReadOnly Property DS進度() As Ds進度
        Get
            Return m_ds進度
        End Get
    End Property
    Public ReadOnly Property BindingSource工單()
        Get
            Return bs工單
        End Get
    End Property
    Public ReadOnly Property BindingSource明細()
        Get
            Return bs明細
        End Get
    End Property
    ''' <summary>
    ''' Created on first access, because Initialize does not build a binding source for V3進度.
    ''' </summary>
    Public ReadOnly Property BindingSource進度()
        Get
            If bs進度 Is Nothing Then
                bs進度 = New BindingSource(m_ds進度, m_ds進度.V3進度.TableName)
            End If
            Return bs進度
        End Get
    End Property
    ''' <summary>
    ''' Finds the column whose name equals the enum member's name. If V1工單 has no such column,
    ''' nothing is bound and no error is raised.
    ''' </summary>
    Public Sub BindingTo工單(ByVal control As Control, ByVal field As 工單欄位)
        Dim col As DataColumn = m_ds進度.V1工單.Columns(field.ToString)
        If col IsNot Nothing Then
            Me.BindingToControl(control, bs工單, col)
        End If
    End Sub

    ''' <summary>
    ''' Distinct, sorted 客戶簡稱 values from the V1工單 rows already in memory; the database is not
    ''' queried.
    ''' </summary>
    Public Function Get客戶() As String()
        Return (From dr As Ds進度.V1工單Row In Me.m_ds進度.V1工單 _
                Select 客戶簡稱 = dr.客戶簡稱 Distinct _
                Order By 客戶簡稱 _
               ).ToArray
    End Function
    ''' <summary>
    ''' Null and empty 廠商簡稱 values are dropped before the distinct, sorted list is built.
    ''' </summary>
    Public Function Get廠商() As String()
        Return (From dr As Ds進度.V2明細Row In Me.m_ds進度.V2明細 _
                Where Not dr.Is廠商簡稱Null AndAlso dr.廠商簡稱 <> "" _
                Select 廠商簡稱 = dr.廠商簡稱 Distinct _
                Order By 廠商簡稱 _
                ).ToArray
    End Function
    Public Function Get廠商工單(ByVal no As String) As DataView
        ' The Static view is created on the first call and then reused. Each call only replaces
        ' its RowFilter, so a view returned earlier changes too.
        Static fv As New DataView(m_ds進度.V2明細)

        fv.RowFilter = String.Format(C_廠代, no)
        Return fv
    End Function
    ''' <summary>
    ''' fDate picks 進度. With a date, 進度 = 2 and 完成數量 = nn完成數量. Without one, the date becomes null,
    ''' 完成數量 = 0, and 進度 is 1 if Iss已印採購單 is True, else 0. For example, Nothing with True gives 進度 1
    ''' and quantity 0.
    ''' </summary>
    Public Sub Update完成日期(ByVal fDate As Nullable(Of Date), ByVal ss月份 As String, _
                              ByVal nn完成數量 As Integer, ByVal ss備註 As String, _
                              ByVal ss說明 As String, ByVal Iss已印採購單 As Boolean)

        Dim r As Ds進度.V2明細Row = Me.GetRow(Me.bs明細.Current)

        If fDate.HasValue Then
            r.完成日期 = fDate.Value
            r.進度 = 2
            r.完成數量 = nn完成數量
        Else
            r.Set完成日期Null()
            If Iss已印採購單 Then
                r.進度 = 1
            Else
                r.進度 = 0
            End If
            r.完成數量 = 0
        End If

        r.付款備註 = ss備註
        r.工作說明 = ss說明
        ' AcceptChanges marks the row unchanged, so an adapter Update would not send it; the
        ' database is written only through taUpdate below.
        r.AcceptChanges()

        ' Values are read back from the row, so the database receives what the branch above set.
        ' ss月份 goes only to the database.
        Dim bt進度 As Byte = r.進度
        Dim ni進度數量 As Integer = r.完成數量
        Dim ni明細序號 As Integer = r.序號

        Try
            ' Uses Vic.VFunction.ConnString rather than ConnectionBuilder, and updates the row
            ' whose 序號 matches the current row.
            Using taupd As taUpdate = New taUpdate(Vic.VFunction.ConnString)
                taupd.UpdateB9C進度(bt進度, fDate, ni進度數量, ss月份, ss備註, ss說明, ni明細序號)
            End Using

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Appends the rows from FillBy工編 for one 工單 to the V2明細 rows already loaded.
    ''' </summary>
    Public Sub FillBy工單編號(ByVal no As String)
        Try
            With Me.ta明細
                .ClearBeforeFill = False
                .FillBy工編(Me.m_ds進度.V2明細, no)
                .ClearBeforeFill = True
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same appending pattern as FillBy工單編號, keyed on nnB9C序號.
    ''' </summary>
    Public Sub FillBy序號(ByVal nnB9C序號 As Integer)
        Try
            With Me.ta明細
                .ClearBeforeFill = False
                .FillBy序號(Me.m_ds進度.V2明細, nnB9C序號)
                .ClearBeforeFill = True
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub



#End Region

End Class
End Namespace
