''' <summary>
''' Adds or edits one print-method record through a shared LINQ to SQL data context, with a
''' BindingSource supplying the list and its Current item. The constructor stores the mode, the
''' context and the binding source. Form_Load fills the controls from the current item, or from
''' defaults when the source has no position. The save button trims and validates the name and
''' checks it against the context for duplicates. It then writes to a newly inserted or the current
''' entity and calls SubmitChanges. The caller reads DialogResult: None keeps the dialog open for
''' correction, OK ends the save path, and No means cancel.
''' </summary>
Public Class A1112增修印式Form
    Dim m_Dc As DC11系統設定DataContext
    Dim m_bs As BindingSource
    ''' <summary>
    ''' Maximum name length, applied to the text box as MaxLength in Form_Load.
    ''' </summary>
    Dim m_資料長度 As Integer = 8
    ''' <summary>
    ''' Trimmed name captured at load in 修改 mode only. The save handler compares against it so an
    ''' unchanged name skips the duplicate check, which would otherwise find the record itself.
    ''' </summary>
    Dim m_old As String = ""
    Sub New(ByVal ee模式 As Vic.E0_操作模式, _
            ByVal Dc As DC11系統設定DataContext, _
            ByVal bs As BindingSource)
        InitializeComponent()
        ' Runs after InitializeComponent because it sets properties on designer-created controls
        ' that must already exist.
        SubpSet操作模式(ee模式)
        m_Dc = Dc
        m_bs = bs
    End Sub
    Private m_操作模式 As Vic.E0_操作模式 = Vic.E0_操作模式.新增
    ''' <summary>
    ''' Sets the title text, panel colours and button captions for the mode. 檢視 hides the save
    ''' button and relabels cancel as close.
    ''' </summary>
    Private Sub SubpSet操作模式(ByVal value As Vic.E0_操作模式)
        m_操作模式 = value
        Select Case value
            Case Vic.E0_操作模式.新增
                Me.vBas標題Label.Text = "新 增"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "儲 存"
                Me.vBas取消Button.Text = "取 消"
            Case Vic.E0_操作模式.急速新增
                Me.vBas標題Label.Text = "新 增"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "儲 存"
                Me.vBas取消Button.Text = "取 消"
            Case Vic.E0_操作模式.修改
                Me.vBas標題Label.Text = "修 改"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.Gold
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.Khaki
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Goldenrod
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "儲 存"
                Me.vBas取消Button.Text = "取 消"
            Case Vic.E0_操作模式.檢視
                Me.vBas標題Label.Text = "顯 示"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
                Me.vBas儲存Button.Visible = False
                Me.vBas取消Button.Text = "關 閉"
            Case Vic.E0_操作模式.瀏覽
                Me.vBas標題Label.Text = "瀏 覽"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "確 定"
                Me.vBas取消Button.Text = "取 消"
            Case Vic.E0_操作模式.刪除
                Me.vBas標題Label.Text = "是 否 刪 除 ？"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.Salmon
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.Salmon
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "確 定"
                Me.vBas取消Button.Text = "取 消"
            Case Vic.E0_操作模式.移動至
                Me.vBas標題Label.Text = "瀏 覽"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "修 改"
                Me.vBas取消Button.Text = "取 消"
        End Select
    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Overwrites the title chosen by SubpSet操作模式, so every mode other than 新增 shows the modify
        ' title, 急速新增 included.
        If m_操作模式 = Vic.E0_操作模式.新增 Then
            vBas標題Label.Text = "< 新增 > 印刷方式"
        Else
            vBas標題Label.Text = "< 修改 > 印刷方式"
        End If
        VicText印刷方式.MaxLength = m_資料長度
        Vic.Func.AddEnumToItem(VicCombo對應政策, GetType(Vic.E0_印刷方式))
        ' Current is read before Position is checked. The value is used only when Position is
        ' above -1.
        Dim 印刷方式 As DC11.印刷方式 = m_bs.Current
        If m_bs.Position > -1 Then
            VicText印刷方式.Text = 印刷方式.印刷名稱.Trim
            ' The stored azy value is used directly as the combo index, so the record's values
            ' must follow the item order added from E0_印刷方式 just above.
            VicCombo對應政策.SelectedIndex = 印刷方式.azy
            VicNumeric前版數.Value = 印刷方式.前版數
            VicNumeric後版數.Value = 印刷方式.後版數
        Else
            VicText印刷方式.Text = ""
            VicCombo對應政策.SelectedIndex = 0
            ' Defaults for an empty list: first policy, 4 front and 4 back.
            VicNumeric前版數.Value = 4
            VicNumeric後版數.Value = 4
        End If
        If m_操作模式 = Vic.E0_操作模式.修改 Then
            m_old = VicText印刷方式.Text.Trim
        End If
    End Sub
    Private Sub vBas儲存Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas儲存Button.Click
        ' Writes the trimmed text back so the duplicate search and the saved name both use it.
        VicText印刷方式.Text = VicText印刷方式.Text.Trim
        ' When the software identifier is "I", an empty name is accepted and forces policy index 1
        ' with zero front and back counts. Otherwise an empty name is rejected.
        If Vic.Mai_Module.Mai_軟體識別 = "I" Then
            If String.IsNullOrEmpty(VicText印刷方式.Text) Then
                VicCombo對應政策.SelectedIndex = 1
                VicNumeric前版數.Value = 0
                VicNumeric後版數.Value = 0
            End If
        Else
            If String.IsNullOrEmpty(VicText印刷方式.Text) Then
                MsgBox("< 印刷方式 > 請勿空白 ...", MsgBoxStyle.Information, "提示:")
                Me.DialogResult = System.Windows.Forms.DialogResult.None
                Exit Sub
            End If
        End If
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim blnChk As Boolean = False
            If m_操作模式 = Vic.E0_操作模式.新增 Then
                blnChk = True
            Else
                ' Example: loaded "A", saved "A" gives False, so no duplicate search. Loaded "A",
                ' saved "B" gives True.
                blnChk = m_old <> VicText印刷方式.Text
            End If
            If blnChk Then
                ' Stored names are trimmed before comparing, so "A " in the table counts as a
                ' duplicate of "A".
                Dim q = m_Dc.印刷方式.FirstOrDefault(Function(r) r.印刷名稱.Trim = VicText印刷方式.Text)
                If Not q Is Nothing Then
                    MsgBox("< 印刷方式 > 請勿重複 !! ...", MsgBoxStyle.Information, "提示:")
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If
            End If
            Dim 印刷方式 As DC11.印刷方式
            If m_操作模式 = Vic.E0_操作模式.新增 Then
                印刷方式 = New DC11.印刷方式
                ' New records go after the last item in the binding source. A last 順序 of 7 gives
                ' 8, and an empty list or a null 順序 gives 1.
                Dim ai順序值 As Integer = 1
                If m_bs.Count > 0 Then
                    Dim pre印刷方式 As DC11.印刷方式 = m_bs.Item(m_bs.Count - 1)
                    If pre印刷方式.順序.HasValue Then
                        ai順序值 = pre印刷方式.順序.Value + 1
                    End If
                End If
                印刷方式.順序 = ai順序值
                m_Dc.印刷方式.InsertOnSubmit(印刷方式)
            Else
                印刷方式 = m_bs.Current
            End If
            印刷方式.印刷名稱 = Me.VicText印刷方式.Text
            印刷方式.azy = VicCombo對應政策.SelectedIndex
            印刷方式.前版數 = CInt(VicNumeric前版數.Value)
            印刷方式.後版數 = CInt(VicNumeric後版數.Value)
            ' Sends the insert or update to the database. Any exception is passed to Write_錯誤訊息.
            m_Dc.SubmitChanges()
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            Cursor.Current = Cursors.Default
        End Try
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    Private Sub vBas取消Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas取消Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub VicCombo對應政策_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VicCombo對應政策.SelectedIndexChanged
        ' The back count is shown only when the policy index is 2.
        VicNumeric後版數.Visible = CByte(VicCombo對應政策.SelectedIndex) = 2
    End Sub
End Class
