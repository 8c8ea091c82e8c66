' Maps five tables of one database through LINQ to SQL, and wraps the employee, permission-level
' and permission-content queries and writes the forms need. Every write calls SubmitChanges at
' once, so each call is its own commit. The employee add and edit methods cut strings to fixed
' lengths and turn a department name into a sequence number through a second context. They log
' exceptions and return False. The account and permission updates rethrow instead. All
' constructors without their own mapping source share one AttributeMappingSource.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Vic
Imports frm.A1.DC14

<Database(Name:="欣興印刷")>
Public Class DC14員工資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared so the attribute mapping model is built once and reused by every instance that
    ''' doesn't pass its own mapping source.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    Public Sub New()
        ' The parameterless form takes its connection string from the application settings.
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString1, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public ReadOnly Property X01人事資料() As Table(Of X01人事資料)
        Get
            Return Me.GetTable(Of X01人事資料)()
        End Get
    End Property

    Public ReadOnly Property 權限等級() As Table(Of 權限等級)
        Get
            Return Me.GetTable(Of 權限等級)()
        End Get
    End Property

    Public ReadOnly Property 權限內容() As Table(Of 權限內容)
        Get
            Return Me.GetTable(Of 權限內容)()
        End Get
    End Property

    Public ReadOnly Property LS員工() As Table(Of LS員工)
        Get
            Return Me.GetTable(Of LS員工)()
        End Get
    End Property

    Public ReadOnly Property X01人事資料_B薪資() As Table(Of X01人事資料_B薪資)
        Get
            Return Me.GetTable(Of X01人事資料_B薪資)()
        End Get
    End Property

    '取得 員工編號 底
    Public Function GetNew員工代號(ssGroup As String) As String

        ' Sorting 代號 descending makes FirstOrDefault return the largest code under the database's
        ' string ordering.
        Dim rr = From r In Me.X01人事資料
                 Order By r.代號 Descending
                 Select r

        ' With a prefix, only codes starting with it compete. For example, "A" with rows "A011"
        ' and "A012" picks "A012".
        If String.IsNullOrEmpty(ssGroup) = False Then
            rr = From r In Me.X01人事資料
                 Where r.代號.StartsWith(ssGroup)
                 Order By r.代號 Descending
                 Select r
        End If

        Dim aa = rr.FirstOrDefault
        ' An empty string tells the caller there was no matching row, or the top row had no code.
        If aa Is Nothing Then Return String.Empty
        Dim temp = aa.代號
        If temp Is Nothing Then Return String.Empty

        ' The prefix and the current highest code go to the module helper, and its result is
        ' returned unchanged.
        Return Mai_Module.Data_字首代號累加1號(ssGroup, temp)

    End Function
    '有權限資料
    Public Sub Set權限等級(cbo As VicCombo)

        ' Levels are ordered by 等級 and turned into a DataTable, so the list shows them in that
        ' order.
        Dim rr = From r In Me.權限等級.Select(Function(x) x)
                 Order By r.等級
        Dim dt = rr.ToDataTable

        With cbo

            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            ' These names must match DataTable columns. Setting them before DataSource binds the
            ' list with the right display and value columns.
            .DisplayMember = "等級" '要顯示的欄位名稱
            .ValueMember = "代號" '值的欄位名稱
            .DataSource = dt

        End With

    End Sub
    ''' <summary>
    ''' Same as the VicCombo overload, except it sets the standard BackColor.
    ''' </summary>
    Public Sub Set權限等級(cbo As ComboBox)

        Dim rr = From r In Me.權限等級.Select(Function(x) x)
                 Order By r.等級
        Dim dt = rr.ToDataTable

        With cbo

            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = "等級" '要顯示的欄位名稱
            .ValueMember = "代號" '值的欄位名稱
            .DataSource = dt
        End With

    End Sub
    '帳號\密碼
    Public Function Update帳號密碼(nn序 As Integer, ss帳號 As String, ss密碼 As String) As Boolean

        Try
            ' SingleOrDefault throws if two rows share the same 序. That exception reaches the
            ' caller through the rethrow.
            Dim rr = Me.X01人事資料.SingleOrDefault(Function(r) r.序 = nn序)

            If rr IsNot Nothing Then

                ' Reloads the row from the database over any cached values, so the edit and
                ' SubmitChanges start from the stored row rather than an old in-memory copy.
                Me.Refresh(RefreshMode.OverwriteCurrentValues, rr)

                rr.密碼 = ss密碼
                rr.帳號 = ss帳號

                Me.SubmitChanges()

            End If

            ' True is returned even when no row had this 序 and nothing was written.
            Return True

        Catch ex As Exception

            Throw ex

        End Try

    End Function

    Public Function Update套用權限(nn序 As Integer, ss帳號 As String, ss密碼 As String, nn權限代號 As Integer, ee資料權限 As E1_資料權限) As Boolean

        Try
            Dim rr = Me.X01人事資料.SingleOrDefault(Function(r) r.序 = nn序)

            If rr IsNot Nothing Then

                ' Refreshed for the same reason as in Update帳號密碼, before the account, password and
                ' both permission fields are overwritten.
                Me.Refresh(RefreshMode.OverwriteCurrentValues, rr)

                rr.密碼 = ss密碼
                rr.帳號 = ss帳號
                rr.權限 = nn權限代號

                ' The enum is stored as a byte. A value outside 0–255 raises OverflowException,
                ' which is rethrown.
                rr.資料權限 = CByte(ee資料權限)

                Me.SubmitChanges()

            End If

            Return True

        Catch ex As Exception

            Throw ex

        End Try

    End Function
    '權限資料設定 等級
    Public Function IsExist帳號(nn序 As Integer, ss帳號 As String) As Boolean

        ' True only when another employee already holds the account. A match on the caller's own 序
        ' is treated as free. For example, saving "abc" for 序 5 gives False if row 5 has it, and
        ' True if row 7 does.
        Dim rr = Me.X01人事資料.FirstOrDefault(Function(r) r.帳號 = ss帳號)
        If rr Is Nothing Then Return False

        ' Only the first matching row is checked, so a later duplicate row is not seen.
        If rr.序 = nn序 Then Return False

        Return True

    End Function
    Public Function IsExist等級(nn代號 As Integer, ss等級 As String) As Boolean

        ' Same rule as IsExist帳號: a match on the level's own 代號 does not count as taken.
        Dim rr = Me.權限等級.FirstOrDefault(Function(r) r.等級 = ss等級)
        If rr Is Nothing Then Return False

        If rr.代號 = nn代號 Then Return False

        Return True

    End Function

    '取得 權限設定
    Public Function Get權限內容(nn權限代號 As Integer, ss項目 As String) As Integer

        ' A missing (代號, 項目) pair reads as permission 0. A duplicated pair makes SingleOrDefault
        ' throw.
        Dim rr = Me.權限內容.SingleOrDefault(Function(r) r.代號 = nn權限代號 AndAlso r.項目 = ss項目)
        If rr Is Nothing Then Return 0

        Return rr.權限

    End Function

    '修改 權限設定
    Public Sub Change權限內容(nn權限代號 As Integer, ss項目 As String, value As Integer)

        Dim rr = Me.權限內容.SingleOrDefault(Function(r) r.代號 = nn權限代號 AndAlso r.項目 = ss項目)
        ' Works as an upsert: the row is created when missing, and the value is set in both cases.
        If rr Is Nothing Then

            rr = New 權限內容
            rr.代號 = nn權限代號
            rr.項目 = ss項目

            Me.權限內容.InsertOnSubmit(rr)

        End If
        rr.權限 = value

        Me.SubmitChanges()

    End Sub

    '複製 權限設定
    Public Sub Copy權限內容(nn權限代號S As Integer, nn權限代號D As Integer)

        '清除 複製地
        Dim abc = From r In Me.權限內容
                  Where r.代號 = nn權限代號D
                  Select r

        ' The destination's rows are deleted and committed first, so afterwards it holds exactly
        ' the source's items. If source and destination are the same, that delete also removes the
        ' source rows and nothing is copied.
        Dim xyz = abc.ToList
        If xyz.Count > 0 Then

            Me.權限內容.DeleteAllOnSubmit(xyz)
            Me.SubmitChanges()

        End If

        '開始複製
        Dim bb = From r In Me.權限內容
                 Where r.代號 = nn權限代號S
                 Select r

        Dim dd = bb.ToList
        If dd.Count > 0 Then

            ' New entities are built instead of reusing the loaded ones, because the source rows
            ' must stay under their own 代號.
            For i = 0 To dd.Count - 1

                Dim rr = New 權限內容
                rr.代號 = nn權限代號D
                rr.項目 = dd(i).項目
                rr.權限 = dd(i).權限

                Me.權限內容.InsertOnSubmit(rr)

            Next
            ' The inserts are a separate commit from the delete. If this one fails, the
            ' destination is left empty.
            Me.SubmitChanges()

        End If

    End Sub

    ''' <summary>
    ''' 新增一筆_告知已存在
    ''' </summary>
    Public Function Take_員工_新增一筆(s01分機號碼 As String, s02代號 As String, d03出生日期 As Date?,
                                           s04行動電話 As String, s05住家電話 As String, s06身分證號 As String,
                                           d07到職日期 As Date, s08姓名 As String, b09性別 As Boolean, b10相片 As Binary,
                                           s11通訊地址 As String, s12連絡人 As String, s13連絡人電話 As String,
                                           s14連絡人關係 As String, s15部門 As String, s16備註 As String,
                                           s17郵遞區號 As String, s18電子信箱 As String, s19縣市鄉鎮 As String,
                                           s20職稱 As String, d21離職日期 As Date?, IssShow As Boolean) As Boolean

        ' Stays False unless the insert commits, so both the duplicate path and the exception path
        ' return False.
        Dim bb As Boolean = False

        Try

            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Each text value is cut to a fixed length with Left before it is stored.
            s04行動電話 = Microsoft.VisualBasic.Left(s04行動電話, 16)
            s05住家電話 = Microsoft.VisualBasic.Left(s05住家電話, 16)

            s11通訊地址 = Microsoft.VisualBasic.Left(s11通訊地址, 60)
            s18電子信箱 = Microsoft.VisualBasic.Left(s18電子信箱, 60)
            s13連絡人電話 = Microsoft.VisualBasic.Left(s13連絡人電話, 32)
            s01分機號碼 = Microsoft.VisualBasic.Left(s01分機號碼, 4)
            s20職稱 = Microsoft.VisualBasic.Left(s20職稱, 8)

            ' The insert needs both a free code and a free name. A clash on either one blocks it.
            Dim aa = Me.X01人事資料.FirstOrDefault(Function(r) r.代號 = s02代號)
            Dim bbb = Me.X01人事資料.FirstOrDefault(Function(r) r.姓名 = s08姓名)

            If aa Is Nothing AndAlso bbb Is Nothing Then

                Dim rr = New X01人事資料

                With rr

                    .分機號碼 = s01分機號碼
                    .代號 = s02代號
                    ' Only the date part is kept, and a missing date is stored as null.
                    If d03出生日期.HasValue Then .出生日期 = d03出生日期.Value.Date Else .出生日期 = Nothing
                    .行動電話 = s04行動電話
                    .住家電話 = s05住家電話
                    .身分證號 = s06身分證號
                    .到職日期 = d07到職日期
                    .姓名 = s08姓名
                    .性別 = CType(b09性別, Boolean?)
                    .相片 = b10相片

                    .通訊地址 = s11通訊地址
                    .連絡人 = s12連絡人
                    .連絡人電話 = s13連絡人電話
                    .連絡人關係 = s14連絡人關係
                    ' The department name becomes its sequence number. 0 means not found, and that
                    ' is stored as null.
                    .部門 = subpp取得ERP部門序號(s15部門)
                    If .部門.Value = 0 Then .部門 = Nothing

                    .備註 = s16備註
                    .郵遞區號 = s17郵遞區號
                    .電子信箱 = s18電子信箱
                    .縣市鄉鎮 = s19縣市鄉鎮
                    .職稱 = s20職稱
                    If d21離職日期.HasValue Then .離職日期 = d21離職日期.Value.Date Else .離職日期 = Nothing

                    ' New employees get their code as the account, a fixed password and permission
                    ' 0.
                    .帳號 = .代號
                    .密碼 = "1234"
                    .權限 = 0

                End With

                Me.X01人事資料.InsertOnSubmit(rr)
                Me.SubmitChanges()

                bb = True

            Else

                ' IssShow only controls the message boxes. If code and name both clash, both boxes
                ' appear.
                If IssShow = True Then

                    If aa IsNot Nothing Then MsgBox("薪資系統 新增員工失敗 < 代號 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")
                    If bbb IsNot Nothing Then MsgBox("薪資系統 新增員工失敗 < 姓名 重複!! > ...", MsgBoxStyle.OkOnly, "提示:")

                End If

            End If

        Catch ex As Exception

            ' Exceptions are logged rather than thrown, so the caller sees only False.
            App錯誤訊息.Write_錯誤訊息(ex)


        Finally

            ' Restores the cursor on every path.
            Windows.Forms.Cursor.Current = Cursors.Default

        End Try

        Return bb

    End Function

    ''' <summary>
    ''' 修改資料_只顯示已存在
    ''' </summary>
    Public Function Take_員工_修改資料(s01分機號碼 As String, s02代號 As String, d03出生日期 As Date?,
                                           s04行動電話 As String, s05住家電話 As String, s06身分證號 As String,
                                           d07到職日期 As Date, s08姓名 As String, b09性別 As Boolean, b10相片 As Binary,
                                           s11通訊地址 As String, s12連絡人 As String, s13連絡人電話 As String,
                                           s14連絡人關係 As String, s15部門 As String, s16備註 As String,
                                           s17郵遞區號 As String, s18電子信箱 As String, s19縣市鄉鎮 As String,
                                           s20職稱 As String, d21離職日期 As Date?) As Boolean

        Dim bb As Boolean = False

        Try

            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            s04行動電話 = Microsoft.VisualBasic.Left(s04行動電話, 16)
            s05住家電話 = Microsoft.VisualBasic.Left(s05住家電話, 16)

            s11通訊地址 = Microsoft.VisualBasic.Left(s11通訊地址, 60)
            s18電子信箱 = Microsoft.VisualBasic.Left(s18電子信箱, 60)
            s13連絡人電話 = Microsoft.VisualBasic.Left(s13連絡人電話, 32)
            s01分機號碼 = Microsoft.VisualBasic.Left(s01分機號碼, 4)
            s20職稱 = Microsoft.VisualBasic.Left(s20職稱, 8)

            ' The row is found by code, and the code itself is never changed here. If no row
            ' matches, the method returns False with no message.
            Dim aa = Me.X01人事資料.FirstOrDefault(Function(r) r.代號 = s02代號)
            If aa IsNot Nothing Then

                With aa
                    .分機號碼 = s01分機號碼

                    If d03出生日期.HasValue Then .出生日期 = d03出生日期.Value.Date Else .出生日期 = Nothing
                    .行動電話 = s04行動電話
                    .住家電話 = s05住家電話
                    .身分證號 = s06身分證號
                    .到職日期 = d07到職日期
                    .姓名 = s08姓名
                    .性別 = CType(b09性別, Boolean?)
                    .相片 = b10相片

                    .通訊地址 = s11通訊地址
                    .連絡人 = s12連絡人
                    .連絡人電話 = s13連絡人電話
                    .連絡人關係 = s14連絡人關係
                    .部門 = subpp取得ERP部門序號(s15部門)
                    If .部門.Value = 0 Then .部門 = Nothing

                    .備註 = s16備註
                    .郵遞區號 = s17郵遞區號
                    .電子信箱 = s18電子信箱
                    .縣市鄉鎮 = s19縣市鄉鎮
                    .職稱 = s20職稱
                    If d21離職日期.HasValue Then .離職日期 = d21離職日期.Value.Date Else .離職日期 = Nothing

                End With

                ' Commits every changed field, including 姓名, without the duplicate-name check that
                ' the add method makes.
                Me.SubmitChanges()

                bb = True

            End If

        Catch ex As Exception

            App錯誤訊息.Write_錯誤訊息(ex)

        Finally

            Windows.Forms.Cursor.Current = Cursors.Default

        End Try

        Return bb

    End Function

    Private Function subpp取得ERP部門序號(ss部門 As String) As Integer
        ' 0 is the "not found" result. Callers turn it into a null department.
        Dim ss = 0
        Try

            ' A separate context on this context's connection string reads the department table
            ' and is disposed right after.
            Using dc = New DC22使用權限DataContext(Connection.ConnectionString)

                Dim x = dc.X92部門.FirstOrDefault(Function(r) r.部門 = ss部門)
                If x IsNot Nothing Then ss = x.序

            End Using

        Catch ex As Exception

        End Try

        Return ss

    End Function

    ''' <summary>
    ''' 根據姓名 改新代號是否成功
    ''' </summary>
    Public Function Take_員工_根據姓名改新代號(ss姓名 As String, ss新代號 As String) As Boolean

        Dim bb As Boolean = False

        Try

            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' The rename is refused if any employee already uses the new code.
            Dim aa = Me.X01人事資料.FirstOrDefault(Function(r) r.代號 = ss新代號)
            If aa Is Nothing Then

                Dim rr = Me.X01人事資料.FirstOrDefault(Function(r) r.姓名 = ss姓名)
                ' Exit Try jumps to Finally, so an unknown name returns False with no message.
                If rr Is Nothing Then Exit Try

                ' Only the first employee with this name is renamed.
                rr.代號 = ss新代號

                Me.SubmitChanges()

                bb = True

            Else

                MsgBox(" ERP 的 < 員工代號 > 已存在 ...", MsgBoxStyle.Exclamation, "提示:")

            End If

        Catch ex As Exception

            App錯誤訊息.Write_錯誤訊息(ex)

        Finally

            Windows.Forms.Cursor.Current = Cursors.Default

        End Try

        Return bb

    End Function


End Class
