' Base form that wires keyboard navigation into every input control, lets the user toggle a hidden
' panel, prints a screenshot of itself, and stamps its caption. On the first Shown event, the
' control tree is walked once and each recognised control gets the shared KeyDown handler. That
' handler turns Enter into a Tab keystroke, except in multiline or grid controls, and uses Alt+F9
' to toggle the panel. The print and preview buttons both go through one routine that captures the
' form from the screen and sends it to a one-page landscape PrintDocument. TextChanged keeps a
' prefix and a run-count suffix on the caption.
Imports Vic

Public Class frm最底層_建明_薪資

    Public vIs暫停動作 As Boolean = True          '傳票表單專用
    Public vIs完成Shown As Boolean = False         '傳票表單專用
    Public vIs第１Position As Integer = -1         '查詢表單專用
    Public vIs第２Position As Integer = -1         '查詢表單專用
    Public vIs第３Position As Integer = -1         '查詢表單專用
    ''' <summary>
    ''' Guards the one-time wiring so handlers are not attached twice if Shown runs again.
    ''' </summary>
    Private vIs完成最底層的Shown As Boolean = False
    ''' <summary>
    ''' Toggled by subp收放特殊功能; the form height only stays balanced if that routine is the only thing
    ''' that shows or hides the panel.
    ''' </summary>
    Private m_Iss秀特殊功能 As Boolean = False
    ''' <summary>
    ''' Written by subp截取本畫面 and read by subpDoc_PrintPage, so the capture must happen before
    ''' printing starts.
    ''' </summary>
    Private m_Image As Bitmap

    Private Sub frm最底層_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        If vIs完成最底層的Shown = False Then
            物件的KeyPress與KeyDown(Me)
            vIs完成最底層的Shown = True
        End If
    End Sub

    ''' <summary>
    ''' The first matching branch wins, so each control gets exactly one handler per walk. Only a
    ''' TabControl or an unmatched container is descended into, so children of the listed control
    ''' types are not wired. Controls added after the first Shown never get the handler.
    ''' </summary>
    Private Sub 物件的KeyPress與KeyDown(ByVal control As Control)
        If TypeOf (control) Is Vic.VSizeBox Then
            Dim formObject As Vic.VSizeBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VicText Then
            Dim formObject As Vic.VicText = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VicCombo Then
            Dim formObject As Vic.VicCombo = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VicRich Then
            Dim formObject As Vic.VicRich = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VicDate Then
            Dim formObject As Vic.VicDate = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VicSize Then
            Dim formObject As Vic.VicSize = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf (control) Is Vic.VDataGridView Then
            Dim formObject As Vic.VDataGridView = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.NumericUpDown Then
            With CType(control, System.Windows.Forms.NumericUpDown)
                AddHandler .KeyDown, AddressOf KeyDown處理
                ' Turning off the input method editor keeps numeric and date entry from opening a
                ' Chinese candidate window.
                .ImeMode = Windows.Forms.ImeMode.Disable    '關於中文選字
            End With
        ElseIf TypeOf control Is System.Windows.Forms.DateTimePicker Then
            With CType(control, System.Windows.Forms.DateTimePicker)
                AddHandler .KeyDown, AddressOf KeyDown處理
                .ImeMode = Windows.Forms.ImeMode.Disable    '關於中文選字
            End With
        ElseIf TypeOf control Is System.Windows.Forms.TextBox Then
            Dim formObject As System.Windows.Forms.TextBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.ComboBox Then
            Dim formObject As System.Windows.Forms.ComboBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.RichTextBox Then
            Dim formObject As System.Windows.Forms.RichTextBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is ListBox Then
            Dim formObject As System.Windows.Forms.ListBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.Button Then
            Dim formObject As System.Windows.Forms.Button = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.RadioButton Then
            Dim formObject As System.Windows.Forms.RadioButton = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.CheckBox Then
            Dim formObject As System.Windows.Forms.CheckBox = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is System.Windows.Forms.TabControl Then
            Dim formObject As System.Windows.Forms.TabControl = control
            AddHandler formObject.KeyDown, AddressOf KeyDown處理
            '遞歸執行
            For Each con As Control In control.Controls
                物件的KeyPress與KeyDown(con)
            Next
        ElseIf control.HasChildren Then
            '使用遞歸執行
            For Each con As Control In control.Controls
                物件的KeyPress與KeyDown(con)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Enter is passed through unchanged for controls where it has its own meaning (rich text, tab
    ''' pages, grid). In every other wired control it becomes a Tab, so focus moves to the next
    ''' stop.
    ''' </summary>
    Private Sub KeyDown處理(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            'multiline 就不能跳格
            If TypeOf (sender) Is System.Windows.Forms.RichTextBox Then
                e.Handled = False
                Exit Sub
            End If
            If TypeOf (sender) Is TabControl Then
                e.Handled = False
                Exit Sub
            End If
            '讓VicRich 可以自己換行
            If TypeOf (sender) Is Vic.VicRich Then
                e.Handled = False
                Exit Sub
            ElseIf TypeOf sender Is Vic.VDataGridView Then
                e.Handled = False
                Exit Sub
            ElseIf TypeOf (sender) Is Vic.VicCombo Then
                ' A VicCombo that is not a tab stop swallows Enter without moving focus, because
                ' e.Handled is still set.
                If CType(sender, Vic.VicCombo).TabStop = True Then
                    SendKeys.Send("{Tab}")
                End If
                e.Handled = True
                Exit Sub
            Else
                '一般的TextBox 也跳格
                SendKeys.Send("{Tab}")
                e.Handled = True
                Exit Sub
            End If
        ElseIf e.KeyCode = Keys.F9 AndAlso e.Alt Then
            Call subp收放特殊功能()
        End If
    End Sub
    Private Sub subp收放特殊功能()

        ' Each Alt+F9 flips the state, so two presses return the form to its original layout.
        m_Iss秀特殊功能 = Not m_Iss秀特殊功能
        With Me.vBas特殊功能Panel
            If m_Iss秀特殊功能 Then
                .Visible = True
                .Dock = DockStyle.Top
                ' Docked controls lay out from the back of the z-order, so SendToBack makes the
                ' panel take the top edge before the other docked controls. Growing the form by
                ' the panel's height keeps the existing content the same size.
                .SendToBack()
                Me.Height += .Height
                Me.vBas特殊RichTextBox.Focus()
            Else
                ' Undocking before hiding and then shrinking by the same height reverses the show
                ' step, as long as the panel height has not changed in between.
                .Dock = DockStyle.None
                .Visible = False
                .BringToFront()
                Me.Height -= .Height
                Me.Focus()
            End If
        End With
    End Sub
    Private Sub vBas特殊列印Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vBas特殊列印Button.Click
        Call subp本劃面輸出(False)
    End Sub
    Private Sub vBas特殊預覽Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vBas特殊預覽Button.Click
        Call subp本劃面輸出(True)
    End Sub
    ''' <summary>
    ''' The caption is stamped with the operator and time before capture so the stamp appears in the
    ''' image. It is restored whether the dialog is confirmed or cancelled. Changing the caption
    ''' also fires TextChanged, but the existing prefix and suffix stop them being added twice.
    ''' </summary>
    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        Dim m_Text As String = Me.Text
        Me.Text = Me.Text & "  ( 列印: " & Vic.Mai_Module.Mai_操作姓名 & " " & Vic.Mai_Module.Mai_現在時間.ToString("yyyy/MM/dd HH:mm") & " )"
        m_Image = subp截取本畫面()
        Dim oPrintDialog As New System.Windows.Forms.PrintDialog
        With oPrintDialog
            .UseEXDialog = True
            .ShowNetwork = True
            If .ShowDialog() = DialogResult.OK Then
                Me.Refresh()
                Dim oDoc As New System.Drawing.Printing.PrintDocument
                With oDoc
                    AddHandler .PrintPage, AddressOf subpDoc_PrintPage
                    .PrinterSettings = oPrintDialog.PrinterSettings
                    ' Landscape is set after copying the chosen settings, so it overrides any
                    ' orientation picked in the dialog.
                    .PrinterSettings.DefaultPageSettings.Landscape = True       '列印方向 true 代表橫印;false 直印
                    If .PrinterSettings.IsValid Then
                        If Iss預覽 Then
                            With New PrintPreviewDialog
                                .Document = oDoc
                                .ShowDialog()
                            End With
                        Else
                            .Print()
                        End If
                    Else
                        MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
                    End If
                End With

            End If
        End With
        Me.Text = m_Text
    End Sub
    Private Function subp截取本畫面() As Bitmap
        ' The capture copies whatever is on screen in the form's rectangle, including any window
        ' overlapping it. For example, an 800x600 form at (100,50) copies screen pixels (100,50)
        ' to (900,650) into the bitmap at (0,0).
        Dim formGraphics As Graphics = Me.CreateGraphics()
        With Me.Size
            m_Image = New Bitmap(.Width, .Height, formGraphics)
        End With
        Dim memoryGraphics As Graphics = Graphics.FromImage(m_Image)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, Me.Size)
        Return m_Image
    End Function
    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draw a picture.
        e.Graphics.DrawImage(Me.m_Image, 33, 33)
    End Sub

    Private Sub frm最底層_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' The prefix is added only for forms with a control box.
        If String.IsNullOrEmpty(VFunction.Conn標示頂標名稱) = False AndAlso Me.ControlBox Then
            Dim m_Head As String = "(" & VFunction.Conn標示頂標名稱 & ") "
            ' Setting Me.Text re-enters this handler, and these StartsWith/EndsWith checks stop
            ' the recursion. For example, with a label "A" and a run count of 2, "薪資" becomes "(A)
            ' 薪資"; the nested call adds "(2)"; the next call finds both present and changes
            ' nothing.
            If Me.Text.StartsWith(m_Head) = False Then
                Me.Text = m_Head & Me.Text
            End If
        End If
        If Vic.Mai_Module.Mai_啟動次數 > 1 Then
            Dim m_Tail As String = "(" & Vic.Mai_Module.Mai_啟動次數 & ")"
            If Me.Text.EndsWith(m_Tail) = False Then
                Me.Text = Me.Text & m_Tail
            End If
        End If
    End Sub
End Class
