<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統34系統狀態Form
    Inherits Vic.frm基底增修

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.v15登入軟體 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.v18主記憶體 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.v16作業系統 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.v14登入電腦 = New System.Windows.Forms.Label
        Me.v13電腦名稱 = New System.Windows.Forms.Label
        Me.v01客戶名稱 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.v06資料庫版本 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.v05資料庫名稱 = New System.Windows.Forms.Label
        Me.v04伺服器名稱 = New System.Windows.Forms.Label
        Me.v17連線方式 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.v88圖檔位置 = New System.Windows.Forms.Label
        Me.v88圖檔位置存在 = New System.Windows.Forms.Label
        Me.v13電腦名稱IP = New System.Windows.Forms.Label
        Me.vbtn錯誤訊息 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.v89報表檔位置 = New System.Windows.Forms.Label
        Me.v89報表檔位置存在 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.v90安裝位置 = New System.Windows.Forms.Label
        Me.vvChk薪資 = New System.Windows.Forms.CheckBox
        Me.vvChk發票 = New System.Windows.Forms.CheckBox
        Me.v19網際網路 = New System.Windows.Forms.Label
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.PowderBlue
        Me.vBas襯底Panel.Controls.Add(Me.v19網際網路)
        Me.vBas襯底Panel.Controls.Add(Me.vvChk發票)
        Me.vBas襯底Panel.Controls.Add(Me.vvChk薪資)
        Me.vBas襯底Panel.Controls.Add(Me.v06資料庫版本)
        Me.vBas襯底Panel.Controls.Add(Me.Label9)
        Me.vBas襯底Panel.Controls.Add(Me.v90安裝位置)
        Me.vBas襯底Panel.Controls.Add(Me.v89報表檔位置存在)
        Me.vBas襯底Panel.Controls.Add(Me.Label10)
        Me.vBas襯底Panel.Controls.Add(Me.v89報表檔位置)
        Me.vBas襯底Panel.Controls.Add(Me.v13電腦名稱IP)
        Me.vBas襯底Panel.Controls.Add(Me.Label1)
        Me.vBas襯底Panel.Controls.Add(Me.v88圖檔位置存在)
        Me.vBas襯底Panel.Controls.Add(Me.v04伺服器名稱)
        Me.vBas襯底Panel.Controls.Add(Me.Label7)
        Me.vBas襯底Panel.Controls.Add(Me.v05資料庫名稱)
        Me.vBas襯底Panel.Controls.Add(Me.v88圖檔位置)
        Me.vBas襯底Panel.Controls.Add(Me.Label8)
        Me.vBas襯底Panel.Controls.Add(Me.v17連線方式)
        Me.vBas襯底Panel.Controls.Add(Me.Label77)
        Me.vBas襯底Panel.Controls.Add(Me.v15登入軟體)
        Me.vBas襯底Panel.Controls.Add(Me.Label125)
        Me.vBas襯底Panel.Controls.Add(Me.Label6)
        Me.vBas襯底Panel.Controls.Add(Me.v18主記憶體)
        Me.vBas襯底Panel.Controls.Add(Me.Label4)
        Me.vBas襯底Panel.Controls.Add(Me.Label5)
        Me.vBas襯底Panel.Controls.Add(Me.v16作業系統)
        Me.vBas襯底Panel.Controls.Add(Me.v01客戶名稱)
        Me.vBas襯底Panel.Controls.Add(Me.Label3)
        Me.vBas襯底Panel.Controls.Add(Me.v13電腦名稱)
        Me.vBas襯底Panel.Controls.Add(Me.v14登入電腦)
        Me.vBas襯底Panel.Controls.Add(Me.vbtn錯誤訊息)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(837, 418)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 469)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(837, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SkyBlue
        Me.vBas標題Panel.Size = New System.Drawing.Size(837, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(701, 8)
        Me.vBas取消Button.Text = "關 閉"
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(568, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(435, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(837, 523)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(33, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 27)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "客戶名稱:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v15登入軟體
        '
        Me.v15登入軟體.BackColor = System.Drawing.SystemColors.Info
        Me.v15登入軟體.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v15登入軟體.Location = New System.Drawing.Point(182, 297)
        Me.v15登入軟體.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v15登入軟體.Name = "v15登入軟體"
        Me.v15登入軟體.Size = New System.Drawing.Size(439, 31)
        Me.v15登入軟體.TabIndex = 62
        Me.v15登入軟體.Text = "１２３４５６７"
        Me.v15登入軟體.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(33, 297)
        Me.Label125.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(149, 27)
        Me.Label125.TabIndex = 51
        Me.Label125.Text = "登入軟體員工:"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v18主記憶體
        '
        Me.v18主記憶體.BackColor = System.Drawing.SystemColors.Info
        Me.v18主記憶體.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v18主記憶體.Location = New System.Drawing.Point(182, 357)
        Me.v18主記憶體.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v18主記憶體.Name = "v18主記憶體"
        Me.v18主記憶體.Size = New System.Drawing.Size(439, 31)
        Me.v18主記憶體.TabIndex = 61
        Me.v18主記憶體.Text = "１２３４５６７"
        Me.v18主記憶體.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(33, 87)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 27)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "伺服器名稱:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v16作業系統
        '
        Me.v16作業系統.BackColor = System.Drawing.SystemColors.Info
        Me.v16作業系統.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v16作業系統.Location = New System.Drawing.Point(182, 327)
        Me.v16作業系統.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v16作業系統.Name = "v16作業系統"
        Me.v16作業系統.Size = New System.Drawing.Size(439, 31)
        Me.v16作業系統.TabIndex = 60
        Me.v16作業系統.Text = "１２３４５６７"
        Me.v16作業系統.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(33, 57)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 27)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "資料庫名稱:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v14登入電腦
        '
        Me.v14登入電腦.BackColor = System.Drawing.SystemColors.Info
        Me.v14登入電腦.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v14登入電腦.Location = New System.Drawing.Point(182, 267)
        Me.v14登入電腦.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v14登入電腦.Name = "v14登入電腦"
        Me.v14登入電腦.Size = New System.Drawing.Size(439, 31)
        Me.v14登入電腦.TabIndex = 59
        Me.v14登入電腦.Text = "１２３４５６７"
        Me.v14登入電腦.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v13電腦名稱
        '
        Me.v13電腦名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v13電腦名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v13電腦名稱.Location = New System.Drawing.Point(182, 237)
        Me.v13電腦名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v13電腦名稱.Name = "v13電腦名稱"
        Me.v13電腦名稱.Size = New System.Drawing.Size(439, 31)
        Me.v13電腦名稱.TabIndex = 58
        Me.v13電腦名稱.Text = "１２３４５６７"
        Me.v13電腦名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v01客戶名稱
        '
        Me.v01客戶名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v01客戶名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v01客戶名稱.Location = New System.Drawing.Point(182, 27)
        Me.v01客戶名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v01客戶名稱.Name = "v01客戶名稱"
        Me.v01客戶名稱.Size = New System.Drawing.Size(439, 31)
        Me.v01客戶名稱.TabIndex = 52
        Me.v01客戶名稱.Text = "範例客戶公司"
        Me.v01客戶名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(33, 327)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 27)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "作業系統:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(33, 357)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 27)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "主記憶體:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v06資料庫版本
        '
        Me.v06資料庫版本.BackColor = System.Drawing.SystemColors.Info
        Me.v06資料庫版本.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v06資料庫版本.Location = New System.Drawing.Point(630, 57)
        Me.v06資料庫版本.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v06資料庫版本.Name = "v06資料庫版本"
        Me.v06資料庫版本.Size = New System.Drawing.Size(182, 31)
        Me.v06資料庫版本.TabIndex = 57
        Me.v06資料庫版本.Text = "20070816"
        Me.v06資料庫版本.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(33, 237)
        Me.Label77.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(149, 27)
        Me.Label77.TabIndex = 47
        Me.Label77.Text = "電腦名稱:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(33, 269)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 27)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "登入電腦帳號:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v05資料庫名稱
        '
        Me.v05資料庫名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v05資料庫名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v05資料庫名稱.Location = New System.Drawing.Point(182, 57)
        Me.v05資料庫名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v05資料庫名稱.Name = "v05資料庫名稱"
        Me.v05資料庫名稱.Size = New System.Drawing.Size(439, 31)
        Me.v05資料庫名稱.TabIndex = 56
        Me.v05資料庫名稱.Text = "範例客戶"
        Me.v05資料庫名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v04伺服器名稱
        '
        Me.v04伺服器名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v04伺服器名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v04伺服器名稱.Location = New System.Drawing.Point(182, 87)
        Me.v04伺服器名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v04伺服器名稱.Name = "v04伺服器名稱"
        Me.v04伺服器名稱.Size = New System.Drawing.Size(439, 31)
        Me.v04伺服器名稱.TabIndex = 55
        Me.v04伺服器名稱.Text = "範例客戶公司"
        Me.v04伺服器名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v17連線方式
        '
        Me.v17連線方式.BackColor = System.Drawing.SystemColors.Info
        Me.v17連線方式.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v17連線方式.Location = New System.Drawing.Point(630, 87)
        Me.v17連線方式.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v17連線方式.Name = "v17連線方式"
        Me.v17連線方式.Size = New System.Drawing.Size(182, 31)
        Me.v17連線方式.TabIndex = 65
        Me.v17連線方式.Text = "20070816"
        Me.v17連線方式.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(33, 117)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 27)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "圖檔位置:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v88圖檔位置
        '
        Me.v88圖檔位置.BackColor = System.Drawing.SystemColors.Info
        Me.v88圖檔位置.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v88圖檔位置.Location = New System.Drawing.Point(182, 117)
        Me.v88圖檔位置.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v88圖檔位置.Name = "v88圖檔位置"
        Me.v88圖檔位置.Size = New System.Drawing.Size(439, 31)
        Me.v88圖檔位置.TabIndex = 67
        Me.v88圖檔位置.Text = "範例客戶"
        Me.v88圖檔位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v88圖檔位置存在
        '
        Me.v88圖檔位置存在.BackColor = System.Drawing.SystemColors.Info
        Me.v88圖檔位置存在.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v88圖檔位置存在.Location = New System.Drawing.Point(630, 117)
        Me.v88圖檔位置存在.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v88圖檔位置存在.Name = "v88圖檔位置存在"
        Me.v88圖檔位置存在.Size = New System.Drawing.Size(182, 31)
        Me.v88圖檔位置存在.TabIndex = 68
        Me.v88圖檔位置存在.Text = "20070816"
        Me.v88圖檔位置存在.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v13電腦名稱IP
        '
        Me.v13電腦名稱IP.BackColor = System.Drawing.SystemColors.Info
        Me.v13電腦名稱IP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v13電腦名稱IP.Location = New System.Drawing.Point(630, 237)
        Me.v13電腦名稱IP.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v13電腦名稱IP.Name = "v13電腦名稱IP"
        Me.v13電腦名稱IP.Size = New System.Drawing.Size(182, 45)
        Me.v13電腦名稱IP.TabIndex = 69
        Me.v13電腦名稱IP.Text = "255.255.255.255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "255.255.255.255"
        Me.v13電腦名稱IP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vbtn錯誤訊息
        '
        Me.vbtn錯誤訊息.Location = New System.Drawing.Point(697, 347)
        Me.vbtn錯誤訊息.Name = "vbtn錯誤訊息"
        Me.vbtn錯誤訊息.Size = New System.Drawing.Size(115, 41)
        Me.vbtn錯誤訊息.TabIndex = 70
        Me.vbtn錯誤訊息.Text = "錯誤訊息"
        Me.vbtn錯誤訊息.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(33, 147)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(149, 27)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "報表檔位置:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v89報表檔位置
        '
        Me.v89報表檔位置.BackColor = System.Drawing.SystemColors.Info
        Me.v89報表檔位置.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v89報表檔位置.Location = New System.Drawing.Point(182, 147)
        Me.v89報表檔位置.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v89報表檔位置.Name = "v89報表檔位置"
        Me.v89報表檔位置.Size = New System.Drawing.Size(439, 31)
        Me.v89報表檔位置.TabIndex = 72
        Me.v89報表檔位置.Text = "範例客戶"
        Me.v89報表檔位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v89報表檔位置存在
        '
        Me.v89報表檔位置存在.BackColor = System.Drawing.SystemColors.Info
        Me.v89報表檔位置存在.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v89報表檔位置存在.Location = New System.Drawing.Point(630, 147)
        Me.v89報表檔位置存在.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v89報表檔位置存在.Name = "v89報表檔位置存在"
        Me.v89報表檔位置存在.Size = New System.Drawing.Size(182, 31)
        Me.v89報表檔位置存在.TabIndex = 73
        Me.v89報表檔位置存在.Text = "20070816"
        Me.v89報表檔位置存在.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(33, 180)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 27)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "安裝位置:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v90安裝位置
        '
        Me.v90安裝位置.BackColor = System.Drawing.SystemColors.Info
        Me.v90安裝位置.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v90安裝位置.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.v90安裝位置.Location = New System.Drawing.Point(182, 177)
        Me.v90安裝位置.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v90安裝位置.Name = "v90安裝位置"
        Me.v90安裝位置.Size = New System.Drawing.Size(630, 36)
        Me.v90安裝位置.TabIndex = 78
        Me.v90安裝位置.Text = "範例客戶"
        Me.v90安裝位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vvChk薪資
        '
        Me.vvChk薪資.AutoSize = True
        Me.vvChk薪資.Location = New System.Drawing.Point(645, 29)
        Me.vvChk薪資.Name = "vvChk薪資"
        Me.vvChk薪資.Size = New System.Drawing.Size(71, 24)
        Me.vvChk薪資.TabIndex = 80
        Me.vvChk薪資.Text = "薪資"
        Me.vvChk薪資.UseVisualStyleBackColor = True
        '
        'vvChk發票
        '
        Me.vvChk發票.AutoSize = True
        Me.vvChk發票.Location = New System.Drawing.Point(729, 29)
        Me.vvChk發票.Name = "vvChk發票"
        Me.vvChk發票.Size = New System.Drawing.Size(71, 24)
        Me.vvChk發票.TabIndex = 81
        Me.vvChk發票.Text = "發票"
        Me.vvChk發票.UseVisualStyleBackColor = True
        '
        'v19網際網路
        '
        Me.v19網際網路.BackColor = System.Drawing.SystemColors.Info
        Me.v19網際網路.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v19網際網路.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.v19網際網路.Location = New System.Drawing.Point(630, 290)
        Me.v19網際網路.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v19網際網路.Name = "v19網際網路"
        Me.v19網際網路.Size = New System.Drawing.Size(182, 31)
        Me.v19網際網路.TabIndex = 82
        Me.v19網際網路.Text = "網際網路: (    )"
        Me.v19網際網路.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'A10系統34系統狀態Form
        '
        Me.ClientSize = New System.Drawing.Size(837, 523)
        Me.Name = "A10系統34系統狀態Form"
        Me.Text = "系統狀態"
        Me.v1操作模式 = Vic.E0_操作模式.RO
        Me.v1標題文字 = "系 統 狀 態"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas襯底Panel.PerformLayout()
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents v15登入軟體 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents v18主記憶體 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents v16作業系統 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents v14登入電腦 As System.Windows.Forms.Label
    Friend WithEvents v13電腦名稱 As System.Windows.Forms.Label
    Friend WithEvents v01客戶名稱 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents v06資料庫版本 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents v05資料庫名稱 As System.Windows.Forms.Label
    Friend WithEvents v04伺服器名稱 As System.Windows.Forms.Label
    Friend WithEvents v17連線方式 As System.Windows.Forms.Label
    Friend WithEvents v88圖檔位置存在 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents v88圖檔位置 As System.Windows.Forms.Label
    Friend WithEvents v13電腦名稱IP As System.Windows.Forms.Label
    Friend WithEvents vbtn錯誤訊息 As System.Windows.Forms.Button
    Friend WithEvents v89報表檔位置存在 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents v89報表檔位置 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents v90安裝位置 As System.Windows.Forms.Label
    Friend WithEvents vvChk發票 As System.Windows.Forms.CheckBox
    Friend WithEvents vvChk薪資 As System.Windows.Forms.CheckBox
    Friend WithEvents v19網際網路 As System.Windows.Forms.Label

End Class
