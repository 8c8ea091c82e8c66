' Main window of a file-sending client. The user browses local folders in a drive tree and file
' list, picks a file, fills in an order dialog, and the file is queued and sent by FTP through
' WebClient. Load builds the SQL connection string. Shown checks the network, logs in through
' Lib_傳檔 and loads the price and processing tiers. Each queued row's 指標 column indexes the OT傳檔
' record built at the same moment in mLst_OT傳檔, and mD3_Position lets only one upload run at a
' time. A timer starts the next 待傳 row after a few idle ticks, and a finished upload marks its row
' 成功, inserts its OT傳檔 record and may move the local file.
Option Strict OFF

Imports OK
Imports OK.A22價目
Imports OK.A3訂單
Imports Vic
Imports Vic.DataV
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq

Public Class A11華山主程式Form
  Inherits frm最底層傳檔

  ''' <summary>
  ''' Both flags are only stored here and are read later. Form_Load picks the database catalog from
  ''' m_Is崇源, and every caption chooses simplified or traditional text from T_是否_開啟簡体字.
  ''' </summary>
  Public Sub New(ByVal Iss簡體版 As Boolean, ByVal Iss崇源 As Boolean)
    MyBase.New()
    '此為 Windows 表單設計工具的必要呼叫。
    InitializeComponent()
    T_是否_開啟簡体字 = Iss簡體版
    m_Is崇源 = Iss崇源
  End Sub

#Region " 變數定義 "
  Private Const C_軟體版本 As String = "20150131"

  ''' <summary>
  ''' Queue shown in vvDgvA. Positions in m_bs佇列 are what mD3_Position holds while a file is being
  ''' sent.
  ''' </summary>
  Private m_ds傳檔佇列 As New vvDataSet傳檔佇列
  Private m_bs佇列 As New BindingSource(m_ds傳檔佇列, m_ds傳檔佇列.傳檔佇列.ToString)

  ''' <summary>
  ''' Each WebClient created for an upload is appended here and kept for the form's lifetime.
  ''' m_NowWebClient is the latest one, and it is cancelled if the user closes the form during an
  ''' upload.
  ''' </summary>
  Private m_LstWebClient As List(Of System.Net.WebClient) = New List(Of System.Net.WebClient)
  Private m_NowWebClient As System.Net.WebClient

  ''' <summary>
  ''' Folder history for VicCombo目前位置. It is read from T_操作位置檔 at load and rewritten from the combo
  ''' items on closing.
  ''' </summary>
  Private m_ds操作位置 As New vvDataSet操作位置
  Private m_bs位置 As New BindingSource(m_ds操作位置, m_ds操作位置.操作位置.ToString)

  Private m_ds最新消息 As New vvDataSet最新消息
  Private m_bs消息 As New BindingSource(m_ds最新消息, m_ds最新消息.最新消息.ToString)

  ''' <summary>
  ''' Both tiers stay Nothing until Form_Shown succeeds. subp準備下單 passes them to the rename dialog.
  ''' </summary>
  Private m_ds私版 As A22價目.合版DataTier
  Private m_ds加工 As A22價目.加工DataTier

  Private m_Dc傳檔 As DC傳檔DataContext

#End Region


#Region "  設定傳檔格式所需變數  "

  Private m_Is崇源 As Boolean = False

'=== 總傳檔 ===
  'A1_本地全名
  'A2_遠端檔名

  'B1_帳號
  'B2_密碼

  'C1_FTP
  'C2_PORT
  'C3_資料夾

'=== 變數輔助 ===
  'Cx_遠端全名

'=== 固定變數 ===
  'D1_Uri
  'D2_計時開始
  'D3_Position
  'D4_傳檔中

'=== 計時 單位為 秒數 ===
  'P1_經過秒數
  'P2_剩餘秒數


'=== 傳送檔案的大小單位為 BYTES ===
  'Q1_大小Bytes
  'Q2_已傳Bytes
  'Q3_剩餘Bytes
  'Q4_已傳Percent
  'Q5_每秒KBytes

'=========================
  Private mA1_本地全名 As String = "d:\test\test.txt"
  ''' <summary>
  ''' Sample defaults only. subp啟動上傳 overwrites A1, A2, B1, B2 and C1 from the queue row and login
  ''' globals before each upload, while C2 and C3 keep these initial values.
  ''' </summary>
  Private mA2_遠端檔名 As String = "範例客戶-樣品(代寄)-J-1V500.cdr"

  Private mB1_帳號 As String = "AAA"
  Private mB2_密碼 As String = "BBB"

  Private mC1_FTP As String = "ftp://files.example"
  Private mC2_PORT As String = "21"
  Private mC3_資料夾 As String = ""

  Private mCx_遠端全名 As String = ""

  Private mD1_Uri As Uri = Nothing
  Private mD2_計時開始 As DateTime = Mai_現在時間()
  ''' <summary>
  ''' -1 means no upload is active; otherwise it is the m_bs佇列 index being sent. subp啟動上傳 refuses to
  ''' start while it is above -1, so it acts as the single-upload lock.
  ''' </summary>
  Private mD3_Position As Int32 = -1
  ''' <summary>
  ''' True from the moment UploadFileAsync is called until completion or the first 100 percent
  ''' progress event. FormClosing asks before cancelling while it is set.
  ''' </summary>
  Private mD4_傳檔中 As Boolean = False

  Private mP1_經過秒數 As Int64 = 0
  Private mP2_剩餘秒數 As Int64 = 0
  ''' <summary>
  ''' Counts timer ticks without progress. It is reset when an upload starts and on every progress
  ''' event below 100 percent, and the timer starts the next upload once it exceeds mP4_界線秒數.
  ''' </summary>
  Private mP3_閒置秒數 As Int64 = 0
  Private mP4_界線秒數 As Int64 = 3

  Private mQ1_大小Bytes As Int64 = 0
  Private mQ2_已傳Bytes As Int64 = 0
  Private mQ3_剩餘Bytes As Int64 = 0
  Private mQ4_已傳Percent As Int32 = 0
  Private mQ5_每秒KBytes As Int64 = 0

  ''' <summary>
  ''' Record list and counter grow together. mLst_Point starts at -1 and is incremented only when a
  ''' file is accepted, so the 指標 stored in the queue row equals the index of the OT傳檔 appended in
  ''' the same call (first file: 0).
  ''' </summary>
  Private mLst_OT傳檔 As List(Of OT傳檔) = New List(Of OT傳檔)
  Private mLst_Point As Int32 = -1

#End Region


#Region "    *** 表單載入與關閉 ***     "
  Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' A "No" answer sets e.Cancel and returns before anything is saved. A "Yes" cancels the
    ' running WebClient and lets closing continue.
    If mD4_傳檔中 Then
      Dim ss說明 As String = " 傳檔中 ... 是否 < 中斷 > ?"
      If T_是否_開啟簡体字 Then ss說明 = " 传档中 ... 是否 < 中断 > ?"
      If MsgBox(ss說明, MsgBoxStyle.YesNo, "提示:") = MsgBoxResult.Yes Then
        If m_NowWebClient IsNot Nothing Then m_NowWebClient.CancelAsync()
      Else
        e.Cancel = True
        Exit Sub
      End If
    End If

    ' The timer is stopped first, so no new upload can start while the form is closing.
    vvTimerA.Stop()
    Try
      Me.Cursor = Cursors.WaitCursor

      My.Settings.Save()

      With VicCombo目前位置
        If .Items.Count > 0 Then
          ' Clearing first makes the XML hold exactly the combo's current list rather than the
          ' loaded rows plus duplicates. When the combo is empty, the file on disk is left
          ' untouched.
          m_ds操作位置.操作位置.Clear()
          For i1 As Int32 = 0 To .Items.Count - 1
            m_ds操作位置.操作位置.Add操作位置Row(.Items(i1))
          Next
          m_ds操作位置.WriteXml(T_操作位置檔)
        End If
      End With

    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
      Else
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
      End If
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub


  Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Cursor = Cursors.WaitCursor
    ' vIs暫停動作 stays True for the whole load, so combo changes made during setup do not navigate
    ' the tree.
    vIs暫停動作 = True
    TOP_資料庫伺服器 = My.Settings.vv資料庫伺服器
    ' The database catalog depends on the constructor flag.
    TOP_資料庫名稱 = If(m_Is崇源, "崇源彩印", "華山彩印")

    TOP_資料庫LoginName = "Sender"
    TOP_資料庫PassWord = "<DB_PASSWORD>"
    T_是否_計算加工費 = True
    T_是否_秀出網址 = False
    TOP_軟體版本 = C_軟體版本

    TOP_ConnectionBuilder = New VConnStringBuilder()
    TOP_ConnectionBuilder.DataSource = TOP_資料庫伺服器
    TOP_ConnectionBuilder.InitialCatalog = TOP_資料庫名稱
    TOP_ConnectionBuilder.UserID = TOP_資料庫LoginName
    TOP_ConnectionBuilder.Password = TOP_資料庫PassWord
    TOP_ConnectionBuilder.ConnectionMode = Vic.DataV.E_登入驗證模式.SQL_Server登入

    ' ConnString is shared by m_Dc傳檔 here and by the DC訂單DataContext opened when an upload
    ' finishes.
    ConnString = TOP_ConnectionBuilder.ConnectionString
    m_Dc傳檔 = New DC傳檔DataContext(ConnString)


    ' The timer runs from load onward. Its calls to subp啟動上傳 find nothing to send until a row with
    ' status 待傳 exists.
    vvTimerA.Start()

    vvListFile.AllowDrop = True
    vvDgvA.AllowDrop = True

    vvLabel時間UP.Text = "00:00:00"
    vvLabel速率UP.Text = "0 KB/秒"

    ' The tree must be built before subp讀取預設資料夾位置, because that method navigates to the saved
    ' folder by walking tree nodes.
    subScanDiskAll()

    VicLabel目前檔案.Text = String.Empty
    subp取得簡稱後修飾畫面()
    subp讀取預設資料夾位置()

    With vvDgvA
      .vSetDataSource(m_bs佇列, False)
      .vSetColumn(0, E_傳檔欄位.本地檔名.ToString, -1)
      .vSetColumn(1, E_傳檔欄位.遠端檔名.ToString, -1)
      .vSetColumn(2, E_傳檔欄位.檔案大小.ToString, 120)
      .vSetColumn(3, E_傳檔欄位.狀態.ToString, 80)
      .Columns(E_傳檔欄位.檔案大小.ToString).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
    End With
    ' mD3_Position holds a position in m_bs佇列 from start to finish of an upload, so the queue
    ' order shown must not change in between.
    Rep_A1VB.Dgv_關閉排序(vvDgvA)

    ' Captions are applied after the grid columns exist, because subp轉簡字Form sets column headers
    ' by column name.
    subp轉簡字Form()
    vIs暫停動作 = False
    Me.Cursor = Cursors.Default
  End Sub


  Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    ' Without a reply from the configured test address, the form closes before any login attempt.
    If Not My.Computer.Network.Ping(My.Settings.vv連線測試位址) Then
      If T_是否_開啟簡体字 Then
        MsgBox("请先連上網 , 谢谢 !!", MsgBoxStyle.OkOnly, "禁止操作:")
      Else
        MsgBox("請先連上網 , 謝謝 !!", MsgBoxStyle.OkOnly, "禁止操作:")
      End If
      Me.Close()
      Exit Sub
    End If

    Dim BL允許登入 As Boolean = False
    ' Login is tried once with the saved settings. After the settings dialog it is tried once
    ' more, and if both fail the method returns without loading the tiers and the form stays open.
    If Lib_傳檔.Sub_取得_傳檔簡稱(m_Dc傳檔, My.Settings.vv客戶代號, My.Settings.vv登入密碼) Then
      BL允許登入 = True
    Else
      Dim S01設定參數Form1 As New S01設定參數Form
      S01設定參數Form1.ShowDialog()
      If Lib_傳檔.Sub_取得_傳檔簡稱(m_Dc傳檔, My.Settings.vv客戶代號, My.Settings.vv登入密碼) Then BL允許登入 = True
    End If

    ' Runs whether or not login succeeded, so the greeting and balance reflect the current login
    ' state.
    subp取得簡稱後修飾畫面()

    If Not BL允許登入 Then Return

    Dim 載入中Form As New A10系統14顯示等待狀態Form
    If T_是否_開啟簡体字 Then
      載入中Form.Show("载入中 请稍后 ...")
    Else
      載入中Form.Show("載入中 請稍候 ...")
    End If
    Try
      Cursor.Current = Cursors.WaitCursor
      ' Form_Starting loads system settings and currency. If it returns False, the tiers are not
      ' built and the form closes.
      If Form_Starting() Then
        m_ds私版 = New A22價目.合版DataTier(TOP_ConnectionBuilder)
        With m_ds私版
          .EmptyItemVisible = True
          .FillBy大圖發佈L(False)
          .BindingSource分類(E_分類.發佈).Filter = "大圖 = 0"
          ' Moving to 1 and back to 0 forces a real position change, so anything bound to the
          ' current item refreshes even if 0 was already current.
          .BindingSource分類(E_分類.發佈).Position = 1
          .BindingSource分類(E_分類.發佈).Position = 0
        End With

        m_ds加工 = New A22價目.加工DataTier(TOP_ConnectionBuilder)
        m_ds加工.FillAll()

        ' Checking this radio runs vvRdioG1自備圖案_CheckedChanged, which enables the file explorer
        ' panel and clears the chosen file.
        vvRdioG1自備圖案.Checked = True

        vIs完成Shown = True

      Else
        Me.Close()
      End If
    Catch ex As Exception
      App錯誤訊息.Write_錯誤訊息(ex)
      Me.Close()
    Finally
      載入中Form.Close()
      Cursor.Current = Cursors.Default
    End Try

  End Sub

  Private Sub subp取得簡稱後修飾畫面()
    ' Balance labels are hidden when T_不秀金額 is set, and the greeting uses T_客戶簡稱 filled in by the
    ' last login.
    vvTLabel餘額1.Visible = Not T_不秀金額
    vvTLabel餘額2.Visible = Not T_不秀金額
    vvTLabel客戶.Text = T_客戶簡稱 & " 您好.."
    Lib_傳檔.Sub_客戶目前餘額(vvTLabel餘額1, vvTLabel餘額2)
  End Sub

  Private Sub vvTimerA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvTimerA.Tick
    ' With mP4_界線秒數 = 3, the call first happens on the fourth idle tick. The counter is not reset
    ' when nothing is found, so the call then repeats on every tick until an upload starts.
    mP3_閒置秒數 += 1
    If mP3_閒置秒數 > mP4_界線秒數 Then subp啟動上傳(IIf(T_是否_開啟簡体字, "待传", "待傳"))
  End Sub

#End Region

  Private Sub subp轉簡字Form()
    ' Only the window title differs between the two flag values. All other captions depend only on
    ' the simplified-text flag.
    If m_Is崇源 Then
      Me.Text = IIf(T_是否_開啟簡体字, "华广彩印 传档系统", "華廣彩印 傳檔系統") & "   版本: " & TOP_軟體版本
    Else
      Me.Text = IIf(T_是否_開啟簡体字, "华山彩印 传档系统", "華山彩印 傳檔系統") & "   版本: " & TOP_軟體版本
    End If
    T_公版圖字樣 = IIf(T_是否_開啟簡体字, "公版图案", "華山圖案")


    ' In traditional mode the enum name itself is shown. This runs during Load, before
    ' Form_Starting copies the system currency into Rep_SYTAREX.TOP_合版幣別, so it reads whatever
    ' value that field holds then.
    Select Case Rep_SYTAREX.TOP_合版幣別
      Case frm.A1.E0_幣別.人民幣 : T_合版幣別 = IIf(T_是否_開啟簡体字, "人民币", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.日幣 : T_合版幣別 = IIf(T_是否_開啟簡体字, "日圆", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.台幣 : T_合版幣別 = IIf(T_是否_開啟簡体字, "台币", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.美元 : T_合版幣別 = IIf(T_是否_開啟簡体字, "美金", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.英鎊 : T_合版幣別 = IIf(T_是否_開啟簡体字, "英镑", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.港幣 : T_合版幣別 = IIf(T_是否_開啟簡体字, "港币", Rep_SYTAREX.TOP_合版幣別.ToString)
      Case frm.A1.E0_幣別.歐元 : T_合版幣別 = IIf(T_是否_開啟簡体字, "欧元", Rep_SYTAREX.TOP_合版幣別.ToString)
    End Select

    vvToolTip.SetToolTip(vvTreeDisk, IIf(T_是否_開啟簡体字, "按右键: 功能表", "按右鍵: 功能表"))
    更名傳檔ToolStripMenuItem.Text = IIf(T_是否_開啟簡体字, "确认档案", "確認檔案")

    vbtn確認檔案.Text = IIf(T_是否_開啟簡体字, "确认档案", "確認檔案")
    vbtn傳檔記錄.Text = IIf(T_是否_開啟簡体字, "传档纪录", "傳檔記錄")
    vbtn出貨記錄.Text = IIf(T_是否_開啟簡体字, "出货记录", "出貨記錄")
    vbtn設定參數.Text = IIf(T_是否_開啟簡体字, "设定", "設定")
    vvTLabel餘額1.Text = IIf(T_是否_開啟簡体字, "余额:", "餘額:")

    vvTLabel客戶.Text = IIf(T_是否_開啟簡体字, "参数 未设定..", "參數 未設定..")
    vbtn離開.Text = IIf(T_是否_開啟簡体字, "离开", "離開")

    vvRdioG1自備圖案.Text = IIf(T_是否_開啟簡体字, "传送图案", "傳送圖檔")
    vvRdioG3採購成品.Text = IIf(T_是否_開啟簡体字, "采购成品", "採購成品")

    vvBtn桌面.Text = IIf(T_是否_開啟簡体字, "桌面", "桌面")
    vvBtn我的文件夾.Text = IIf(T_是否_開啟簡体字, "我的文件夹", "我的文件夾")

    VicLabel目前檔案.vv標題文字 = IIf(T_是否_開啟簡体字, "文件:", "檔案:")
    VicCombo目前位置.vv標題文字 = IIf(T_是否_開啟簡体字, "位置:", "位置:")

    vBtn全部展開.Text = IIf(T_是否_開啟簡体字, "展开", "展開")
    vBtn上一層.Text = IIf(T_是否_開啟簡体字, "上一层", "上一層")


    ColumnHeader1.Text = IIf(T_是否_開啟簡体字, "档名", "檔名")
    ColumnHeader2.Text = IIf(T_是否_開啟簡体字, "档案大小", "檔案大小")
    ColumnHeader3.Text = IIf(T_是否_開啟簡体字, "日期", "日期")

    vvDgvA.Columns(E_傳檔欄位.本地檔名.ToString).HeaderText = IIf(T_是否_開啟簡体字, "本地档名", "本地檔名")
    vvDgvA.Columns(E_傳檔欄位.遠端檔名.ToString).HeaderText = IIf(T_是否_開啟簡体字, "远端档名", "遠端檔名")
    vvDgvA.Columns(E_傳檔欄位.檔案大小.ToString).HeaderText = IIf(T_是否_開啟簡体字, "档案大小", "檔案大小")
    vvDgvA.Columns(E_傳檔欄位.狀態.ToString).HeaderText = IIf(T_是否_開啟簡体字, "状态", "狀態")
  End Sub

#Region "  各種按鈕 "
  Private Sub vbtn傳檔記錄_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn傳檔記錄.Click
    ' Record viewers open only after a login short name is available (see subp審核傳檔簡稱).
    If Not subp審核傳檔簡稱() Then Exit Sub

    Dim S03傳檔記錄Form1 As New S03傳檔記錄Form
    S03傳檔記錄Form1.ShowDialog()
  End Sub

  Private Sub vbtn出貨記錄_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn出貨記錄.Click
    If Not subp審核傳檔簡稱() Then Exit Sub

    Dim S02出貨記錄Form1 As New S02出貨記錄Form
    S02出貨記錄Form1.ShowDialog()
  End Sub

  Private Sub vbtn設定參數_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn設定參數.Click
    Dim S01設定參數Form1 As New S01設定參數Form
    S01設定參數Form1.ShowDialog()
    ' Login is retried after any settings change, and the labels are refreshed whatever the
    ' result.
    Lib_傳檔.Sub_取得_傳檔簡稱(m_Dc傳檔, My.Settings.vv客戶代號, My.Settings.vv登入密碼)
    subp取得簡稱後修飾畫面()
  End Sub

  Private Function Form_Starting() As Boolean
    Dim is成功 As Boolean = False
    Dim ss伺服器 As String = TOP_ConnectionBuilder.DataSource

    Try
      ' Loads every system setting, then copies the currency codes and shared-design URL into
      ' Rep_SYTAREX. Any exception leaves is成功 False, so the caller gets False after both
      ' messages.
      Mai_取得啟動秒差()

      SYS_系統設定.SYS.Get_ValueAll()

      Rep_SYTAREX.TOP_合版幣別 = SYS_系統設定.SYS.參數A_E2合版幣別
      Rep_SYTAREX.TOP_決算幣別 = SYS_系統設定.SYS.參數A_E1決算幣別
      Rep_SYTAREX.TOP_公版URL = SYS_系統設定.SYS.參數A_I3公版URL

      is成功 = True

    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message & vbCrLf & vbCrLf & " 启动失敗 ...", MsgBoxStyle.Exclamation)
      Else
        MsgBox(ex.Message & vbCrLf & vbCrLf & " 啟動失敗 ...", MsgBoxStyle.Exclamation)
      End If
      Me.Close()
    Finally
      Me.Refresh()
    End Try

    If Not is成功 Then
      If T_是否_開啟簡体字 Then
        MsgBox("服务器 连线失败 ...", MsgBoxStyle.Critical, "禁止操作:")
      Else
        MsgBox("伺服器 連線失敗 ...", MsgBoxStyle.Critical, "禁止操作:")
      End If
    End If

    Return is成功
  End Function


  Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
    Me.Close()
  End Sub

#End Region

#Region "   *** 顯示目前磁碟總數  TreeView ***   -=-"

  Private Sub subScanDiskAll()
    Me.Cursor = Cursors.WaitCursor
    ' Rebuilds the tree from scratch. Desktop is always Nodes(0) and My Documents Nodes(1), which
    ' the two shortcut buttons rely on, and each node's Tag holds the full path it stands for.
    vvTreeDisk.Nodes.Clear()
    vvListFile.Items.Clear()

    Dim DISKS() As System.IO.DriveInfo = System.IO.DriveInfo.GetDrives()
    Dim mName As String
    Dim tn As TreeNode

    tn = New TreeNode("桌面")
    With tn
      .Tag = My.Computer.FileSystem.SpecialDirectories.Desktop
      .ImageIndex = 4
      .SelectedImageIndex = 4
    End With
    vvTreeDisk.Nodes.Add(tn)
    tn = Nothing

    tn = New TreeNode("我的文件夾")
    With tn
      .Tag = My.Computer.FileSystem.SpecialDirectories.MyDocuments
      .ImageIndex = 4
      .SelectedImageIndex = 4
    End With
    vvTreeDisk.Nodes.Add(tn)
    tn = Nothing

    ' Drives for which GetNameAndType returns empty (unlisted types, and removable A: or B:) get
    ' no node. Only drives that are ready get their first folder level filled now.
    For Each DISK As System.IO.DriveInfo In DISKS
      mName = GetNameAndType(DISK)
      If Not String.IsNullOrEmpty(mName) Then
        tn = New TreeNode(mName)
        tn.Tag = DISK.Name
        tn.ImageIndex = GetDriveIndex(DISK)
        tn.SelectedImageIndex = tn.ImageIndex
        vvTreeDisk.Nodes.Add(tn)
        If DISK.IsReady Then AddSubNodes(tn, DISK.Name)
      End If
    Next
    Me.Cursor = Cursors.Default
  End Sub
  '2. 建立子節點
  Private Sub AddSubNodes(ByVal node As TreeNode, ByVal dirName As String)
    ' Adds one level of child folders under node. A child whose text already equals the folder
    ' name is skipped, so selecting a node again does not duplicate children, and System or Hidden
    ' folders are left out. An access-denied error silently leaves the level partly filled; any
    ' other error is shown in a message box.
    Try
      For Each subDir As String In System.IO.Directory.GetDirectories(dirName)
        Dim Is已有相同子目錄 As Boolean = False

        For Each itemA As TreeNode In node.Nodes
          ' Compares the last path segment only, e.g. "C:\Data\Art" gives "Art".
          If itemA.Text = subDir.Substring(subDir.LastIndexOf("\") + 1) Then
            Is已有相同子目錄 = True
            Exit For
          End If
        Next

        If Not Is已有相同子目錄 AndAlso subIsOkDisp(subDir) Then
          Dim tempNode As TreeNode
          tempNode = node.Nodes.Add(subDir.Substring(subDir.LastIndexOf("\") + 1))
          tempNode.ImageIndex = 4
          tempNode.SelectedImageIndex = 4
          tempNode.Tag = subDir
        End If
      Next subDir
    Catch ew As UnauthorizedAccessException
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub vvTreeDisk_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles vvTreeDisk.AfterSelect
    Dim Is可以啟用 As Boolean = True
    ' Only top-level nodes are checked for readiness. A not-ready drive gets its children and the
    ' file list cleared instead of being expanded.
    If e.Node.Parent Is Nothing Then
      Is可以啟用 = subDiskIsRead(e.Node.Tag.ToString)
    End If

    If Is可以啟用 Then
      ' Children are loaded lazily, one level each time a node is selected, then the file list is
      ' filled for that folder.
      AddSubNodes(e.Node, e.Node.Tag.ToString)
      FillList_Node(e.Node)
      e.Node.Expand()
    Else
      e.Node.Nodes.Clear()
      vvListFile.Items.Clear()
    End If
  End Sub

  Private Function subDiskIsRead(ByVal ssName As String) As Boolean
    Dim is可讀取 As Boolean = False

    ' Desktop and My Documents count as readable. A drive root counts as readable only if its
    ' DriveInfo name matches and IsReady is True, and any other name gives False.
    If ssName = My.Computer.FileSystem.SpecialDirectories.Desktop OrElse
       ssName = My.Computer.FileSystem.SpecialDirectories.MyDocuments Then
      is可讀取 = True
    Else
      Dim DISKS() As System.IO.DriveInfo = System.IO.DriveInfo.GetDrives()
      For Each DISK As System.IO.DriveInfo In DISKS
        If DISK.Name = ssName Then
          is可讀取 = DISK.IsReady
          Exit For
        End If
      Next
    End If
    Return is可讀取
  End Function

  Private Function subIsOkDisp(ByVal ssPathOrFile As String) As Boolean
    ' Returns True unless the path has the System or Hidden attribute. The If yields 0 or 1, which
    ' becomes False or True on return under Option Strict Off.
    Dim is顯示 As Boolean = False
    Dim is隱藏1 As Boolean = (System.IO.File.GetAttributes(ssPathOrFile) And System.IO.FileAttributes.System) = System.IO.FileAttributes.System
    Dim is隱藏2 As Boolean = (System.IO.File.GetAttributes(ssPathOrFile) And System.IO.FileAttributes.Hidden) = System.IO.FileAttributes.Hidden
    is顯示 = If(is隱藏1 OrElse is隱藏2, 0, 1)
    Return is顯示
  End Function

  Private Sub FillList_Node(ByVal tn As TreeNode)
    ' Lists visible files of the node's folder and records the node as current. The combo text is
    ' set with vIs暫停動作 raised so the change does not navigate the tree again.
    vvListFile.Items.Clear()

    vIs暫停動作 = True
    m_CurrentNodeUP = tn
    VicCombo目前位置.Text = tn.Tag.ToString
    vIs暫停動作 = False

    Dim mItem As ListViewItem
    Dim mFile As String
    Dim mSize As Int64
    For Each mFile In System.IO.Directory.GetFiles(tn.Tag.ToString)
      If subIsOkDisp(mFile) Then
        Dim Br1 As System.IO.FileInfo = New System.IO.FileInfo(mFile)
        mSize = Br1.Length
        ' Sizes of 1 to 1023 bytes show as 1 KB, 0 stays 0, and larger sizes are divided by 1024
        ' and rounded on storing into Int64. Example: 5,000,000 bytes gives 4882.8, shown as
        ' "4,883 KB".
        If mSize > 0 And mSize < 1024 Then
          mSize = 1
        ElseIf mSize > 1000 Then
          mSize = mSize / 1024
        End If

        mItem = New ListViewItem
        mItem.Text = System.IO.Path.GetFileName(mFile)

        mItem.SubItems.Add(String.Format("{0:N0} KB", mSize))
        mItem.SubItems.Add(System.IO.File.GetLastWriteTime(mFile).ToString("yyyy/MM/dd HH:mm"))
        vvListFile.Items.Add(mItem)
      End If
    Next
  End Sub

  Private m_CurrentNodeUP As TreeNode
  Private Sub vvListFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvListFile.Click
    ' Builds the selected file's full path from the current node's Tag. This needs FillList_Node
    ' to have set m_CurrentNodeUP first.
    VicLabel目前檔案.Text = My.Computer.FileSystem.CombinePath(m_CurrentNodeUP.Tag.ToString, vvListFile.FocusedItem.Text)
  End Sub

  '1. 現有磁碟總數
  Private Function GetNameAndType(ByVal d As System.IO.DriveInfo) As String
    Dim sResult As String = String.Empty
    Dim sType As String = String.Empty
    Dim sVolName As String = String.Empty
    ' sDrive is the first two characters in upper case, so a root like "C:\" gives "C:".
    Dim sDrive As String = Strings.Left(d.Name, 2).ToUpper ' a mount point such as "/" is shorter than "C:"
    Select Case d.DriveType
      Case System.IO.DriveType.Removable
        ' Plain string comparison: "E:" > "B:" is True, while "A:" and "B:" are not, so
        ' floppy-style letters get no type and no node.
        If sDrive > "B:" Then
          sType = "卸除式"
          If d.IsReady Then sVolName = d.VolumeLabel Else sVolName = IIf(T_是否_開啟簡体字, "未就绪", "未就緒")
        End If
      Case System.IO.DriveType.CDRom
        sType = IIf(T_是否_開啟簡体字, "光盘", "光碟")
        If d.IsReady Then sVolName = d.VolumeLabel Else sVolName = IIf(T_是否_開啟簡体字, "未就绪", "未就緒")
      Case System.IO.DriveType.Fixed
        sType = IIf(T_是否_開啟簡体字, "本机", "本機")
        If d.IsReady Then sVolName = d.VolumeLabel Else sVolName = IIf(T_是否_開啟簡体字, "未就绪", "未就緒")
      Case System.IO.DriveType.Network
        sType = IIf(T_是否_開啟簡体字, "网络", "網路")
        If d.IsReady Then sVolName = d.VolumeLabel Else sVolName = IIf(T_是否_開啟簡体字, "未就绪", "未就緒")
    End Select

    ' Produces captions such as "C:(本機 Label)". A not-ready drive shows the not-ready text in
    ' place of its label.
    If Not String.IsNullOrEmpty(sType) Then sResult = String.Format("{0}({1} {2})", sDrive, sType, sVolName)
    Return sResult
  End Function

  Private Function GetDriveIndex(ByVal d As System.IO.DriveInfo) As Int32
    Dim iIndex As Int32
    ' Image list index per drive type. Folders use index 4, and 5 is only a fallback.
    Select Case d.DriveType
      Case System.IO.DriveType.Removable
        iIndex = 0  '卸除式
      Case System.IO.DriveType.CDRom
        iIndex = 1  '光碟
      Case System.IO.DriveType.Fixed
        iIndex = 2  '本機
      Case System.IO.DriveType.Network
        iIndex = 3  '網路資料碟
      Case Else
        iIndex = 5
    End Select

    Return iIndex
  End Function

#End Region

#Region "  treeDisk 按鈕  "

  Private Sub vBtn全部展開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBtn全部展開.Click
    ' The current state is read from the button text itself. "收合" is the same in both scripts, so
    ' any text other than the expand caption means collapse.
    If vBtn全部展開.Text = IIf(T_是否_開啟簡体字, "展开", "展開") Then
      vBtn全部展開.Text = "收合"
      vvTreeDisk.ExpandAll()
    Else
      vBtn全部展開.Text = IIf(T_是否_開啟簡体字, "展开", "展開")
      vvTreeDisk.CollapseAll()
    End If
  End Sub

  Private Sub vBtn上一層_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBtn上一層.Click
    ' Beeps at the top level. Otherwise, selecting the parent raises AfterSelect, which refills
    ' the file list for it.
    If m_CurrentNodeUP Is Nothing OrElse m_CurrentNodeUP.Parent Is Nothing Then
      Console.Beep()
      Exit Sub
    End If
    m_CurrentNodeUP = m_CurrentNodeUP.Parent

    vvTreeDisk.SelectedNode = m_CurrentNodeUP
  End Sub


#End Region

#Region "  選位置  "

  Private Sub VicCombo目前位置_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VicCombo目前位置.SelectedIndexChanged
    ' Ignored while vIs暫停動作 is raised, i.e. during Load and while FillList_Node writes the combo
    ' text.
    If vIs暫停動作 Then Exit Sub
    sub瞄準位置(VicCombo目前位置.Text)
  End Sub

  Private Sub sub瞄準位置(ByVal ssPath As String)
    ' Walks the path one segment at a time. Each node whose text starts with the segment is
    ' selected, and that selection raises AfterSelect, which loads its children before the next
    ' segment is searched. Example: "C:\Data\Art" matches the root "C:(…)", then "Data", then
    ' "Art"; a segment with no match is skipped and the search stays at the same node.
    Dim aa As String() = ssPath.Split("\"c)
    Dim sName As String

    m_CurrentNodeUP = Nothing

    For i1 As Int32 = 0 To aa.Length - 1
      sName = aa(i1)

      If m_CurrentNodeUP Is Nothing Then
        For i2 As Int32 = 0 To vvTreeDisk.Nodes.Count - 1
          If vvTreeDisk.Nodes(i2).Text.StartsWith(sName) Then
            m_CurrentNodeUP = vvTreeDisk.Nodes(i2)
            vvTreeDisk.SelectedNode = m_CurrentNodeUP
            vvTreeDisk.Focus()
            Exit For
          End If
        Next
      Else
        For i3 As Int32 = 0 To m_CurrentNodeUP.Nodes.Count - 1
          If m_CurrentNodeUP.Nodes(i3).Text.StartsWith(sName) Then
            m_CurrentNodeUP = m_CurrentNodeUP.Nodes(i3)
            vvTreeDisk.SelectedNode = m_CurrentNodeUP
            vvTreeDisk.Focus()
            Exit For
          End If
        Next
      End If
    Next

    ' Scrolls the tree so the deepest matched node is at the top.
    If m_CurrentNodeUP IsNot Nothing Then vvTreeDisk.TopNode = m_CurrentNodeUP
  End Sub


#End Region

#Region "   ** 選單 **"

  Private Sub 重新整理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重新整理ToolStripMenuItem.Click
    subp重新整理磁碟機()
  End Sub


  Private Sub subp重新整理磁碟機()
    ' After the tree is rebuilt, m_CurrentNodeUP points to a discarded node, so the tree is walked
    ' again to the combo's path.
    subScanDiskAll()
    If Not String.IsNullOrEmpty(VicCombo目前位置.Text) Then
      sub瞄準位置(VicCombo目前位置.Text)
    End If
  End Sub

#End Region

  Private Sub vvBtn桌面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn桌面.Click
    ' Depends on subScanDiskAll adding Desktop first.
    vvTreeDisk.SelectedNode = vvTreeDisk.Nodes(0)
    vvTreeDisk.Focus()
  End Sub

  Private Sub vvBtn我的文件夾_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvBtn我的文件夾.Click
    ' Depends on subScanDiskAll adding My Documents second.
    vvTreeDisk.SelectedNode = vvTreeDisk.Nodes(1)
    vvTreeDisk.Focus()
  End Sub


  Private Sub vvListFile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vvListFile.MouseMove
    ' A left-button drag from the file list first sets VicLabel目前檔案 to the file's path, then drags
    ' the label control itself as the data.
    If e.Button = MouseButtons.Left AndAlso vvListFile.FocusedItem IsNot Nothing Then
      VicLabel目前檔案.Text = My.Computer.FileSystem.CombinePath(m_CurrentNodeUP.Tag.ToString, vvListFile.FocusedItem.Text)
      vvListFile.DoDragDrop(VicLabel目前檔案, DragDropEffects.Copy)
    End If
  End Sub

  Private Sub vvDgvA_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles vvDgvA.DragEnter
    e.Effect = DragDropEffects.Copy
  End Sub

  Private Sub vvDgvA_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles vvDgvA.DragDrop
    ' Drops of files from outside the form only beep. Anything else is taken as this form's own
    ' drag, and the path in VicLabel目前檔案 is queued.
    If e.Data.GetDataPresent(DataFormats.FileDrop) Then
      Console.Beep()
    Else
      subp準備下單()
    End If
  End Sub

  Private Sub vbtn確認檔案_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn確認檔案.Click
    subp準備下單()
  End Sub

  Private Sub subp準備下單()
    ' Needs a logged-in customer and a chosen file. When the rename dialog returns OK, this adds a
    ' queue row, an order description (PP合版) and an OT傳檔 record, all tied together by mLst_Point.
    If Not subp審核傳檔簡稱() Then Exit Sub

    If String.IsNullOrEmpty(VicLabel目前檔案.Text) Then
      If T_是否_開啟簡体字 Then
        MsgBox("请先 << 请指定档案 >> ...", MsgBoxStyle.Critical, "禁止操作:")
      Else
        MsgBox("請先 << 請指定檔案 >> ...", MsgBoxStyle.Critical, "禁止操作:")
      End If
      Exit Sub
    End If


    Dim fi1 As System.IO.FileInfo = New System.IO.FileInfo(VicLabel目前檔案.Text)
    Dim ss資料夾 As String = fi1.DirectoryName
    Dim li1大小 As Int64 = fi1.Length

    ' Same KB rounding as FillList_Node, used for the queue row's size column.
    If li1大小 > 0 And li1大小 < 1024 Then
      li1大小 = 1
    ElseIf li1大小 > 1000 Then
      li1大小 = li1大小 / 1024
    End If

    With VicCombo目前位置
      ' A folder already in the list becomes the saved default location. A new folder is only
      ' added to the list.
      If .vvFindString(ss資料夾, -1) Then
        My.Settings.vv預設位置 = ss資料夾
      Else
        .Items.Add(ss資料夾)
      End If
    End With

    Dim ss副檔名 As String = fi1.Extension

    Dim Frm1 As New A12華山傳檔更名Form()
    Frm1.vSetData(m_ds私版, m_ds加工, VicLabel目前檔案.Text)

    If Frm1.ShowDialog = DialogResult.OK Then
      ' Incremented only on OK, so that the 指標 value matches the index of O1 appended to mLst_OT傳檔
      ' further down.
      mLst_Point += 1
      Dim O1 As OT傳檔
      Dim P1 As PP合版
      Dim Row1 As vvDataSet傳檔佇列.傳檔佇列Row = m_ds傳檔佇列.傳檔佇列.New傳檔佇列Row
      With Row1
        .本地檔名 = VicLabel目前檔案.Text
        .傳檔日期 = Mai_現在時間()
        .遠端檔名 = Frm1.Ret_新檔全名
        .檔案大小 = String.Format("{0:N0} KB", li1大小)
        .狀態 = IIf(T_是否_開啟簡体字, "待传", "待傳")
        .指標 = mLst_Point
      End With
      m_ds傳檔佇列.傳檔佇列.Add傳檔佇列Row(Row1)
      Rep_A1VB.Dgv_更新自動折行(vvDgvA, 30)

      P1 = New PP合版()
      With P1
        .PP序號 = Frm1.Ret_PP序號
        .免運費 = Frm1.Ret_免運費
        .單位 = Frm1.Ret_單位
        .樣式 = Frm1.Ret_樣式
        .模數 = Val(Frm1.Ret_模大)
        .種數 = Val(Frm1.Ret_種數)
        .數量 = Val(Frm1.Ret_數量)
        .Add送貨地址(Frm1.Ret_X12序號)
        .品名 = Frm1.Ret_品名規格
        .摘要 = Frm1.Ret_摘要
        .說明 = Frm1.Ret_說明
        .單雙面 = Frm1.Ret_雙面
        .美工 = T_美工序號
        .大圖 = Frm1.Ret_大圖
        .尺寸 = Frm1.Ret_尺寸
        .送貨方式 = Frm1.Ret_送貨方式
      End With

      If Frm1.Ret_LstCHK IsNot Nothing Then
        Dim chk1 As CheckBox
        Dim i1 As Int32
        Dim iPF序 As Int32
        Dim iPosition As Int32
        Dim O2另計 As OT另計
        ' Ret_LstCHK and Ret_Lst序 are read by the same index. Each checked box's sequence number
        ' is looked up in Ret_Bs加工對應 by column 序, and a miss (-1) is skipped.
        For i1 = 0 To Frm1.Ret_LstCHK.Count - 1
          chk1 = Frm1.Ret_LstCHK(i1)

          If chk1.Checked Then
            iPF序 = Frm1.Ret_Lst序(i1)
            iPosition = Frm1.Ret_Bs加工對應.Find(PAB欄位.序.ToString, iPF序)
            If iPosition > -1 Then
              O2另計 = New OT另計()
              O2另計.PB序號 = Rep_A1VB.Tak1_欄位值(Frm1.Ret_Bs加工對應, iPosition, PAB欄位.PB序號.ToString, 0)
              O2另計.項目 = Rep_A1VB.Tak1_欄位值(Frm1.Ret_Bs加工對應, iPosition, PAB欄位.項目.ToString, "")
              ' Falls back to 品名 when the item text is empty.
              If O2另計.項目.Length = 0 Then O2另計.項目 = Rep_A1VB.Tak1_欄位值(Frm1.Ret_Bs加工對應, iPosition, PAB欄位.品名.ToString, "")
              O2另計.對應PB = Rep_A1VB.Tak1_欄位值(Frm1.Ret_Bs加工對應, iPosition, PAB欄位.對應PB.ToString, False)
              P1.Add另計(O2另計)
            End If
          End If
        Next
      End If

      O1 = New OT傳檔()
      With O1
        .日期 = Mai_現在時間()
        ' The whole order description is stored as XML in the record's content. The record is kept
        ' in memory and inserted only after its file reaches 100 percent.
        .內容 = P1.ToXML
        .客戶代號 = T_客戶代號
        .檔名 = Frm1.Ret_新檔紀錄
        .備註 = Frm1.Ret_摘要
      End With
      mLst_OT傳檔.Add(O1)

      ' Starts sending right away only for the first file queued since the form opened. Later
      ' files wait for the timer, and subp啟動上傳 would exit anyway while an upload is active.
      If mLst_OT傳檔.Count = 1 Then subp啟動上傳(IIf(T_是否_開啟簡体字, "待传", "待傳"))

    End If

    vvRdioG1自備圖案.Checked = True
  End Sub


  Private Function subp審核傳檔簡稱() As Boolean
    ' True when a short name is already known. Otherwise it shows the settings dialog and returns
    ' the result of one more login attempt.
    If String.IsNullOrEmpty(T_客戶簡稱) Then
      If T_是否_開啟簡体字 Then
        MsgBox("请先取得 传档的:  << 登入帐号 , 传档简称 >> ...", MsgBoxStyle.Information, "提示:")
      Else
        MsgBox("請先取得 傳檔的:  << 登入帳號 , 傳檔簡稱 >> ...", MsgBoxStyle.Information, "提示:")
      End If

      Dim S01設定參數Form1 As New S01設定參數Form
      S01設定參數Form1.ShowDialog()
      If Lib_傳檔.Sub_取得_傳檔簡稱(m_Dc傳檔, My.Settings.vv客戶代號, My.Settings.vv登入密碼) Then
        Return True
      Else
        Return False
      End If
    Else
      Return True
    End If
  End Function
#Region "   開啟預設位置為目前位置  "

  Private Sub subp讀取預設資料夾位置()
    ' Fills the combo from the saved XML and selects the last entry. Because vIs暫停動作 is raised
    ' during Load, that selection does not navigate, so sub瞄準位置 is called explicitly when the
    ' saved default is in the list.
    Me.Cursor = Cursors.WaitCursor
    With VicCombo目前位置
      .Items.Clear()
      If My.Computer.FileSystem.FileExists(T_操作位置檔) Then
        m_ds操作位置.ReadXml(T_操作位置檔)

        Dim i1 As Int32
        For i1 = 0 To m_bs位置.Count - 1
          .Items.Add(Rep_A1VB.Tak1_欄位值(m_bs位置, i1, "位置", ""))
        Next

        If .Items.Count > 0 Then
          .SelectedIndex = .Items.Count - 1
          Dim ss位置 As String = My.Settings.vv預設位置
          If Not String.IsNullOrEmpty(ss位置) AndAlso .vvFindString(ss位置, -1) Then sub瞄準位置(ss位置)
        End If
      End If
    End With
    Me.Cursor = Cursors.Default
  End Sub

#End Region

  Private Sub 更名傳檔ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更名傳檔ToolStripMenuItem.Click
    subp準備下單()
  End Sub

  Private Function subp產生一個文字檔() As String
    Dim ss結果 As String = ""
    Try

      ' Writes a small text file into My Documents named from T_公版圖字樣 plus a "_yyyyMMdd_HHmmss"
      ' stamp, with the file name as its content. Returns the full path, or an empty string after
      ' showing the error.
      Dim Ss檔名 As String = T_公版圖字樣 & Mai_現在時間().ToString("_yyyyMMdd_HHmmss") & ".txt"
      Dim ss新檔全名 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & Ss檔名

      My.Computer.FileSystem.WriteAllText(ss新檔全名, Ss檔名, False)
      ss結果 = ss新檔全名

    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
      Else
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
      End If
    End Try
    Return ss結果
  End Function


#Region "   ***  啟動傳檔 *** "

  Private Function subpGet遠端全名() As String
    Dim ss結果 As String = String.Empty
    Dim is失敗 As Boolean = False
    Dim sFTP As String = mC1_FTP.Trim.ToLower.Replace("ftp://", "")
    If sFTP.EndsWith("/") Then sFTP = sFTP.Substring(0, sFTP.Length - 1)
    ' Each check failure returns a message that starts with a space. subp啟動上傳 relies on that
    ' leading space to tell a message from a URI.
    If String.IsNullOrEmpty(sFTP) Then
      ss結果 = " < ftp 網址 > 請勿空白..."
      If T_是否_開啟簡体字 Then ss結果 = " < ftp 网址 > 请勿空白..."
    ElseIf String.IsNullOrEmpty(mA1_本地全名) Then
      ss結果 = " < 本地檔名 > 請勿空白 ..."
      If T_是否_開啟簡体字 Then ss結果 = " < 本地档名 > 请勿空白 ..."
    ElseIf Not My.Computer.FileSystem.FileExists(mA1_本地全名) Then
      ss結果 = " < 本地檔名 > 不存在 ..."
      If T_是否_開啟簡体字 Then ss結果 = " < 本地档名 > 不存在 ..."
    ElseIf String.IsNullOrEmpty(mA2_遠端檔名) Then
      ss結果 = " < 遠端檔名 > 請勿空白 ..."
      If T_是否_開啟簡体字 Then ss結果 = " < 远端档名 > 请勿空白 ..."
    ElseIf String.IsNullOrEmpty(mB1_帳號) Then
      ss結果 = " < 帳號 > 請勿空白..."
      If T_是否_開啟簡体字 Then ss結果 = " < 帐号 > 请勿空白..."
    ElseIf String.IsNullOrEmpty(mB2_密碼) Then
      ss結果 = " < 密碼 > 請勿空白..."
      If T_是否_開啟簡体字 Then ss結果 = " < 密码 > 请勿空白..."
    End If

    If is失敗 Then
      ss結果 = ""
    Else
      ' The four branches cover every combination of port and folder being present or empty,
      ' putting user and password into the URI's user-info part.
      If String.IsNullOrEmpty(mC2_PORT) AndAlso String.IsNullOrEmpty(mC3_資料夾) Then
        ss結果 = String.Format("ftp://{0}:{1}@{2}/{3}", mB1_帳號, mB2_密碼, sFTP, mA2_遠端檔名)
      ElseIf Not String.IsNullOrEmpty(mC2_PORT) AndAlso Not String.IsNullOrEmpty(mC3_資料夾) Then
        ss結果 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}/{5}", mB1_帳號, mB2_密碼, sFTP, mC2_PORT, mC3_資料夾, mA2_遠端檔名)
      ElseIf Not String.IsNullOrEmpty(mC2_PORT) AndAlso String.IsNullOrEmpty(mC3_資料夾) Then
        ss結果 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}", mB1_帳號, mB2_密碼, sFTP, mC2_PORT, mA2_遠端檔名)
      ElseIf String.IsNullOrEmpty(mC2_PORT) AndAlso Not String.IsNullOrEmpty(mC3_資料夾) Then
        ss結果 = String.Format("ftp://{0}:{1}@{2}/{3}/{4}", mB1_帳號, mB2_密碼, sFTP, mC3_資料夾, mA2_遠端檔名)
      End If
    End If

    Return ss結果
  End Function

  Private Sub subp啟動上傳(ByVal ss標的 As String)
    ' Only one upload at a time: a set position means a file is in flight.
    If mD3_Position > -1 Then Exit Sub
    mD3_Position = -1

    ' Picks the first row whose status equals ss標的 (the waiting text), so files are sent in queue
    ' order.
    For i1 As Integer = 0 To m_bs佇列.Count - 1
      If Rep_A1VB.Tak1_欄位值(m_bs佇列, i1, E_傳檔欄位.狀態.ToString, "") = ss標的 Then
        mD3_Position = i1
        Exit For
      End If
    Next

    If mD3_Position > -1 Then

      m_bs佇列.Position = mD3_Position

      ' Position -1 reads from the current row, which was just set to mD3_Position.
      mA1_本地全名 = Rep_A1VB.Tak1_欄位值(m_bs佇列, -1, E_傳檔欄位.本地檔名.ToString, "")
      mA2_遠端檔名 = Rep_A1VB.Tak1_欄位值(m_bs佇列, -1, E_傳檔欄位.遠端檔名.ToString, "")
      mB1_帳號 = T_傳檔帳號
      mB2_密碼 = T_傳檔密碼
      mC1_FTP = T_傳檔網址
      mCx_遠端全名 = subpGet遠端全名()

      ' An empty result or one with a leading space is a validation message. The row keeps its
      ' waiting status, the lock is released and the panel colour is reset, so the timer will try
      ' again on later ticks.
      If String.IsNullOrEmpty(mCx_遠端全名) OrElse mCx_遠端全名.StartsWith(" ") Then
        Console.Beep(800, 50)
        Console.Beep(200, 200)
        mD3_Position = -1
        mD4_傳檔中 = False

        vvPanel傳檔狀態.BackColor = Color.Empty
        Exit Sub
      End If

      vvProgressBarUP.Value = 0
      vvProgressBarUP.Refresh()

      vvLabel時間UP.Text = "00:00:00"
      vvLabel時間UP.Refresh()

      vvLabel速率UP.Text = "0 KB/秒"
      vvLabel速率UP.Refresh()

      mP1_經過秒數 = 0
      mP3_閒置秒數 = 0
      mD2_計時開始 = Mai_現在時間()

      vvPanel傳檔狀態.BackColor = Color.GreenYellow
      ' Changing the status keeps later scans from picking the same row again.
      m_bs佇列(mD3_Position)(E_傳檔欄位.狀態) = IIf(T_是否_開啟簡体字, "传..", "傳..")
      ' The file name is parked in Tag. The first progress event replaces the "verifying" text
      ' with it.
      vvLabel本地檔名.Tag = New System.IO.FileInfo(mA1_本地全名).Name

      If T_是否_開啟簡体字 Then
        vvLabel本地檔名.Text = "验证帐号与密码,处理中..."
      Else
        vvLabel本地檔名.Text = "驗證帳號與密碼,處理中..."
      End If

      Try
        mD1_Uri = New Uri(mCx_遠端全名)

        m_NowWebClient = New System.Net.WebClient()
        m_LstWebClient.Add(m_NowWebClient)

        ' Asynchronous upload. Progress and completion come back through the two handlers below.
        m_NowWebClient.UploadFileAsync(mD1_Uri, mA1_本地全名)
        AddHandler m_NowWebClient.UploadProgressChanged, AddressOf vvWebClientUP_UploadProgressChanged
        AddHandler m_NowWebClient.UploadFileCompleted, AddressOf vvWebClientUP_UploadFileCompleted

        mD4_傳檔中 = True

      Catch ex As Exception
        If T_是否_開啟簡体字 Then
          MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
        Else
          MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
        End If

        Me.Close()
      End Try

    End If

  End Sub


  Private Sub vvWebClientUP_UploadFileCompleted(ByVal sender As Object, ByVal e As System.Net.UploadFileCompletedEventArgs)
    ' Clears the running flag. On success only the bar is reset, because the success work happens
    ' in subp傳送已達100P when progress reaches 100 percent. On error the row is marked as failed and
    ' the form closes.
    Try
      Me.Cursor = Cursors.WaitCursor

      mD4_傳檔中 = False
      If e.Error Is Nothing Then
        vvProgressBarUP.Value = 0
        vvProgressBarUP.Refresh()
      Else
        m_bs佇列(mD3_Position)(E_傳檔欄位.狀態) = IIf(T_是否_開啟簡体字, "失败", "失敗")
        m_bs佇列.EndEdit()
        If T_是否_開啟簡体字 Then
          MsgBox("FTP上传 < 失败 > ..." & vbCrLf & e.Error.Message, MsgBoxStyle.Information, "提示:")
        Else
          MsgBox("FTP上傳 < 失敗 > ..." & vbCrLf & e.Error.Message, MsgBoxStyle.Information, "提示:")
        End If
        Me.Close()
      End If
    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
      Else
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
      End If
      Me.Close()
    Finally
      Me.Cursor = Cursors.Default
    End Try

  End Sub

  Private Sub vvWebClientUP_UploadProgressChanged(ByVal sender As Object, ByVal e As System.Net.UploadProgressChangedEventArgs)

    vvLabel本地檔名.Text = vvLabel本地檔名.Tag
    ' Example: 2,048,000 bytes total and 1,024,000 sent after 10 s gives 50 percent, 100 KB/s and
    ' 10 s remaining. Each value is stored into an integer field, so fractions are rounded.
    mP1_經過秒數 = Mai_現在時間().Subtract(mD2_計時開始).TotalSeconds
    mQ1_大小Bytes = If(e.TotalBytesToSend > 0, e.TotalBytesToSend, New System.IO.FileInfo(mA1_本地全名).Length) ' Mono reports no total (-1) for FTP uploads
    mQ2_已傳Bytes = e.BytesSent
    mQ3_剩餘Bytes = mQ1_大小Bytes - mQ2_已傳Bytes
    mQ4_已傳Percent = If(mQ1_大小Bytes > 0, CInt((mQ2_已傳Bytes * 100) / mQ1_大小Bytes), 0)
    mQ5_每秒KBytes = IIf(mP1_經過秒數 > 0, mQ2_已傳Bytes / 1024 / mP1_經過秒數, 0)
    mP2_剩餘秒數 = IIf(mQ5_每秒KBytes > 0, (mQ3_剩餘Bytes / 1024) / mQ5_每秒KBytes, 0)

    vvProgressBarUP.Value = mQ4_已傳Percent
    vvProgressBarUP.Refresh()

    ' Elapsed seconds shown as h:mm:ss, e.g. 3725 s gives "1:02:05".
    vvLabel時間UP.Text = String.Format("{0}:{1:00}:{2:00}", Int(mP1_經過秒數 / 3600), Int((mP1_經過秒數 Mod 3600) / 60), Int(mP1_經過秒數 Mod 60))
    vvLabel時間UP.Refresh()
    vvLabel速率UP.Text = String.Format("{0} KB/秒", mQ5_每秒KBytes.ToString())
    vvLabel速率UP.Refresh()
    ' The empty zero section of "#,0;;" shows 0 bytes as an empty label.
    vvLabel已傳.Text = mQ2_已傳Bytes.ToString("#,0;;")

    ' Progress can report 100 percent more than once. The running flag lets only the first such
    ' event finish the upload. Below 100 percent, the idle counter is reset so the timer stays
    ' quiet.
    If mQ4_已傳Percent = 100 Then
      If mD4_傳檔中 Then
        mD4_傳檔中 = False
        subp傳送已達100P()
      End If
    Else
      mP3_閒置秒數 = 0
    End If
  End Sub


  Private Sub subp傳送已達100P()
    ' Marks the row 成功, inserts the matching OT傳檔 record and moves the local file. It then
    ' releases mD3_Position, so the next timer pass can start the next waiting row.
    Try
      Me.Cursor = Cursors.WaitCursor
      If mD3_Position = -1 Then
        MsgBox(" mD3_Position = -1 ", MsgBoxStyle.Information, "提示:")
        Me.Close()
      Else
        m_bs佇列(mD3_Position)(E_傳檔欄位.狀態) = "成功"
        m_bs佇列.EndEdit()
      End If

      ' 指標 links the row to the record built for it in subp準備下單.
      Dim i1指標 As Int32 = Rep_A1VB.Tak1_欄位值(m_bs佇列, mD3_Position, E_傳檔欄位.指標.ToString, -1)
      If i1指標 > -1 Then
        Try
          Me.Cursor = Cursors.WaitCursor
          Using Dc訂單1 As New DC訂單DataContext(ConnString)
            Dc訂單1.OT傳檔.InsertOnSubmit(mLst_OT傳檔(i1指標))
            Dc訂單1.SubmitChanges()
            ' The file is moved only after SubmitChanges succeeds. If the insert throws, the file
            ' stays in place, but the lock is still released below.
            subp傳後搬移檔案()
          End Using
        Catch ex As Exception
          If T_是否_開啟簡体字 Then
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
          Else
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
          End If
        Finally
          Me.Cursor = Cursors.Default
        End Try
      End If

      mD3_Position = -1
      vvPanel傳檔狀態.BackColor = Color.Empty

    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
      Else
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
      End If
      Me.Close()
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub


  Private Sub subp傳後搬移檔案()
    ' vv傳後動作: 0 leaves the file, 1 moves it into a dated folder beside it, 2 moves it into a dated
    ' folder under vv傳後位置, and other values do nothing.
    Dim i1 As Int32 = My.Settings.vv傳後動作
    Dim ss路徑 As String = My.Settings.vv傳後位置
    Select Case i1
      Case 0 '留在原地
        Exit Sub
      Case 1 '搬至下架
        subp搬移至目標("")
      Case 2 '指定位置
        subp搬移至目標(ss路徑)
    End Select
  End Sub

  Private Sub subp搬移至目標(ByVal ss指定路徑 As String)
    ' mA1_本地全名 still names the file just sent, because it changes only when the next upload
    ' starts.
    Dim fi1 As System.IO.FileInfo = New System.IO.FileInfo(mA1_本地全名)
    Dim dd As DateTime = Mai_現在時間()
    Dim ss資料夾 As String = String.Format("{0}-OK", dd.ToString("yyyyMMdd"))
    Dim ss新全名 As String = ""

    If ss指定路徑.Length > 0 Then
      ' Target is <base>\<yyyyMMdd>-OK\<name>. Example: "D:\Art\a.cdr" with action 1 goes to
      ' "D:\Art\<yyyyMMdd>-OK\a.cdr", overwriting any existing file of that name.
      ss新全名 = ss指定路徑 & "\" & ss資料夾 & "\" & fi1.Name
    Else
      ss新全名 = fi1.DirectoryName & "\" & ss資料夾 & "\" & fi1.Name
    End If

    Try
      Me.Cursor = Cursors.WaitCursor
      My.Computer.FileSystem.MoveFile(mA1_本地全名, ss新全名, True)
      ' The tree is rebuilt so the moved file and new folder show up.
      subp重新整理磁碟機()
    Catch ex As Exception
      If T_是否_開啟簡体字 Then
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "错误")
      Else
        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "錯誤")
      End If
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

#End Region

  Private Sub vvRdioG1自備圖案_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvRdioG1自備圖案.CheckedChanged, vvRdioG3採購成品.CheckedChanged
    ' Shared by both radios, and only the newly checked one acts. The purchase choice requires
    ' login, disables the explorer and opens its dialog modally. Afterwards it checks the first
    ' radio again, which re-enters this handler and re-enables the explorer.
    Dim rdio As RadioButton = sender
    If rdio.Checked Then
      Me.Cursor = Cursors.WaitCursor
      If rdio Is vvRdioG1自備圖案 Then
        vvPanel檔案總管.Enabled = True
        VicLabel目前檔案.Text = ""
      ElseIf rdio Is vvRdioG3採購成品 Then
        If Not subp審核傳檔簡稱() Then
          vvRdioG1自備圖案.Checked = True
          Exit Sub
        End If

        vvPanel檔案總管.Enabled = False
        VicLabel目前檔案.Text = ""
        Dim A21採購商品材料Form1 As New A21採購商品材料Form()
        A21採購商品材料Form1.ShowDialog()
        vvRdioG1自備圖案.Checked = True
      End If
      Me.Cursor = Cursors.Default
    End If
  End Sub


End Class
