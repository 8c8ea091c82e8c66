' A selection dialog lists one customer's delivery addresses, filters them by typed text, and
' returns the chosen row through Ret_送貨Row. The caller passes the customer code to the constructor
' and may set vIn_序號 before showing the dialog to preselect a row. Load fills the data tier and
' binds the grid and labels to its 送貨 binding source. Shown then moves that source to the
' requested row. The grid, the filter, the confirm button and the add, edit and delete actions all
' work through the same binding source, and the add/edit dialog receives the same data tier.
Imports A1VB.TypeExtensions
Imports System.Windows.Forms
Imports OK.A12客戶

Public Class A10系統414送貨選單FormC
    Inherits TELRAREL.frm最底層傳檔
    '===========================================================================================
    Public Ret_送貨Row As OK.A12客戶.送貨Row = Nothing   '傳回來的資料

    ''' <summary>
    ''' The 序 to preselect when the dialog is shown; zero or less leaves the binding position as
    ''' loaded.
    ''' </summary>
    Public vIn_序號 As Int32 = 0
    '===========================================================================================
    Private m_客戶代號 As String = ""


    Private WithEvents m_DsA As OK.A12客戶.客戶DataTier '只顯示必須有 的關係資料
    Private WithEvents m_BsA As BindingSource
    Public Sub New(ByVal ss客戶代號 As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        m_客戶代號 = ss客戶代號
    End Sub
    ''' <summary>
    ''' Never changed here, so the edit, add and delete buttons are always visible.
    ''' </summary>
    Dim m_has異動 As Boolean = True
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' Raised during loading and cleared once the bindings are set up.
        vIs暫停動作 = True
        '==============================================
        m_DsA = New OK.A12客戶.客戶DataTier(TOP_Module.TOP_ConnectionBuilder)
        m_BsA = m_DsA.BindingSource送貨地點
        '------------------------------------------
        m_DsA.FillBy代號(m_客戶代號, True, True)
        ' Reads Current客戶Row, so it must come after FillBy代號 has loaded the customer.
        Me.vvLabel客戶.Text = m_客戶代號 & "  " & m_DsA.Current客戶Row.客戶寶號
        '------------------------------------------
        With vvDgvA
            .vSetDataSource(m_BsA, False)
            .vSetColumn(0, 送貨欄位.簡稱.ToString, 130)
            .vSetColumn(1, 送貨欄位.電話.ToString, 150)
            .vSetColumn(2, 送貨欄位.縣市鄉鎮.ToString, 140)
            ' A width of -1 makes the address column fill the remaining grid width.
            .vSetColumn(3, 送貨欄位.送貨地址.ToString, -1)            'Fill
            '==============================================
            .DefaultCellStyle.BackColor = Color.MediumSpringGreen
        End With
        '------------------------------------------
        m_DsA.BindingTo送貨(Me.VicLabel寶號, 送貨欄位.稱呼)
        m_DsA.BindingTo送貨(Me.VicLabel序, 送貨欄位.序)
        '==============================================
        vIs暫停動作 = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FormC_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        '=======================================================================================
        vvBtn修改.Visible = m_has異動
        vvBtn新增.Visible = m_has異動
        vvBtn刪除.Visible = m_has異動
        '===================================================================================== Current
        subp筆數()
        '-------------------------------------------------------------
        If vIn_序號 > 0 Then
            ' Stays -1 when no row's 序 matches, and then the selection falls back to the first
            ' row.
            Dim Rpos As Int32 = -1 '非負數才有效
            For I As Int32 = 0 To m_BsA.Count - 1
                If vIn_序號 = Rep_A1VB.Tak1_欄位值(m_BsA, I, 送貨欄位.序.ToString, 0) Then
                    Rpos = I
                    m_BsA.Position = I
                    Exit For
                End If
            Next
            If Rpos = -1 Then
                m_BsA.Position = 0
            End If
        End If
        '------------------------------------------
        vvDgvA.Focus()
    End Sub


    Private Sub subp筆數()
        ' Shows the count after filtering; for example, three matching rows give "送貨地址    共 3 筆".
        ' It is recomputed after filter changes and additions.
        vvDgvA.Columns(送貨欄位.送貨地址.ToString).HeaderText = "送貨地址    共 " & m_BsA.Count.ToString & " 筆"
    End Sub

    ''' <summary>
    ''' Escapes text for a binding source filter. A single quote is doubled so the literal stays
    ''' closed, and brackets, * and % are wrapped in brackets so they match literally, so "50%"
    ''' becomes "50[%]". Nothing gives "".
    ''' </summary>
    Private Function subp過濾字(ByVal ss As String) As String
        If ss Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In ss
            Select Case ch
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub VicText簡稱_TextChanged(sender As Object, e As System.EventArgs) Handles VicText簡稱.TextChanged
        ' Substring match on either 稱呼 or 簡稱; empty text yields '%%', which keeps every row.
        Dim ss = String.Format("(稱呼 LIKE '%{0}%') OR (簡稱 LIKE '%{0}%')   ", subp過濾字(VicText簡稱.Text))
        m_BsA.Filter = ss

        subp筆數()

    End Sub


    Private Sub vBtn確定_Click(sender As Object, e As System.EventArgs) Handles vBtn確定.Click
        If m_BsA.Count > 0 Then
            Ret_送貨Row = OK.A12客戶.送貨Row.GetRow(m_BsA.Current)
        Else
            Ret_送貨Row = Nothing
        End If
    End Sub

    Private Sub vvDgvA_DoubleClick(sender As Object, e As System.EventArgs) Handles vvDgvA.DoubleClick
        ' Double-clicking a row confirms it through the same logic as the confirm button.
        vBtn確定.PerformClick()
    End Sub

    Private Sub vvBtn修改_Click(sender As Object, e As System.EventArgs) Handles vvBtn修改.Click
        ' Position is -1 when the list is empty, so there is no row to edit.
        If m_BsA.Position < 0 Then
            Console.Beep() '提示音效
            Exit Sub
        End If

        Dim vvFormC = New A10系統414送貨選單增修FormC(m_DsA, EE_操作模式.修改)
        '=======================================================  
        vvFormC.ShowDialog()

    End Sub

    Private Sub vvBtn新增_Click(sender As Object, e As System.EventArgs) Handles vvBtn新增.Click
        Dim vvFormC = New A10系統414送貨選單增修FormC(m_DsA, EE_操作模式.新增)
        '=======================================================  
        vvFormC.ShowDialog()

        ' Recounts so the header reflects a row the dialog may have added.
        subp筆數()
    End Sub

    Private Sub vvBtn刪除_Click(sender As Object, e As System.EventArgs) Handles vvBtn刪除.Click
        If m_BsA.Position < 0 Then
            Console.Beep() '提示音效
            Exit Sub
        End If
        ' Only Yes deletes. A failure is passed to App錯誤訊息, and Finally restores the cursor in
        ' both cases.
        Select Case MsgBox("是否確定 < 刪除 > 這筆資料 ?", MsgBoxStyle.YesNo, "提示:")
            Case MsgBoxResult.Yes
                Try
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    m_DsA.Delete送貨()
                Catch ex As Exception
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    Windows.Forms.Cursor.Current = Cursors.Default
                End Try
            Case Else
        End Select
    End Sub

End Class
