' Settings dialog that loads a customer code, lookup password, post-transfer action (0, 1 or 2)
' and destination folder from My.Settings into its controls, and writes them back. On Shown it
' first switches captions to simplified Chinese when T_是否_開啟簡体字 is set, then reads the settings
' and calls Sub_取得_傳檔簡稱 with the code and password. It then copies the shared T_ values into the
' labels. The three radio buttons pick the action; picking the third enables browsing and, once
' loading has finished, opens the folder dialog if no path is set. Closing checks that folder when
' the third action is chosen and saves only if the check passes.
Imports Vic.VFunction

Public Class S01設定參數Form
#Region "Windos Code"
    ''' <summary>
    ''' Passed to Sub_取得_傳檔簡稱 both on Shown and from the lookup button.
    ''' </summary>
    Private m_dc As New DC傳檔DataContext(ConnString)
    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' The transfer URL, account and password labels are shown or hidden together by the same
        ' flag.
        Me.VicLabel傳檔密碼.Visible = T_是否_秀出網址
        Me.VicLabel傳檔帳號.Visible = T_是否_秀出網址
        Me.VicLabel傳檔網址.Visible = T_是否_秀出網址

        ' Captions are converted before values are loaded.
        subp轉簡字Form設定參數()

        '=== 先讀登入代號 ===
        subp參數讀取()
        ' The result is ignored here, so the labels take the T_ values whatever the outcome. The
        ' lookup button instead clears them on failure.
        Sub_取得_傳檔簡稱(m_dc, VicText客戶代號.Text, VicText查貨密碼.Text)

        Me.VicLabel傳檔網址.Text = T_傳檔網址
        Me.VicLabel傳檔帳號.Text = T_傳檔帳號
        Me.VicLabel傳檔密碼.Text = T_傳檔密碼
        Me.VicLabel傳檔簡稱.Text = T_客戶簡稱


        ' Set last so that CheckedChanged, raised while subp參數讀取 ticks a radio button, does not
        ' pop up the folder dialog during loading.
        vIs完成Shown = True
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

#End Region
#Region "Event"
    Private Sub subp參數讀取()
        With My.Settings
            Me.VicText客戶代號.Text = .vv客戶代號
            Me.VicText查貨密碼.Text = .vv登入密碼
            Me.VicLabel指定路徑.Text = .vv傳後位置

            ' A stored value outside 0–2 leaves the radio buttons as they are.
            Select Case .vv傳後動作
                Case 0 : Me.vvRdio1無.Checked = True
                Case 1 : Me.vvRdio2來源路徑.Checked = True
                Case 2 : Me.vvRdio3指定路徑.Checked = True
            End Select
        End With
    End Sub
    Private Sub subp參數儲存()
        With My.Settings
            .vv客戶代號 = Me.VicText客戶代號.Text
            .vv登入密碼 = Me.VicText查貨密碼.Text
            .vv傳後位置 = Me.VicLabel指定路徑.Text

            ' If no button is checked, the stored vv傳後動作 keeps its previous value.
            If Me.vvRdio1無.Checked Then
                .vv傳後動作 = 0
            ElseIf Me.vvRdio2來源路徑.Checked Then
                .vv傳後動作 = 1
            ElseIf Me.vvRdio3指定路徑.Checked Then
                .vv傳後動作 = 2
            End If
            .Save()
        End With
    End Sub
    Private Sub vvRdio1無_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvRdio1無.CheckedChanged, vvRdio2來源路徑.CheckedChanged, vvRdio3指定路徑.CheckedChanged
        With CType(sender, RadioButton)
            If .Checked Then
                ' Browsing is enabled only for the third option and disabled for the other two.
                Me.vvBtn瀏覽.Enabled = (sender Is Me.vvRdio3指定路徑)
                If vIs完成Shown AndAlso _
                    sender Is Me.vvRdio3指定路徑 AndAlso _
                    Me.VicLabel指定路徑.Text.Length = 0 Then

                    ' Picking the third option with an empty path opens the folder dialog at once.
                    Call Me.vvBtn瀏覽.PerformClick()
                End If
            End If
        End With
    End Sub

    Private Sub vBtn瀏覽_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn瀏覽.Click
        '=== 指定 資料 夾===
        Dim vFolderBrowserDialog As FolderBrowserDialog
        With VicLabel指定路徑
            vFolderBrowserDialog = New FolderBrowserDialog()
            ' The dialog starts at the current path, which may be empty.
            vFolderBrowserDialog.SelectedPath = .Text
            vFolderBrowserDialog.ShowNewFolderButton = True
            If T_是否_開啟簡体字 Then
                vFolderBrowserDialog.Description = "请指定 资料夹名称..."
            Else
                vFolderBrowserDialog.Description = "請指定 資料夾名稱..."
            End If

            If vFolderBrowserDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                .Text = vFolderBrowserDialog.SelectedPath

                ' Choosing a folder saves every setting immediately, including the code and
                ' password as they stand.
                Call Me.subp參數儲存()
            Else
                ' On cancel, a non-empty path that no longer exists is reported and then cleared.
                If Not String.IsNullOrEmpty(.Text) AndAlso Not System.IO.Directory.Exists(.Text) Then
                    If T_是否_開啟簡体字 Then
                        MsgBox("资料夹 不存在 : " & .Text, MsgBoxStyle.OkOnly, "提示:")
                    Else
                        MsgBox("資料夾 不存在 : " & .Text, MsgBoxStyle.OkOnly, "提示:")
                    End If

                    .Text = ""
                End If

                ' With no path left, the action falls back to 無. That raises CheckedChanged again,
                ' which disables browsing.
                If .Text.Length = 0 Then Me.vvRdio1無.Checked = True
            End If
        End With
    End Sub
#End Region

    Private Sub subp轉簡字Form設定參數()
        If T_是否_開啟簡体字 Then
            Me.Text = " 设定参数 "
        Else
            Me.Text = " 設定參數 "
            ' In traditional mode only the title is set; the other captions stay as they are.
            Exit Sub
        End If

        Me.vvLabelTit.Text = "设 定 参 数"
        Me.vvGroupBox後續動作.Text = "< 传档完毕,后续动作... >"

        Me.VicLabel指定路徑.vv標題文字 = "指定路径:"
        Me.vvBtn瀏覽.Text = "浏览"
        Me.vvRdio3指定路徑.Text = "移至 指定的路径\当日资料夹-OK"
        Me.vvRdio2來源路徑.Text = "移至 来源档路径\当日资料夹-OK"
        Me.vvRdio1無.Text = "无"

        Me.VicLabel傳檔網址.vv標題文字 = "传档网址:"
        Me.VicLabel傳檔密碼.vv標題文字 = "传档密码:"
        Me.VicLabel傳檔帳號.vv標題文字 = "传档帐号:"
        Me.VicLabel傳檔簡稱.vv標題文字 = "传档简称:"
        Me.VicText查貨密碼.vv標題文字 = "查货密码:"
        Me.VicText客戶代號.vv標題文字 = "客户代号:"
        Me.vvBtn取得客戶簡稱.Text = "线上取得 (登入帐号)"
    End Sub

    Private Sub vvBtn關閉_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn關閉.Click
        Dim Is正確 As Boolean = True

        With VicLabel指定路徑
            If Me.vvRdio3指定路徑.Checked Then
                ' Is正確 is still True here. The existence check runs only when the path is
                ' non-empty.
                If Is正確 AndAlso .Text.Length = 0 Then
                    If T_是否_開啟簡体字 Then
                        MsgBox("请指定 资料夹名称...", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "禁止操作:")
                    Else
                        MsgBox("請指定 資料夾名稱...", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "禁止操作:")
                    End If

                    Is正確 = False
                ElseIf Is正確 AndAlso Not System.IO.Directory.Exists(.Text) Then
                    If T_是否_開啟簡体字 Then
                        MsgBox("资料夹 不存在 : " & .Text, MsgBoxStyle.OkOnly, "提示:")
                    Else
                        MsgBox("資料夾 不存在 : " & .Text, MsgBoxStyle.OkOnly, "提示:")
                    End If

                    Is正確 = False
                End If
            End If
        End With

        '強制在檢測一次,如何 才存檔....
        If Is正確 Then
            ' Settings are saved only when the check above passed.
            Call Me.subp參數儲存()

        End If
        ' The dialog closes with OK whether or not the settings were saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub vvBtn取得客戶簡稱_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn取得客戶簡稱.Click
        ' On success the labels show the refreshed T_ values. On failure a message is shown and
        ' all four labels are cleared.
        If Sub_取得_傳檔簡稱(m_dc, VicText客戶代號.Text, VicText查貨密碼.Text) Then
            Me.VicLabel傳檔網址.Text = T_傳檔網址
            Me.VicLabel傳檔帳號.Text = T_傳檔帳號
            Me.VicLabel傳檔密碼.Text = T_傳檔密碼
            Me.VicLabel傳檔簡稱.Text = T_客戶簡稱
        Else
            If T_是否_開啟簡体字 Then
                MsgBox("密码错误 ...", MsgBoxStyle.OkOnly, "提示:")
            Else
                MsgBox("密碼錯誤 ...", MsgBoxStyle.OkOnly, "提示:")
            End If

            Me.VicLabel傳檔網址.Text = ""
            Me.VicLabel傳檔帳號.Text = ""
            Me.VicLabel傳檔密碼.Text = ""
            Me.VicLabel傳檔簡稱.Text = ""
        End If
    End Sub


End Class
