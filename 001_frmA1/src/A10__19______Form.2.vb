' Shows who holds an edit lock on a record and waits for that lock to be released. A timer,
' started in the constructor, refreshes the elapsed lock time and queries the lock table for a row
' with the same table name and record number. When none remains, the form closes with an OK
' result; closing it by any means stops the timer.
Option Strict On


Imports Pridania
Imports Pridania.Win32
Imports Pridania.ToolsMsg

'=============================================================================================================================
'=============================================================================================================================
Public Class A10系統19秀出鎖定資料Form
    '=====================================================================================================================
    Private m_dc As DC11系統設定DataContext
    Private m_X99編輯中 As DC11.X99編輯中
    Public Sub New(ByVal ooX99編輯中 As DC11.X99編輯中)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        m_X99編輯中 = ooX99編輯中
        vvTimerA.Enabled = True
    End Sub
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        vvTimerA.Enabled = False
    End Sub
    '=====================================================================================================================
    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Running one tick right away shows the title before the first interval passes, and closes
        ' the form at once if the lock is already gone.
        vvTimerA_Tick(Me, e)
        PridaniaLabel使用電腦.Text = m_X99編輯中.電腦
        PridaniaLabel操作姓名.Text = m_X99編輯中.姓名
        PridaniaLabel操作項目.Text = m_X99編輯中.操作
    End Sub
    Private Sub vvTimerA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvTimerA.Tick
        ' The elapsed time is the current time minus the lock's time; for example, 65.7 seconds is
        ' floored and shown as 65.
        Dim S As TimeSpan = Mai_現在時間.Subtract(m_X99編輯中.時間)

        vBas標題Label.Text = "已鎖定 < " + CLng(Math.Floor(S.TotalSeconds)).ToString + " > 秒 ..."
        '---------------------------------------------------------------------------------------------------
        Dim m_dc As New DC11系統設定DataContext(VFunction.ConnString)
        '-----------------------------------------------------------------------------------------------------
        Using m_dc
            Dim r As New With {.資料表名稱 = m_X99編輯中.資料表名稱, _
                               .資料錄編號 = m_X99編輯中.資料錄編號}

            ' The lock row is looked up by table name and record number only, so the lock counts
            ' as held whoever owns it now.
            Dim A As DC11.X99編輯中 = (From ccc In m_dc.X99編輯中 _
                                       Where ccc.資料表名稱 = r.資料表名稱 _
                                       AndAlso ccc.資料錄編號 = r.資料錄編號 _
                                      ).FirstOrDefault

            If A Is Nothing Then

                ' The timer is stopped before closing so that no further tick queries the database
                ' or calls Close again.
                vvTimerA.Enabled = False
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End Using

    End Sub
    '============================================================================================================================
End Class
'=============================================================================================================================
