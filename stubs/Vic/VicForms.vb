' Stand-in for the maker's library (Vic): the base forms frm最底層 / frm基底增修 / frm基底印出,
' written from their callers and from the project's own copies (frm最底層_建明_*).
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Vic
    ''' <summary>
    ''' Bottom-most base form. Content goes into vBas最底層Panel (Dock Fill). On the first Shown every
    ''' input control gets a KeyDown handler: Enter moves to the next field (not in multi-line text,
    ''' grids and tab controls), Alt+F9 shows / hides the print-screen strip. The title gets the
    ''' "(Conn標示頂標名稱) " prefix and "(n)" when the program runs more than once.
    ''' </summary>
    Public Class frm最底層
        Inherits Form

        Public vIs暫停動作 As Boolean = True
        Public vIs完成Shown As Boolean = False
        Public vIs第１Position As Integer = -1
        Public vIs第２Position As Integer = -1
        Public vIs第３Position As Integer = -1

        Protected Friend WithEvents vBas最底層Panel As Panel
        Private WithEvents vBas特殊功能Panel As Panel
        Private vBas特殊Panel As Panel
        Private vBas特殊RichTextBox As RichTextBox
        Private WithEvents vBas特殊列印Button As Button
        Private WithEvents vBas特殊預覽Button As Button
        Private vIs完成最底層的Shown As Boolean = False
        Private m_Iss秀特殊功能 As Boolean = False
        Private m_Image As Bitmap

        Public Sub New()
            vBas最底層Panel = New Panel()
            vBas特殊功能Panel = New Panel()
            vBas特殊RichTextBox = New RichTextBox()
            vBas特殊Panel = New Panel()
            vBas特殊預覽Button = New Button()
            vBas特殊列印Button = New Button()
            vBas特殊功能Panel.SuspendLayout()
            vBas特殊Panel.SuspendLayout()
            SuspendLayout()
            vBas最底層Panel.Dock = DockStyle.Fill
            vBas最底層Panel.Name = "vBas最底層Panel"
            vBas最底層Panel.Size = New Size(1006, 676)
            vBas最底層Panel.TabIndex = 0
            vBas特殊功能Panel.BorderStyle = BorderStyle.FixedSingle
            vBas特殊功能Panel.Controls.Add(vBas特殊RichTextBox)
            vBas特殊功能Panel.Controls.Add(vBas特殊Panel)
            vBas特殊功能Panel.Name = "vBas特殊功能Panel"
            vBas特殊功能Panel.Size = New Size(1006, 57)
            vBas特殊功能Panel.Visible = False
            vBas特殊RichTextBox.Dock = DockStyle.Fill
            vBas特殊RichTextBox.TabStop = False
            vBas特殊Panel.BorderStyle = BorderStyle.Fixed3D
            vBas特殊Panel.Controls.Add(vBas特殊預覽Button)
            vBas特殊Panel.Controls.Add(vBas特殊列印Button)
            vBas特殊Panel.Dock = DockStyle.Left
            vBas特殊Panel.Size = New Size(162, 55)
            vBas特殊預覽Button.Location = New Point(82, 7)
            vBas特殊預覽Button.Size = New Size(67, 37)
            vBas特殊預覽Button.TabStop = False
            vBas特殊預覽Button.Text = "預覽"
            vBas特殊列印Button.Location = New Point(9, 7)
            vBas特殊列印Button.Size = New Size(67, 37)
            vBas特殊列印Button.TabStop = False
            vBas特殊列印Button.Text = "印出"
            AutoScaleMode = AutoScaleMode.None
            ClientSize = New Size(1006, 676)
            Controls.Add(vBas最底層Panel)
            Controls.Add(vBas特殊功能Panel)
            Font = New Font("細明體", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
            StartPosition = FormStartPosition.CenterScreen
            vBas特殊功能Panel.ResumeLayout(False)
            vBas特殊Panel.ResumeLayout(False)
            ResumeLayout(False)
        End Sub

        Private Sub frm最底層_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
            If vIs完成最底層的Shown Then Return
            HookKeys(Me)
            vIs完成最底層的Shown = True
        End Sub

        ''' <summary>Hooks KeyDown on input controls; descends only into plain containers and tab controls.</summary>
        Private Sub HookKeys(ByVal control As Control)
            If TypeOf control Is VicCaptionBase OrElse TypeOf control Is VDataGridView _
               OrElse TypeOf control Is NumericUpDown OrElse TypeOf control Is DateTimePicker _
               OrElse TypeOf control Is TextBoxBase OrElse TypeOf control Is ComboBox _
               OrElse TypeOf control Is ListBox OrElse TypeOf control Is ButtonBase Then
                AddHandler control.KeyDown, AddressOf KeyDown處理
                If TypeOf control Is NumericUpDown OrElse TypeOf control Is DateTimePicker Then control.ImeMode = ImeMode.Disable
            ElseIf TypeOf control Is TabControl Then
                AddHandler control.KeyDown, AddressOf KeyDown處理
                For Each c As Control In control.Controls
                    HookKeys(c)
                Next
            ElseIf control.HasChildren Then
                For Each c As Control In control.Controls
                    HookKeys(c)
                Next
            End If
        End Sub

        Private Sub KeyDown處理(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                If TypeOf sender Is RichTextBox OrElse TypeOf sender Is TabControl _
                   OrElse TypeOf sender Is VicRich OrElse TypeOf sender Is VDataGridView Then
                    e.Handled = False
                ElseIf TypeOf sender Is VicCombo Then
                    If CType(sender, VicCombo).TabStop Then SelectNext(CType(sender, Control))
                    e.Handled = True
                    e.SuppressKeyPress = True
                Else
                    SelectNext(CType(sender, Control))
                    e.Handled = True
                    e.SuppressKeyPress = True
                End If
            ElseIf e.KeyCode = Keys.F9 AndAlso e.Alt Then
                subp收放特殊功能()
            End If
        End Sub

        ''' <summary>Moves the focus on as Tab would.</summary>
        Private Sub SelectNext(ByVal c As Control)
            Me.SelectNextControl(c, True, True, True, True)
        End Sub

        Private Sub subp收放特殊功能()
            m_Iss秀特殊功能 = Not m_Iss秀特殊功能
            With vBas特殊功能Panel
                If m_Iss秀特殊功能 Then
                    .Visible = True
                    .Dock = DockStyle.Top
                    .SendToBack()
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

        Private Sub vBas特殊列印Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vBas特殊列印Button.Click
            subp本劃面輸出(False)
        End Sub
        Private Sub vBas特殊預覽Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vBas特殊預覽Button.Click
            subp本劃面輸出(True)
        End Sub

        ''' <summary>Prints (or previews) a picture of this window, stamped with operator and time.</summary>
        Private Sub subp本劃面輸出(ByVal Iss預覽 As Boolean)
            Dim vOldString As String = Me.Text
            Me.Text = Me.Text & "  ( 列印: " & Mai_操作姓名 & " " & Mai_現在時間().ToString("yyyy/MM/dd HH:mm") & " )"
            m_Image = New Bitmap(Me.Width, Me.Height)
            Me.DrawToBitmap(m_Image, New Rectangle(0, 0, Me.Width, Me.Height))
            Using vDialog As New PrintDialog()
                vDialog.UseEXDialog = True
                If vDialog.ShowDialog() = DialogResult.OK Then
                    Dim vDoc As New PrintDocument()
                    AddHandler vDoc.PrintPage, Sub(s, pe) pe.Graphics.DrawImage(m_Image, 33, 33)
                    vDoc.PrinterSettings = vDialog.PrinterSettings
                    vDoc.DefaultPageSettings.Landscape = True
                    If vDoc.PrinterSettings.IsValid Then
                        If Iss預覽 Then
                            Using vPreview As New PrintPreviewDialog()
                                vPreview.Document = vDoc
                                vPreview.ShowDialog()
                            End Using
                        Else
                            vDoc.Print()
                        End If
                    Else
                        MsgBox("印表機 未就緒...", MsgBoxStyle.Exclamation, "頁面輸出...")
                    End If
                End If
            End Using
            Me.Text = vOldString
        End Sub

        Private Sub frm最底層_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.TextChanged
            If Not String.IsNullOrEmpty(VFunction.Conn標示頂標名稱) AndAlso Me.ControlBox Then
                Dim strA As String = "(" & VFunction.Conn標示頂標名稱 & ") "
                If Not Me.Text.StartsWith(strA) Then Me.Text = strA & Me.Text
            End If
            If Mai_啟動次數 > 1 Then
                Dim strB As String = "(" & Mai_啟動次數 & ")"
                If Not Me.Text.EndsWith(strB) Then Me.Text &= strB
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Add / modify dialog: title strip (v1標題文字), body panel vBas襯底Panel, button strip with
    ''' Save / Save-and-continue / Cancel. Save returns OK and raises v1儲存Click (a handler sets
    ''' DialogResult = None to keep the dialog open); Cancel returns Cancel and raises v1取消Click.
    ''' </summary>
    Public Class frm基底增修
        Inherits frm最底層

        Public Event v1儲存Click As EventHandler
        Public Event v1取消Click As EventHandler

        Protected Friend WithEvents vBas標題Panel As Panel
        Protected Friend WithEvents vBas襯底Panel As Panel
        Protected Friend WithEvents vBas按鈕Panel As Panel
        Protected Friend WithEvents vBas儲存Button As Button
        Protected Friend WithEvents vBas儲存繼續Button As Button
        Protected Friend WithEvents vBas取消Button As Button
        Private ReadOnly vBas標題Label As Label
        Private m_操作模式 As E0_操作模式 = E0_操作模式.新增

        Public Sub New()
            vBas標題Panel = New Panel()
            vBas標題Label = New Label()
            vBas襯底Panel = New Panel()
            vBas按鈕Panel = New Panel()
            vBas儲存Button = New Button()
            vBas儲存繼續Button = New Button()
            vBas取消Button = New Button()
            vBas最底層Panel.SuspendLayout()
            SuspendLayout()
            vBas標題Label.Dock = DockStyle.Fill
            vBas標題Label.TextAlign = ContentAlignment.MiddleCenter
            vBas標題Label.Font = New Font("標楷體", 16.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
            vBas標題Panel.Controls.Add(vBas標題Label)
            vBas標題Panel.Dock = DockStyle.Top
            vBas標題Panel.Size = New Size(400, 51)
            vBas標題Panel.BackColor = Color.LightSteelBlue
            vBas標題Panel.Name = "vBas標題Panel"
            vBas襯底Panel.Dock = DockStyle.Fill
            vBas襯底Panel.Name = "vBas襯底Panel"
            vBas襯底Panel.TabIndex = 0
            vBas按鈕Panel.Dock = DockStyle.Bottom
            vBas按鈕Panel.Size = New Size(400, 54)
            vBas按鈕Panel.Name = "vBas按鈕Panel"
            vBas按鈕Panel.TabIndex = 1
            InitButton(vBas儲存繼續Button, "儲存繼續", New Point(10, 8), 0)
            InitButton(vBas儲存Button, "儲 存", New Point(136, 8), 1)
            InitButton(vBas取消Button, "取 消", New Point(262, 8), 2)
            vBas儲存Button.DialogResult = DialogResult.OK
            vBas取消Button.DialogResult = DialogResult.Cancel
            vBas儲存繼續Button.Visible = False
            vBas按鈕Panel.Controls.Add(vBas儲存繼續Button)
            vBas按鈕Panel.Controls.Add(vBas儲存Button)
            vBas按鈕Panel.Controls.Add(vBas取消Button)
            vBas最底層Panel.Controls.Add(vBas襯底Panel)
            vBas最底層Panel.Controls.Add(vBas按鈕Panel)
            vBas最底層Panel.Controls.Add(vBas標題Panel)
            AcceptButton = Nothing
            CancelButton = vBas取消Button
            vBas最底層Panel.ResumeLayout(False)
            ResumeLayout(False)
        End Sub

        Private Shared Sub InitButton(ByVal b As Button, ByVal text As String, ByVal p As Point, ByVal tab As Integer)
            b.Text = text
            b.Location = p
            b.Size = New Size(120, 38)
            b.TabIndex = tab
            b.UseVisualStyleBackColor = True
        End Sub

        ''' <summary>
        ''' Dialog mode. View modes hide Save and turn Cancel into Close; browse / delete modes label
        ''' Save "確 定"; the others "儲 存".
        ''' </summary>
        Public Property v1操作模式 As E0_操作模式
            Get
                Return m_操作模式
            End Get
            Set(ByVal value As E0_操作模式)
                m_操作模式 = value
                Select Case value
                    Case E0_操作模式.檢視, E0_操作模式.顯示
                        vBas儲存Button.Visible = False
                        vBas取消Button.Text = "關 閉"
                    Case E0_操作模式.瀏覽, E0_操作模式.刪除, E0_操作模式.刪除瀏覽, E0_操作模式.查詢瀏覽, E0_操作模式.移動至
                        vBas儲存Button.Visible = True
                        vBas儲存Button.Text = "確 定"
                        vBas取消Button.Text = "取 消"
                    Case Else
                        vBas儲存Button.Visible = True
                        vBas儲存Button.Text = "儲 存"
                        vBas取消Button.Text = "取 消"
                End Select
            End Set
        End Property

        ''' <summary>Caption shown in the title strip.</summary>
        Public Property v1標題文字 As String
            Get
                Return vBas標題Label.Text
            End Get
            Set(ByVal value As String)
                vBas標題Label.Text = value
            End Set
        End Property

        Private Sub vBas儲存Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vBas儲存Button.Click
            RaiseEvent v1儲存Click(Me, e)
        End Sub
        Private Sub vBas儲存繼續Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vBas儲存繼續Button.Click
            RaiseEvent v1儲存Click(Me, e)
        End Sub
        Private Sub vBas取消Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles vBas取消Button.Click
            RaiseEvent v1取消Click(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' "Print one report" dialog: body panel, printer chooser and Print (OK) / Preview (Yes) /
    ''' Cancel buttons. The chosen printer is in VicCombo指定印表機.Text.
    ''' </summary>
    Public Class frm基底印出
        Inherits frm最底層

        Protected Friend WithEvents vBas襯底Panel As Panel
        Protected Friend WithEvents vBas按鈕Panel As Panel
        Protected Friend WithEvents vBas取消Button As Button
        Protected Friend WithEvents vBas直接印出Button As Button
        Protected Friend WithEvents vBas預覽列印Button As Button
        Protected Friend WithEvents vBasBtn受理紙大 As Button
        Protected Friend WithEvents VicCombo指定印表機 As VicCombo

        Public Sub New()
            vBas襯底Panel = New Panel()
            vBas按鈕Panel = New Panel()
            vBas取消Button = New Button()
            vBas直接印出Button = New Button()
            vBas預覽列印Button = New Button()
            vBasBtn受理紙大 = New Button()
            VicCombo指定印表機 = New VicCombo()
            vBas最底層Panel.SuspendLayout()
            SuspendLayout()
            vBas襯底Panel.Dock = DockStyle.Fill
            vBas襯底Panel.Name = "vBas襯底Panel"
            VicCombo指定印表機.vv標題文字 = "印表機:"
            VicCombo指定印表機.DropDownStyle = ComboBoxStyle.DropDownList
            VicCombo指定印表機.Location = New Point(10, 10)
            VicCombo指定印表機.Size = New Size(493, 35)
            vBasBtn受理紙大.Text = "紙大"
            vBasBtn受理紙大.Size = New Size(100, 35)
            vBasBtn受理紙大.Location = New Point(508, 0)
            vBas按鈕Panel.Dock = DockStyle.Bottom
            vBas按鈕Panel.Size = New Size(400, 54)
            vBas按鈕Panel.Name = "vBas按鈕Panel"
            vBas預覽列印Button.Text = "預覽列印"
            vBas預覽列印Button.DialogResult = DialogResult.Yes
            vBas直接印出Button.Text = "直接印出"
            vBas直接印出Button.DialogResult = DialogResult.OK
            vBas取消Button.Text = "取  消"
            vBas取消Button.DialogResult = DialogResult.Cancel
            For Each b In {vBas預覽列印Button, vBas直接印出Button, vBas取消Button}
                b.Size = New Size(120, 38)
                b.UseVisualStyleBackColor = True
            Next
            vBas預覽列印Button.Location = New Point(10, 8)
            vBas直接印出Button.Location = New Point(136, 8)
            vBas取消Button.Location = New Point(262, 8)
            vBas按鈕Panel.Controls.Add(VicCombo指定印表機)
            vBas按鈕Panel.Controls.Add(vBasBtn受理紙大)
            vBas按鈕Panel.Controls.Add(vBas預覽列印Button)
            vBas按鈕Panel.Controls.Add(vBas直接印出Button)
            vBas按鈕Panel.Controls.Add(vBas取消Button)
            vBas最底層Panel.Controls.Add(vBas襯底Panel)
            vBas最底層Panel.Controls.Add(vBas按鈕Panel)
            CancelButton = vBas取消Button
            vBas最底層Panel.ResumeLayout(False)
            ResumeLayout(False)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Try
                For Each p As String In PrinterSettings.InstalledPrinters
                    VicCombo指定印表機.Items.Add(p)
                Next
                Dim def = New PrinterSettings().PrinterName
                If Not VicCombo指定印表機.vvFindString(def, 0) AndAlso VicCombo指定印表機.Items.Count > 0 Then VicCombo指定印表機.SelectedIndex = 0
            Catch ex As Exception
                ' no printing system: the chooser stays empty
            End Try
            MyBase.OnLoad(e)
        End Sub
    End Class
End Namespace
