' A dialog that adds or edits one delivery entry through a customer data tier supplied by the
' caller, binding its text boxes to the tier's delivery fields on load. In add mode it starts a
' new delivery row. In edit mode it records the original 簡稱, so the duplicate check on save can
' skip an unchanged value. Saving checks the required fields and the uniqueness of 簡稱, then calls
' Update送貨. Closing the form calls CancelEdit送貨 whatever the outcome.
Imports OK.A10銷售單

Public Class A10系統414送貨選單增修FormC

	''' <summary>
	''' Set to the 寶號 just before Update送貨 runs, and stays "" if validation stops the save first.
	''' </summary>
	Public Ret_寶號 As String = ""

    Private m_DsA As OK.A12客戶.客戶DataTier
    ''' <summary>
    ''' Read from the bound boxes in edit mode, after binding, so they hold the current row's
    ''' values.
    ''' </summary>
    Private m_old簡稱 As String = ""
    Private m_old寶號 As String = ""

    ''' <summary>
    ''' Declared WithEvents so its vCityChanged event reaches m_City_vCityChanged.
    ''' </summary>
    Private WithEvents m_City As New City_Class(Vic.VFunction.ConnString)

    Public Sub New(ByVal par2 As OK.A12客戶.客戶DataTier, ByVal par3 As EE_操作模式)
        InitializeComponent()
        m_DsA = par2
        Me.v1操作模式 = par3
    End Sub
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including after a successful save.
        m_DsA.CancelEdit送貨()
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        m_City.Set地址選單(送貨郵遞區號TextBox, 送貨縣市ComboBox, 送貨鄉鎮ComboBox)

        m_DsA.BindingTo送貨(簡稱TextBox, OK.A12客戶.送貨欄位.簡稱)
        m_DsA.BindingTo送貨(送貨稱呼TextBox, OK.A12客戶.送貨欄位.稱呼)

        m_DsA.BindingTo送貨(送貨電話TextBox, OK.A12客戶.送貨欄位.電話)
        m_DsA.BindingTo送貨(送貨接洽人TextBox, OK.A12客戶.送貨欄位.接洽人)
        m_DsA.BindingTo送貨(送貨郵遞區號TextBox, OK.A12客戶.送貨欄位.郵遞區號)
        m_DsA.BindingTo送貨(縣市鄉鎮TextBox, OK.A12客戶.送貨欄位.縣市鄉鎮)
        m_DsA.BindingTo送貨(送貨地址TextBox, OK.A12客戶.送貨欄位.送貨地址)
        m_DsA.BindingTo送貨(送貨備註TextBox, OK.A12客戶.送貨欄位.備註)

        Me.Show()
        If Me.v1操作模式 = EE_操作模式.新增 Then
            m_DsA.AddNew送貨()
        Else
            m_old簡稱 = 簡稱TextBox.Text
            m_old寶號 = 送貨稱呼TextBox.Text

            If String.IsNullOrEmpty(簡稱TextBox.Text) Then
                ' For example, a 寶號 of "大同公司" with no 簡稱 gets the 簡稱 "大同". A one-character 寶號
                ' leaves 簡稱 empty, which the save then rejects.
                If 送貨稱呼TextBox.Text.Length > 1 Then
                    簡稱TextBox.Text = 送貨稱呼TextBox.Text.Substring(0, 2)
                End If
            End If
        End If
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        簡稱TextBox.Focus()
    End Sub

    Private Sub 送貨稱呼TextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 送貨稱呼TextBox.GotFocus
        '測試過:但如果簡稱6 Key,會中斷
        If String.IsNullOrEmpty(送貨稱呼TextBox.Text) Then
            送貨稱呼TextBox.Text = 簡稱TextBox.Text
            ' Moves the caret past the copied text so typing appends to it.
            SendKeys.Send("{End}")
        End If
    End Sub


    Private Sub Form_v1儲存Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.v1儲存Click
        If String.IsNullOrEmpty(簡稱TextBox.Text) Then
            MsgBox("< 簡稱 > 請勿空白", MsgBoxStyle.Exclamation, "警告:")
            ' Resetting DialogResult to None keeps the dialog open so the user can correct the
            ' field.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        If String.IsNullOrEmpty(送貨稱呼TextBox.Text) Then
            MsgBox("< 寶號 > 請勿空白", MsgBoxStyle.Exclamation, "警告:")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        If v1操作模式 = EE_操作模式.修改 Then
            ' The check runs only when 簡稱 changed, so the row being edited is not reported as a
            ' duplicate of itself.
            If m_old簡稱 <> 簡稱TextBox.Text Then
                If m_DsA.IsExist送貨簡稱(簡稱TextBox.Text) Then
                    MsgBox("< 簡稱 > 請 勿 重 複 !!", MsgBoxStyle.Critical, "警告:")
                    Me.DialogResult = Windows.Forms.DialogResult.None
                    Exit Sub
                End If
            End If
        Else
            If m_DsA.IsExist送貨簡稱(簡稱TextBox.Text) Then
                MsgBox("< 簡稱 > 請 勿 重 複 !!", MsgBoxStyle.Critical, "警告:")
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If

        End If

        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Me.Ret_寶號 = 送貨稱呼TextBox.Text
            '先保留備註     若有的話
            送貨備註TextBox.Text = 送貨備註TextBox.Text.TrimEnd()
            m_DsA.Update送貨()
        Catch ex As Exception
            ' On failure the error is logged and the dialog stays open.
            App錯誤訊息.Write_錯誤訊息(ex)
            Me.DialogResult = Windows.Forms.DialogResult.None

        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub m_City_vCityChanged(ByVal sender As Object, ByVal e As CityEventArgs) Handles m_City.vCityChanged
        ' City changes that arrive while another form is active are ignored.
        If Me IsNot Form.ActiveForm Then Exit Sub

        ' An empty city selection leaves the postal code and city boxes unchanged.
        If Not String.IsNullOrEmpty(e.縣市鄉鎮) Then
            送貨郵遞區號TextBox.Text = e.郵遞區號
            縣市鄉鎮TextBox.Text = e.縣市鄉鎮
        End If
    End Sub

    Private Sub vvBtn複製客戶地址_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn複製客戶地址.Click
        簡稱TextBox.Text = m_DsA.Current客戶Row().客戶簡稱
        送貨稱呼TextBox.Text = m_DsA.Current客戶Row().客戶寶號
        送貨電話TextBox.Text = m_DsA.Current客戶Row().電話

        ' The customer's contact name is cut to the box's MaxLength. With a MaxLength of 10, only
        ' the first 10 characters are copied.
        If m_DsA.Current客戶Row().接洽人員.Length > 送貨接洽人TextBox.MaxLength Then
            送貨接洽人TextBox.Text = m_DsA.Current客戶Row().接洽人員.Substring(0, 送貨接洽人TextBox.MaxLength)
        Else
            送貨接洽人TextBox.Text = m_DsA.Current客戶Row().接洽人員
        End If

        送貨郵遞區號TextBox.Text = m_DsA.Current客戶Row().郵遞區號
        縣市鄉鎮TextBox.Text = m_DsA.Current客戶Row().縣市鄉鎮
        送貨地址TextBox.Text = m_DsA.Current客戶Row().公司地址


    End Sub
End Class
