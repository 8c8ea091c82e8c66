''' <summary>
''' Dialog for adding or editing one stop-reason row (a number plus a summary text) through a LINQ
''' to SQL data context and a binding source supplied by the caller. The constructor styles the form
''' for the requested mode. Load copies the binding source's current row into the numeric and text
''' controls. The save button validates the input, rejects duplicate numbers, writes the row and
''' submits it. On success the form returns OK and exposes the row's 序 through Ret_序. A failed
''' validation sets DialogResult to None, so the dialog stays open for correction.
''' </summary>
Public Class A1132增修停機原因Form
    ''' <summary>
    ''' Set only after SubmitChanges succeeds, so it stays 0 if nothing was saved.
    ''' </summary>
    Public Ret_序 As Integer = 0
    Dim m_Dc As DC11系統設定DataContext                            'Datacontext ; 存主檔用
    Dim m_bs As BindingSource                                       'BindingSource
    ''' <summary>
    ''' Holds the number the row had when the form opened in 修改 mode, so the duplicate check can
    ''' tell the row itself apart from another row.
    ''' </summary>
    Dim m_old As Integer = 0

    Dim m_操作模式 As Vic.E0_操作模式 = Vic.E0_操作模式.新增 '新增 or 修改

    ''' <summary>
    ''' In Load this takes the binding source's current row. In 新增 mode the save handler replaces it
    ''' with a new row.
    ''' </summary>
    Private m_P06停機原因 As frm.A1.DC11.P06停機原因 '彈性取用欄位


    Public Sub New(ByVal ee模式 As Vic.E0_操作模式, ByVal Dc As DC11系統設定DataContext, ByVal bs As BindingSource)

        ' 設計工具需要此呼叫。
        InitializeComponent()

        '設定操作模式
        SubpSet操作模式(ee模式)


        m_Dc = Dc
        m_bs = bs

    End Sub
    ''' <summary> 操作模式 </summary>
    Private Sub SubpSet操作模式(ByVal value As Vic.E0_操作模式)
        ' Kept so Load and the save handler can branch on the mode.
        m_操作模式 = value
        '原值 : Me.vBas標題Label, Me.vBas標題Panel, Me.vBas襯底Panel, Me.vBas按鈕Panel 底色

        Select Case value

            Case Vic.E0_操作模式.新增
                Me.vBas標題Label.Text = "新 增"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "儲 存"
                Me.vBas取消Button.Text = "取 消"

            Case Vic.E0_操作模式.複製
                '新增 複製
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

            Case Vic.E0_操作模式.顯示
                '檢視
                Me.vBas標題Label.Text = "顯 示"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
                Me.vBas儲存Button.Visible = False
                Me.vBas取消Button.Text = "關 閉"

            Case Vic.E0_操作模式.瀏覽
                '瀏覽資料 For GridView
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
            Case Vic.E0_操作模式.查詢瀏覽
                '瀏覽資料
                Me.vBas標題Label.Text = "瀏 覽"
                Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
                Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
                Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue

                Me.vBas儲存Button.Visible = True
                Me.vBas儲存Button.Text = "修 改"
                Me.vBas取消Button.Text = "取 消"

        End Select

    End Sub
    ''' <summary> Form's Load </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This overwrites the title set by SubpSet操作模式. Every mode other than 新增, including 複製 and
        ' 顯示, shows the 修改 title.
        If m_操作模式 = Vic.E0_操作模式.新增 Then
            vBas標題Label.Text = "< 新增 > 停機原因"
        Else
            vBas標題Label.Text = "< 修改 > 停機原因"
        End If

        m_P06停機原因 = m_bs.Current
        ' Position -1 means the binding source has no current row. The controls then start at
        ' number 1 with an empty summary.
        If m_bs.Position > -1 Then
            Me.VicNumeric停機原因.Value = m_P06停機原因.停機原因
            Me.VicText停機摘要.Text = m_P06停機原因.摘要
        Else
            Me.VicNumeric停機原因.Value = 1
            Me.VicText停機摘要.Text = ""
        End If
        If Me.m_操作模式 = Vic.E0_操作模式.修改 Then
            ' m_old is recorded only here, so in other modes it keeps its initial 0.
            m_old = Me.VicNumeric停機原因.Value
        End If
    End Sub
    ''' <summary> 按儲存鈕 </summary>
    Private Sub vBas儲存Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBas儲存Button.Click
        Dim As停機摘要 As String
        As停機摘要 = Me.VicText停機摘要.Text.Trim

        If As停機摘要.Length = 0 Then
            MsgBox(" < 停機摘要 > 請勿空白 ...", MsgBoxStyle.Critical, "禁止操作:")
            ' Resetting DialogResult to None keeps the dialog from closing after a rejected save.
            Me.DialogResult = System.Windows.Forms.DialogResult.None
            Exit Sub
        Else
            '防止重複
            Dim q = (From r In m_Dc.P06停機原因 Where r.停機原因 = Me.VicNumeric停機原因.Value).FirstOrDefault
            ' 複製 is checked like a new row here. At the save step, though, only 新增 creates a row,
            ' so every other mode writes into the row taken from the binding source.
            If m_操作模式 = Vic.E0_操作模式.新增 OrElse m_操作模式 = Vic.E0_操作模式.複製 Then
                If q IsNot Nothing Then
                    MsgBox(" < 停機原因 > 請勿重複 ...", MsgBoxStyle.Critical, "禁止操作:")
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If
            Else
                '修改
                If q IsNot Nothing Then
                    ' A match is allowed only if the number is unchanged. For example, a row
                    ' opened as 5 and saved as 5 matches itself and passes. Changing it to 7 when
                    ' 7 already exists is rejected.
                    If Me.VicNumeric停機原因.Value <> Me.m_old Then
                        MsgBox(" < 停機原因 > 請勿重複 ...", MsgBoxStyle.Critical, "禁止操作:")
                        Me.DialogResult = System.Windows.Forms.DialogResult.None
                        Exit Sub
                    End If
                End If
            End If
        End If

        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            If m_操作模式 = Vic.E0_操作模式.新增 Then
                m_P06停機原因 = New DC11.P06停機原因
                ' InsertOnSubmit only queues the row; it reaches the database at SubmitChanges.
                m_Dc.P06停機原因.InsertOnSubmit(m_P06停機原因)
            End If


            m_P06停機原因.停機原因 = Me.VicNumeric停機原因.Value
            ' The untrimmed text is stored, although the emptiness check used the trimmed value.
            m_P06停機原因.摘要 = Me.VicText停機摘要.Text

            m_Dc.SubmitChanges()
            ' 序 is read after the submit, so any value the database assigns on insert is picked
            ' up.
            Me.Ret_序 = m_P06停機原因.序

            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' On failure the error is logged and the form closes without OK, leaving Ret_序
            ' unchanged.
            App錯誤訊息.Write_錯誤訊息(ex)
            Me.Close()
        Finally
            ' Restores the cursor whether the save succeeded or failed.
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

End Class
