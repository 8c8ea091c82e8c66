' A dialog for choosing a database server and database and testing the connection before accepting
' them. The caller sets the vInPut_ properties before showing it. Load copies those inputs into a
' connection-string builder that the combo-box handlers keep up to date as the user edits. Shown
' then scans for servers into the server list. OK passes the builder to the shared connection test
' on the sibling server form and publishes the chosen values only when that test passes; the ping
' tab is a separate reachability check.
Imports Vic.DataV

Public Class A10系統32指定伺服器N庫Form
    Inherits Vic.frm最底層
    ''' <summary>
    ''' Created in Form_Load, so the combo-box handlers that write to it rely on Load having run
    ''' first.
    ''' </summary>
    Private m_conn As VConnStringBuilder

    ''' <summary>
    ''' Result fields, cleared on Load and filled only by a successful OK.
    ''' </summary>
    Private vRet_DataSource As String = ""
    Private vRet_InitialCatalog As String = ""
    Private vRet_ConnectionMode As E_登入驗證模式 = E_登入驗證模式.預設_整合
    Public ReadOnly Property vReturn_DataSource As String
        Get
            Return vRet_DataSource
        End Get
    End Property
    Public ReadOnly Property vReturn_ConnectionMode As E_登入驗證模式
        Get
            Return vRet_ConnectionMode
        End Get

    End Property

    Private vIn_DataSource As String
    Private vIn_InitialCatalog As String
    Private vIn_ConnectionMode As E_登入驗證模式
    Private vIn_saPassWord As String = ""

    Public WriteOnly Property vInPut_DataSource As String
        Set(ByVal value As String)
            vIn_DataSource = value
        End Set
    End Property
    Public WriteOnly Property vInPut_InitialCatalog As String
        Set(ByVal value As String)
            vIn_InitialCatalog = value

            ' Each comma-separated name becomes one list entry, and the first is selected. For
            ' example, "A,B" gives the items A and B with A selected. An empty string gives a
            ' single empty entry.
            Dim xx = vIn_InitialCatalog.Split(",")
            With Me.vComboBox2資料庫
                .Items.Clear()
                .Items.AddRange(xx)
                If .Items.Count > 0 Then .SelectedIndex = 0
            End With

        End Set
    End Property
    Public WriteOnly Property vInPut_ConnectionMode As E_登入驗證模式
        Set(ByVal value As E_登入驗證模式)
            vIn_ConnectionMode = value
        End Set
    End Property

    Public WriteOnly Property vInPut_saPassWord As String
        Set(ByVal value As String)
            vIn_saPassWord = value
        End Set
    End Property

    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' Clears results left over from an earlier showing, so a cancelled dialog returns nothing.
        vRet_DataSource = ""
        vRet_ConnectionMode = 0
        vRet_InitialCatalog = ""

        m_conn = New VConnStringBuilder
        '==================================================================================================
        m_conn.DataSource = vIn_DataSource
        m_conn.ConnectionMode = vIn_ConnectionMode
        ' This takes the whole input string, which may be comma-joined. It is replaced by a single
        ' name once the database combo raises a change.
        m_conn.InitialCatalog = vIn_InitialCatalog

        TabControl1.SelectedIndex = 0
        vTextBox1IP.Enabled = False
        vButton1PingIP.Enabled = False
        vLal狀態1.Visible = False

        vButton2伺服器確認.Enabled = True
        vLal狀態1.Text = ""
        vLal狀態2.Text = ""
        vComboBox1伺服器.Items.Clear()
        ' The list starts with only the current server. Selecting it raises the change handler,
        ' which writes the same name back into the builder.
        vComboBox1伺服器.Items.Add(m_conn.DataSource)
        vComboBox1伺服器.SelectedIndex = 0

        If String.IsNullOrEmpty(m_conn.DataSource) Then TabPage2.Text = "  第一次使用  請指定伺服器  "

        vLabel網路線.Text = vGet網路線狀態()
        vLabel網路卡IP.Text = Lib_VB.Take_HostIPV4
        vTextBox1IP.Text = Lib_VB.Take_HostIPV4

        vvChk本機優先.Visible = A10系統31指定伺服器1庫Form.sub測試_伺服器_本機()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Form_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        Me.Refresh()
        Dim xx As New A10系統14顯示等待狀態Form : xx.Show("掃描 (伺服器) 請稍候...")
        ' The wait form stays up while the scan runs synchronously, and is closed once the scan
        ' returns.
        A10系統31指定伺服器1庫Form.sub搜尋伺服器(Me.vComboBox1伺服器, m_conn.DataSource)
        xx.Close()
        Me.Refresh()
    End Sub
    ' ===============================================================================
    Private Function vGet網路線狀態() As String
        If My.Computer.Network.IsAvailable Then
            Return "網路線 已暢通..."
        Else : Return "網路線 已拔除..."
        End If
    End Function
    '==========================================================================
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        ' The connection is tested with the builder's current server, database and mode, and the
        ' test reports into the status label and progress bar.
        If A10系統31指定伺服器1庫Form.sub測試_伺服器_連線(Me, m_conn, vLal狀態2, vProgressBar進度表, vIn_saPassWord, m_conn.ConnectionMode) Then

            vRet_DataSource = m_conn.DataSource
            vRet_ConnectionMode = m_conn.ConnectionMode
            vRet_InitialCatalog = m_conn.InitialCatalog
            ' Setting DialogResult to OK closes the modal dialog.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If

        vRet_DataSource = String.Empty
        vRet_ConnectionMode = E_登入驗證模式.預設_整合
        vRet_InitialCatalog = String.Empty
        ' None keeps the dialog open so the user can correct the server or database.
        Me.DialogResult = Windows.Forms.DialogResult.None

    End Sub
    '==========================================================================
    Private Sub vButton0PingIP_Click(sender As Object, e As EventArgs) Handles vButton0PingIP.Click
        vTextBox1IP.Enabled = True
        vButton1PingIP.Enabled = True
        vLal狀態1.Visible = True
    End Sub
    Private Sub PingButton1_Click(sender As System.Object, e As System.EventArgs) Handles vButton1PingIP.Click
        Dim hostFound As Boolean = False

        Try
            Me.Cursor = Cursors.WaitCursor
            vLal狀態1.Text = ""
            vLal狀態1.Refresh()
            ' An unresolvable or malformed host raises an exception instead of returning False.
            ' The Catch turns that into "No" as well.
            hostFound = My.Computer.Network.Ping(vTextBox1IP.Text)

        Catch ex As Exception
            hostFound = False
        Finally

            Me.Cursor = Cursors.Default
        End Try
        If hostFound Then
            vLal狀態1.Text = "Yes"
        Else
            vLal狀態1.Text = "No"
        End If
    End Sub
    '==========================================================================
    Private Sub vButton2伺服器確認_Click(sender As System.Object, e As System.EventArgs) Handles vButton2伺服器確認.Click
        A10系統31指定伺服器1庫Form.sub測試_伺服器_連線(Me, m_conn, vLal狀態2, vProgressBar進度表, vIn_saPassWord, m_conn.ConnectionMode)
    End Sub
    '==========================================================================
    Private Sub vComboBox1伺服器_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles vComboBox1伺服器.SelectedIndexChanged, vComboBox1伺服器.TextChanged
        m_conn.DataSource = vComboBox1伺服器.Text
        vLal狀態2.Text = ""
    End Sub
    '==========================================================================
    Private Sub vComboBox2資料庫_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles vComboBox2資料庫.SelectedIndexChanged, vComboBox2資料庫.TextChanged
        m_conn.InitialCatalog = vComboBox2資料庫.Text
        vLal狀態2.Text = ""
    End Sub
    Private Sub vTextBox1IP_TextChanged(sender As Object, e As EventArgs) Handles vTextBox1IP.TextChanged
        ' Clears the last ping result, since it belonged to the previous address.
        vLal狀態1.Text = ""
    End Sub
End Class
