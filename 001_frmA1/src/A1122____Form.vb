' A dialog that adds, edits or displays one delivery-address row of X12送貨地點 for a customer. The
' constructor receives the customer code, the operation mode and the row's sequence number. Load
' reads that row through the DataContext in m_DcA and fills the fields. Shown locks the form in
' query mode. Saving checks the inputs, inserts or updates the row through the same DataContext,
' and passes the saved row back to the caller through the Ret_ fields.
Imports Pridania

Public Class A1122地址增修Form
    ''' <summary>
    ''' The Ret_ fields are assigned only after SubmitChanges succeeds, so the caller should read
    ''' them once the dialog has closed.
    ''' </summary>
    Public Ret_稱呼 As String = ""
    Public Ret_X12序號 As Integer = 0
    Public Ret_X12 As frm.A1.DC11.X12送貨地點

    ''' <summary>
    ''' One DataContext serves the whole form, so the row loaded in Load stays tracked and
    ''' SubmitChanges in the save handler writes its edits.
    ''' </summary>
    Dim m_DcA As New DC11系統設定DataContext(Pridania.VFunction.ConnString)
    Dim m_X12 As frm.A1.DC11.X12送貨地點
    Dim m_nnX12序號 As Integer = 0
    Dim m_ss客戶代號 As String = ""
    ''' <summary>
    ''' Holds the short name as it stood after Load, so edit mode can skip the duplicate check when
    ''' the name is unchanged.
    ''' </summary>
    Dim m_old簡稱 As String = ""
    Public Sub New(ByVal ss客戶代號 As String, ee操作模式 As Pridania.E0_操作模式, nnX12序號 As Integer)
        InitializeComponent()

        v1操作模式 = ee操作模式
        m_nnX12序號 = nnX12序號
        m_ss客戶代號 = ss客戶代號

        PridaniaLabel客戶.Text = m_ss客戶代號 & " " & TOP_DC常駐.Take_客戶_簡稱(m_ss客戶代號)

    End Sub
    Private Sub Form_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        ' The software identifier chooses which preset category key fills the title drop-down
        ' list.
        If Mai_軟體識別 = "B" Then
            TOP_DC常駐.Take_預設項目_ComBox(Me.送貨稱呼ComboBox, "公司寶號", ComboBoxStyle.DropDownList, "")
        Else
            TOP_DC常駐.Take_預設項目_ComBox(Me.送貨稱呼ComboBox, "系統_公司寶號", ComboBoxStyle.DropDownList, "")
        End If
        Me.送貨稱呼ComboBox.SendToBack()

        ' SingleOrDefault returns Nothing when no row has this sequence number, for example 0 when
        ' adding, and then every field is cleared.
        m_X12 = m_DcA.X12送貨地點.SingleOrDefault(Function(r) r.序 = m_nnX12序號)
        If m_X12 Is Nothing Then
            Me.簡稱TextBox.Text = ""
            Me.送貨稱呼TextBox.Text = ""
            Me.送貨電話TextBox.Text = ""
            Me.送貨傳真TextBox.Text = ""
            Me.送貨接洽人TextBox.Text = ""
            Me.送貨郵遞區號TextBox.Text = ""
            Me.縣市鄉鎮TextBox.Text = ""
            Me.送貨地址TextBox.Text = ""
            Me.PridaniaTextEmail.Text = ""
            Me.PridaniaRich備註.Text = ""
        Else
            With m_X12
                簡稱TextBox.Text = VFunction.IsNull(.簡稱, "")
                送貨稱呼TextBox.Text = VFunction.IsNull(.稱呼, "")
                送貨電話TextBox.Text = VFunction.IsNull(.電話, "")
                送貨傳真TextBox.Text = VFunction.IsNull(.傳真, "")
                送貨接洽人TextBox.Text = VFunction.IsNull(.接洽人, "")
                送貨郵遞區號TextBox.Text = VFunction.IsNull(.郵遞區號, "")
                縣市鄉鎮TextBox.Text = VFunction.IsNull(.縣市鄉鎮, "")
                送貨地址TextBox.Text = VFunction.IsNull(.送貨地址, "")
                PridaniaTextEmail.Text = .Email
                PridaniaRich備註.Text = VFunction.IsNull(.備註, "")
            End With
        End If

        '--------------------------------------------------------------------------------
        If Me.v1操作模式 = E0_操作模式.新增 Then
            m_old簡稱 = ""
        Else
            ' Outside add mode, a blank short name is seeded from the first two characters of the
            ' title, so "ABCD" gives "AB". The Length > 1 test guarantees that Substring(0, 2) has
            ' two characters. m_old簡稱 records the seeded value, so saving it unchanged skips the
            ' duplicate lookup.
            If String.IsNullOrEmpty(簡稱TextBox.Text) AndAlso 送貨稱呼TextBox.Text.Length > 1 Then
                簡稱TextBox.Text = 送貨稱呼TextBox.Text.Substring(0, 2)
            End If
            m_old簡稱 = 簡稱TextBox.Text
        End If

        '----------------------------------------------------------------------------------------------------
        If Mai_軟體識別 = "H" Then
            縣市鄉鎮TextBox.Enabled = False : 縣市鄉鎮TextBox.BackColor = Cor_註解
            送貨郵遞區號TextBox.Enabled = False : 送貨郵遞區號TextBox.BackColor = Cor_註解
        End If

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Form_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Disabling the backing panel makes every field read-only in query mode.
        If Me.v1操作模式 = E0_操作模式.查詢 Then
            Me.vvBtn複製客戶地址.Visible = False
            Me.送貨稱呼Button.Visible = False
            Me.vBas襯底Panel.Enabled = False
        Else
            Me.簡稱TextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' An empty title defaults to the short name on entry, and {End} moves the caret past the
    ''' copied text.
    ''' </summary>
    Private Sub 送貨稱呼TextBox_GotFocus(sender As Object, e As System.EventArgs) Handles 送貨稱呼TextBox.GotFocus
        If String.IsNullOrEmpty(Me.送貨稱呼TextBox.Text) Then
            Me.送貨稱呼TextBox.Text = 簡稱TextBox.Text
            SendKeys.Send("{End}")
        End If
    End Sub
    Private Sub Form_v1取消Click(sender As Object, e As System.EventArgs) Handles Me.v1取消Click
        Me.Close()
    End Sub
    Private Sub Form_v1儲存Click(sender As Object, e As System.EventArgs) Handles Me.v1儲存Click
        '******************************************************************************
        If String.IsNullOrEmpty(簡稱TextBox.Text) Then
            MsgBox("< 簡稱 > 請勿空白", MsgBoxStyle.Exclamation, "警告:")
            ' Setting DialogResult to None keeps the modal dialog open so the user can correct the
            ' input.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        '******************************************************************************
        If String.IsNullOrEmpty(送貨稱呼TextBox.Text) Then
            MsgBox("< 寶號 > 請勿空白", MsgBoxStyle.Exclamation, "警告:")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        '******************************************************************************
        If Me.v1操作模式 = E0_操作模式.修改 Then
            ' When editing, the lookup runs only if the short name changed, so a row never
            ' collides with itself.
            If m_old簡稱 <> Me.簡稱TextBox.Text Then
                Dim q1 = Me.m_DcA.X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = Me.m_ss客戶代號 AndAlso r.簡稱 = Me.簡稱TextBox.Text)
                If (q1 Is Nothing) = False Then
                    MsgBox("< 簡稱 > 請 勿 重 複 !!", MsgBoxStyle.Critical, "警告:")
                    Me.DialogResult = Windows.Forms.DialogResult.None
                    Exit Sub
                End If
            End If
        Else
            ' Add mode, and any mode other than edit, always rejects a short name that the same
            ' customer already uses.
            Dim q1 = Me.m_DcA.X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = Me.m_ss客戶代號 AndAlso r.簡稱 = Me.簡稱TextBox.Text)
            If (q1 Is Nothing) = False Then
                MsgBox("< 簡稱 > 請 勿 重 複 !!", MsgBoxStyle.Critical, "警告:")
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' A new row is queued for insert before its fields are filled, and the single
            ' SubmitChanges below saves both the insert and the values.
            If Me.v1操作模式 = E0_操作模式.新增 Then
                m_X12 = New DC11.X12送貨地點
                m_X12.客戶代號 = m_ss客戶代號
                m_DcA.X12送貨地點.InsertOnSubmit(m_X12)
            End If
            '------------------------------------------------
            With m_X12
                .簡稱 = Me.簡稱TextBox.Text.TrimEnd
                .稱呼 = Me.送貨稱呼TextBox.Text.TrimEnd
                .電話 = Me.送貨電話TextBox.Text.TrimEnd
                .傳真 = Me.送貨傳真TextBox.Text.TrimEnd
                .接洽人 = Me.送貨接洽人TextBox.Text.TrimEnd
                .郵遞區號 = Me.送貨郵遞區號TextBox.Text.TrimEnd
                .縣市鄉鎮 = Me.縣市鄉鎮TextBox.Text.TrimEnd
                .送貨地址 = Me.送貨地址TextBox.Text.TrimEnd
                .備註 = Me.PridaniaRich備註.Text.TrimEnd
                .Email = Me.PridaniaTextEmail.Text.Trim
            End With
            '------------------------------------------------
            m_DcA.SubmitChanges()
            Me.Ret_X12 = Me.m_X12
            Me.Ret_X12序號 = m_X12.序
            Me.Ret_稱呼 = m_X12.稱呼
            '------------------------------------------------
        Catch ex As Exception
            ' On failure the error is logged, the dialog stays open and the Ret_ fields keep their
            ' previous values.
            Write_錯誤訊息(ex)
            Me.DialogResult = Windows.Forms.DialogResult.None
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub 送貨稱呼Button_Click(sender As Object, e As System.EventArgs) Handles 送貨稱呼Button.Click
        ' The button only opens the preset list, and the choice is handled in
        ' SelectedIndexChanged.
        Me.送貨稱呼ComboBox.DroppedDown = True
        Me.送貨稱呼ComboBox.Focus()
    End Sub
    Private Sub 送貨稱呼ComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles 送貨稱呼ComboBox.SelectedIndexChanged
        ' The selected preset is appended rather than replacing the text, so "ABC" plus "X"
        ' becomes "ABCX".
        Me.送貨稱呼TextBox.Text &= Me.送貨稱呼ComboBox.SelectedItem
    End Sub
    Private Sub vvBtn複製客戶地址_Click(sender As Object, e As System.EventArgs) Handles vvBtn複製客戶地址.Click
        With TOP_DC常駐
            簡稱TextBox.Text = .Take_客戶_簡稱(m_ss客戶代號)
            送貨稱呼TextBox.Text = .Take_客戶_寶號(m_ss客戶代號)
            送貨電話TextBox.Text = .Take_客戶_電話(m_ss客戶代號)
            Dim 接洽人 As String = .Take_客戶_接洽人員(m_ss客戶代號)
            ' MaxLength does not limit text assigned in code, so the customer's contact name is
            ' cut to the textbox limit here.
            If 接洽人.Length > Me.送貨接洽人TextBox.MaxLength Then
                送貨接洽人TextBox.Text = 接洽人.Substring(0, Me.送貨接洽人TextBox.MaxLength)
            Else
                送貨接洽人TextBox.Text = 接洽人
            End If
            送貨郵遞區號TextBox.Text = .Take_客戶_郵遞區號(m_ss客戶代號)
            縣市鄉鎮TextBox.Text = .Take_客戶_縣市鄉鎮(m_ss客戶代號)
            送貨地址TextBox.Text = .Take_客戶_公司地址(m_ss客戶代號)
        End With
    End Sub

    Private Sub vvBtn郵區_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvBtn郵區.Click
        ' The postal-code picker is seeded with the current values, and the fields change only
        ' when it returns OK.
        Dim aForm = New frm.A1.A1143郵遞區號選單Form(Me.送貨郵遞區號TextBox.Text, Me.縣市鄉鎮TextBox.Text)
        If aForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            送貨郵遞區號TextBox.Text = aForm.Ret_ss郵遞區號
            縣市鄉鎮TextBox.Text = aForm.Ret_ss縣市鄉鎮
        End If
    End Sub

End Class
