' Customer helpers on the LINQ to SQL data context. Each helper looks up a customer by code in
' X11客戶資料 or writes to it, using raw SQL whose {n} placeholders ExecuteQuery and ExecuteCommand
' send as parameters. The results fill combo boxes or come back as numbers and flags. After a raw
' UPDATE, the write helpers refresh the matching LSX11客戶 entity so that later LINQ reads on this
' context see the new value. The global Mai_軟體識別 chooses which tables are renamed and where the
' level list comes from.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports Vic
Imports frm.A1.DC21

Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

    '客戶_送貨方式
    Public Function Take_客戶_送貨方式序號(ByVal ss代號 As String) As Integer
        ' 0 is returned when the code is empty, the column is not positive, or no matching
        ' delivery location exists.
        Dim vv送貨方式序號 As Integer = 0
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim vvCmd As String = "SELECT TOP (1) [送貨方式] FROM [dbo].[X11客戶資料] " & _
                                               "WHERE [客戶代號] = {0}"

            Try
                Dim vvList As List(Of Integer) = ExecuteQuery(Of Integer)(vvCmd, ss代號).ToList
                If vvList.Count = 1 AndAlso vvList(0) > 0 Then vv送貨方式序號 = vvList(0)

                If vv送貨方式序號 > 0 Then
                    ' The stored number is kept only if X12送貨地點 has a row for the same customer
                    ' with that 序. For example, 送貨方式 = 3 with no row 序 = 3 returns 0.
                    Dim vv送貨地點 = X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = ss代號 AndAlso r.序 = vv送貨方式序號)
                    If vv送貨地點 Is Nothing Then
                        vv送貨方式序號 = 0
                    End If
                End If
            Catch ex As Exception
                vv送貨方式序號 = 0
                Throw ex
            End Try
        End If

        Return vv送貨方式序號
    End Function

    '客戶_大圖
    Public Function Take_客戶_大圖序號(ByVal ss代號 As String) As Integer
        Dim vv大圖序號 As Integer = 0
        If Not String.IsNullOrEmpty(ss代號) Then
            Dim vvCmd As String = "SELECT TOP (1) [大圖人員] FROM [dbo].[X11客戶資料] " & _
                                               "WHERE [客戶代號] = {0}"

            Try
                Dim vvList As List(Of Integer) = ExecuteQuery(Of Integer)(vvCmd, ss代號).ToList
                ' Only a single positive value is accepted. A missing customer leaves the result
                ' at 0.
                If vvList.Count = 1 AndAlso vvList(0) > 0 Then vv大圖序號 = vvList(0)
            Catch ex As Exception
                vv大圖序號 = 0
                Throw ex
            End Try
        End If

        Return vv大圖序號
    End Function

    '客戶_接洽人員
    Public Sub Take_客戶_接洽人員_ComBox(ByVal cbo As ComboBox, ByVal ss代號 As String)
        If Not String.IsNullOrEmpty(ss代號) Then
            ' Items are cleared before the query runs, so a customer with no contacts leaves the
            ' box empty. An empty code leaves the existing items untouched.
            cbo.Items.Clear()
            Dim vvCmd As String = "SELECT TOP (1) [接洽人員] FROM [dbo].[X11客戶資料] " & _
                                               "WHERE [客戶代號] = {0}"

            Try
                Dim vvList As List(Of String) = ExecuteQuery(Of String)(vvCmd, ss代號).ToList
                If vvList.Count = 1 AndAlso Not String.IsNullOrEmpty(IsNull(vvList(0), "")) Then
                    ' Contacts are stored as one text value, and each line-feed-separated part
                    ' becomes one item.
                    cbo.Items.AddRange(vvList(0).Split(vbLf))
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same logic as the ComboBox overload, for the VicCombo control.
    ''' </summary>
    Public Sub Take_客戶_接洽人員_ComBox(ByVal cbo As VicCombo, ByVal ss代號 As String)
        If Not String.IsNullOrEmpty(ss代號) Then
            cbo.Items.Clear()
            Dim vvCmd As String = "SELECT TOP (1) [接洽人員] FROM [dbo].[X11客戶資料] " & _
                                               "WHERE [客戶代號] = {0}"

            Try
                Dim vvList As List(Of String) = ExecuteQuery(Of String)(vvCmd, ss代號).ToList
                If vvList.Count = 1 AndAlso Not String.IsNullOrEmpty(IsNull(vvList(0), "")) Then
                    cbo.Items.AddRange(vvList(0).Split(vbLf))
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    '客戶_專用牌價
    Public Sub Take_客戶_專用牌價_ComBox(ByVal cbo As VicCombo)
        ' Lists only customers whose 牌價等級 is exactly "專用", ordered by short name. They are bound
        ' through a DataTable so the box shows 客戶簡稱 and returns 客戶代號.
        Dim vv = From r As LSX11客戶 In LSX11客戶 _
                   Where r.牌價等級 = "專用" _
                   Order By r.客戶簡稱 Select r
        Dim vvTab As DataTable = ToDataTable(vv)

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 16

            .DisplayMember = "客戶簡稱"
            .ValueMember = "客戶代號"
            ' DataSource is assigned after DisplayMember and ValueMember so the binding picks both
            ' up at once.
            .DataSource = vvTab
        End With
    End Sub
    Public Sub Take_客戶_專用牌價_ComBox(ByVal cbo As ComboBox)
        Dim vv = From r As LSX11客戶 In LSX11客戶 _
                   Where r.牌價等級 = "專用" _
                   Order By r.客戶簡稱 Select r
        Dim vvTab As DataTable = ToDataTable(vv)

        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 16

            .DisplayMember = "客戶簡稱"
            .ValueMember = "客戶代號"
            .DataSource = vvTab
        End With
    End Sub




    '客戶_W_稅列金額
    Public Function Take_客戶_W_稅列金額(ByVal ss代號 As String, ByVal vvChk As Boolean) As Integer
        ' The value returned is the number of rows ExecuteCommand updated, not a money amount.
        Dim vv稅列金額 As Integer = 0
        If Not String.IsNullOrEmpty(ss代號) Then
            ' The Boolean is written as the text "1" or "0" and passed as parameter {1}.
            Dim vvChkStr As String = IIf(vvChk, "1", "0")
            Dim vvCmd As String = "UPDATE [dbo].[X11客戶資料] SET 稅列金額 = {1}" & _
                                " WHERE [客戶代號] = {0}"

            Try
                vv稅列金額 = ExecuteCommand(vvCmd, ss代號, vvChkStr)

                ' The cached entity is reloaded only when a row changed. Single throws if LSX11客戶
                ' holds no row, or more than one row, for the code.
                If vv稅列金額 > 0 Then
                    Dim s = LSX11客戶.Single(Function(r) r.客戶代號 = ss代號)
                    ' OverwriteCurrentValues replaces the in-memory values with the database row,
                    ' so the raw UPDATE becomes visible to the context.
                    Me.Refresh(RefreshMode.OverwriteCurrentValues, s)
                End If
            Catch ex As Exception
                vv稅列金額 = 0
                Throw ex
            End Try
        End If

        Return vv稅列金額
    End Function

    '客戶_W_牌價等級
    Public Function Take_客戶_W_牌價等級(ByVal ss代號 As String, ByVal ss牌價等級 As String) As Boolean
        Dim vvOK As Boolean = False
        If Not String.IsNullOrEmpty(ss代號) Then
            ' The level must not be Nothing, because Trim is called on it.
            ss牌價等級 = ss牌價等級.Trim
            Dim vvCmd As String = "UPDATE [dbo].[X11客戶資料] SET 牌價等級 = {1}" & _
                                " WHERE [客戶代號] = {0}"

            Try
                ' The affected-row count is ignored here. An unknown code surfaces as an exception
                ' from Single on the next line.
                Me.ExecuteCommand(vvCmd, ss代號, ss牌價等級)

                Dim s = LSX11客戶.Single(Function(r) r.客戶代號 = ss代號)
                Me.Refresh(RefreshMode.OverwriteCurrentValues, s)

                vvOK = True
            Catch ex As Exception
                vvOK = False
                Throw ex
            End Try
        End If

        Return vvOK
    End Function

    '客戶_編號更改
    Public Function Take_客戶_W_Chang代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
        Dim vvOK As Boolean = True
        ' Each rename runs only while every earlier one succeeded, so the first False stops the
        ' chain.
        If vvOK Then vvOK = subppp_Chang客戶代號("X11客戶資料", ss代號old, ss代號new)
        If Mai_軟體識別 = "H" Then
        End If
        If Mai_軟體識別 = "I" Then
            If vvOK Then vvOK = subppp_Chang客戶代號("", ss代號old, ss代號new)
            If vvOK Then vvOK = subppp_Chang客戶代號("", ss代號old, ss代號new)
        End If

        Return vvOK
    End Function
    ''' <summary>
    ''' The table name is spliced into the SQL text, so it must come from code. The doubled braces
    ''' survive String.Format as {0} and {1} for ExecuteCommand. For example, "X11客戶資料" gives UPDATE
    ''' X11客戶資料 SET [客戶代號] = {1} WHERE [客戶代號] = {0}, with old code as {0} and new code as {1}.
    ''' </summary>
    Private Function subppp_Chang客戶代號(ByVal ss資料表 As String _
                                        , ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
        Dim vvOK As Boolean = False
        ' If any argument is empty, the helper returns False without touching the database.
        If Not String.IsNullOrEmpty(ss資料表) AndAlso Not String.IsNullOrEmpty(ss代號old) AndAlso Not String.IsNullOrEmpty(ss代號new) Then
            Dim vvCmd As String = "UPDATE {0} SET [客戶代號] = {{1}}" & _
                                " WHERE [客戶代號] = {{0}}"
            vvCmd = String.Format(vvCmd, ss資料表)

            Try
                Me.ExecuteCommand(vvCmd, ss代號old, ss代號new)
                vvOK = True
            Catch ex As Exception
                vvOK = False
                Throw ex
            End Try
        End If

        Return vvOK
    End Function

    '客戶等級
    Public Sub Take_客戶等級_ComBox(ByVal cbo As Vic.VicCombo, ByVal isAll As Boolean)
        ' vvTab stays Nothing for any other 軟體識別, and the combo box is then left unchanged.
        Dim vvTab As DataTable = Nothing
        If Mai_軟體識別 = "C" OrElse Mai_軟體識別 = "H" Then
            If isAll Then
                Dim vv = From r As XL1客戶等級 In XL1客戶等級 _
                    Where r.啟用等級 Order By r.順序 Select r
                vvTab = ToDataTable(vv)
            Else
                ' Without isAll, only enabled levels whose 價格序號 is between 1 and 16 are listed.
                Dim vv = From r As XL1客戶等級 In XL1客戶等級 _
                    Where r.啟用等級 AndAlso r.價格序號 > 0 AndAlso r.價格序號 < 17 Order By r.順序 Select r
                vvTab = ToDataTable(vv)
            End If
        ElseIf Mai_軟體識別 = "E" Then
            ' In "E" mode the list comes from T24會員價格, which must expose 等級名稱 and 序 for the
            ' binding below.
            Dim vv = From r As T24會員價格 In T24會員價格 Order By r.順序 Select r
            vvTab = ToDataTable(vv)
        End If

        If vvTab IsNot Nothing Then
            With cbo
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 10

                .DisplayMember = "等級名稱"
                .ValueMember = "序"
                .DataSource = vvTab
            End With
        End If
    End Sub


End Class
