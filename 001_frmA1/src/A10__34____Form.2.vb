' A read-only status window that, on load, fills its labels with facts about memory, the database
' server and catalog, this machine and user, the connection mode, internet reachability and the
' configured image, report and install folders. Two disabled checkboxes show whether the invoice
' and payroll connection strings are set, and are hidden for software codes F and G. A button
' shows one shared error-message window, and double-clicking a folder label opens that path.
Imports Vic.Lib_VB
Imports System.Windows.Forms
Imports Vic
Public Class A10系統34系統狀態Form
    ''' <summary>
    ''' Holds the single error-message window so repeated clicks reuse it rather than open
    ''' duplicates.
    ''' </summary>
    Private wm As A10系統21錯誤訊息Form
    Private Sub A02系統狀態Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Cursor = Cursors.WaitCursor

        ' Bytes are divided by 1024^2 to give MB, then 1 is added and "#0" rounds, e.g.
        ' 8,589,934,592 bytes gives 8192 + 1 = "共 8193 MB".
        Dim v12記憶體總大小 As String = "共 " & (My.Computer.Info.TotalPhysicalMemory / 1024 ^ 2 + 1).ToString("#0") & " MB"
        Dim v12記憶體剩餘大小 As String = "剩 " & (My.Computer.Info.AvailablePhysicalMemory / 1024 ^ 2 + 1).ToString("#0") & " MB"
        Dim v12 = v12記憶體總大小 & " / " & v12記憶體剩餘大小
        vvChk發票.Checked = Not String.IsNullOrEmpty(VFunction.ConnString_發票)
        ' Disabled so the box only reports the setting and the user cannot toggle it.
        vvChk發票.Enabled = False
        vvChk薪資.Checked = Not String.IsNullOrEmpty(VFunction.ConnString_薪資)
        vvChk薪資.Enabled = False
        If Mai_軟體識別 = "F" OrElse Mai_軟體識別 = "G" Then
            vvChk發票.Visible = False
            vvChk薪資.Visible = False
        End If
        v01客戶名稱.Text = TOP_公司名稱
        ' Keeps only the text before the first comma, e.g. "srv,1433" becomes "srv".
        v04伺服器名稱.Text = TOP_ConnectionBuilder.DataSource.Split(",")(0) & "  誤差: " & Mai_啟動秒差.ToString & " 秒"
        v05資料庫名稱.Text = TOP_ConnectionBuilder.InitialCatalog
        v06資料庫版本.Text = Mai_資料庫Take(TOP_ConnectionBuilder.ConnectionString)
        v13電腦名稱.Text = My.Computer.Name
        v13電腦名稱IP.Text = Take_HostIPV4()
        v14登入電腦.Text = My.User.Name
        v15登入軟體.Text = Mai_操作姓名
        v16作業系統.Text = Mai_GetWindowsVersion()
        v17連線方式.Text = IIf(TOP_ConnectionBuilder.ConnectionMode = Vic.DataV.E_登入驗證模式.SQL, "SQL", "WIN")
        v18主記憶體.Text = v12
        v19網際網路.Text = "網際網路: " & If(TOP_是否網際網路, "(暢通)", "(不通)")
        v88圖檔位置.Text = TOP_圖檔位置Path
        v88圖檔位置存在.Text = IIf(TOP_圖檔位置Exists, "就緒...", "不存在")
        v89報表檔位置.Text = TOP_報表位置Path
        v89報表檔位置存在.Text = IIf(TOP_報表位置Exists, "就緒...", "不存在")
        v90安裝位置.Text = TOP_系統安裝位置Path

        Cursor = Cursors.Default
    End Sub

    Private Sub vbtn錯誤訊息_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn錯誤訊息.Click
        Cursor = Cursors.WaitCursor
        ' A shown form is disposed when the user closes it, so a new one is created then.
        If wm Is Nothing OrElse wm.IsDisposed Then
            wm = New A10系統21錯誤訊息Form
            wm.Show()
        Else
            wm.WindowState = FormWindowState.Normal
            wm.BringToFront()
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub A09系統狀態Form_v1儲存Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.v1儲存Click
        Me.Close()
    End Sub

    Private Sub vBas取消Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas取消Button.Click
        Me.Close()
    End Sub

    Private Sub v88圖檔位置_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles v88圖檔位置.DoubleClick
        ' An empty label is skipped so no empty path is opened.
        If Not String.IsNullOrEmpty(v88圖檔位置.Text) Then
            Vic.Func.StartOpen(v88圖檔位置.Text)
        End If
    End Sub

    Private Sub v89報表檔位置_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles v89報表檔位置.DoubleClick
        If Not String.IsNullOrEmpty(v89報表檔位置.Text) Then
            Vic.Func.StartOpen(v89報表檔位置.Text)
        End If
    End Sub
    Private Sub v90安裝位置_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles v90安裝位置.DoubleClick
        If Not String.IsNullOrEmpty(v90安裝位置.Text) Then
            Vic.Func.StartOpen(v90安裝位置.Text)
        End If
    End Sub
End Class
