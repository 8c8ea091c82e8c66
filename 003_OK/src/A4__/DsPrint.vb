' Data tier for print work orders, built on Vic.DataTierBase, that loads the Ds印刷 tables through
' table adapters and exposes BindingSources for binding them to controls. Initialize creates the
' dataset, three adapters and two binding sources, and ChangeConnString copies ConnectionBuilder's
' string onto those adapters. The detail adapter and the 付印 and 印刷 binding sources are created on
' first use instead. Filter and count settings are stored on the adapters before each Fill. The
' 版到, 色樣 and 付印 updates write through ta付印 and then reload just the affected work order's row with
' ReFill付印.
Namespace A4工單
    
	Public Class 印刷DataTier
        Inherits Vic.DataTierBase

#Region " TableAdapter & BindingSource"
        ''' <summary>
        ''' Shared by every BindingSource in this class; Initialize creates it and returns it as the
        ''' tier's DataSet.
        ''' </summary>
        Friend WithEvents ds印刷 As Ds印刷
        Friend WithEvents ta版到 As OK.Ds印刷TableAdapters.ta版到
        Friend WithEvents ta統計 As OK.Ds印刷TableAdapters.ta印刷統計
        Friend WithEvents ta付印 As OK.Ds印刷TableAdapters.ta付印
        Friend WithEvents ta印刷 As OK.Ds印刷TableAdapters.ta印刷明細

        Friend WithEvents bs工單 As BindingSource
        Friend WithEvents bs版到 As BindingSource
        Friend WithEvents bs付印 As System.Windows.Forms.BindingSource
        Friend WithEvents bs印刷 As System.Windows.Forms.BindingSource
#End Region


        ''' <summary>
        ''' Only the three adapters made in Initialize are updated here; ta印刷 gets the connection
        ''' string when FillBy印刷 first creates it.
        ''' </summary>
        Protected Overrides Sub ChangeConnString()
            ta版到.Connection.ConnectionString = ConnectionBuilder.ConnectionString
            ta統計.Connection.ConnectionString = ConnectionBuilder.ConnectionString
            ta付印.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        End Sub

        ''' <summary>
        ''' bs印刷 and bs付印 are not created here; their properties build them on first access.
        ''' </summary>
        Protected Overrides Function Initialize() As System.Data.DataSet
            ds印刷 = New Ds印刷
            ds印刷.DataSetName = "ds印刷"

            ta版到 = New OK.Ds印刷TableAdapters.ta版到
            ta統計 = New OK.Ds印刷TableAdapters.ta印刷統計
            ta付印 = New OK.Ds印刷TableAdapters.ta付印

            bs版到 = New BindingSource(ds印刷, ds印刷.B4C印刷版到.TableName)
            bs工單 = New BindingSource(ds印刷, ds印刷.V4G印刷統計.TableName)
            Return ds印刷
        End Function

        Private m_select As Boolean = False

        ''' <summary>
        ''' Adds or removes the 選 column on V4G印刷統計. Setting the current value returns early, so the
        ''' column is never added or removed twice.
        ''' </summary>
        Public Property AllowColumn選() As Boolean
            Get
                Return m_select
            End Get
            Set(ByVal value As Boolean)
                If value = m_select Then Return
                m_select = value
                If m_select Then
                    AddColumn選(ds印刷.V4G印刷統計)
                Else
                    RemoveColumn選(ds印刷.V4G印刷統計)
                End If
            End Set
        End Property

        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
            ' Runs the parameterless constructor first, then assigns the connection builder.
            Me.New()
            ConnectionBuilder = connb
        End Sub

        Public ReadOnly Property DataSet() As Ds印刷
            Get
                Return ds印刷
            End Get
        End Property
        Private Const C_FILTER排班0 As String = "排班順序 > 0"
        Private Const C_FILTER排班1 As String = "排班順序 > 0 AND 機台名稱 = '{0}'"
        Private Const C_SORT排班 As String = "機台名稱, 排班順序"
        ''' <summary>
        ''' m_filter and m_count keep the values last pushed onto ta統計, so the property getters can
        ''' return them.
        ''' </summary>
        Private m_filter As String, m_count As Integer
        Private m_pFilter As String, m_pCount As Integer

#Region " 工單 "

        ''' <summary>
        ''' Uses whatever Filter and FilterCount were last set on ta統計 through Filter工單 and
        ''' Filter工單筆數, and returns the number of rows filled.
        ''' </summary>
        Public Overrides Function FillAll() As Integer
            Try
                Dim count As Integer = ta統計.Fill(ds印刷.V4G印刷統計)
                Return count
            Catch ex As Exception
                Throw ex
            End Try
        End Function
        Public ReadOnly Property BindingSource工單() As BindingSource
            Get
                Return bs工單
            End Get
        End Property
        Public Sub BindingTo工單(ByVal control As Control, ByVal field As 印刷工單)
            ' The enum value's name must match a column name of V4G印刷統計, because it is looked up
            ' by field.ToString.
            Dim col As DataColumn = ds印刷.V4G印刷統計.Columns(field.ToString)
            BindingToControl(control, bs工單, col)
        End Sub
        Public Property Filter工單筆數() As Integer
            Get
                Return m_count
            End Get
            Set(ByVal value As Integer)
                ' Negative counts are clamped, e.g. -5 becomes 0 before it reaches the adapter.
                m_count = Math.max(value , 0)
                ta統計.FilterCount = m_count
            End Set
        End Property
        Public Property Filter工單() As String
            Get
                Return m_filter
            End Get
            Set(ByVal value As String)
                m_filter = value
                ta統計.Filter = value
            End Set
        End Property
#End Region

#Region " 上機 明細 "
        ''' <summary>
        ''' Both filter strings and the count are stored on the detail adapter before Fill, so they
        ''' apply to this and later fills. A count of -3 is sent as 0.
        ''' </summary>
        Public Function FillBy印刷(ByVal filterW As String _
                                        , ByVal filterP As String _
                                        , ByVal count As Integer) As Integer
            Try
                count = Math.max(count, 0)
                ' The adapter is created on the first call and takes the current connection string
                ' at that point.
                If ta印刷 Is Nothing Then
                    ta印刷 = New OK.Ds印刷TableAdapters.ta印刷明細
                    ta印刷.Connection.ConnectionString = ConnectionBuilder.ConnectionString
                End If
                With ta印刷
                    .FilterCount = count
                    .FilterW = filterW
                    .FilterP = filterP
                End With
                Dim c As Integer = ta印刷.Fill(ds印刷.V0印刷明細)
                Return c
            Catch ex As Exception
                Throw ex
            End Try
        End Function
        Public ReadOnly Property BindingSource印刷() As System.Windows.Forms.BindingSource
            Get
                If bs印刷 Is Nothing Then
                    ' Created on first access; AllowNew False keeps bound controls from adding
                    ' rows to V0印刷明細.
                    bs印刷 = New BindingSource(ds印刷, ds印刷.V0印刷明細.TableName)
                    bs印刷.AllowNew = False
                End If
                Return bs印刷
            End Get
        End Property

        Public Sub BindingTo印刷(ByVal control As Control, ByVal field As 印刷明細)
            Dim col As DataColumn = ds印刷.V0印刷明細.Columns(field.ToString)
            BindingToControl(control, bs印刷, col)
        End Sub
#End Region

#Region " 付印 "
        Public Function FillBy付印() As Integer
            Try
                Return ta付印.Fill(ds印刷.B0C版紙付印)
            Catch ex As Exception
                Throw ex
            End Try
        End Function
        Public Function FillBy付印(ByVal count As Integer) As Integer
            ' Passes a Nothing filter, so FillBy條件 runs with only the count.
            Return FillBy付印(Nothing, count)
        End Function
        Public Function FillBy付印(ByVal filter As String) As Integer
            ' A null or empty filter falls back to the unconditioned Fill; otherwise the count
            ' sent is 0.
            If String.IsNullOrEmpty(filter) Then Return FillBy付印()
            Return FillBy付印(filter, 0)
        End Function
        Public Function FillBy付印(ByVal filter As String, ByVal count As Integer) As Integer
            Try
                count = math.max(count , 0)
                If Not String.IsNullOrEmpty(filter) Then _
                    filter = filter.Replace("客戶代號", "C.客戶代號")
                Dim c As Integer = ta付印.FillBy條件(ds印刷.B0C版紙付印, count, filter)
                Return c
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        Public ReadOnly Property BindingSource付印() As BindingSource
            Get
                If bs付印 Is Nothing Then
                    bs付印 = New BindingSource(ds印刷, ds印刷.B0C版紙付印.TableName)
                    bs付印.AllowNew = False
                End If
                Return bs付印
            End Get
        End Property
        Public Sub BindingTo付印(ByVal control As Control, ByVal field As 印刷付印)
            Dim col As DataColumn = ds印刷.B0C版紙付印.Columns(field.ToString)
            BindingToControl(control, bs付印, col)
        End Sub
        Public Event 付印PositionChanged As EventHandler
        Private Sub bs付印_PositionChanged(sender As Object, e As System.EventArgs) Handles bs付印.PositionChanged
            ' Raises the event with this data tier as sender, so callers subscribe here rather
            ' than to the binding source.
            RaiseEvent 付印PositionChanged(Me, e)
        End Sub
#End Region

#Region " 版到 "
        ''' <summary>
        ''' First reloads the V4G印刷統計 row for this work order, then its 版到 rows. Only the 版到 row
        ''' count is returned.
        ''' </summary>
        Public Function FillBy版到(ByVal No As String) As Integer
            ta統計.FillByNo(ds印刷.V4G印刷統計, No)
            Dim c As Integer = ta版到.Fill(ds印刷.B4C印刷版到, No)
            Return c
        End Function
        Public ReadOnly Property BindingSource版到() As System.Windows.Forms.BindingSource
            Get
                Return bs版到
            End Get
        End Property

        Public Sub Set版到(ByVal checked As Boolean)
            Dim row As Ds印刷.B4C印刷版到Row
            ' EndEdit commits each change, so the rows count as Modified when Update版到 checks for
            ' changes.
            For Each row In ds印刷.B4C印刷版到
                row.版到 = checked
                row.EndEdit()
            Next
        End Sub
        Public Sub Update版到()
            Try
                ' Commits any pending edit from a bound control first, so it is included in the
                ' change check.
                Me.bs版到.EndEdit()
                Dim deniro As Ds印刷.B4C印刷版到DataTable = _
                           CType(Me.ds印刷.B4C印刷版到.GetChanges( _
                                 DataRowState.Modified), OK.Ds印刷.B4C印刷版到DataTable)
                ' GetChanges only decides whether to save. Once a row is modified, the whole table
                ' is passed to Update.
                If Not deniro Is Nothing Then
                    Me.ta版到.Update(Me.ds印刷.B4C印刷版到)
                    ' Marks the saved rows unchanged, so the next call does not send them again.
                    Me.ds印刷.B4C印刷版到.AcceptChanges()
                End If
            Catch x As System.Data.DBConcurrencyException
                ' A concurrency failure shows the message and is not rethrown; AcceptChanges is
                ' skipped, so the edits stay pending.
                MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub
        Public Sub Update版到(ByVal no As String, ByVal is版到 As Boolean)
            Try
                ' Writes the flag straight to the database by work order number, then reloads that
                ' order's 付印 row so the table reflects the change.
                Dim count As Integer = ta付印.Update版到(is版到, no)
                ReFill付印(no)
            Catch ex As Exception
                Throw ex
            End Try

        End Sub
#End Region

#Region " 色樣 & 付印 "
        Public Sub Update色樣(ByVal No As String, ByVal is色樣 As Boolean)
            Try
                Dim count As Integer
                If is色樣 Then
                    ' &H1000 is written when is色樣 is True and 0 when it is False, followed by the
                    ' same reload as the other updates.
                    count = ta付印.Update色樣(&H1000, No)
                Else
                    count = ta付印.Update色樣(0, No)
                End If
                ReFill付印(No)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        Public Sub Update付印(ByVal no As String, ByVal isDate As DateTime?)
            Try
                ' A Nothing isDate is passed through to the adapter as a null date.
                Dim count As Integer = ta付印.Update付印(isDate, no)
                ReFill付印(no)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub
        Private Sub ReFill付印(ByVal no As String)
            ' With ClearBeforeFill False the reload adds to B0C版紙付印 without emptying it, so rows
            ' of other work orders stay loaded. It is set back to True afterwards for normal
            ' fills.
            ta付印.ClearBeforeFill = False
            ' Single quotes are doubled so the number fits in the string literal, e.g. A'1 becomes
            ' '工單編號 = ''A''1''' in the filter; a Nothing number is treated as an empty string.
            FillBy付印(String.Format("工單編號 = '{0}'", If(no, "").Replace("'", "''")))
            ta付印.ClearBeforeFill = True
        End Sub
#End Region


    End Class

End Namespace
