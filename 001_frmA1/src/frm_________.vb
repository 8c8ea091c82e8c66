Imports Vic
''' <summary>
''' A form that, on first display, attaches KeyDown處理 to its input controls, lets Alt+F9 toggle a
''' panel of extra functions, and prints or previews a screen capture of itself with the operator
''' and time added to the title.
''' </summary>
Public Class frm最底層_建明_印刷
    Public vIs暫停動作 As Boolean = True
    Public vIs完成Shown As Boolean = False
    Public vIs第１Position As Int32 = -1
    Public vIs第２Position As Int32 = -1
    Public vIs第３Position As Int32 = -1
    ''' <summary>
    ''' Set after the first Shown so the wiring runs once; running it again would attach KeyDown處理 a
    ''' second time to the same controls, and each key would then be handled twice.
    ''' </summary>
    Private vIs完成最底層的Shown As Boolean = False
    ''' <summary>
    ''' Starts False, so the special-function panel starts hidden; each Alt+F9 flips it in
    ''' subp收放特殊功能.
    ''' </summary>
    Private m_Iss秀特殊功能 As Boolean = False
    ''' <summary>
    ''' Holds the latest capture: subp截取本畫面 fills it before the print dialog opens, and
    ''' subpDoc_PrintPage draws it.
    ''' </summary>
    Private m_Image As Bitmap


    Private Sub frm最底層_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Not Me.vIs完成最底層的Shown Then
            Me.物件的KeyPress與KeyDown(Me)
            Me.vIs完成最底層的Shown = True
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively and stops at the first TypeOf test that matches. A
    ''' matched control gets the handler and its children are not visited, except for TabControl,
    ''' whose pages are walked. Anything unmatched is treated as a container and only searched: a
    ''' NumericUpDown inside a Panel is reached through the Else branch.
    ''' </summary>
    Private Sub 物件的KeyPress與KeyDown(ByVal control As System.Windows.Forms.Control)
        If TypeOf control Is VSizeBox Then
            With DirectCast(control, VSizeBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VicText Then
            With DirectCast(control, VicText)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VicCombo Then
            With DirectCast(control, VicCombo)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VicRich Then
            With DirectCast(control, VicRich)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VicDate Then
            With DirectCast(control, VicDate)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VicSize Then
            With DirectCast(control, VicSize)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is VDataGridView Then
            With DirectCast(control, VDataGridView)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is NumericUpDown Then
            ' The NumericUpDown is handled through its base type UpDownBase. Turning off the IME
            ' sends keystrokes straight to the numeric and date fields.
            With DirectCast(control, UpDownBase)
                AddHandler .KeyDown, AddressOf KeyDown處理
                .ImeMode = ImeMode.Disable
            End With

        ElseIf TypeOf control Is DateTimePicker Then
            With DirectCast(control, DateTimePicker)
                AddHandler .KeyDown, AddressOf KeyDown處理
                .ImeMode = ImeMode.Disable
            End With

        ElseIf TypeOf control Is TextBox Then
            With DirectCast(control, TextBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is ComboBox Then
            With DirectCast(control, ComboBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is RichTextBox Then
            With DirectCast(control, RichTextBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is ListBox Then
            With DirectCast(control, ListBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is Button Then
            With DirectCast(control, Button)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is RadioButton Then
            With DirectCast(control, RadioButton)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is CheckBox Then
            With DirectCast(control, CheckBox)
                AddHandler .KeyDown, AddressOf KeyDown處理
            End With

        ElseIf TypeOf control Is TabControl Then
            With DirectCast(control, TabControl)
                AddHandler .KeyDown, AddressOf KeyDown處理
                ' The TabControl's Controls are its pages, and each page falls into the Else
                ' branch so its children get wired.
                For Each c As System.Windows.Forms.Control In control.Controls
                    物件的KeyPress與KeyDown(c)
                Next
            End With

        Else

            ' Containers get no handler themselves, and a control with no children ends that
            ' branch of the recursion.
            If control.HasChildren Then
                For Each c As System.Windows.Forms.Control In control.Controls
                    物件的KeyPress與KeyDown(c)
                Next
            End If

        End If

    End Sub


    ''' <summary>
    ''' Enter is turned into Tab so focus moves to the next control. Controls that use Enter
    ''' themselves keep it, because Handled is left False. Alt+F9 is checked only when the key is
    ''' not Enter.
    ''' </summary>
    Private Sub KeyDown處理(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If TypeOf sender Is RichTextBox Then
                e.Handled = False

            ElseIf TypeOf sender Is TabControl Then
                e.Handled = False

            ElseIf TypeOf sender Is VicRich Then
                e.Handled = False

            ElseIf TypeOf sender Is VDataGridView Then
                e.Handled = False

            ElseIf TypeOf sender Is VicCombo Then
                ' A VicCombo always swallows Enter, but focus moves only if its TabStop is on;
                ' with TabStop off, Enter does nothing.
                If DirectCast(sender, VicCombo).TabStop Then
                    SendKeys.Send("{Tab}")
                End If
                e.Handled = True
            Else
                SendKeys.Send("{Tab}")
                e.Handled = True
            End If

        ElseIf e.KeyCode = Keys.F9 AndAlso e.Alt Then
            Call Me.subp收放特殊功能()
        End If
    End Sub


    ''' <summary>
    ''' When shown, the panel is docked to the top, and SendToBack gives it the top edge ahead of
    ''' the other docked controls. The form grows by the panel's height so the existing layout keeps
    ''' its size: a 400-high form with a 120-high panel becomes 520. Hiding undocks the panel and
    ''' shrinks the form back to 400. Focus goes to the rich text box on show and back to the form
    ''' on hide.
    ''' </summary>
    Private Sub subp收放特殊功能()
        Me.m_Iss秀特殊功能 = Not (Me.m_Iss秀特殊功能)
        With Me.vBas特殊功能Panel
            If (Me.m_Iss秀特殊功能) Then        '顯示特殊功能
                .Visible = True
                .Dock = DockStyle.Top
                .SendToBack()
                Me.Height += .Height
                Me.vBas特殊RichTextBox.Focus()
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
        Call Me.subp本劃面輸出(False)
    End Sub

    Private Sub vBas特殊預覽Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas特殊預覽Button.Click
        Call Me.subp本劃面輸出(True)
    End Sub

    ''' <summary>
    ''' The title is stamped before the capture so the printout shows who printed and when, in
    ''' yyyy/MM/dd HH:mm form. The old title is restored whether the dialog was cancelled or not.
    ''' </summary>
    Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
        Dim dlgPrint As PrintDialog
        Dim oldText As String = Me.Text
        Me.Text = Me.Text & "  ( 列印: " & Vic.Mai_Module.Mai_操作姓名 & " " & Vic.Mai_Module.Mai_現在時間().ToString("yyyy/MM/dd HH:mm") & " )"
        ' The capture is taken before the dialog appears, so the dialog is not in the image.
        Me.m_Image = Me.subp截取本畫面()
        dlgPrint = New PrintDialog
        With dlgPrint
            .UseEXDialog = True
            .ShowNetwork = True
            If .ShowDialog() = DialogResult.OK Then
                Me.Refresh()
                Dim oDoc As New Drawing.Printing.PrintDocument
                AddHandler oDoc.PrintPage, AddressOf subpDoc_PrintPage
                oDoc.PrinterSettings = .PrinterSettings
                ' Landscape is forced on the chosen printer settings, whatever was picked in the
                ' dialog.
                oDoc.PrinterSettings.DefaultPageSettings.Landscape = True
                ' If the settings are not valid, a message is shown and nothing is printed or
                ' previewed.
                If oDoc.PrinterSettings.IsValid Then
                    If Iss預覽 Then
                        Dim dlgPV As New PrintPreviewDialog
                        dlgPV.Document = oDoc
                        dlgPV.ShowDialog()
                    Else
                        oDoc.Print()
                    End If
                Else
                    MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
                End If
            End If
        End With
        Me.Text = oldText

    End Sub

    ''' <summary>
    ''' Copies the screen pixels over the form's outer bounds, title bar included. Anything lying on
    ''' top of the form at that moment ends up in the image too.
    ''' </summary>
    Private Function subp截取本畫面() As Bitmap
        Dim MyGraphics As Graphics = Me.CreateGraphics()
        Dim MySize As Size = Me.Size
        Dim MyGraphics2 As Graphics
        Me.m_Image = New Bitmap(MySize.Width, MySize.Height, MyGraphics)
        MyGraphics2 = Graphics.FromImage(Me.m_Image)
        MyGraphics2.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, MySize)
        Return m_Image
    End Function

    Private Sub subpDoc_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
        ' Draws a single page with the image offset 33 units from the page origin. HasMorePages is
        ' never set, so any part that runs past the page edge is cut off.
        e.Graphics.DrawImage(Me.m_Image, 33, 33)
    End Sub


    ''' <summary>
    ''' Setting Text here raises TextChanged again, and the StartsWith and EndsWith checks end that
    ''' re-entry. With marker B and a count of 2, "Orders" becomes "(B) Orders". The nested call
    ''' then adds "(2)", giving "(B) Orders(2)", and the next call finds both markers and changes
    ''' nothing.
    ''' </summary>
    Private Sub frm最底層_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        If Not String.IsNullOrEmpty(VFunction.Conn標示頂標名稱) _
            AndAlso Me.ControlBox Then
            Dim strA As String = "(" & VFunction.Conn標示頂標名稱 & ") "
            If Me.Text.StartsWith(strA) = False Then
                Me.Text = strA & Me.Text
            End If
        End If
        If Vic.Mai_Module.Mai_啟動次數 > 1 Then
            Dim strB As String = "(" & Vic.Mai_Module.Mai_啟動次數 & ")"
            If Me.Text.EndsWith(strB) = False Then Me.Text &= strB
        End If
    End Sub

End Class
