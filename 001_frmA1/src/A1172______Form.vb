' Edits one holiday-date record in a modal dialog, either creating a new one or changing the
' record currently selected in the caller's binding source. The constructor receives the caller's
' data context and binding source and sets the mode, which picks the colours and button captions.
' Form_Load copies the current record into the controls, or fills in defaults when nothing is
' selected. The save button validates the name, writes the controls back into the record, submits
' through the shared data context and returns the record's 序 to the caller.
Imports Vic
Imports System.Data.SqlClient

Public Class A1172增修假日日期Form
    ''' <summary>
    ''' Stays 0 unless a save succeeds, and is then set from the saved record after SubmitChanges.
    ''' </summary>
    Public Ret_序 As Integer = 0    '增修資料=>傳回新增資料
    Private m_Dc As DC11系統設定DataContext
    Private m_bs As BindingSource

    Private m_操作模式 As E0_操作模式 = E0_操作模式.New1新增資料

    ''' <summary>
    ''' Comes from the binding source in Form_Load, but in New1新增資料 mode the save handler replaces
    ''' it with a fresh instance before writing.
    ''' </summary>
    Private m_X33 As DC11.X33假日日期

    '==>新增資料(父視窗 LinQ)
    Public Sub New(ByVal ee模式 As E0_操作模式, ByVal Dc As DC11系統設定DataContext, ByVal bs As BindingSource)
        InitializeComponent()

        '設定作業模式
        SubpSet操作模式(ee模式)
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        m_Dc = Dc
        ' Form_Load reads Current and Position from this binding source, so it must be positioned
        ' before the form is shown.
        m_bs = bs
    End Sub

    ''' <summary>
    ''' Called from the constructor after InitializeComponent, because it sets properties on
    ''' controls that must already exist. Show顯示 hides the save button, so that mode can only be
    ''' closed.
    ''' </summary>
    Private Sub SubpSet操作模式(ByVal value As E0_操作模式)
        m_操作模式 = value
        Select Case value
            Case E0_操作模式.New1新增資料
                vBas標題Label.Text = "新 增"
                vBas標題Panel.BackColor = Color.SpringGreen
                vBas襯底Panel.BackColor = Color.GreenYellow
                vBas按鈕Panel.BackColor = Color.LimeGreen
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"

            Case E0_操作模式.Add跳行新增
                vBas標題Label.Text = "新 增"
                vBas標題Panel.BackColor = Color.SpringGreen
                vBas襯底Panel.BackColor = Color.GreenYellow
                vBas按鈕Panel.BackColor = Color.LimeGreen
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.Edit修改資料
                vBas標題Label.Text = "修 改"
                vBas標題Panel.BackColor = Color.Gold
                vBas襯底Panel.BackColor = Color.Khaki
                vBas按鈕Panel.BackColor = Color.Goldenrod
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.Show顯示
                vBas標題Label.Text = "顯 示"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = False
                vBas取消Button.Text = "關 閉"
            Case E0_操作模式.Read1瀏覽資料
                vBas標題Label.Text = "瀏 覽"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "確 定"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.Read2刪除資料
                vBas標題Label.Text = "是 否 刪 除 ？"
                vBas標題Panel.BackColor = Color.Salmon
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.Salmon
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "確 定"
                vBas取消Button.Text = "取 消"

            Case E0_操作模式.Read3搜尋資料
                vBas標題Label.Text = "瀏 覽"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "修 改"
                vBas取消Button.Text = "取 消"
        End Select
    End Sub

    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Overwrites the title set by SubpSet操作模式, and every mode other than New1新增資料 gets the
        ' "modify" title.
        If m_操作模式 = E0_操作模式.New1新增資料 Then
            vBas標題Label.Text = "< 新增 > 假日日期"
        Else
            vBas標題Label.Text = "< 修改 > 假日日期"
        End If

        m_X33 = CType(m_bs.Current, DC11.X33假日日期)
        ' When the binding source is empty, Position is -1 and the defaults are used: today's
        ' date, an empty name and unchecked.
        If m_bs.Position > -1 Then
            VicDate假日日期.Value = m_X33.假日日期
            VicText假日名稱.Text = m_X33.假日名稱
            vvChk工作日.Checked = m_X33.工作日
        Else
            VicDate假日日期.Value = Mai_現在時間().Date
            VicText假日名稱.Text = ""
            vvChk工作日.Checked = False
        End If
    End Sub

    Private Sub vBas儲存Button_Click(sender As System.Object, e As System.EventArgs) Handles vBas儲存Button.Click
        ' A checked workday forces the name, so the blank-name check below cannot fail in that
        ' case.
        If vvChk工作日.Checked Then
            VicText假日名稱.Text = "工作日"
        End If
        VicText假日名稱.Text = VicText假日名稱.Text.Trim
        If VicText假日名稱.Text.Length = 0 Then
            MsgBox("< 假日名稱 > 請勿空白 ...", MsgBoxStyle.Critical, "禁止操作:")
            ' Setting DialogResult to None keeps the dialog open so the user can correct the name.
            DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Only this mode inserts a new record. Every other mode writes onto the record taken
            ' from the binding source.
            If m_操作模式 = E0_操作模式.New1新增資料 Then
                m_X33 = New DC11.X33假日日期
                m_Dc.X33假日日期.InsertOnSubmit(m_X33)
            End If

            ' The picker's value is nullable, and .Date drops any time part.
            m_X33.假日日期 = VicDate假日日期.Value.Value.Date
            m_X33.假日名稱 = VicText假日名稱.Text
            m_X33.工作日 = vvChk工作日.Checked
            m_Dc.SubmitChanges()
            ' Read after SubmitChanges, so a newly inserted record reports its stored value.
            Ret_序 = m_X33.序
            DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' On failure the error is logged and the form closes, leaving Ret_序 unchanged.
            App錯誤訊息.Write_錯誤訊息(ex)
            Close()
        Finally
            Cursor.Current = Cursors.Default

        End Try
    End Sub

    Private Sub vvChk工作日_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles vvChk工作日.CheckedChanged
        If vvChk工作日.Checked Then
            VicText假日名稱.Text = "工作日"
        End If
        ' Locks the name box while the box is checked, so the forced name cannot be edited.
        VicText假日名稱.Enabled = Not vvChk工作日.Checked
    End Sub
End Class
