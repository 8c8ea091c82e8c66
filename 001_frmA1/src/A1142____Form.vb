' Add or edit dialog for one postal-code row (X32郵遞區號鄉鎮) holding a postal code, a county and a
' township, while the county table (X31郵遞區號縣市) is kept in step with it. The caller passes in the
' mode, the data context, the binding source whose current row seeds the fields, and the limit on
' combined name length. Load copies the current row into the text boxes, and in modify mode it
' remembers the original values. The save button then validates the input, rejects duplicates,
' writes through SubmitChanges and reports the result through DialogResult and Ret_改主索引.
Option Explicit On
Option Strict On

Imports Vic
Imports frm.A1.DC11

Public Class A1142增修郵區Form

    ''' <summary>
    ''' Set by the save handler so the caller can tell whether the postal code itself changed. It is
    ''' True only in modify mode when the new code differs from the original.
    ''' </summary>
    Public Ret_改主索引 As Boolean = False

    Private m_Dc郵區 As DC11系統設定DataContext
    Private m_bs郵遞區號 As BindingSource
    ''' <summary>
    ''' Upper limit on the county length plus the township length, parsed from the constructor's
    ''' string argument.
    ''' </summary>
    Private m_資料長度 As Integer = 0
    ''' <summary>
    ''' Original values, trimmed, captured in Form_Load only in modify mode. The save handler
    ''' compares against them to see what changed and to find the row to replace.
    ''' </summary>
    Private m_old郵區 As String = ""
    Private m_old縣市 As String = ""
    Private m_old鄉鎮 As String = ""

    ''' <summary>
    ''' Overwritten in the constructor by SubpSet操作模式.
    ''' </summary>
    Private m_操作模式 As E0_操作模式 = E0_操作模式.新增

    ''' <summary>
    ''' InitializeComponent must run before SubpSet操作模式 because that method writes to the panels and
    ''' buttons. CInt throws if nn縣市鄉鎮長度 is not numeric text.
    ''' </summary>
    Public Sub New(ee模式 As E0_操作模式, Dc郵區 As DC11系統設定DataContext, bs郵遞區號 As BindingSource, nn縣市鄉鎮長度 As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        SubpSet操作模式(ee模式)
        m_Dc郵區 = Dc郵區
        m_bs郵遞區號 = bs郵遞區號
        m_資料長度 = CInt(nn縣市鄉鎮長度)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Replaces the title set by SubpSet操作模式. Every mode other than 新增 gets the modify caption
        ' here.
        If m_操作模式 = E0_操作模式.新增 Then
            vBas標題Label.Text = "< 新增 > 郵遞區號"
        Else
            vBas標題Label.Text = "< 修改 > 郵遞區號"
        End If
        ' Position is -1 when the binding source has no rows, and then the fields stay blank.
        If m_bs郵遞區號.Position > -1 Then
            Dim r38 As X32郵遞區號鄉鎮 = CType(m_bs郵遞區號.Current, X32郵遞區號鄉鎮)
            VicText市鄉鎮.Text = r38.鄉鎮.Trim
            VicText省縣市.Text = r38.縣市.Trim
            VicText郵遞區號.Text = r38.郵遞區號.Trim
        End If
        If m_操作模式 = E0_操作模式.修改 Then
            m_old郵區 = VicText郵遞區號.Text.Trim
            m_old鄉鎮 = VicText市鄉鎮.Text.Trim
            m_old縣市 = VicText省縣市.Text.Trim
        End If
    End Sub

#Region "畫面處理  操作模式"

    ''' <summary>
    ''' Sets the title, the colours and the button captions for each mode. 無作用 looks the same as 新增,
    ''' and 顯示 hides the save button and relabels cancel as close.
    ''' </summary>
    Private Sub SubpSet操作模式(value As E0_操作模式)
        m_操作模式 = value

        Select Case value
            Case E0_操作模式.新增
                vBas標題Label.Text = "新 增"
                vBas標題Panel.BackColor = Color.SpringGreen
                vBas襯底Panel.BackColor = Color.GreenYellow
                vBas按鈕Panel.BackColor = Color.LimeGreen
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.無作用
                vBas標題Label.Text = "新 增"
                vBas標題Panel.BackColor = Color.SpringGreen
                vBas襯底Panel.BackColor = Color.GreenYellow
                vBas按鈕Panel.BackColor = Color.LimeGreen
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.修改
                vBas標題Label.Text = "修 改"
                vBas標題Panel.BackColor = Color.Gold
                vBas襯底Panel.BackColor = Color.Khaki
                vBas按鈕Panel.BackColor = Color.Goldenrod
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "儲 存"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.顯示
                vBas標題Label.Text = "顯 示"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = False
                vBas取消Button.Text = "關 閉"
            Case E0_操作模式.瀏覽
                vBas標題Label.Text = "瀏 覽"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "確 定"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.刪除
                vBas標題Label.Text = "是 否 刪 除 ？"
                vBas標題Panel.BackColor = Color.Salmon
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.Salmon
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "確 定"
                vBas取消Button.Text = "取 消"
            Case E0_操作模式.刪除瀏覽
                vBas標題Label.Text = "瀏 覽"
                vBas標題Panel.BackColor = Color.SkyBlue
                vBas襯底Panel.BackColor = Color.PowderBlue
                vBas按鈕Panel.BackColor = Color.DeepSkyBlue
                vBas儲存Button.Visible = True
                vBas儲存Button.Text = "修 改"
                vBas取消Button.Text = "取 消"
        End Select
    End Sub

#End Region

    Private Sub vBas儲存Button_Click(sender As Object, e As EventArgs) Handles vBas儲存Button.Click
        ' The trimmed text is written back so that later comparisons with trimmed database columns
        ' and with the trimmed m_old values line up.
        VicText市鄉鎮.Text = VicText市鄉鎮.Text.Trim
        VicText省縣市.Text = VicText省縣市.Text.Trim
        VicText郵遞區號.Text = VicText郵遞區號.Text.Trim
        If String.IsNullOrEmpty(VicText郵遞區號.Text) Then
            MsgBox("< 郵遞區號 > 請勿空白 ...", vbInformation, "提示:")
            ' Resetting DialogResult to None keeps the modal form open so the user can correct the
            ' input.
            DialogResult = Windows.Forms.DialogResult.None
            Return
        ElseIf String.IsNullOrEmpty(VicText省縣市.Text) Then
            MsgBox("< 省縣市 > 請勿空白 ...", vbInformation, "提示:")
            DialogResult = Windows.Forms.DialogResult.None
            Return
        ElseIf VicText省縣市.Text.Length + VicText市鄉鎮.Text.Length > m_資料長度 Then
            MsgBox("縣市 + 鄉鎮  總字數 請勿超過 " & m_資料長度.ToString & " 個字 ...", vbInformation, "提示:")
            DialogResult = Windows.Forms.DialogResult.None
            Return
        End If
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            If m_操作模式 = E0_操作模式.新增 Then
                Ret_改主索引 = False
                '檢查郵遞區號
                Dim q3郵遞區號 As X32郵遞區號鄉鎮 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                         Where r.郵遞區號.Trim = VicText郵遞區號.Text
                                         Select r).FirstOrDefault
                '檢查省縣市 + 鄉鎮
                If q3郵遞區號 IsNot Nothing Then
                    MsgBox("< 郵遞區號 > 請勿重複 !! ...", vbInformation, "提示:")
                    DialogResult = Windows.Forms.DialogResult.None
                    Return
                End If
                ' A county and township pair may appear on only one postal-code row.
                Dim q32_2 As X32郵遞區號鄉鎮 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                         Where r.縣市.Trim = VicText省縣市.Text _
                                         AndAlso r.鄉鎮.Trim = VicText市鄉鎮.Text
                                         Select r).FirstOrDefault
                '檢查省縣市
                If q32_2 IsNot Nothing Then
                    MsgBox("< 省縣市 市鄉鎮 > 請勿重複 !! ...", vbInformation, "提示:")
                    DialogResult = Windows.Forms.DialogResult.None
                    Return
                End If
                ' Makes sure the county exists in X31 before the new X32 row is submitted,
                ' creating and saving it if absent.
                Dim q31 = (From r In m_Dc郵區.X31郵遞區號縣市
                                         Where r.縣市.Trim = VicText省縣市.Text
                                         Select r).FirstOrDefault
                If q31 Is Nothing Then
                    q31 = New X31郵遞區號縣市
                    q31.縣市 = VicText省縣市.Text
                    m_Dc郵區.X31郵遞區號縣市.InsertOnSubmit(q31)
                    m_Dc郵區.SubmitChanges()
                End If

                q3郵遞區號 = New X32郵遞區號鄉鎮
                q3郵遞區號.郵遞區號 = VicText郵遞區號.Text
                q3郵遞區號.鄉鎮 = VicText市鄉鎮.Text
                q3郵遞區號.縣市 = VicText省縣市.Text
                m_Dc郵區.X32郵遞區號鄉鎮.InsertOnSubmit(q3郵遞區號)
                m_Dc郵區.SubmitChanges()

            Else
                ' Any mode other than 新增 takes this branch and is treated as an edit of the row
                ' found by m_old郵區.
                Ret_改主索引 = m_old郵區 <> VicText郵遞區號.Text
                If Ret_改主索引 Then
                    Dim q32郵區 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                             Where r.郵遞區號.Trim = VicText郵遞區號.Text
                                             Select r).FirstOrDefault
                    If q32郵區 IsNot Nothing Then
                        MsgBox("< 郵遞區號 > 請勿重複 !! ...", vbInformation, "提示:")
                        DialogResult = Windows.Forms.DialogResult.None
                        Return
                    End If
                End If
                ' The pair check runs only when the county or the township changed. Otherwise the
                ' query would find the row being edited and reject it.
                If m_old縣市 <> VicText省縣市.Text OrElse m_old鄉鎮 <> VicText市鄉鎮.Text Then
                    Dim q32_2 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                                     Where r.縣市.Trim = VicText省縣市.Text _
                                                     AndAlso r.鄉鎮.Trim = VicText市鄉鎮.Text
                                                     Select r).FirstOrDefault
                    If q32_2 IsNot Nothing Then
                        MsgBox("< 省縣市 市鄉鎮 > 請勿重複 !! ...", vbInformation, "提示:")
                        DialogResult = Windows.Forms.DialogResult.None
                        Return
                    End If
                End If
                ' When the county changed, the new county is added to X31 if missing. If it
                ' already exists, its name is rewritten with the trimmed text.
                If m_old縣市 <> VicText省縣市.Text Then
                    Dim q31 = (From r In m_Dc郵區.X31郵遞區號縣市
                                             Where r.縣市.Trim = VicText省縣市.Text
                                             Select r).FirstOrDefault
                    If q31 Is Nothing Then
                        q31 = New X31郵遞區號縣市
                        q31.縣市 = VicText省縣市.Text
                        m_Dc郵區.X31郵遞區號縣市.InsertOnSubmit(q31)
                    Else
                        q31.縣市 = VicText省縣市.Text
                    End If
                    m_Dc郵區.SubmitChanges()
                End If

                ' Loads the existing row by its original postal code before either replacing it or
                ' editing it in place.
                Dim q3郵遞區號 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                                     Where r.郵遞區號.Trim = m_old郵區).FirstOrDefault
                ' A changed postal code is handled by deleting the old row and inserting a fresh
                ' one with all three values, not by editing the code on the existing row.
                If Ret_改主索引 Then
                    m_Dc郵區.X32郵遞區號鄉鎮.DeleteOnSubmit(q3郵遞區號)
                    m_Dc郵區.SubmitChanges()

                    q3郵遞區號 = New X32郵遞區號鄉鎮
                    q3郵遞區號.郵遞區號 = VicText郵遞區號.Text
                    q3郵遞區號.鄉鎮 = VicText市鄉鎮.Text
                    q3郵遞區號.縣市 = VicText省縣市.Text
                    m_Dc郵區.X32郵遞區號鄉鎮.InsertOnSubmit(q3郵遞區號)
                    m_Dc郵區.SubmitChanges()

                Else
                    q3郵遞區號.鄉鎮 = VicText市鄉鎮.Text
                    q3郵遞區號.縣市 = VicText省縣市.Text
                    m_Dc郵區.SubmitChanges()
                End If

                ' Drops the old county from X31 once no postal-code row still refers to it. For
                ' example, if county A had one township that moved to county B, A is now unused
                ' and is removed. If the county did not change, the edited row still matches, so
                ' nothing is deleted.
                Dim q32 = (From r In m_Dc郵區.X32郵遞區號鄉鎮
                                         Where r.縣市.Trim = m_old縣市).FirstOrDefault
                If q32 Is Nothing Then
                    Dim q31 = (From r In m_Dc郵區.X31郵遞區號縣市
                                             Where r.縣市.Trim = m_old縣市).FirstOrDefault
                    m_Dc郵區.X31郵遞區號縣市.DeleteOnSubmit(q31)
                    m_Dc郵區.SubmitChanges()
                End If


            End If
        Catch ex As Exception
            ' Errors are only logged here, so execution continues to set DialogResult to OK below.
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
        ' Reached after a successful save and also after a logged exception. The validation and
        ' duplicate paths return early and leave the dialog open.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub vBas取消Button_Click(sender As Object, e As EventArgs) Handles vBas取消Button.Click
        ' Closes the dialog with No so the caller can tell a cancel apart from a save.
        DialogResult = Windows.Forms.DialogResult.No
    End Sub

End Class
