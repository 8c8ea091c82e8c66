' Wraps the supplier table X21廠商資料 in a dataset, table adapter and binding source so that forms
' can load, bind, edit and save supplier rows. Initialize builds the three objects that every
' other member shares, and ChangeConnString points the adapter at the builder's connection. Edits
' pass through bs廠商 and reach the database only through Update廠商, which Delete廠商 also calls. Some
' helpers use the in-memory table, while IsExist代號, IsExist簡稱, GetNew廠商代號 and Get結帳月份 query the
' database directly.
Imports Vic.VicLINQ

Namespace A13廠商
Public Class 廠商DataTier

    Inherits Vic.DataTierBase

#Region "Component Designer generated code"

    Friend WithEvents ds廠商 As Ds廠商
    Friend WithEvents ta廠商 As Ds廠商TableAdapters.ta廠商資料
    Friend WithEvents bs廠商 As System.Windows.Forms.BindingSource
    Public Event 廠商PositionChanged As EventHandler

#End Region

#Region "Constructors"

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The base parameterless constructor still runs implicitly before the connection builder is
    ''' stored.
    ''' </summary>
    Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        Me.ConnectionBuilder = connb
    End Sub

#End Region

#Region "Override"

    ''' <summary>
    ''' Creates the shared dataset, adapter and binding source, and hands the dataset back to the
    ''' base class. The binding source is bound to the supplier table by its name.
    ''' </summary>
    Protected Overrides Function Initialize() As System.Data.DataSet

        Me.ds廠商 = New Ds廠商
        Me.ds廠商.DataSetName = "Ds廠商"
        Me.ta廠商 = New Ds廠商TableAdapters.ta廠商資料
        Me.bs廠商 = New System.Windows.Forms.BindingSource(Me.ds廠商, Me.ds廠商.X21廠商資料.TableName)
        Return Me.ds廠商

    End Function

    Protected Overrides Sub ChangeConnString()
        Me.ta廠商.Connection.ConnectionString = Me.ConnectionBuilder.ConnectionString
    End Sub

    Public Overrides Function FillAll() As Integer

        Try

            ' Binding is suspended so that bound controls are not refreshed for each loaded row;
            ' the return value is the row count reported by Fill.
            Me.bs廠商.SuspendBinding()
            Dim rvalue As Integer = Me.ta廠商.Fill(Me.ds廠商.X21廠商資料)
            Me.bs廠商.ResumeBinding()
            Return rvalue

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "Properties"

    Public ReadOnly Property DataSet() As Ds廠商
        Get
            Return Me.ds廠商
        End Get
    End Property

    Public ReadOnly Property BindingSource廠商() As System.Windows.Forms.BindingSource
        Get
            Return Me.bs廠商
        End Get
    End Property

    Private m_select As Boolean
    Public Property AllowColumn選() As Boolean
        Get
            Return m_select
        End Get
        Set(ByVal value As Boolean)
            ' Returning early when the value is unchanged keeps AddColumn選 or RemoveColumn選 from
            ' running twice in a row.
            If value = Me.m_select Then Exit Property
            Me.m_select = value
            If Me.m_select Then
                Me.AddColumn選(Me.ds廠商.X21廠商資料)
            Else
                Me.RemoveColumn選(Me.ds廠商.X21廠商資料)
            End If
        End Set
    End Property

#End Region

#Region " Public Functions "

    Public Function FillBy代號(ByVal cno As String, Optional ByVal clear As Boolean = False) As Boolean

        Try
            With Me.ta廠商
                ' With the default clear=False, the rows found are added to the rows already
                ' loaded. The flag is then set back to True so later fills on the shared adapter
                ' clear the table again.
                .ClearBeforeFill = clear
                Dim rv As Integer = .FillByNo(Me.ds廠商.X21廠商資料, cno)
                .ClearBeforeFill = True
                Return rv > 0
            End With
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function Current廠商Row() As 廠商Row
        Return 廠商Row.GetRow(Me.bs廠商.Current)
    End Function

    Public Function FindBy廠商代號(ByVal no As String) As Boolean
        ' Searches only the rows already loaded, not the database.
        Return Me.ds廠商.X21廠商資料.FindBy廠商代號(no) IsNot Nothing
    End Function

    Public Function GetNew廠商代號(ByVal group As String) As String

        ' Gets the last code that starts with the group and adds one to its numeric part. For
        ' example, group "A" and last code "A0099" give "0099", then 100, padded to "0100",
        ' returning "A0100". Padding never truncates, so "9999" becomes "10000". A missing or
        ' non-numeric result returns an empty string.
        Dim s As String = Me.ta廠商.GetLastNo(String.Format("{0}%", group))
        If s Is Nothing Then Return String.Empty
        If Not String.IsNullOrEmpty(group) Then
            s = s.Replace(group, "")
        End If
        If Not IsNumeric(s) Then Return String.Empty
        s = (Val(s) + 1).ToString.PadLeft(s.Length, "0"c)
        Return group & s

    End Function

    Private m_dt廠商 As DataTable
    Public Function Get分類表(ByVal groupName() As String) As DataTable

        ' The table is built once and cached. Later calls reuse it, with its four copied columns
        ' plus the added 類別 column, and do not rebuild it from the current data.
        If Me.m_dt廠商 Is Nothing Then
            Dim selectColumn() As String = New String() {"廠商分類", "廠商簡稱", "電話", "接洽人員"}

            Me.m_dt廠商 = Me.ds廠商.X21廠商資料.DefaultView.ToTable(False, selectColumn)
            With Me.m_dt廠商.Columns
            End With
            Me.m_dt廠商.Columns.Add(New DataColumn("類別", GetType(String), Nothing, System.Data.MappingType.Element))
        End If
        '抓資料
        Array.ForEach(Of String)(groupName, AddressOf Me.GetDataRows)
        Return Me.m_dt廠商

    End Function

    Private Sub GetDataRows(ByVal ts As String)

        Dim rows() As Ds廠商.X21廠商資料Row = _
            Me.ds廠商.X21廠商資料.Select(String.Format("廠商分類 Like '%{0}%'", ts), "廠商簡稱")

    End Sub

    Public Function BindingTo廠商(ByVal Control As System.Windows.Forms.Control, _
                                  ByVal field As 廠商欄位) As System.Windows.Forms.Binding

        ' The column is looked up by the enum member's name, so each 廠商欄位 name must match a column
        ' name.
        Dim col As DataColumn = Me.ds廠商.X21廠商資料.Columns.Item(field.ToString)
        ' For label controls only, the three currency and tax fields store the Type of their enum
        ' in Tag. Other fields and controls leave Tag untouched.
        If (TypeOf Control Is System.Windows.Forms.Label) OrElse (TypeOf Control Is Vic.VicLabel) Then
            Select Case field
                Case 廠商欄位.帳款幣別 : Control.Tag = GetType(frm.A1.E0_幣別)
                Case 廠商欄位.發包方式 : Control.Tag = GetType(Vic.E0_發包方式)
                Case 廠商欄位.營業稅別 : Control.Tag = GetType(Vic.E0_營業稅別)
            End Select
        End If
        Return MyBase.BindingToControl(Control, Me.bs廠商, col)

    End Function

    Public Sub AddNew廠商()

        ' Any pending edit on the current row is discarded before the new row is started.
        Me.bs廠商.CancelEdit()
        Me.bs廠商.AddNew()

    End Sub

    Public Sub Delete廠商()

        ' The removal is saved at once, so a delete does not wait for a later save.
        Me.bs廠商.RemoveCurrent()
        Me.Update廠商()

    End Sub

    Public Sub CancelEdit廠商()
        Me.bs廠商.CancelEdit()
    End Sub

    Public Function Update廠商() As Boolean

        ' Pending edits are committed first so that the adapter's Update includes them. A
        ' concurrency conflict shows a message and returns False, and any other error is rethrown.
        Vic.VFunction.vEndEdit(Me.bs廠商)
        Try
            Me.ta廠商.Update(Me.ds廠商.X21廠商資料)
            Return True
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(" 資料已被修改過 或 被刪除了 ", MsgBoxStyle.Exclamation, "資料衝突")
            Return False
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function IsExist代號(ByVal no As String) As Boolean
        Try
            ' Queries the database; any error is reported as False (not found).
            Return Me.ta廠商.Query代號(no)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function IsExist簡稱(ByVal name As String) As Boolean
        Try
            Return Me.ta廠商.Query簡稱(name)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function Get結帳月份(ByVal no As String, ByVal mdate As Date) As String

        ' Single quotes are doubled before the code is embedded in the WHERE text. Dates after the
        ' supplier's closing day belong to the next month. For example, with cutoff 25, day 28
        ' moves to day 1 of that month and then one month on, giving the next month's yyMM, while
        ' day 20 keeps the current month. Moving to day 1 first stops AddMonths from clamping a
        ' day such as 31.
        Dim sno As String = String.Format("WHERE 廠商代號 = '{0}'", Replace(no, "'", "''"))
        Dim day As Integer = mdate.Day
        Dim cutoff As Integer = CInt(DataTierBase.SqlQueryScalar(廠商欄位.結帳日.ToString, "X21廠商資料", sno))
        If day > cutoff Then
            Dim d As Date = mdate.AddDays(-day + 1)
            Return d.AddMonths(1).ToString("yyMM")
        Else
            Return mdate.ToString("yyMM")
        End If

    End Function

#End Region

    Private Sub bs廠商_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs廠商.PositionChanged
        ' Relays the binding source's position change with this data tier as the sender.
        RaiseEvent 廠商PositionChanged(Me, e)
    End Sub

    Public Function Change廠商代號(oldNo As String, newNo As String) As Boolean
        ' The checks run in this order: empty codes, then an old code that does not exist, then a
        ' new code that is already taken. The adapter call takes the new code first.
        If String.IsNullOrEmpty(oldNo) OrElse String.IsNullOrEmpty(newNo) Then Throw New Exception("廠商代號不得空白!")
        If Not Me.IsExist代號(oldNo) Then Throw New Exception("原廠商代號不存在，無法變更!")
        If Me.IsExist代號(newNo) Then Throw New Exception("新廠商代號已存在，不能變更!")

        Try
            ta廠商.Change代號(newNo, oldNo)
            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
End Namespace
