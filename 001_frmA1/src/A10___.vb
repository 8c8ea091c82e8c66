''' <summary>
''' A confirmation dialog for deletions: the constructor sizes the form and places the buttons for
''' the chosen size, an optional centred check box appears when text is supplied, and a timer
''' flashes the top panel. The confirm and cancel buttons each set DialogResult and then raise their
''' matching event, so callers can use either the modal result or the events. Configuration
''' properties must be set before the form loads, because Form_Load reads the flashing flag only
''' once.
''' </summary>
Public Class A10系統12提示重大刪除Form

    Public Event v1確定Click As EventHandler
    Public Event v1取消Click As EventHandler

#Region "Property"
    Public Property v1CheckBox_Text() As String
        Get
            Return vvChkA.Text
        End Get
        Set(ByVal value As String)
            ' Any assigned text makes the box visible, but Form_Shown hides it again when the text
            ' is null or empty.
            vvChkA.Visible = True
            vvChkA.Text = value
        End Set
    End Property

    Public Property v1CheckBox_Checked() As Boolean
        Get
            Return vvChkA.Checked
        End Get
        Set(ByVal value As Boolean)
            vvChkA.Checked = value
        End Set
    End Property

    Public WriteOnly Property v1改為綠底() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                Panel1.BackColor = Color.LimeGreen
                Panel4.BackColor = Color.Lime
                vBas標題Label.BackColor = Color.LightGreen
            End If
        End Set
    End Property

    ''' <summary>
    ''' Set this before the form loads: Form_Load copies m_是否閃爍 into Timer1.Enabled once, so setting
    ''' it later leaves the flashing on.
    ''' </summary>
    Public WriteOnly Property v1只秀確定鈕() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                vBas確定Button.Visible = False
                vBas取消Button.Text = "確 定"
                m_是否閃爍 = False
            End If
        End Set
    End Property

    Private m_是否閃爍 As Boolean = True
    Public Property v1標題文字() As String
        Get
            Return vBas標題Label.Text
        End Get
        Set(ByVal value As String)
            vBas標題Label.Text = value
        End Set
    End Property

    Dim m_面積 As EE_刪除的Form面積 = EE_刪除的Form面積.大
#End Region

    Public Sub New(ByVal sSize As EE_刪除的Form面積)
        InitializeComponent()
        m_面積 = sSize
        ' Any size other than 大 gets the smaller layout and a 16-point title font.
        If m_面積 = EE_刪除的Form面積.大 Then
            Me.Size = New Size(600, 400)
            vBas確定Button.Location = New Point(88, 17)
            vBas取消Button.Location = New Point(321, 17)
        Else
            Me.Size = New Size(460, 300)
            vBas確定Button.Location = New Point(44, 17)
            vBas取消Button.Location = New Point(225, 17)
            vBas標題Label.Font = New Font("標楷體", 16, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        End If
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the flashing so no tick repaints the panel while the form closes.
        Timer1.Enabled = False
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Enabled = m_是否閃爍
    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Me.Refresh()

        If String.IsNullOrEmpty(vvChkA.Text) Then
            vvChkA.Visible = False
        Else
            ' Centres the box in Panel3. For example, a width of 400 and a box width of 120 give X
            ' = 140.
            Dim X As Integer = CInt((Panel3.Width - vvChkA.Width) / 2)
            Dim Y As Integer = CInt(IIf(m_面積 = EE_刪除的Form面積.大, 160, 84))
            vvChkA.BackColor = vBas標題Label.BackColor
            vvChkA.Location = New Point(X, Y)
        End If
    End Sub

    Private Sub vBas確定Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vBas確定Button.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it; the event is raised
        ' afterwards.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        RaiseEvent v1確定Click(Me, e)
    End Sub

    Private Sub vBas取消Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vBas取消Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        RaiseEvent v1取消Click(Me, e)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Alternates between red and the title label's background, so after v1改為綠底 the panel
        ' flashes red and light green.
        Panel1.BackColor = IIf(Panel1.BackColor = Color.Red, vBas標題Label.BackColor, Color.Red)
    End Sub
End Class
