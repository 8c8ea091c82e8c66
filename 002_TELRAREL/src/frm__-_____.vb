' A base dialog for entering, editing, viewing, browsing or confirming deletion of a record, built
' on frm最底層傳檔. Assigning v1操作模式 restyles the title, the three panels and the buttons, and the
' button clicks are passed on as events. During a save click, the dialog result is held back until
' the subscribed handlers return. Handlers can therefore set None to keep the form open. In 瀏覽修改
' mode the first save click only switches the form into 修改 mode.
Imports A1VB

Public Class frm基底增修傳檔
    Inherits frm最底層傳檔


    Public Event v1取消Click As EventHandler
    Public Event v1儲存Click As EventHandler
    Public Event v1儲存繼續Click As EventHandler
    Public Event v1瀏覽修改Click As EventHandler
    ''' <summary>
    ''' The initializer does not run the setter, so the styling for 新增 appears only once v1操作模式 is
    ''' actually assigned.
    ''' </summary>
    Private m_操作模式 As EE_操作模式 = EE_操作模式.新增
    ''' <summary>
    ''' This is true only after the save-and-continue button is clicked, and callers read it through
    ''' vIs繼續新增.
    ''' </summary>
    Private m_Is繼續新增 As Boolean = False
    Private m_Is初值 As Boolean = False
    Private m_Is瀏覽修改 As Boolean = False
    ''' <summary>
    ''' This holds title text to carry into 修改 mode. When it is empty, the 修改 case shows "修 改".
    ''' </summary>
    Private m_ss瀏覽修改 As String = ""
    ''' <summary>
    ''' Only the 刪除 case uses this, as the save button's text.
    ''' </summary>
    Private m_ss儲存鈕文字 As String = "確 定"

    Public Property v1操作模式() As EE_操作模式
        Get
            Return m_操作模式
        End Get
        Set(ByVal value As EE_操作模式)
            m_操作模式 = value
            ' In the 顯示 case the save button text is left as it was, since the button is hidden
            ' there. Only the 瀏覽修改 case sets m_Is瀏覽修改, and no other case clears it.
            Select Case m_操作模式
                Case EE_操作模式.新增
                    vBas標題Label.Text = "新 增"
                    vBas標題Panel.BackColor = Color.SpringGreen
                    vBas襯底Panel.BackColor = Color.GreenYellow
                    vBas按鈕Panel.BackColor = Color.LimeGreen

                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = False
                    vBas儲存Button.Text = "儲 存"
                    vBas取消Button.Text = "取 消"


                Case EE_操作模式.連續
                    vBas標題Label.Text = "新 增"
                    vBas標題Panel.BackColor = Color.SpringGreen
                    vBas襯底Panel.BackColor = Color.GreenYellow
                    vBas按鈕Panel.BackColor = Color.LimeGreen

                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = True
                    vBas儲存Button.Text = "儲 存"
                    vBas取消Button.Text = "取 消"


                Case EE_操作模式.修改
                    ' For example, after a click in 瀏覽修改 mode this is still "瀏 覽", now on gold
                    ' panels. A plain assignment of 修改, with the field empty, gives "修 改".
                    vBas標題Label.Text = IIf(String.IsNullOrEmpty(m_ss瀏覽修改), "修 改", m_ss瀏覽修改)
                    vBas標題Panel.BackColor = Color.Gold
                    vBas襯底Panel.BackColor = Color.Khaki
                    vBas按鈕Panel.BackColor = Color.Goldenrod
                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = False
                    vBas儲存Button.Text = "儲 存"
                    vBas取消Button.Text = "取 消"

                Case EE_操作模式.顯示
                    vBas標題Label.Text = "顯 示"
                    vBas標題Panel.BackColor = Color.SkyBlue
                    vBas襯底Panel.BackColor = Color.PowderBlue
                    vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                    vBas儲存Button.Visible = False
                    vBas儲存繼續Button.Visible = False
                    vBas取消Button.Text = "關 閉"

                Case EE_操作模式.瀏覽
                    vBas標題Label.Text = "瀏 覽"
                    vBas標題Panel.BackColor = Color.SkyBlue
                    vBas襯底Panel.BackColor = Color.PowderBlue
                    vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = False
                    vBas儲存Button.Text = "確 定"
                    vBas取消Button.Text = "取 消"

                Case EE_操作模式.刪除
                    vBas標題Label.Text = "是 否 刪 除 ？"
                    vBas標題Panel.BackColor = Color.Salmon
                    vBas襯底Panel.BackColor = Color.PowderBlue
                    vBas按鈕Panel.BackColor = Color.Salmon

                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = False
                    vBas儲存Button.Text = m_ss儲存鈕文字
                    vBas取消Button.Text = "取 消"


                Case EE_操作模式.瀏覽修改
                    vBas標題Label.Text = "瀏 覽"
                    vBas標題Panel.BackColor = Color.SkyBlue
                    vBas襯底Panel.BackColor = Color.PowderBlue
                    vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                    vBas儲存Button.Visible = True
                    vBas儲存繼續Button.Visible = False
                    vBas儲存Button.Text = "修 改"
                    vBas取消Button.Text = "取 消"
                    m_Is瀏覽修改 = True
            End Select

        End Set
    End Property

    ''' <summary>
    ''' Text set here lasts only until the next v1操作模式 assignment, which overwrites the title.
    ''' </summary>
    Public Property v1標題文字() As String
        Get
            Return vBas標題Label.Text
        End Get
        Set(ByVal value As String)
            vBas標題Label.Text = value
        End Set
    End Property

    Public Property v1儲存鈕文字() As String
        Get
            Return vBas儲存Button.Text
        End Get
        Set(ByVal value As String)
            vBas儲存Button.Text = value
        End Set
    End Property

    Public Property vIs初值() As Boolean
        Get
            Return m_Is初值
        End Get
        Set(ByVal value As Boolean)
            m_Is初值 = value
        End Set
    End Property


    Public ReadOnly Property vIs繼續新增() As Boolean
        Get
            Return m_Is繼續新增
        End Get
    End Property

    ''' <summary>
    ''' Setting this enables or disables both save buttons, but reading it reports only the plain
    ''' save button.
    ''' </summary>
    Public Property v1儲存鈕Enabled() As Boolean
        Get
            Return vBas儲存Button.Enabled
        End Get
        Set(ByVal value As Boolean)
            vBas儲存Button.Enabled = value
            vBas儲存繼續Button.Enabled = value
        End Set
    End Property

    Private Sub vBas儲存Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas儲存Button.Click
        ' In browse-and-modify mode the click changes the mode instead of saving. The title is
        ' copied in first so the mode switch keeps it, then cleared. The None result keeps the
        ' form open, and v1儲存Click is not raised.
        If m_Is瀏覽修改 Then
            m_Is瀏覽修改 = False
            m_ss瀏覽修改 = v1標題文字
            v1操作模式 = EE_操作模式.修改
            m_ss瀏覽修改 = String.Empty
            Me.DialogResult = Windows.Forms.DialogResult.None
            RaiseEvent v1瀏覽修改Click(Me, e)
            Return
        End If
        m_Is繼續新增 = False
        ' While the flag is set, the OK result and anything a v1儲存Click handler assigns go to
        ' m_按鈕結果. The last value is then applied to the base form, so a handler that sets None
        ' keeps the dialog open.
        m_按鈕處理中 = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        RaiseEvent v1儲存Click(Me, e)
        m_按鈕處理中 = False
        MyBase.DialogResult = m_按鈕結果
    End Sub

    Private m_按鈕處理中 As Boolean = False
    Private m_按鈕結果 As DialogResult
    ''' <summary>
    ''' Mono raises a modal form's FormClosing and FormClosed as soon as its DialogResult is set, and
    ''' a later None does not keep it open; .NET closes it once the click is handled. While a save
    ''' button's handlers run, the result is held here and handed on after them.
    ''' </summary>
    Public Shadows Property DialogResult() As DialogResult
        Get
            ' During a click, handlers read back the value they just set rather than the base
            ' form's result.
            Return If(m_按鈕處理中, m_按鈕結果, MyBase.DialogResult)
        End Get
        Set(ByVal value As DialogResult)
            If m_按鈕處理中 Then m_按鈕結果 = value Else MyBase.DialogResult = value
        End Set
    End Property

    Private Sub vBas儲存繼續Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas儲存繼續Button.Click
        ' This works like the save click but marks the continue flag and raises v1儲存繼續Click
        ' instead.
        m_Is繼續新增 = True
        m_按鈕處理中 = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        RaiseEvent v1儲存繼續Click(Me, e)
        m_按鈕處理中 = False
        MyBase.DialogResult = m_按鈕結果
    End Sub

    Private Sub vBas取消Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas取消Button.Click
        ' Only the event is raised here, and no dialog result is set.
        RaiseEvent v1取消Click(Me, e)
    End Sub

    Private Sub frm基底增修_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both flags are cleared each time the form loads, so a reused form starts without the
        ' continue flag.
        m_Is繼續新增 = False
        m_Is瀏覽修改 = False
    End Sub

End Class
