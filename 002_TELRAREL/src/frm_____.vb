' Base form that, on its first Shown event, walks its control tree and attaches one shared KeyDown
' handler to each recognised input control. The handler turns Enter into Tab for single-line
' inputs, beeps on Ctrl+F9, and reports every other Ctrl+F1 to Ctrl+F24 press to whatever code
' handles the v1ControlKeyUp event.
Imports VicComponent

Public Class frm最底層傳檔
    Public vIs暫停動作 As Boolean = True
    Public vIs完成Shown As Boolean = False
    Public vIs第１Position As Integer = -1, vIs第２Position As Integer = -1, vIs第３Position As Integer = -1

    Public Event v1ControlKeyUp As KeyEventHandler
    ''' <summary>
    ''' Guards the one-time wiring; attaching the handler twice would run it twice per key, sending
    ''' two Tabs for one Enter.
    ''' </summary>
    Private vIs完成最底層的Shown As Boolean = False
    Private Sub frm最底層_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        If Not vIs完成最底層的Shown Then
            物件的KeyPress與KeyDown(Me)
            vIs完成最底層的Shown = True
        End If
    End Sub

    ''' <summary>
    ''' Branches are tested in order and only the first match attaches the handler, so a control
    ''' gets it at most once per walk. Children of matched controls are not visited, except
    ''' TabControl, which is wired and then recursed into; other controls with children, including
    ''' the form itself, get no handler but are recursed into.
    ''' </summary>
    Private Sub 物件的KeyPress與KeyDown(control As Control)
        If TypeOf control Is Vic.VSizeBox Then
            Dim myC1 As Vic.VSizeBox = TryCast(control, Vic.VSizeBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicText Then
            Dim myC1 As Vic.VicText = TryCast(control, Vic.VicText)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicCombo Then
            Dim myC1 As Vic.VicCombo = TryCast(control, Vic.VicCombo)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicRich Then
            Dim myC1 As Vic.VicRich = TryCast(control, Vic.VicRich)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicDate Then
            Dim myC1 As Vic.VicDate = TryCast(control, Vic.VicDate)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VicSize Then
            Dim myC1 As Vic.VicSize = TryCast(control, Vic.VicSize)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Vic.VDataGridView Then
            Dim myC1 As Vic.VDataGridView = TryCast(control, Vic.VDataGridView)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理

        ElseIf TypeOf control Is NumericUpDown Then
            Dim myC1 As UpDownBase = TryCast(control, UpDownBase)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
            ' With the IME disabled, keystrokes reach the numeric field directly instead of going
            ' through input-method composition.
            myC1.ImeMode = ImeMode.Disable
        ElseIf TypeOf control Is DateTimePicker Then
            Dim myC1 As DateTimePicker = TryCast(control, DateTimePicker)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
            myC1.ImeMode = ImeMode.Disable
        ElseIf TypeOf control Is TextBox Then
            Dim myC1 As TextBox = TryCast(control, TextBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is ComboBox Then
            Dim myC1 As ComboBox = TryCast(control, ComboBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is RichTextBox Then
            Dim myC1 As RichTextBox = TryCast(control, RichTextBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is ListBox Then
            Dim myC1 As ListBox = TryCast(control, ListBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is Button Then
            Dim myC1 As Button = TryCast(control, Button)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is RadioButton Then
            Dim myC1 As RadioButton = TryCast(control, RadioButton)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
        ElseIf TypeOf control Is CheckBox Then
            Dim myC1 As CheckBox = TryCast(control, CheckBox)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理

        ElseIf TypeOf control Is TabControl Then
            Dim myC1 As TabControl = TryCast(control, TabControl)
            AddHandler myC1.KeyDown, AddressOf KeyDown處理
            Dim myC2 As Control
            For Each myC2 In control.Controls
                '遞迴想法
                物件的KeyPress與KeyDown(myC2)
            Next
        ElseIf control.HasChildren Then
            Dim myC1 As Control
            For Each myC1 In control.Controls
                '遞迴想法
                物件的KeyPress與KeyDown(myC1)
            Next
        End If
    End Sub

    Private Sub KeyDown處理(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Multi-line editors, grids and tab controls keep Enter for their own use; any other wired
        ' control has Enter replaced by a Tab keystroke and marked handled so it does not also act
        ' on Enter.
        If e.KeyCode = Keys.Enter Then
            If TypeOf sender Is RichTextBox Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VicRich Then
                e.Handled = False
            ElseIf TypeOf sender Is Vic.VDataGridView Then
                e.Handled = False
            ElseIf TypeOf sender Is TabControl Then
                e.Handled = False
            Else
                SendKeys.Send("{Tab}")
                e.Handled = True
            End If
        ElseIf e.KeyCode = Keys.F9 AndAlso e.Control Then
            Console.Beep()
        ElseIf e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F24 AndAlso e.Control Then
            RaiseEvent v1ControlKeyUp(Me, e)
        End If
    End Sub

End Class
