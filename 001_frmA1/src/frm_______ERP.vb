' A base form that, on its first Shown event, walks its control tree and attaches one shared
' KeyDown handler, so Enter moves focus onward like Tab except in rich text, tab and grid
' controls. Alt+F9 in a hooked control shows or hides a panel docked at the top, and the form's
' height grows or shrinks by the panel's height. The panel's print and preview buttons stamp the
' title with the operator and time and copy the form's screen pixels into a bitmap field. A
' PrintPage handler then draws that bitmap on a landscape page. A TextChanged handler keeps a
' bracketed label in front of the title.
Imports Vic.VFunction
Imports Vic.Mai_Module
Public Class frm最底層_建明_ERP
    Public vIs暫停動作 As Boolean = True
    Public vIs完成Shown As Boolean = False
    Public vIs第１Position As Integer = -1
    Public vIs第２Position As Integer = -1
    Public vIs第３Position As Integer = -1

    ''' <summary>
    ''' Keeps the hookup to a single pass, so each control gets the handler once; a second pass
    ''' would make one Enter send two Tabs.
    ''' </summary>
    Private vIs完成最底層的Shown As Boolean = False
    Private Sub frm最底層_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If vIs完成最底層的Shown = False Then
            物件的KeyPress與KeyDown(Me)
            vIs完成最底層的Shown = True
        End If
    End Sub

    ''' <summary>
    ''' The ElseIf chain stops at the first matching type, so a control matching two tests gets only
    ''' the first branch. Only TabControl and other controls with children are searched further; a
    ''' matched leaf control's children are not visited.
    ''' </summary>
    Private Sub 物件的KeyPress與KeyDown(ByVal control As Control)
        Dim v特殊1 As Vic.VSizeBox
        Dim v單1 As Vic.VicText
        Dim v複選 As Vic.VicCombo
        Dim v段落 As Vic.VicRich
        Dim v日期 As Vic.VicDate
        Dim v數字 As Vic.VicSize
        Dim vGrid As Vic.VDataGridView

        Dim v金額 As NumericUpDown
        Dim v日期２ As DateTimePicker

        Dim n1 As TextBox
        Dim n複選 As ComboBox
        Dim n段落 As RichTextBox
        Dim nListBox As ListBox
        Dim ｎButton As Button
        Dim nRadioButton As RadioButton
        Dim nCheckBox As CheckBox
        Dim nTabControl As TabControl

        If TypeOf control Is Vic.VSizeBox Then                                  'N1
            v特殊1 = CType(control, Vic.VSizeBox)
            AddHandler v特殊1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicText Then                               'N1
            v單1 = CType(control, Vic.VicText)
            AddHandler v單1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicCombo Then                              'N30
            v複選 = CType(control, Vic.VicCombo)
            AddHandler v複選.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicRich Then                               'N17
            v段落 = CType(control, Vic.VicRich)
            AddHandler v段落.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicDate Then                               'N81
            v日期 = CType(control, Vic.VicDate)
            AddHandler v日期.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicSize Then                               'N10
            v數字 = CType(control, Vic.VicSize)
            AddHandler v數字.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VDataGridView Then                         'N22
            vGrid = CType(control, Vic.VDataGridView)
            AddHandler vGrid.KeyDown, AddressOf KeyDown處理

        ElseIf TypeOf control Is NumericUpDown Then                             'NX
            v金額 = CType(control, NumericUpDown)
            AddHandler v金額.KeyDown, AddressOf KeyDown處理
            v金額.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf TypeOf control Is DateTimePicker Then                            'NX
            v日期２ = CType(control, DateTimePicker)
            AddHandler v日期２.KeyDown, AddressOf KeyDown處理
            v日期２.ImeMode = Windows.Forms.ImeMode.Disable

        ElseIf TypeOf control Is TextBox Then                                   'N216
            n1 = CType(control, TextBox)
            AddHandler n1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is ComboBox Then                                  'N2
            n複選 = CType(control, ComboBox)
            AddHandler n複選.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is RichTextBox Then                               'Nx
            n段落 = CType(control, RichTextBox)
            AddHandler n段落.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is ListBox Then                                   'N0
            nListBox = CType(control, ListBox)
            AddHandler nListBox.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Button Then                                    'NX
            ｎButton = CType(control, Button)
            AddHandler ｎButton.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is RadioButton Then                               '無關
            nRadioButton = CType(control, RadioButton)
            AddHandler nRadioButton.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is CheckBox Then                                  'Nx
            nCheckBox = CType(control, CheckBox)
            AddHandler nCheckBox.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is TabControl Then
            nTabControl = CType(control, TabControl)
            AddHandler nTabControl.KeyDown, AddressOf KeyDown處理
            ' A TabControl is hooked itself and its pages are still walked, so controls on every
            ' tab page, shown or not, get the handler.
            For Each vControl As Control In control.Controls
                物件的KeyPress與KeyDown(vControl)
            Next

        ElseIf control.HasChildren Then
            For Each vControl As Control In control.Controls
                物件的KeyPress與KeyDown(vControl)
            Next
        End If

    End Sub

    ''' <summary>
    ''' On Enter, multi-line text, tab and grid controls leave Handled False, so they keep their own
    ''' Enter behaviour. Other controls send a Tab and swallow the key, so focus moves in tab order.
    ''' </summary>
    Private Sub KeyDown處理(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If TypeOf sender Is RichTextBox Then
                e.Handled = False
            ElseIf TypeOf sender Is TabControl Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VicRich Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VDataGridView Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VicCombo Then
                ' A VicCombo with TabStop False keeps focus on Enter, but the key is still
                ' swallowed.
                If CType(sender, Vic.VicCombo).TabStop Then
                    SendKeys.Send("{Tab}")
                End If
                e.Handled = True
            Else
                SendKeys.Send("{Tab}")
                e.Handled = True
            End If
        ElseIf e.KeyCode = Keys.F9 AndAlso e.Alt Then
            subp收放特殊功能()
        End If
    End Sub
    Private m_Iss秀特殊功能 As Boolean = False              '特殊功能 開關
    ''' <summary>
    ''' The flag is flipped first and then decides the branch. Hiding subtracts the panel's current
    ''' height, so if that height changes while the panel is shown, the form won't return to its old
    ''' size.
    ''' </summary>
    Private Sub subp收放特殊功能()
        m_Iss秀特殊功能 = Not m_Iss秀特殊功能
        With Me.vBas特殊功能Panel
            If m_Iss秀特殊功能 Then
                .Visible = True
                .Dock = DockStyle.Top
                ' Sending the docked panel to the back makes it dock first, so it takes the very
                ' top edge above other top-docked controls.
                .SendToBack()
                ' Example: a form 400 high with a panel 80 high becomes 480, and closing the panel
                ' takes it back to 400.
                Me.Height += .Height
                vBas特殊RichTextBox.Focus()
            Else
                .Dock = DockStyle.None
                .Visible = False
                .BringToFront()
                Me.Height -= .Height
                Me.Focus()
            End If
        End With
    End Sub

    Private Sub vBas特殊列印Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas特殊列印Button.Click
        subp本劃面輸出(False)
    End Sub
    Private Sub vBas特殊預覽Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas特殊預覽Button.Click
        subp本劃面輸出(True)
    End Sub
    ''' <summary>
    ''' The title is saved and put back at the end on the OK, cancel and invalid-printer paths. The
    ''' screen is captured before the print dialog opens, so the image shows the stamped title and
    ''' not the dialog.
    ''' </summary>
    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        Dim vOldString As String = Me.Text
        ' The time uses the yyyy/MM/dd HH:mm format. Because this assignment raises TextChanged,
        ' the bracketed label stays in front.
        Me.Text = Me.Text & "  ( 列印: " & Mai_操作姓名 & " " & Mai_現在時間().ToString("yyyy/MM/dd HH:mm") & " )"
        m_Image = subp截取本畫面()                      '截取 本畫面
        Dim vDialog As New PrintDialog                  'define a PrintDialog object
        '  set the UseEXDialog property to True to use the new dialog
        vDialog.UseEXDialog = True
        vDialog.ShowNetwork = True
        '  display the Print dialog
        If vDialog.ShowDialog() = DialogResult.OK Then
            Me.Refresh()
            Dim vDoc As New System.Drawing.Printing.PrintDocument
            AddHandler vDoc.PrintPage, AddressOf subpDoc_PrintPage
            vDoc.PrinterSettings = vDialog.PrinterSettings
            ' Landscape is set on the chosen printer's default page settings before both printing
            ' and preview.
            vDoc.PrinterSettings.DefaultPageSettings.Landscape = True
            ' If the chosen settings aren't valid, a message is shown instead and nothing prints.
            If vDoc.PrinterSettings.IsValid Then
                If Iss預覽 = True Then                      '列印預覽視窗
                    Dim vPreviewDialog As New PrintPreviewDialog
                    vPreviewDialog.Document = vDoc
                    vPreviewDialog.ShowDialog()
                Else                                        '列印
                    vDoc.Print()
                End If
            Else
                MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
            End If
        End If
        Me.Text = vOldString
    End Sub
    ''' <summary>
    ''' This field is shared by the capture and the PrintPage handler, so it must hold the capture
    ''' before Print or the preview raises PrintPage.
    ''' </summary>
    Private m_Image As Bitmap       '點陣圖
    Private Function subp截取本畫面() As Bitmap
        Dim vGraphics As Graphics = Me.CreateGraphics
        m_Image = New Bitmap(Me.Size.Width, Me.Size.Height, vGraphics)
        Dim vGraphics2 As Graphics = Graphics.FromImage(m_Image)
        ' The form's Location and Size are taken as screen coordinates, so the border, the title
        ' bar and any window covering the form are copied too.
        vGraphics2.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, Me.Size)
        Return m_Image
    End Function
    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The bitmap is drawn once at 33,33 from the page's top left. HasMorePages stays False, so
        ' each print or preview is one page.
        e.Graphics.DrawImage(m_Image, 33, 33)
    End Sub

    ''' <summary>
    ''' Setting Text inside this handler raises TextChanged again; the StartsWith check ends that
    ''' second pass. Example: label "A" and title "Order" give "(A) Order".
    ''' </summary>
    Private Sub frm最底層_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        If String.IsNullOrEmpty(Conn標示頂標名稱) = False AndAlso Me.ControlBox Then
            Dim v前置 As String = "(" & Conn標示頂標名稱 & ") "
            If Me.Text.StartsWith(v前置) = False Then
                Me.Text = v前置 & Me.Text
            End If
        End If
    End Sub

End Class
