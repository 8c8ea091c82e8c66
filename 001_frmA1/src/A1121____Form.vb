Imports Vic.VFunction

''' <summary>
''' Modal picker over one customer's delivery addresses: the caller reads Ret_送貨Row after the dialog
''' closes, and the list can be searched by short name and edited, added to or deleted in place.
''' </summary>
Public Class A1121地址選單Form : Inherits Vic.frm最底層
    ''' <summary>
    ''' Shared by the list query, the refresh after an edit, and deletes, so rows shown and rows
    ''' deleted come from one context.
    ''' </summary>
    Dim m_DcA As New DC11系統設定DataContext(Vic.VFunction.ConnString)

    Dim m_客戶代號 As String = ""
    Dim m_X12序號 As Integer = 0
    ''' <summary>
    ''' Set to the current row by 確定, or to Nothing by 不選 or when the list is empty.
    ''' </summary>
    Public Ret_送貨Row As DC11.X12送貨地點 = Nothing
    ''' <summary>
    ''' These three flags are read only in the Shown handler, so the caller must set them before
    ''' showing the form.
    ''' </summary>
    Public vIn_has新增 As Boolean = True
    Public vIn_has修改 As Boolean = True
    Public vIn_has刪除 As Boolean = True

    Sub New(ByVal ss客戶代號 As String, _
            ByVal nnX12序號 As Integer, _
            ByVal Iss不選 As Boolean)

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定
        m_客戶代號 = ss客戶代號
        m_X12序號 = nnX12序號
        vBtn不選.Visible = Iss不選
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Cursor = Cursors.WaitCursor()
        ' Keeps the short-name search in VicText簡稱_TextChanged from running while the form loads.
        vIs暫停動作 = True
        vvLabel客戶.Text = m_客戶代號 & "  " & TOP_DC常駐.Take_客戶_寶號(m_客戶代號)
        vvDgvA.DefaultCellStyle.BackColor = Color.MediumSpringGreen

        vIs暫停動作 = False
        Cursor = Cursors.Default()
    End Sub

    Private Sub FormC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        vvBtn修改.Visible = vIn_has修改
        vvBtn新增.Visible = vIn_has新增
        vvBtn刪除.Visible = vIn_has刪除
        Call subp更新資料()

        ' When a sequence number was given, select its row; if no row has that 序, fall back to the
        ' first row.
        If m_X12序號 > 0 Then
            Dim nCurr As Integer = -1
            For ii1 As Integer = 0 To bsX12送貨地點.Count - 1
                Dim recX12 As DC11.X12送貨地點 = bsX12送貨地點.Item(ii1)
                If m_X12序號 = recX12.序 Then
                    nCurr = ii1
                    bsX12送貨地點.Position = ii1
                    Exit For
                End If
            Next
            If nCurr = -1 Then
                bsX12送貨地點.Position = 0
            End If
        End If
        vvDgvA.Focus()
    End Sub

    Private Sub subp更新資料()
        ' Replacing DataSource resets the position, so the old index is kept and restored
        ' afterwards; it restores the same index, not necessarily the same record.
        vIs第１Position = bsX12送貨地點.Position

        ' Only this customer's addresses, sorted by short name, so the prefix search finds the
        ' first match in that order.
        bsX12送貨地點.DataSource = From r In m_DcA.X12送貨地點
                                   Where r.客戶代號 = m_客戶代號
                                   Order By r.簡稱
        bsX12送貨地點.Position = vIs第１Position
        ' Called directly because restoring the same index may raise no PositionChanged, yet the
        ' 稱呼 label must still follow the current row.
        bsX12送貨地點_PositionChanged(Me, New EventArgs)
        vvA市鎮地址Column.HeaderText = "送貨地址    共 " & bsX12送貨地點.Count.ToString & " 筆"
    End Sub

    Private Sub bsX12送貨地點_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsX12送貨地點.PositionChanged

        ' With no rows, Current has no record to read 稱呼 from.
        If vvDgvA.Rows.Count = 0 Then Exit Sub
        Dim recX12 As DC11.X12送貨地點 = bsX12送貨地點.Current
        VicLabel稱呼.Text = recX12.稱呼

    End Sub

    Private Sub VicText簡稱_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VicText簡稱.TextChanged
        If vvDgvA.Rows.Count = 0 Then Exit Sub
        If vIs暫停動作 Then Exit Sub
        Dim nCurr As Integer = Take_Position簡稱(bsX12送貨地點, VicText簡稱.Text)
        If nCurr > -1 Then
            bsX12送貨地點.Position = nCurr
            bsX12送貨地點.ResetBindings(False)
        End If
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose 簡稱 starts with st, ignoring case and full- or
    ''' half-width form, or -1 for empty st or no match; e.g. st "ab" matches 簡稱 "ＡＢＣ", because
    ''' narrowing turns the prefix "ＡＢ" into "AB".
    ''' </summary>
    Private Function Take_Position簡稱(ByVal bs As BindingSource, _
                                   ByVal st As String) As Integer
        Dim recX11 As DC11.X12送貨地點
        Dim s1, s2, s3 As String
        Dim ii, nCurr As Integer
        s1 = ""
        s2 = ""
        s3 = ""
        ii = 0
        nCurr = -1
        nCurr = -1
        If String.IsNullOrEmpty(st) Then Return nCurr
        For ii = 0 To bs.Count - 1
            recX11 = bs(ii) : s1 = recX11.簡稱
            ' A name shorter than the typed text cannot match, and Substring would throw on it.
            If s1.Length < st.Length Then Continue For
            s2 = s1.ToString.Substring(0, st.Length) : s3 = st
            s2 = StrConv(s2, vbNarrow) : s3 = StrConv(s3, vbNarrow)
            If Not (String.Compare(s2, s3, True) = 0) Then Continue For
            nCurr = ii : Exit For
        Next
        Return nCurr
    End Function

    Private Sub vBtn不選_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBtn不選.Click
        ' Closing with OK and Nothing tells the caller that no address was chosen, which differs
        ' from cancelling the dialog.
        Ret_送貨Row = Nothing
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub vBtn確定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBtn確定.Click
        If bsX12送貨地點.Count > 0 Then
            Ret_送貨Row = bsX12送貨地點.Current
        Else
            Ret_送貨Row = Nothing
        End If
    End Sub

    Private Sub vvDgvA_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles vvDgvA.CellFormatting

        If bsX12送貨地點.Count = 0 Then Exit Sub
        Dim recX12 As DC11.X12送貨地點
        ' The address cell is filled from the record at the same row index, which assumes the grid
        ' rows follow the binding source order.
        If e.ColumnIndex = vvA市鎮地址Column.Index Then
            recX12 = bsX12送貨地點.Item(e.RowIndex)
            e.Value = recX12.市鎮地址
        End If
    End Sub

    Private Sub vvDgvA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvDgvA.DoubleClick
        ' Double-click, Enter in the grid and Enter in the search box all go through the one
        ' confirm handler.
        vBtn確定.PerformClick()
    End Sub

    Private Sub vvDgvA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles vvDgvA.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            vBtn確定.PerformClick()
        End If
    End Sub

    Private Sub VicText簡稱_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VicText簡稱.KeyDown
        If e.KeyCode = Keys.Enter Then
            vBtn確定.PerformClick()
            Exit Sub
        End If
        ' Arrow and page keys in the search box move the list selection instead of the caret;
        ' e.Handled stops the text box from using the key.
        If e.KeyCode = Keys.Up Then
            bsX12送貨地點.Position -= 1
            e.Handled = True
            Exit Sub
        End If
        If e.KeyCode = Keys.Down Then
            bsX12送貨地點.Position += 1
            e.Handled = True
            Exit Sub
        End If
        If e.KeyCode = Keys.PageUp Then
            ' Moves by visible rows minus two, e.g. 12 displayed rows move 10 rows.
            bsX12送貨地點.Position -= vvDgvA.DisplayedRowCount(False) - 2
            e.Handled = True
            Exit Sub
        End If
        If e.KeyCode = Keys.PageDown Then
            bsX12送貨地點.Position += vvDgvA.DisplayedRowCount(False) - 2
            e.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub vvBtn修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn修改.Click
        If bsX12送貨地點.Position < 0 Then Console.Beep() : Exit Sub

        Dim recX11 As DC11.X12送貨地點 = bsX12送貨地點.Current

        ' The edit form loads the record by its 序.
        Dim FormIA As New A1122地址增修Form(m_客戶代號, Vic.E0_操作模式.修改, recX11.序)

        If FormIA.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim recX12 As DC11.X12送貨地點 = FormIA.Ret_X12
            ' Reload the edited record from the database so the grid and label show the saved
            ' values.
            m_DcA.Refresh(Linq.RefreshMode.OverwriteCurrentValues, recX11)
            bsX12送貨地點.ResetBindings(False)
            bsX12送貨地點_PositionChanged(Me, New EventArgs)
        End If

    End Sub

    Private Sub vvBtn新增_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn新增.Click
        Dim nX12序號 As Integer = 0
        ' The current row's 序 is passed to the add form, or 0 when no row is selected.
        If bsX12送貨地點.Position > -1 Then
            Dim recX11 As DC11.X12送貨地點 = bsX12送貨地點.Current
            nX12序號 = recX11.序
        End If

        Dim FormIA As New A1122地址增修Form(m_客戶代號, Vic.E0_操作模式.新增, nX12序號)

        If FormIA.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Requery so the new row is listed, then select it by the sequence number the add form
            ' returns.
            Call subp更新資料()
            nX12序號 = FormIA.Ret_X12序號
            For nRow As Integer = 0 To bsX12送貨地點.Count - 1
                If nX12序號 = bsX12送貨地點.Item(nRow).序 Then
                    bsX12送貨地點.Position = nRow
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub vvBtn刪除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn刪除.Click
        If Me.bsX12送貨地點.Position < 0 Then Console.Beep() : Exit Sub

        Dim st As String = "是否確定 < 刪除 > 這筆資料 ?"
        ' Only an explicit Yes goes on to delete.
        If MsgBox(st, MsgBoxStyle.YesNo, "提示:") <> MsgBoxResult.Yes Then Exit Sub

        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim recX12 As DC11.X12送貨地點 = bsX12送貨地點.Current
            m_DcA.X12送貨地點.DeleteOnSubmit(recX12)
            ' The delete is written at once; on failure the error is logged and the list is not
            ' requeried.
            m_DcA.SubmitChanges()
            Call subp更新資料()
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
