' Lets the user pick and verify the SQL Server instance the program connects to, and reports the
' chosen server and login mode back to the caller. The caller sets the vInPut properties before
' showing the form, because Form_Load copies them once into m_conn. m_conn.DataSource then follows
' the server combo box, and each connection test writes a successful server and login mode back
' into it. OK_Button runs the shared test again and publishes m_conn through the vReturn
' properties only when it passes. The shared methods take their controls as parameters, so other
' forms can reuse the scan and test logic.
Imports Microsoft.SqlServer.Management.Common
Imports System
Imports System.Data.Sql    '查詢區域網的SQLSERVER
Imports System.Data.SqlClient
Imports System.IO.File

Imports Pridania.DataV
Imports Pridania.Mai_Module

Public Class A10系統31指定伺服器1庫Form
    Inherits Pridania.frm最底層

    ''' <summary>
    ''' Working connection settings for the whole dialog; created in Form_Load, so handlers that
    ''' read it must not run before Load.
    ''' </summary>
    Private m_conn As Pridania.DataV.VConnStringBuilder

    ''' <summary>
    ''' Stays empty unless OK succeeds, so the caller can tell a cancelled or failed dialog from a
    ''' chosen server.
    ''' </summary>
    Private vRet_DataSource As String = ""
    Private vRet_ConnectionMode As E_登入驗證模式 = E_登入驗證模式.SQL
    Private vIn_DataSource As String = ""
    Private vIn_InitialCatalog As String = ""
    Private vIn_ConnectionMode As E_登入驗證模式 = E_登入驗證模式.SQL
    Private vIn_saPassWord As String = ""

    Public ReadOnly Property vReturn_DataSource() As String
        Get
            Return vRet_DataSource
        End Get
    End Property

    Public ReadOnly Property vReturn_ConnectionMode() As E_登入驗證模式
        Get
            Return vRet_ConnectionMode
        End Get
    End Property

    Public WriteOnly Property vInPut_DataSource() As String
        Set(ByVal value As String)
            vIn_DataSource = value
        End Set
    End Property

    Public WriteOnly Property vInPut_InitialCatalog() As String
        Set(ByVal value As String)
            vIn_InitialCatalog = value
        End Set
    End Property

    Public WriteOnly Property vInPut_ConnectionMode() As E_登入驗證模式
        Set(ByVal value As E_登入驗證模式)
            vIn_ConnectionMode = value
        End Set
    End Property

    Public WriteOnly Property vInPut_saPassWord() As String
        Set(ByVal value As String)
            vIn_saPassWord = value
        End Set
    End Property


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Cursor = Cursors.WaitCursor

        ' Resets the results so that reopening the same instance cannot return the values of an
        ' earlier run.
        vRet_DataSource = ""
        vRet_ConnectionMode = E_登入驗證模式.SQL


        '設定 定頁
        subp本機網路卡IP_Font()

        m_conn = New Pridania.DataV.VConnStringBuilder
        m_conn.DataSource = vIn_DataSource
        m_conn.ConnectionMode = vIn_ConnectionMode
        m_conn.InitialCatalog = vIn_InitialCatalog


        TabControl1.SelectedIndex = 0

        vTextBox1IP.Enabled = False
        vButton1PingIP.Enabled = False
        vLal狀態1.Visible = False
        vButton2測試連線.Enabled = True

        vLal狀態1.Text = ""
        vLal狀態2.Text = ""

        ' With no server supplied, the tab caption tells the user that a server has to be chosen
        ' first.
        If String.IsNullOrEmpty(m_conn.DataSource) Then
            TabPage2.Text = "  第一次使用  請指定伺服器  "
        End If

        vLabel網路線.Text = vGet網路線狀態()
        vLabel網路卡IP.Text = Take_HostIPV4()
        vTextBox1IP.Text = Take_HostIPV4()

        Select Case Mai_軟體識別
            Case "I"
                vLal狀態2.Cursor = Cursors.Hand
        End Select

        ' The checkbox is shown only when this machine accepts a Windows-authenticated connection
        ' within the 3-second timeout.
        vvChk本機優先.Visible = sub測試_伺服器_本機()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        Me.Refresh()

        '自動[值測] 伺服器名稱 及 顯示其內容
        If String.IsNullOrEmpty(m_conn.DataSource) Then
            '第一次使用 , 或是 資料庫 因為破氝 , 而重新 Restore 
            vButton掃描.PerformClick()

        Else
            '非第一次 , 因故 必須重新指定伺服器
            vComboBox1伺服器.Items.Clear()
            ' Adding the known server and selecting it raises SelectedIndexChanged, which writes
            ' it back into m_conn and clears the status label.
            vComboBox1伺服器.Items.Add(m_conn.DataSource)
            vComboBox1伺服器.SelectedIndex = 0

        End If

        Me.Refresh()

    End Sub


    Private Sub vButton搜尋_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton掃描.Click

        '設定為 Hour Class
        Dim A10Form As New A10系統14顯示等待狀態Form
        A10Form.Show("掃描 (伺服器) 請稍候...")

        '搜尋伺服器
        sub搜尋伺服器(Me.vComboBox1伺服器, m_conn.DataSource)

        '關閉子畫面
        A10Form.Close()

        ' Opens the list only when there is a real choice, meaning more than one entry.
        If vComboBox1伺服器.Items.Count > 1 Then
            vComboBox1伺服器.DroppedDown = True
        End If


    End Sub

    Private Function vGet網路線狀態() As String
        '檢查 網路線 狀態

        If My.Computer.Network.IsAvailable Then
            Return "網路線 已暢通..."
        Else
            Return "網路線 已拔除..."
        End If

    End Function


    ''' <summary>
    ''' Saves the connection settings file; on success the program exits so the new settings take
    ''' effect on restart.
    ''' </summary>
    Private Sub vvLabel2本機網路卡IP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvLabel2本機網路卡IP.DoubleClick

        '儲存設定檔
        If Mai_連線vicpass_Save() Then
            MsgBox("設定成功 , 請重新啟動系統 ...", MsgBoxStyle.OkOnly, "提示:")
            Application.Exit()
        End If

    End Sub
    ''' <summary>
    ''' Font used only while the settings file exists, so the bold label shows at a glance that a
    ''' saved configuration is present.
    ''' </summary>
    Dim m_Bold = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))

    Private Sub subp本機網路卡IP_Font()
        If My.Computer.FileSystem.FileExists(Mai_特檔vicpass) Then
            Me.vvLabel2本機網路卡IP.Font = m_Bold
        Else
            ' Setting Font to Nothing makes the label use its parent's font again.
            Me.vvLabel2本機網路卡IP.Font = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Uses the login mode held in m_conn, which the checkbox does not set directly; only a passing
    ''' test button run updates it. Setting DialogResult to None on failure keeps the dialog open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        '測試 資料伺服器 及 資料庫 是否 存在 ?
        If Not sub測試_伺服器_連線(Me, m_conn, Me.vLal狀態2, vProgressBar進度表, Me.vIn_saPassWord, m_conn.ConnectionMode) Then
            vRet_DataSource = String.Empty
            vRet_ConnectionMode = E_登入驗證模式.SQL
            Me.DialogResult = Windows.Forms.DialogResult.None
            Return
        End If

        vRet_DataSource = m_conn.DataSource
        vRet_ConnectionMode = m_conn.ConnectionMode
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' The IP text box, ping button and result label stay disabled until the user asks for them.
    ''' </summary>
    Private Sub vButton0PingIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton0PingIP.Click
        vTextBox1IP.Enabled = True
        vButton1PingIP.Enabled = True
        vLal狀態1.Visible = True
    End Sub

    ''' <summary>
    ''' Any exception from Ping, such as an unresolvable host name, is reported as "No" rather than
    ''' shown as an error.
    ''' </summary>
    Private Sub PingButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton1PingIP.Click
        Dim OK As Boolean = False
        Try
            Me.Cursor = Cursors.WaitCursor

            vLal狀態1.Text = ""
            vLal狀態1.Refresh()

            OK = My.Computer.Network.Ping(vTextBox1IP.Text)
        Catch ex As Exception
            OK = False
        Finally
            Me.Cursor = Cursors.Default
        End Try

        If OK Then
            vLal狀態1.Text = "Yes"
        Else
            vLal狀態1.Text = "No"
        End If
    End Sub

    Private Sub vButton2測試連線_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vButton2測試連線.Click
        ' The checkbox chooses Windows or SQL login for the test. A successful test stores that
        ' mode in m_conn, so a later OK tests with the same mode.
        If Me.vvChk本機優先.Checked Then
            sub測試_伺服器_連線(Me, m_conn, Me.vLal狀態2, vProgressBar進度表, Me.vIn_saPassWord, E_登入驗證模式.WIN)
        Else
            sub測試_伺服器_連線(Me, m_conn, Me.vLal狀態2, vProgressBar進度表, Me.vIn_saPassWord, E_登入驗證模式.SQL)
        End If
    End Sub
    ''' <summary>
    ''' Handling TextChanged as well means a server name typed by hand also reaches m_conn, not just
    ''' a pick from the list.
    ''' </summary>
    Private Sub vComboBox1伺服器_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vComboBox1伺服器.TextChanged, vComboBox1伺服器.SelectedIndexChanged
        m_conn.DataSource = Me.vComboBox1伺服器.Text
        Me.vLal狀態2.Text = ""
    End Sub

    Private Sub vTextBox1IP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vTextBox1IP.TextChanged
        vLal狀態1.Text = ""
    End Sub

    ''' <summary>
    ''' FindString is a case-insensitive prefix match. With servers {"A","B"} and current "C", the
    ''' result is A, B, C with A selected, so the current name is kept without being selected; if
    ''' the scan finds nothing, the current name is the only item and index 0 selects it.
    ''' </summary>
    Public Shared Sub sub搜尋伺服器(ByVal cbo As Windows.Forms.ComboBox, ByVal ss目前的DataSouce As String)


        cbo.Items.Clear()
        Dim res() As String = Pridania.DataV.DataV.GetSQLServers
        cbo.Items.AddRange(res)

        Dim intPosition As Integer = cbo.FindString(ss目前的DataSouce)
        If intPosition < 0 Then
            cbo.Items.Add(ss目前的DataSouce)
            cbo.SelectedIndex = 0
        Else
            cbo.SelectedIndex = intPosition
        End If

        '自動 dropdown
        If cbo.Items.Count > 1 Then
            cbo.DroppedDown = True
        End If

    End Sub

    ''' <summary>
    ''' Checks the server name, then the database name, each with a message and a False result; then
    ''' it tests a copy of the settings. Only a successful test copies the server and mode back into
    ''' conn, leaving the catalog untouched. The progress bar moves through 20, 40, 60, 80 and 100
    ''' and is reset to 0 on every exit path.
    ''' </summary>
    Public Shared Function sub測試_伺服器_連線(ByVal oForm As Windows.Forms.Form, ByVal conn As Pridania.DataV.VConnStringBuilder, ByVal vLal狀態 As System.Windows.Forms.Label, ByVal vPro進度 As System.Windows.Forms.ProgressBar, ByVal saPass As String, ByVal vvMode As E_登入驗證模式) As Boolean
        Dim OK As Boolean = False

        oForm.Cursor = Cursors.WaitCursor
        vLal狀態.Text = ""
        vLal狀態.BackColor = Dim_Module.Cor_註解
        vLal狀態.ForeColor = Color.Black
        vLal狀態.Refresh()
        vPro進度.Value = 0


        oForm.Cursor = Cursors.WaitCursor
        vPro進度.Value = 20
        vPro進度.Refresh()
        If String.IsNullOrEmpty(conn.DataSource) Then
            MsgBox("請輸入要連線的 伺服器 名稱或網路位址...", MsgBoxStyle.Critical, "禁止操作:")
            GoTo ex
        End If

        oForm.Cursor = Cursors.WaitCursor
        vPro進度.Value = 40
        vPro進度.Refresh()
        If String.IsNullOrEmpty(conn.InitialCatalog) Then
            MsgBox("請輸入要連線的 資料庫 名稱...", MsgBoxStyle.Critical, "禁止操作:")
            GoTo ex
        End If


        ' A separate builder keeps a failed attempt from changing conn.
        Dim m_conn_Temp As New Pridania.DataV.VConnStringBuilder
        m_conn_Temp.InitialCatalog = conn.InitialCatalog
        m_conn_Temp.DataSource = conn.DataSource


        ' Windows login sends no password, so the sa password is used only in SQL mode.
        m_conn_Temp.Password = IIf(vvMode = E_登入驗證模式.WIN, "", saPass)
        OK = False

        oForm.Cursor = Cursors.WaitCursor
        vPro進度.Value = 0
        vPro進度.Refresh()
        If Not OK Then
            ' Shows which mode is being tried while TestConnection blocks the UI thread.
            vLal狀態.Text = IIf(vvMode = E_登入驗證模式.WIN, "WIN", "SQL")
            vLal狀態.Refresh()
            vPro進度.Value = 60
            vPro進度.Refresh()
            m_conn_Temp.ConnectionMode = vvMode
            OK = m_conn_Temp.TestConnection
            vPro進度.Value = 80
            vPro進度.Refresh()
            vLal狀態.Text = ""

        End If

        If Not OK Then
            ' On the machine with this name only, the failure message also shows the password
            ' used.
            If My.Computer.Name.ToUpper = "FILE-SERVER" Then
                MsgBox("伺服器 < " + m_conn_Temp.DataSource + "  ,  " + m_conn_Temp.Password + " > 連線失敗 ...", MsgBoxStyle.Critical, "提示:")
            Else
                MsgBox("伺服器 < " + m_conn_Temp.DataSource + " > 連線失敗 ...", MsgBoxStyle.Critical, "提示:")
            End If
        Else
            '測試 OK . SAVE

            oForm.Cursor = Cursors.WaitCursor
            vPro進度.Value = 100
            vPro進度.Refresh()

            If OK Then

                vLal狀態.Text = "Yes"
                vLal狀態.BackColor = Dim_Module.Cor_註解
                vLal狀態.ForeColor = Color.Black

                '將成功的 設定  Save
                conn.DataSource = m_conn_Temp.DataSource
                conn.ConnectionMode = m_conn_Temp.ConnectionMode

            Else

                vLal狀態.Text = "No"
                vLal狀態.BackColor = Color.Red
                vLal狀態.ForeColor = Color.Yellow

            End If


        End If

' Both validation failures jump here with OK still False, so cursor and progress bar are restored
' the same way as after a test.
ex:


        oForm.Cursor = Cursors.Default
        vPro進度.Value = 0

        Return OK

    End Function

    ''' <summary>
    ''' Uses this computer's name as the data source with integrated security and a 3-second
    ''' timeout, so a missing local server makes Form_Load wait about 3 seconds at most.
    ''' </summary>
    Public Shared Function sub測試_伺服器_本機() As Boolean
        Dim OK As Boolean = False
        ' SMO's ServerConnection replaced by a plain SqlConnection probe (no SMO build runs under Mono).
        Dim m_conn_Temp As New System.Data.SqlClient.SqlConnection("Data Source=" & My.Computer.Name & ";Integrated Security=True;Connect Timeout=3")

        Try
            m_conn_Temp.Open()
            OK = True

        Catch ex As Exception
            OK = False

        Finally

            m_conn_Temp.Close()
        End Try

        Return OK


    End Function

    ''' <summary>
    ''' For software identifier "I" only, matching the hand cursor set in Form_Load, this fills in
    ''' the fixed server from settings, sets the password both here and in Dim_Module, then runs the
    ''' normal test button path.
    ''' </summary>
    Private Sub vLal狀態2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles vLal狀態2.DoubleClick
        Select Case Mai_軟體識別
            Case "I"
                Me.vComboBox1伺服器.Text = My.Settings.固定伺服器
                vIn_saPassWord = "YOUR_SA_PASSWORD"
                Dim_Module.TOP_In資料庫PassWord = "YOUR_SA_PASSWORD"
                Me.vButton2測試連線.PerformClick()
        End Select

    End Sub


End Class
