' A LINQ to SQL context for the pelvino database that exposes typed tables and views, plus helpers
' that read stock counts, look up or create paper specifications, fill combo boxes and handle
' purchase rows. The read helpers return 0 or False when nothing matches instead of throwing. The
' one-argument Take_紙張庫存張數 relies on Take_First庫存位置 to choose the location. Take_First紙別序號 and
' Fun_紙張_刪除採購 call SubmitChanges, so any other pending changes in the same context are sent along
' with theirs.
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="pelvino")>
Public Class DC42紙張庫存DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared by every instance built through the constructors that take no mapping source, so all
    ''' of them use the same attribute-based mapping.
    ''' </summary>
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        ' Uses the 東莞利羽ConnectionString application setting.
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As Global.System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public ReadOnly Property LA3安全存量() As System.Data.Linq.Table(Of DC42.LA3安全存量)
        Get
            Return Me.GetTable(Of DC42.LA3安全存量)()
        End Get
    End Property

    Public ReadOnly Property A1庫存位置() As System.Data.Linq.Table(Of DC42.A1庫存位置)
        Get
            Return Me.GetTable(Of DC42.A1庫存位置)()
        End Get
    End Property

    Public ReadOnly Property A2正式規格() As System.Data.Linq.Table(Of DC42.A2正式規格)
        Get
            Return Me.GetTable(Of DC42.A2正式規格)()
        End Get
    End Property

    Public ReadOnly Property A3安全存量() As System.Data.Linq.Table(Of DC42.A3安全存量)
        Get
            Return Me.GetTable(Of DC42.A3安全存量)()
        End Get
    End Property

    Public ReadOnly Property A4紙張異動() As System.Data.Linq.Table(Of DC42.A4紙張異動)
        Get
            Return Me.GetTable(Of DC42.A4紙張異動)()
        End Get
    End Property

    Public ReadOnly Property LA2正式規格() As System.Data.Linq.Table(Of DC42.LA2正式規格)
        Get
            Return Me.GetTable(Of DC42.LA2正式規格)()
        End Get
    End Property

    Public ReadOnly Property LA42紙張異動明細() As System.Data.Linq.Table(Of DC42.LA42紙張異動明細)
        Get
            Return Me.GetTable(Of DC42.LA42紙張異動明細)()
        End Get
    End Property

    Public ReadOnly Property LA44紙張庫存統計() As System.Data.Linq.Table(Of DC42.LA44紙張庫存統計)
        Get
            Return Me.GetTable(Of DC42.LA44紙張庫存統計)()
        End Get
    End Property

    Public ReadOnly Property LA45紙張庫存總量() As System.Data.Linq.Table(Of DC42.LA45紙張庫存總量)
        Get
            Return Me.GetTable(Of DC42.LA45紙張庫存總量)()
        End Get
    End Property

    Public ReadOnly Property B1紙張採購() As System.Data.Linq.Table(Of DC42.B1紙張採購)
        Get
            Return Me.GetTable(Of DC42.B1紙張採購)()
        End Get
    End Property

    Public ReadOnly Property B1紙張採購V() As System.Data.Linq.Table(Of DC42.B1紙張採購V)
        Get
            Return Me.GetTable(Of DC42.B1紙張採購V)()
        End Get
    End Property

    ''' <summary>
    ''' Bound to the stored procedure East.Lsp_調整B1紙張. ExecuteMethodCall reads this method's own
    ''' MethodInfo and attributes to pass nnB1 as an Int parameter, and the procedure's return value
    ''' is cast to Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整B1紙張")>
    Public Function Lsp_調整B1紙張(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnB1 As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(Global.System.Reflection.MethodInfo.GetCurrentMethod, Global.System.Reflection.MethodInfo), nnB1)
        Return CType(result.ReturnValue, Integer)
    End Function

    Public Sub Take_寫入_調整B1紙張(ByVal nn採購序號 As Integer)
        ' The procedure's return value is discarded.
        Me.Lsp_調整B1紙張(nn採購序號)
    End Sub

    Public Function Take_紙張庫存總張數(ByVal nn紙別序號 As Integer) As Integer
        Dim n庫存張數 As Integer = 0

        ' Only the first matching row is used. A missing row and a null 庫存張數 both give 0.
        Dim rowStock = Me.LA45紙張庫存總量.FirstOrDefault(Function(r) r.紙別序號 = nn紙別序號)
        If rowStock IsNot Nothing Then
            If rowStock.庫存張數 IsNot Nothing Then
                n庫存張數 = rowStock.庫存張數.Value
            End If
        End If

        Return n庫存張數
    End Function

    Public Function Take_紙張庫存張數(ByVal nn紙別序號 As Integer) As Integer
        Dim n庫存張數 As Integer = 0
        ' If no location qualifies, this is 0, and the query then looks for rows with 位置序號 = 0.
        Dim n庫存位置 As Integer = Me.Take_First庫存位置
        Dim rowStock = Me.LA44紙張庫存統計.FirstOrDefault(Function(r) r.紙別序號 = nn紙別序號 AndAlso r.位置序號 = n庫存位置)
        If rowStock IsNot Nothing Then
            If rowStock.庫存張數 IsNot Nothing Then
                n庫存張數 = rowStock.庫存張數.Value
            End If
        End If

        Return n庫存張數
    End Function

    Public Function Take_紙張庫存張數(ByVal nn紙別序號 As Integer, ByVal nn位置序號 As Integer) As Integer
        Dim n庫存張數 As Integer = 0
        Dim rowStock = Me.LA44紙張庫存統計.FirstOrDefault(Function(r) r.紙別序號 = nn紙別序號 AndAlso r.位置序號 = nn位置序號)
        If rowStock IsNot Nothing Then
            If rowStock.庫存張數 IsNot Nothing Then
                n庫存張數 = rowStock.庫存張數.Value
            End If
        End If

        Return n庫存張數
    End Function

    Public Function Take_First庫存位置() As Integer
        Dim n位置序號 As Integer = 0
        ' Only rows where neither 停用 nor 僅供調撥 is set are kept, ordered by 順序. For example, with
        ' qualifying locations whose 順序 values are 3 and 1, the one with 順序 1 is returned. Rows
        ' with equal 順序 values come back in no defined order.
        Dim qr = (From r In Me.A1庫存位置 Where r.停用 = False AndAlso r.僅供調撥 = False Select r _
                  Order By r.順序).ToArray

        If qr.Count > 0 Then
            n位置序號 = qr(0).位置序號
        End If

        Return n位置序號
    End Function

    Public Function Take_First紙別序號(ByVal ss磅數 As String, ByVal ss紙別 As String, ByVal ss尺寸 As String) As Integer
        Dim n紙別序號 As Integer = 0
        ' A null or empty part returns 0 before any query runs or any row is inserted.
        If String.IsNullOrEmpty(ss磅數) OrElse String.IsNullOrEmpty(ss紙別) OrElse String.IsNullOrEmpty(ss尺寸) Then
            Return n紙別序號
        End If

        Dim row = (From r In Me.A2正式規格 Where r.磅數 = ss磅數 AndAlso r.紙別 = ss紙別 AndAlso r.尺寸 = ss尺寸).FirstOrDefault
        If row Is Nothing Then
            ' When no exact match exists on all three strings, a new active spec with 單位 and 順序
            ' set to 1 is inserted. It is submitted at once, so the row exists in the database
            ' before its 紙別序號 is read.
            row = New DC42.A2正式規格
            row.磅數 = ss磅數
            row.紙別 = ss紙別
            row.尺寸 = ss尺寸
            row.停用 = False
            row.單位 = 1
            row.順序 = 1
            Me.A2正式規格.InsertOnSubmit(row)
            Me.SubmitChanges()
        End If

        Return row.紙別序號
    End Function

    Public Function Take_IsExist正式規格(ByVal ss磅數 As String, ByVal ss紙別 As String, ByVal ss尺寸 As String) As Boolean
        Dim bo As Boolean = False

        ' Unlike Take_First紙別序號, null or empty arguments are not screened here, and nothing is
        ' ever inserted.
        Dim row = (From r In Me.A2正式規格 Where r.磅數 = ss磅數 AndAlso r.紙別 = ss紙別 AndAlso r.尺寸 = ss尺寸).FirstOrDefault
        If row IsNot Nothing Then
            bo = True
        End If

        Return bo
    End Function

    Public Function Take_IsExist庫存位置(ByVal ss庫存位置 As String) As Boolean
        Dim bo As Boolean = False

        Dim row = (From r In Me.A1庫存位置 Where r.位置名稱 = ss庫存位置).FirstOrDefault
        If row IsNot Nothing Then
            bo = True
        End If

        Return bo
    End Function

    Public Sub Set正式紙別(ByVal cbo As Vic.VicCombo)
        cbo.Items.Clear()
        ' The blank first item, selected at index 0, serves as the default.
        cbo.Items.Add("")

        Dim qr = (From dr In Me.A2正式規格 Order By dr.紙別 Select dr.紙別 Distinct).ToArray
        ' Sorting the materialized array on the client means the order does not depend on how the
        ' database applies Distinct after Order By.
        Array.Sort(qr)
        cbo.Items.AddRange(qr)
        cbo.SelectedIndex = 0
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
        cbo.vvBackColor = Color.Gold
    End Sub

    Public Sub Set庫存位置(ByVal cbo As Vic.VicCombo, ByVal Is含調撥 As Boolean)
        Dim tb As DataTable

        Dim qr = From rr In Me.A1庫存位置 Where rr.停用 = False Select rr
        ' Inactive locations are always left out. Transfer-only locations are left out unless
        ' Is含調撥 is True.
        If Is含調撥 = False Then
            qr = qr.Where(Function(r) r.僅供調撥 = False)
        End If

        Dim qrOrder = qr.OrderBy(Function(r) r.順序)
        ' The rows are converted to a DataTable for binding. DisplayMember and ValueMember below
        ' must match its column names.
        tb = Vic.VFunction.ToDataTable(qrOrder)

        With cbo
            .DataSource = tb
            .DisplayMember = "位置名稱"
            .ValueMember = "位置序號"
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.PowderBlue

            ' Selects the first location, or clears the selection when the list is empty.
            If .Items.Count > 0 Then
                .SelectedIndex = 0
            Else
                .SelectedIndex = -1
            End If
        End With
    End Sub

#Region " 採購 "
    '判斷 紙張是否關帳 
    Public Function Fun_紙張_是否關帳(ByVal nn採購序號 As Integer) As Boolean
        Dim bo As Boolean = False

        Try
            ' SingleOrDefault throws if more than one row shares the 採購序號. The Catch below then
            ' makes the result False.
            Dim row = (From r In Me.B1紙張採購 Where r.採購序號 = nn採購序號).SingleOrDefault
            If row IsNot Nothing Then
                ' Overwrites any cached copy in this context, so 廠商代號 and 應付月份 reflect current
                ' database values.
                Me.Refresh(RefreshMode.OverwriteCurrentValues, row)
                Using dj As New DC13廠商資料DataContext(Vic.VFunction.ConnString)
                    ' A null vendor code or month becomes an empty string before the check runs in
                    ' a separate DC13廠商資料DataContext, which Using disposes.
                    bo = dj.Take_廠商關帳_廠商月份(Vic.VFunction.IsNull(row.廠商代號, ""), Vic.VFunction.IsNull(row.應付月份, ""), True)
                End Using
            End If
        Catch ex As Exception
            ' Any failure is logged and the method returns False.
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try

        Return bo
    End Function

    #Region "刪除紙張採購單"
    Public Sub Fun_紙張_刪除採購(ByVal nn採購序號 As Integer)
        Try
            Dim row = (From r In Me.B1紙張採購 Where r.採購序號 = nn採購序號).SingleOrDefault
            If row IsNot Nothing Then
                ' Reloads the row first, so the delete starts from its current database values
                ' rather than a cached copy.
                Me.Refresh(RefreshMode.OverwriteCurrentValues, row)
                Me.B1紙張採購.DeleteOnSubmit(row)
                ' A missing row is a silent no-op. Errors from the delete, or from any other
                ' pending change submitted here, are logged and not rethrown.
                Me.SubmitChanges()
            End If

        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
    End Sub
    #End Region

#End Region
End Class
