''' <summary>
''' On its first Shown, the form walks its control tree and attaches one shared KeyDown handler to
''' the input controls, so Enter acts like Tab except in multiline, grid and tab controls. Alt+F9 in
''' any hooked control toggles a special-function panel docked at the top, and the form grows or
''' shrinks by the panel's height. That panel's print and preview buttons extend the caption,
''' capture the form's screen area into m_Image, and print it landscape through a PrintDocument
''' whose PrintPage handler draws that bitmap. The caption is then restored. TextChanged keeps a
''' subsystem prefix and a launch-count suffix on every caption change.
''' </summary>
Public Class frm最底層_建明_FTP
    '每一個 Form 都會有這兩個值
    Public vIs暫停動作 As Boolean = True           '表示「只啟動」,不對資料庫作 Update.....
    Public vIs完成Shown As Boolean = False      '表示「完成 Shown」
    '定義畫面上左右或上中下三區(同一行)名稱及功能如下：
    Public vIs第１Position As Integer = -1
    Public vIs第２Position As Integer = -1
    Public vIs第３Position As Integer = -1

    '要指定在「最底層」作的動作寫在這裡
    Private vIs完成最底層的Shown As Boolean = False

    ''' <summary>
    ''' The flag makes the handlers attach only once; attaching twice would run KeyDown處理 twice per
    ''' key and send two Tabs for one Enter.
    ''' </summary>
    Private Sub frm最底層_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If vIs完成最底層的Shown = True Then
            Exit Sub
        End If

        ' Starting from Me covers the whole form, but controls added after this call never receive
        ' the handler.
        Call 物件的KeyPress與KeyDown(Me)           '繼承 Form 內有效的控制項目都包含在內

        vIs完成最底層的Shown = True
    End Sub

    '-----------------------------------------------------------------------------------
    '為了增加一致性時, 控制項目之串聯使用 Enter 鍵作 Tab 
    '-----------------------------------------------------------------------------------
    Private Sub 物件的KeyPress與KeyDown(ByVal control As System.Windows.Forms.Control)
        '處理對Control上的KeyDown事件
        If TypeOf control Is Vic.VSizeBox Then
            ' Branches are tested top-down and the first match wins, so a matched control's
            ' children are not visited; only TabControl and the final HasChildren branch recurse.
            Dim objText As Vic.VSizeBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicText Then
            Dim objText As Vic.VicText = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicCombo Then
            Dim objText As Vic.VicCombo = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicRich Then
            Dim objText As Vic.VicRich = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicDate Then
            Dim objText As Vic.VicDate = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicSize Then
            Dim objText As Vic.VicSize = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VDataGridView Then
            Dim objText As Vic.VDataGridView = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理

        ElseIf TypeOf control Is System.Windows.Forms.NumericUpDown Then
            ' The NumericUpDown is handled through its UpDownBase type, and IME is disabled so
            ' digits are typed directly rather than composed.
            Dim objText As System.Windows.Forms.UpDownBase = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
            objText.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf TypeOf control Is System.Windows.Forms.DateTimePicker Then
            Dim objText As System.Windows.Forms.DateTimePicker = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
            objText.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf TypeOf control Is System.Windows.Forms.TextBox Then
            Dim objText As System.Windows.Forms.TextBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.ComboBox Then
            Dim objText As System.Windows.Forms.ComboBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.RichTextBox Then
            Dim objText As System.Windows.Forms.RichTextBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.ListBox Then
            Dim objText As System.Windows.Forms.ListBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.Button Then
            Dim objText As System.Windows.Forms.Button = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.RadioButton Then
            Dim objText As System.Windows.Forms.RadioButton = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.CheckBox Then
            Dim objText As System.Windows.Forms.CheckBox = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.TabControl Then
            Dim objText As System.Windows.Forms.TabControl = control
            AddHandler objText.KeyDown, AddressOf KeyDown處理
            ' The TabControl gets the handler itself and its pages are also walked; each page then
            ' falls into the HasChildren branch.
            For Each tCol As Control In control.Controls
                物件的KeyPress與KeyDown(tCol)
            Next
            '========       PictureBox, Label 除外之控制項目 

        ElseIf control.HasChildren Then
            ' Unmatched containers such as panels get no handler themselves, but their children
            ' do; a PictureBox or Label without children matches nothing and is skipped.
            For Each tCol As Control In control.Controls
                物件的KeyPress與KeyDown(tCol)
            Next
        End If
    End Sub

    '按下 Enter 時，跳到下一個欄位
    Private Sub KeyDown處理(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Leaving Handled False for rich text, tab and grid controls lets them keep their own
        ' Enter behaviour, such as a new line or a row move.
        If e.KeyCode = Keys.Enter Then            '當按下Enter鍵時
            If TypeOf sender Is System.Windows.Forms.RichTextBox Then
                e.Handled = False
            ElseIf TypeOf sender Is System.Windows.Forms.TabControl Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VicRich Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VDataGridView Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VicCombo Then
                ' A VicCombo always consumes Enter, but it advances only when it is itself a tab
                ' stop.
                If DirectCast(sender, Vic.VicCombo).TabStop = True Then
                    System.Windows.Forms.SendKeys.Send("{Tab}")
                End If
                e.Handled = True
            Else
                ' SendKeys queues a Tab keystroke, so focus moves to the next control in tab
                ' order; Handled True stops the control also acting on Enter.
                System.Windows.Forms.SendKeys.Send("{Tab}")
                e.Handled = True
            End If

        ElseIf e.KeyCode = Keys.F9 AndAlso e.Alt Then
            '收起、放下 雙擊特殊功能 .....
            Call subp收放特殊功能()
        End If
    End Sub

    Private m_Iss秀特殊功能 As Boolean = False
    Private Sub subp收放特殊功能()
        ' Each Alt+F9 flips the state, so the first press shows the panel and the second hides it.
        m_Iss秀特殊功能 = Not m_Iss秀特殊功能

        With vBas特殊功能Panel
            If m_Iss秀特殊功能 Then
                .Visible = True
                .Dock = DockStyle.Top
                ' SendToBack puts the panel first in docking order, so it takes the top edge above
                ' other docked controls.
                .SendToBack()
                ' Growing the form keeps the existing layout's space; for example, a form of 600
                ' with a 120 panel becomes 720 and returns to 600 on hiding.
                Height += .Height
                vBas特殊RichTextBox.Focus()
            Else
                .Dock = DockStyle.None
                .Visible = False
                .BringToFront()
                Height -= .Height
                Focus()
            End If
        End With

    End Sub

#Region "特殊功能 Panel 的列印"
    Private Sub vBas特殊列印Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas特殊列印Button.Click
        Call subp本劃面輸出(False)
    End Sub

    Private Sub vBas特殊預覽Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas特殊預覽Button.Click
        Call subp本劃面輸出(True)
    End Sub

    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        Dim vOld佈局 As String = Me.Text
        ' Setting Text raises TextChanged, which adds a prefix or suffix only if one is missing,
        ' so the extended caption keeps them.
        Me.Text = Me.Text & "  ( 列印: " & Vic.Mai_Module.Mai_操作姓名 & " " & Vic.Mai_Module.Mai_現在時間().ToString("yyyy/MM/dd HH:mm") & " )"
        ' The capture is taken before the print dialog opens, so the dialog does not appear in the
        ' image.
        m_Image = Me.subp截取本畫面

        Dim tpdg As New PrintDialog
        '設定可使用 印表機內容 設定對話盒
        tpdg.UseEXDialog = True
        tpdg.ShowNetwork = True
        If tpdg.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Me.Refresh()

            '自行宣告一個印表用物件：
            Dim tDoc As New Printing.PrintDocument
            ' subpDoc_PrintPage reads m_Image, so printing depends on the capture made above.
            AddHandler tDoc.PrintPage, AddressOf subpDoc_PrintPage          '這個 Event( 功能 ) 要自行處理...
            tDoc.PrinterSettings = tpdg.PrinterSettings                     '設定要印出那一台印表機,各自的印表機內容設定....
            '設定為橫印
            tDoc.PrinterSettings.DefaultPageSettings.Landscape = True

            ' If the chosen printer is not valid, nothing is printed or previewed and only a
            ' message is shown.
            If tDoc.PrinterSettings.IsValid Then
                If Iss預覽 Then
                    Dim ttPDV As New PrintPreviewDialog
                    ttPDV.Document = tDoc
                    ttPDV.ShowDialog()
                Else
                    tDoc.Print()            '可直接印出...
                End If
            Else
                MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
            End If
        End If
        ' The saved caption is restored on every path, including Cancel and an invalid printer.
        Me.Text = vOld佈局
    End Sub

    Dim m_Image As System.Drawing.Bitmap
    Private Function subp截取本畫面() As Bitmap
        Dim g As System.Drawing.Graphics = Me.CreateGraphics
        ' The bitmap takes the form's outer size including its border; g only supplies the
        ' resolution.
        m_Image = New Bitmap(Me.Size.Width, Me.Size.Height, g)
        Dim mg As Graphics = Graphics.FromImage(m_Image)
        ' The capture copies whatever is on screen at the form's rectangle, so any window covering
        ' it is captured too.
        mg.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, Me.Size)
        Return m_Image
    End Function

    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' HasMorePages is never set, so one page is printed, with the image drawn unscaled 33
        ' units from the page's top-left corner.
        e.Graphics.DrawImage(m_Image, 33, 33)
    End Sub

#End Region

    ''' <summary>
    ''' Setting Me.Text here raises this event again, but the StartsWith and EndsWith checks stop
    ''' that second pass from changing anything.
    ''' </summary>
    Private Sub frm最底層_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        '在 Form 畫面上顯示：　子系統名稱
        If String.IsNullOrEmpty(Vic.VFunction.Conn標示頂標名稱) = False AndAlso Me.ControlBox Then
            ' For example, a name ABC and the caption Orders give "(ABC) Orders".
            Dim tHead As String = "(" & Vic.VFunction.Conn標示頂標名稱 & ") "           '有空格, 為了防止不必要的重複
            If Me.Text.StartsWith(tHead) = False Then
                Me.Text = tHead & Me.Text
            End If
        End If

        '可以多次開啟 Form...
        If Vic.Mai_Module.Mai_啟動次數 > 1 Then
            ' With a count of 3, "(3)" is added with no space, giving "(ABC) Orders(3)"; nothing
            ' is added at a count of 1 or less.
            Dim tTail As String = "(" & Vic.Mai_Module.Mai_啟動次數 & ")"
            If Me.Text.EndsWith(tTail) = False Then
                Me.Text &= tTail
            End If
        End If
    End Sub

End Class
