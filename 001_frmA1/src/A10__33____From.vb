' Shows a login dialog that checks a username and password, then reports the result through
' DialogResult and the public vRet_LoginOn and vRet_PassWord fields. When the constructor's flag
' is 1, the form uses single-password mode: it ignores the username and compares the password with
' one shared string. With any other flag value, it looks up the typed pair in the X01帳號 table.
' Load shows an optional picture, Shown arranges the fields for the mode, and OK_Click makes the
' decision. Pressing Alt+F10 turns on an override that compares against the fixed constants
' instead.
Imports frm.A1.DC11
Imports Pridania.VFunction

Public Class A10系統33登入系統From

    Const STR_密碼錯誤 As String = " 密 碼 錯 誤 !! "
    Const STR_未有權限 As String = "( {0} )  帳號尚未擁有權限，請通知您的系統管理員..."
    Const m_Def_F10 As String = "VICTOR"
    Const m_Def_Pass As String = "CHANGE_ME_MASTER_PASSWORD"

    ''' <summary>
    ''' Empty means a normal login, and any other value means the Alt+F10 override is on. Load
    ''' resets it each time the form loads.
    ''' </summary>
    Dim m_Alt_F10 As String = ""

    Private m_啟用權限 As Integer = 0
    Private m_單一密碼 As String = ""

    ''' <summary>
    ''' Carries the suggested username in and the accepted username out. FormClosing overwrites it
    ''' on every close, so callers should read it only after the dialog has closed.
    ''' </summary>
    Public vRet_LoginOn As String = ""
    Public vRet_PassWord As String = ""

    Public Sub New(ByVal nn啟用權限 As Integer, _
                   ByVal ss單一密碼 As String, ByVal ssLoginOn As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_啟用權限 = nn啟用權限
        m_單一密碼 = ss單一密碼

        vRet_LoginOn = ssLoginOn

        vvPanelA.Visible = False
    End Sub


    Private Sub LoginForm_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs on every close, Cancel included, so a failed or cancelled login still leaves the
        ' typed username here. With the override on, the field is always emptied.
        If String.IsNullOrEmpty(m_Alt_F10) Then
            vRet_LoginOn = vvTextBoxUsername.Text
        Else
            vRet_LoginOn = String.Empty
        End If

    End Sub

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Using DCX As New DC11系統設定DataContext(ConnString)
            Dim pic As Image
            ' If the settings database returns a picture, the hidden panel is shown and the image
            ' is laid out. Otherwise the panel stays hidden from the constructor.
            pic = SYS.GetImage2001(DCX)

            If pic IsNot Nothing Then
                vvPanelA.Visible = True
                vvPictureA.Image = pic
                Gra_ImageLayout(vvPictureA)
            End If
        End Using

        m_Alt_F10 = String.Empty

    End Sub


    '登入表單 正常顯示後
    Private Sub LoginForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Single-password mode ignores the username, so the box is cleared and disabled and focus
        ' goes to the password.
        If m_啟用權限 = 1 Then
            vvTextBoxUsername.Text = ""
            vvTextBoxUsername.Enabled = False
            UsernameLabel.Enabled = False
            vvTextBoxPassword.Focus()
        Else
            vvTextBoxUsername.Text = vRet_LoginOn
            vvTextBoxUsername.Enabled = True
            UsernameLabel.Enabled = True
            If String.IsNullOrEmpty(vvTextBoxUsername.Text) Then
                vvTextBoxUsername.Focus()
            Else
                vvTextBoxPassword.Focus()
            End If
        End If

    End Sub

    Private Sub LoginForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Once the override is on, every later key press is ignored, including the Shift+Alt+F9
        ' unmask.
        If Not String.IsNullOrEmpty(m_Alt_F10) Then Exit Sub

        If e.Alt AndAlso e.KeyCode = Keys.F10 Then
            m_Alt_F10 = m_Def_F10
            UsernameLabel.ForeColor = Color.Blue
            PasswordLabel.ForeColor = Color.Blue
            vvTextBoxUsername.Text = ""
            vvTextBoxPassword.Text = ""
            vvTextBoxUsername.PasswordChar = "*"
            ' On one named machine, the override constants are filled in and OK is clicked, so the
            ' login finishes without typing.
            If My.Computer.Name = "devpc.example" Then
                vvTextBoxUsername.Text = m_Def_F10
                vvTextBoxPassword.Text = m_Def_Pass
                OK.PerformClick()
            Else
                vvTextBoxUsername.Focus()
            End If
        End If

        ' Shift+Alt+F9 unmasks the password box and beeps as confirmation.
        If e.Shift AndAlso e.Alt AndAlso e.KeyCode = Keys.F9 Then
            vvTextBoxPassword.PasswordChar = ""
            Console.Beep()
        End If

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim RR As Boolean = False
        Dim aa As String = ""

        '有設定為單一密碼時------------------------------------------
        If m_啟用權限 = 1 Then

            '開啟上帝密碼 
            If Not String.IsNullOrEmpty(m_Alt_F10) Then
                RR = vvTextBoxPassword.Text = m_Def_Pass
            Else
                RR = vvTextBoxPassword.Text = m_單一密碼
            End If

            If RR Then
                vRet_LoginOn = ""
            Else
                aa = STR_密碼錯誤
            End If
            '不設定單一密碼時-------------------------------------------
        Else
            '開啟上帝密碼 
            If Not String.IsNullOrEmpty(m_Alt_F10) Then
                ' In per-account mode, the override needs both the username and the password to
                ' equal the constants.
                RR = vvTextBoxUsername.Text = m_Def_F10 AndAlso vvTextBoxPassword.Text = m_Def_Pass

                If RR Then
                    vRet_LoginOn = ""
                Else
                    aa = STR_密碼錯誤
                End If
            Else
                Using DCX As New DC11系統設定DataContext(ConnString)
                    ' SingleOrDefault returns Nothing when no row matches the name and password.
                    ' It throws if more than one row matches.
                    Dim X As X01帳號 = (From r In DCX.X01帳號 Where r.帳號 = vvTextBoxUsername.Text _
                                            AndAlso r.密碼 = vvTextBoxPassword.Text).SingleOrDefault
                    If X Is Nothing Then '查無資料 
                        aa = STR_密碼錯誤
                    Else
                        ' A matching account whose 權限 is 0 gets a message naming the user. A
                        ' matching account with a 離職日期 value gets the same generic message as a
                        ' wrong password.
                        If X.權限 = 0 Then
                            aa = String.Format(STR_未有權限, vvTextBoxUsername.Text)
                        ElseIf X.離職日期.HasValue Then
                            aa = STR_密碼錯誤
                        Else
                            RR = True
                        End If
                    End If
                End Using
            End If

        End If

        ' When single-password mode succeeds, the username box was cleared in Shown, so
        ' vRet_LoginOn usually ends up empty.
        If RR Then
            vRet_LoginOn = vvTextBoxUsername.Text
            vRet_PassWord = vvTextBoxPassword.Text
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox(aa, MsgBoxStyle.OkOnly, Me.Text)
            vvTextBoxPassword.Clear()
            vvTextBoxPassword.Focus()
            ' Setting None keeps the dialog open after the message, so the user can try again with
            ' a cleared password.
            Me.DialogResult = DialogResult.None
        End If
    End Sub


    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub vvTextBoxUsername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles vvTextBoxUsername.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            ' SendKeys moves focus to the next control in tab order, and Handled stops the Enter
            ' key from reaching the box.
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub vvTextBoxPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles vvTextBoxPassword.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            ' Calls the OK handler directly, so Enter in the password box submits just like
            ' clicking OK.
            OK_Click(sender, e)
        End If
    End Sub

    Private Sub vvChk顯示密碼_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvChk顯示密碼.CheckedChanged
        ' Unchecking restores the asterisk mask, which also undoes an earlier Shift+Alt+F9 unmask.
        If vvChk顯示密碼.Checked Then
            vvTextBoxPassword.PasswordChar = String.Empty
        Else
            vvTextBoxPassword.PasswordChar = "*"
        End If
    End Sub
End Class
