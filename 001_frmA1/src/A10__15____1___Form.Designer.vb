Partial Class A10系統15統計圖_1_長條Form
    Inherits Vic.frm最底層

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.vvLabel金額13 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.vvLabel金額12 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.vvLabel金額11 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.vvLabel金額10 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.vvLabel金額09 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.vvLabel金額08 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.vvLabel金額07 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.vvLabel金額06 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.vvLabel金額05 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.vvLabel金額04 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.vvLabel金額03 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.vvLabel金額02 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.vvLabel金額01 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.vvLabel金額00 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.vvLabel總金額數字 = New System.Windows.Forms.Label()
        Me.vvLabel總金額名稱 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.vvPanel圖底 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.vvLabelP23 = New System.Windows.Forms.Label()
        Me.vvLabelG23 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.vvLabelP22 = New System.Windows.Forms.Label()
        Me.vvLabelG22 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.vvLabelP21 = New System.Windows.Forms.Label()
        Me.vvLabelG21 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.vvLabelP20 = New System.Windows.Forms.Label()
        Me.vvLabelG20 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.vvLabelP19 = New System.Windows.Forms.Label()
        Me.vvLabelG19 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.vvLabelP18 = New System.Windows.Forms.Label()
        Me.vvLabelG18 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.vvLabelP17 = New System.Windows.Forms.Label()
        Me.vvLabelG17 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.vvLabelP16 = New System.Windows.Forms.Label()
        Me.vvLabelG16 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.vvLabelP15 = New System.Windows.Forms.Label()
        Me.vvLabelG15 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.vvLabelP14 = New System.Windows.Forms.Label()
        Me.vvLabelG14 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.vvLabelP13 = New System.Windows.Forms.Label()
        Me.vvLabelG13 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.vvLabelP12 = New System.Windows.Forms.Label()
        Me.vvLabelG12 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.vvLabelP11 = New System.Windows.Forms.Label()
        Me.vvLabelG11 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.vvLabelP10 = New System.Windows.Forms.Label()
        Me.vvLabelG10 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.vvLabelP09 = New System.Windows.Forms.Label()
        Me.vvLabelG09 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.vvLabelP08 = New System.Windows.Forms.Label()
        Me.vvLabelG08 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.vvLabelP07 = New System.Windows.Forms.Label()
        Me.vvLabelG07 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.vvLabelP06 = New System.Windows.Forms.Label()
        Me.vvLabelG06 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.vvLabelP05 = New System.Windows.Forms.Label()
        Me.vvLabelG05 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.vvLabelP04 = New System.Windows.Forms.Label()
        Me.vvLabelG04 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.vvLabelP03 = New System.Windows.Forms.Label()
        Me.vvLabelG03 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.vvLabelP02 = New System.Windows.Forms.Label()
        Me.vvLabelG02 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.vvLabelP01 = New System.Windows.Forms.Label()
        Me.vvLabelG01 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.vvLabelP00 = New System.Windows.Forms.Label()
        Me.vvLabelG00 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.vvLabel名稱23 = New System.Windows.Forms.Label()
        Me.vvLabel名稱22 = New System.Windows.Forms.Label()
        Me.vvLabel名稱21 = New System.Windows.Forms.Label()
        Me.vvLabel名稱20 = New System.Windows.Forms.Label()
        Me.vvLabel名稱19 = New System.Windows.Forms.Label()
        Me.vvLabel名稱18 = New System.Windows.Forms.Label()
        Me.vvLabel名稱17 = New System.Windows.Forms.Label()
        Me.vvLabel名稱16 = New System.Windows.Forms.Label()
        Me.vvLabel名稱15 = New System.Windows.Forms.Label()
        Me.vvLabel名稱14 = New System.Windows.Forms.Label()
        Me.vvLabel名稱13 = New System.Windows.Forms.Label()
        Me.vvLabel名稱12 = New System.Windows.Forms.Label()
        Me.vvLabel名稱11 = New System.Windows.Forms.Label()
        Me.vvLabel名稱10 = New System.Windows.Forms.Label()
        Me.vvLabel名稱09 = New System.Windows.Forms.Label()
        Me.vvLabel名稱08 = New System.Windows.Forms.Label()
        Me.vvLabel名稱07 = New System.Windows.Forms.Label()
        Me.vvLabel名稱06 = New System.Windows.Forms.Label()
        Me.vvLabel名稱05 = New System.Windows.Forms.Label()
        Me.vvLabel名稱04 = New System.Windows.Forms.Label()
        Me.vvLabel名稱03 = New System.Windows.Forms.Label()
        Me.vvLabel名稱02 = New System.Windows.Forms.Label()
        Me.vvLabel名稱01 = New System.Windows.Forms.Label()
        Me.vvLabel名稱00 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.vvLabel標題 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.vvBtn預覽 = New System.Windows.Forms.Button()
        Me.vvBtn列印 = New System.Windows.Forms.Button()
        Me.vbtn離開 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vvPanel長條圖 = New System.Windows.Forms.Panel()
        Me.vvPrintDialogA = New System.Windows.Forms.PrintDialog()
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.vvPanel圖底.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.vvPanel長條圖.SuspendLayout()
        Me.SuspendLayout()
        'vBas最底層Panel
        Me.vBas最底層Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas最底層Panel.Controls.Add(Me.vvPanel長條圖)
        Me.vBas最底層Panel.Controls.Add(Me.Panel4)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1055, 676)
        'Panel1
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 622)
        Me.Panel1.TabIndex = 1
        'Panel6
        Me.Panel6.Controls.Add(Me.vvLabel金額13)
        Me.Panel6.Controls.Add(Me.Label92)
        Me.Panel6.Controls.Add(Me.vvLabel金額12)
        Me.Panel6.Controls.Add(Me.Label91)
        Me.Panel6.Controls.Add(Me.vvLabel金額11)
        Me.Panel6.Controls.Add(Me.Label90)
        Me.Panel6.Controls.Add(Me.vvLabel金額10)
        Me.Panel6.Controls.Add(Me.Label89)
        Me.Panel6.Controls.Add(Me.vvLabel金額09)
        Me.Panel6.Controls.Add(Me.Label88)
        Me.Panel6.Controls.Add(Me.vvLabel金額08)
        Me.Panel6.Controls.Add(Me.Label87)
        Me.Panel6.Controls.Add(Me.vvLabel金額07)
        Me.Panel6.Controls.Add(Me.Label86)
        Me.Panel6.Controls.Add(Me.vvLabel金額06)
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.vvLabel金額05)
        Me.Panel6.Controls.Add(Me.Label84)
        Me.Panel6.Controls.Add(Me.vvLabel金額04)
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Controls.Add(Me.vvLabel金額03)
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.vvLabel金額02)
        Me.Panel6.Controls.Add(Me.Label79)
        Me.Panel6.Controls.Add(Me.vvLabel金額01)
        Me.Panel6.Controls.Add(Me.Label76)
        Me.Panel6.Controls.Add(Me.vvLabel金額00)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(136, 551)
        Me.Panel6.TabIndex = 1
        'vvLabel金額13
        Me.vvLabel金額13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額13.Location = New System.Drawing.Point(0, 5)
        Me.vvLabel金額13.Name = "vvLabel金額13"
        Me.vvLabel金額13.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額13.TabIndex = 16
        Me.vvLabel金額13.Text = "999,999,999"
        Me.vvLabel金額13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label92
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label92.Location = New System.Drawing.Point(0, 43)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(135, 1)
        Me.Label92.TabIndex = 29
        Me.Label92.Text = "Label92"
        'vvLabel金額12
        Me.vvLabel金額12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額12.Location = New System.Drawing.Point(0, 44)
        Me.vvLabel金額12.Name = "vvLabel金額12"
        Me.vvLabel金額12.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額12.TabIndex = 15
        Me.vvLabel金額12.Text = "999,999,999"
        Me.vvLabel金額12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label91
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label91.Location = New System.Drawing.Point(0, 82)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(135, 1)
        Me.Label91.TabIndex = 28
        Me.Label91.Text = "Label91"
        'vvLabel金額11
        Me.vvLabel金額11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額11.Location = New System.Drawing.Point(0, 83)
        Me.vvLabel金額11.Name = "vvLabel金額11"
        Me.vvLabel金額11.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額11.TabIndex = 14
        Me.vvLabel金額11.Text = "999,999,999"
        Me.vvLabel金額11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label90
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label90.Location = New System.Drawing.Point(0, 121)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(135, 1)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = "Label90"
        'vvLabel金額10
        Me.vvLabel金額10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額10.Location = New System.Drawing.Point(0, 122)
        Me.vvLabel金額10.Name = "vvLabel金額10"
        Me.vvLabel金額10.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額10.TabIndex = 13
        Me.vvLabel金額10.Text = "999,999,999"
        Me.vvLabel金額10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label89
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label89.Location = New System.Drawing.Point(0, 160)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(135, 1)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "Label89"
        'vvLabel金額09
        Me.vvLabel金額09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額09.Location = New System.Drawing.Point(0, 161)
        Me.vvLabel金額09.Name = "vvLabel金額09"
        Me.vvLabel金額09.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額09.TabIndex = 12
        Me.vvLabel金額09.Text = "999,999,999"
        Me.vvLabel金額09.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label88
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label88.Location = New System.Drawing.Point(0, 199)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(135, 1)
        Me.Label88.TabIndex = 25
        Me.Label88.Text = "Label88"
        'vvLabel金額08
        Me.vvLabel金額08.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額08.Location = New System.Drawing.Point(0, 200)
        Me.vvLabel金額08.Name = "vvLabel金額08"
        Me.vvLabel金額08.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額08.TabIndex = 11
        Me.vvLabel金額08.Text = "999,999,999"
        Me.vvLabel金額08.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label87
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label87.Location = New System.Drawing.Point(0, 238)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(135, 1)
        Me.Label87.TabIndex = 24
        Me.Label87.Text = "Label87"
        'vvLabel金額07
        Me.vvLabel金額07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額07.Location = New System.Drawing.Point(0, 239)
        Me.vvLabel金額07.Name = "vvLabel金額07"
        Me.vvLabel金額07.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額07.TabIndex = 10
        Me.vvLabel金額07.Text = "999,999,999"
        Me.vvLabel金額07.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label86
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label86.Location = New System.Drawing.Point(0, 277)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(135, 1)
        Me.Label86.TabIndex = 23
        Me.Label86.Text = "Label86"
        'vvLabel金額06
        Me.vvLabel金額06.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額06.Location = New System.Drawing.Point(0, 278)
        Me.vvLabel金額06.Name = "vvLabel金額06"
        Me.vvLabel金額06.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額06.TabIndex = 9
        Me.vvLabel金額06.Text = "999,999,999"
        Me.vvLabel金額06.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label85
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label85.Location = New System.Drawing.Point(0, 316)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(135, 1)
        Me.Label85.TabIndex = 22
        Me.Label85.Text = "Label85"
        'vvLabel金額05
        Me.vvLabel金額05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額05.Location = New System.Drawing.Point(0, 317)
        Me.vvLabel金額05.Name = "vvLabel金額05"
        Me.vvLabel金額05.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額05.TabIndex = 8
        Me.vvLabel金額05.Text = "999,999,999"
        Me.vvLabel金額05.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label84
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label84.Location = New System.Drawing.Point(0, 355)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(135, 1)
        Me.Label84.TabIndex = 21
        Me.Label84.Text = "Label84"
        'vvLabel金額04
        Me.vvLabel金額04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額04.Location = New System.Drawing.Point(0, 356)
        Me.vvLabel金額04.Name = "vvLabel金額04"
        Me.vvLabel金額04.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額04.TabIndex = 7
        Me.vvLabel金額04.Text = "999,999,999"
        Me.vvLabel金額04.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label83
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label83.Location = New System.Drawing.Point(0, 394)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(135, 1)
        Me.Label83.TabIndex = 20
        Me.Label83.Text = "Label83"
        'vvLabel金額03
        Me.vvLabel金額03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額03.Location = New System.Drawing.Point(0, 395)
        Me.vvLabel金額03.Name = "vvLabel金額03"
        Me.vvLabel金額03.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額03.TabIndex = 6
        Me.vvLabel金額03.Text = "999,999,999"
        Me.vvLabel金額03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label80
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label80.Location = New System.Drawing.Point(0, 433)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(135, 1)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "Label80"
        'vvLabel金額02
        Me.vvLabel金額02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額02.Location = New System.Drawing.Point(0, 434)
        Me.vvLabel金額02.Name = "vvLabel金額02"
        Me.vvLabel金額02.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額02.TabIndex = 5
        Me.vvLabel金額02.Text = "999,999,999"
        Me.vvLabel金額02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label79
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label79.Location = New System.Drawing.Point(0, 472)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(135, 1)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "Label79"
        'vvLabel金額01
        Me.vvLabel金額01.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額01.Location = New System.Drawing.Point(0, 473)
        Me.vvLabel金額01.Name = "vvLabel金額01"
        Me.vvLabel金額01.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額01.TabIndex = 4
        Me.vvLabel金額01.Text = "999,999,999"
        Me.vvLabel金額01.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label76
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label76.Location = New System.Drawing.Point(0, 511)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(135, 1)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "Label76"
        'vvLabel金額00
        Me.vvLabel金額00.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vvLabel金額00.Location = New System.Drawing.Point(0, 512)
        Me.vvLabel金額00.Name = "vvLabel金額00"
        Me.vvLabel金額00.Size = New System.Drawing.Size(135, 38)
        Me.vvLabel金額00.TabIndex = 3
        Me.vvLabel金額00.Text = "0"
        Me.vvLabel金額00.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label6
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label6.Location = New System.Drawing.Point(0, 550)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 1)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Label6"
        'Label5
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.Location = New System.Drawing.Point(135, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 551)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label5"
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.LimeGreen
        Me.Panel5.Controls.Add(Me.vvLabel總金額數字)
        Me.Panel5.Controls.Add(Me.vvLabel總金額名稱)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 551)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(136, 71)
        Me.Panel5.TabIndex = 0
        'vvLabel總金額數字
        Me.vvLabel總金額數字.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel總金額數字.Location = New System.Drawing.Point(0, 31)
        Me.vvLabel總金額數字.Name = "vvLabel總金額數字"
        Me.vvLabel總金額數字.Size = New System.Drawing.Size(135, 31)
        Me.vvLabel總金額數字.TabIndex = 1
        Me.vvLabel總金額數字.Text = "999,999,999"
        Me.vvLabel總金額數字.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabel總金額名稱
        Me.vvLabel總金額名稱.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel總金額名稱.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel總金額名稱.Name = "vvLabel總金額名稱"
        Me.vvLabel總金額名稱.Size = New System.Drawing.Size(135, 31)
        Me.vvLabel總金額名稱.TabIndex = 0
        Me.vvLabel總金額名稱.Text = "總金額"
        Me.vvLabel總金額名稱.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label7
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Location = New System.Drawing.Point(135, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 71)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Label7"
        'Panel2
        Me.Panel2.Controls.Add(Me.vvPanel圖底)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(136, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(915, 622)
        Me.Panel2.TabIndex = 2
        'vvPanel圖底
        Me.vvPanel圖底.Controls.Add(Me.Panel32)
        Me.vvPanel圖底.Controls.Add(Me.Panel30)
        Me.vvPanel圖底.Controls.Add(Me.Panel29)
        Me.vvPanel圖底.Controls.Add(Me.Panel28)
        Me.vvPanel圖底.Controls.Add(Me.Panel27)
        Me.vvPanel圖底.Controls.Add(Me.Panel26)
        Me.vvPanel圖底.Controls.Add(Me.Panel25)
        Me.vvPanel圖底.Controls.Add(Me.Panel24)
        Me.vvPanel圖底.Controls.Add(Me.Panel23)
        Me.vvPanel圖底.Controls.Add(Me.Panel22)
        Me.vvPanel圖底.Controls.Add(Me.Panel21)
        Me.vvPanel圖底.Controls.Add(Me.Panel20)
        Me.vvPanel圖底.Controls.Add(Me.Panel19)
        Me.vvPanel圖底.Controls.Add(Me.Panel18)
        Me.vvPanel圖底.Controls.Add(Me.Panel17)
        Me.vvPanel圖底.Controls.Add(Me.Panel16)
        Me.vvPanel圖底.Controls.Add(Me.Panel15)
        Me.vvPanel圖底.Controls.Add(Me.Panel14)
        Me.vvPanel圖底.Controls.Add(Me.Panel13)
        Me.vvPanel圖底.Controls.Add(Me.Panel12)
        Me.vvPanel圖底.Controls.Add(Me.Panel11)
        Me.vvPanel圖底.Controls.Add(Me.Panel10)
        Me.vvPanel圖底.Controls.Add(Me.Panel9)
        Me.vvPanel圖底.Controls.Add(Me.Panel7)
        Me.vvPanel圖底.Controls.Add(Me.Label8)
        Me.vvPanel圖底.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel圖底.Location = New System.Drawing.Point(0, 0)
        Me.vvPanel圖底.Name = "vvPanel圖底"
        Me.vvPanel圖底.Size = New System.Drawing.Size(915, 551)
        Me.vvPanel圖底.TabIndex = 2
        'Panel32
        Me.Panel32.Controls.Add(Me.vvLabelP23)
        Me.Panel32.Controls.Add(Me.vvLabelG23)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel32.Location = New System.Drawing.Point(863, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(37, 550)
        Me.Panel32.TabIndex = 27
        'vvLabelP23
        Me.vvLabelP23.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP23.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP23.Name = "vvLabelP23"
        Me.vvLabelP23.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP23.TabIndex = 3
        Me.vvLabelP23.Text = "90%"
        Me.vvLabelP23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG23
        Me.vvLabelG23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG23.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG23.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG23.Name = "vvLabelG23"
        Me.vvLabelG23.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG23.TabIndex = 1
        'Panel30
        Me.Panel30.Controls.Add(Me.vvLabelP22)
        Me.Panel30.Controls.Add(Me.vvLabelG22)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel30.Location = New System.Drawing.Point(826, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(37, 550)
        Me.Panel30.TabIndex = 25
        'vvLabelP22
        Me.vvLabelP22.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP22.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP22.Name = "vvLabelP22"
        Me.vvLabelP22.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP22.TabIndex = 3
        Me.vvLabelP22.Text = "90%"
        Me.vvLabelP22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG22
        Me.vvLabelG22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG22.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG22.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG22.Name = "vvLabelG22"
        Me.vvLabelG22.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG22.TabIndex = 1
        'Panel29
        Me.Panel29.Controls.Add(Me.vvLabelP21)
        Me.Panel29.Controls.Add(Me.vvLabelG21)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel29.Location = New System.Drawing.Point(789, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(37, 550)
        Me.Panel29.TabIndex = 24
        'vvLabelP21
        Me.vvLabelP21.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP21.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP21.Name = "vvLabelP21"
        Me.vvLabelP21.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP21.TabIndex = 3
        Me.vvLabelP21.Text = "90%"
        Me.vvLabelP21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG21
        Me.vvLabelG21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG21.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG21.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG21.Name = "vvLabelG21"
        Me.vvLabelG21.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG21.TabIndex = 1
        'Panel28
        Me.Panel28.Controls.Add(Me.vvLabelP20)
        Me.Panel28.Controls.Add(Me.vvLabelG20)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel28.Location = New System.Drawing.Point(752, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(37, 550)
        Me.Panel28.TabIndex = 23
        'vvLabelP20
        Me.vvLabelP20.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP20.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP20.Name = "vvLabelP20"
        Me.vvLabelP20.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP20.TabIndex = 3
        Me.vvLabelP20.Text = "90%"
        Me.vvLabelP20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG20
        Me.vvLabelG20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG20.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG20.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG20.Name = "vvLabelG20"
        Me.vvLabelG20.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG20.TabIndex = 1
        'Panel27
        Me.Panel27.Controls.Add(Me.vvLabelP19)
        Me.Panel27.Controls.Add(Me.vvLabelG19)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel27.Location = New System.Drawing.Point(715, 0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(37, 550)
        Me.Panel27.TabIndex = 22
        'vvLabelP19
        Me.vvLabelP19.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP19.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP19.Name = "vvLabelP19"
        Me.vvLabelP19.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP19.TabIndex = 3
        Me.vvLabelP19.Text = "90%"
        Me.vvLabelP19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG19
        Me.vvLabelG19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG19.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG19.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG19.Name = "vvLabelG19"
        Me.vvLabelG19.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG19.TabIndex = 1
        'Panel26
        Me.Panel26.Controls.Add(Me.vvLabelP18)
        Me.Panel26.Controls.Add(Me.vvLabelG18)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel26.Location = New System.Drawing.Point(678, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(37, 550)
        Me.Panel26.TabIndex = 21
        'vvLabelP18
        Me.vvLabelP18.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP18.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP18.Name = "vvLabelP18"
        Me.vvLabelP18.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP18.TabIndex = 3
        Me.vvLabelP18.Text = "90%"
        Me.vvLabelP18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG18
        Me.vvLabelG18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG18.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG18.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG18.Name = "vvLabelG18"
        Me.vvLabelG18.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG18.TabIndex = 1
        'Panel25
        Me.Panel25.Controls.Add(Me.vvLabelP17)
        Me.Panel25.Controls.Add(Me.vvLabelG17)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel25.Location = New System.Drawing.Point(641, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(37, 550)
        Me.Panel25.TabIndex = 20
        'vvLabelP17
        Me.vvLabelP17.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP17.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP17.Name = "vvLabelP17"
        Me.vvLabelP17.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP17.TabIndex = 3
        Me.vvLabelP17.Text = "90%"
        Me.vvLabelP17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG17
        Me.vvLabelG17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG17.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG17.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG17.Name = "vvLabelG17"
        Me.vvLabelG17.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG17.TabIndex = 1
        'Panel24
        Me.Panel24.Controls.Add(Me.vvLabelP16)
        Me.Panel24.Controls.Add(Me.vvLabelG16)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel24.Location = New System.Drawing.Point(604, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(37, 550)
        Me.Panel24.TabIndex = 19
        'vvLabelP16
        Me.vvLabelP16.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP16.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP16.Name = "vvLabelP16"
        Me.vvLabelP16.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP16.TabIndex = 3
        Me.vvLabelP16.Text = "90%"
        Me.vvLabelP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG16
        Me.vvLabelG16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG16.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG16.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG16.Name = "vvLabelG16"
        Me.vvLabelG16.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG16.TabIndex = 1
        'Panel23
        Me.Panel23.Controls.Add(Me.vvLabelP15)
        Me.Panel23.Controls.Add(Me.vvLabelG15)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel23.Location = New System.Drawing.Point(567, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(37, 550)
        Me.Panel23.TabIndex = 18
        'vvLabelP15
        Me.vvLabelP15.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP15.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP15.Name = "vvLabelP15"
        Me.vvLabelP15.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP15.TabIndex = 3
        Me.vvLabelP15.Text = "90%"
        Me.vvLabelP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG15
        Me.vvLabelG15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG15.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG15.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG15.Name = "vvLabelG15"
        Me.vvLabelG15.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG15.TabIndex = 1
        'Panel22
        Me.Panel22.Controls.Add(Me.vvLabelP14)
        Me.Panel22.Controls.Add(Me.vvLabelG14)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel22.Location = New System.Drawing.Point(530, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(37, 550)
        Me.Panel22.TabIndex = 17
        'vvLabelP14
        Me.vvLabelP14.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP14.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP14.Name = "vvLabelP14"
        Me.vvLabelP14.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP14.TabIndex = 3
        Me.vvLabelP14.Text = "90%"
        Me.vvLabelP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG14
        Me.vvLabelG14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG14.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG14.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG14.Name = "vvLabelG14"
        Me.vvLabelG14.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG14.TabIndex = 1
        'Panel21
        Me.Panel21.Controls.Add(Me.vvLabelP13)
        Me.Panel21.Controls.Add(Me.vvLabelG13)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel21.Location = New System.Drawing.Point(493, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(37, 550)
        Me.Panel21.TabIndex = 16
        'vvLabelP13
        Me.vvLabelP13.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP13.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP13.Name = "vvLabelP13"
        Me.vvLabelP13.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP13.TabIndex = 3
        Me.vvLabelP13.Text = "90%"
        Me.vvLabelP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG13
        Me.vvLabelG13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG13.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG13.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG13.Name = "vvLabelG13"
        Me.vvLabelG13.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG13.TabIndex = 1
        'Panel20
        Me.Panel20.Controls.Add(Me.vvLabelP12)
        Me.Panel20.Controls.Add(Me.vvLabelG12)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel20.Location = New System.Drawing.Point(456, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(37, 550)
        Me.Panel20.TabIndex = 15
        'vvLabelP12
        Me.vvLabelP12.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP12.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP12.Name = "vvLabelP12"
        Me.vvLabelP12.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP12.TabIndex = 3
        Me.vvLabelP12.Text = "90%"
        Me.vvLabelP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG12
        Me.vvLabelG12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG12.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG12.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG12.Name = "vvLabelG12"
        Me.vvLabelG12.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG12.TabIndex = 1
        'Panel19
        Me.Panel19.Controls.Add(Me.vvLabelP11)
        Me.Panel19.Controls.Add(Me.vvLabelG11)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel19.Location = New System.Drawing.Point(419, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(37, 550)
        Me.Panel19.TabIndex = 14
        'vvLabelP11
        Me.vvLabelP11.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP11.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP11.Name = "vvLabelP11"
        Me.vvLabelP11.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP11.TabIndex = 3
        Me.vvLabelP11.Text = "90%"
        Me.vvLabelP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG11
        Me.vvLabelG11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG11.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG11.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG11.Name = "vvLabelG11"
        Me.vvLabelG11.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG11.TabIndex = 1
        'Panel18
        Me.Panel18.Controls.Add(Me.vvLabelP10)
        Me.Panel18.Controls.Add(Me.vvLabelG10)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel18.Location = New System.Drawing.Point(382, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(37, 550)
        Me.Panel18.TabIndex = 13
        'vvLabelP10
        Me.vvLabelP10.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP10.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP10.Name = "vvLabelP10"
        Me.vvLabelP10.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP10.TabIndex = 3
        Me.vvLabelP10.Text = "90%"
        Me.vvLabelP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG10
        Me.vvLabelG10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG10.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG10.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG10.Name = "vvLabelG10"
        Me.vvLabelG10.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG10.TabIndex = 1
        'Panel17
        Me.Panel17.Controls.Add(Me.vvLabelP09)
        Me.Panel17.Controls.Add(Me.vvLabelG09)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(345, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(37, 550)
        Me.Panel17.TabIndex = 12
        'vvLabelP09
        Me.vvLabelP09.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP09.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP09.Name = "vvLabelP09"
        Me.vvLabelP09.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP09.TabIndex = 3
        Me.vvLabelP09.Text = "90%"
        Me.vvLabelP09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG09
        Me.vvLabelG09.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG09.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG09.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG09.Name = "vvLabelG09"
        Me.vvLabelG09.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG09.TabIndex = 1
        'Panel16
        Me.Panel16.Controls.Add(Me.vvLabelP08)
        Me.Panel16.Controls.Add(Me.vvLabelG08)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel16.Location = New System.Drawing.Point(308, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(37, 550)
        Me.Panel16.TabIndex = 11
        'vvLabelP08
        Me.vvLabelP08.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP08.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP08.Name = "vvLabelP08"
        Me.vvLabelP08.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP08.TabIndex = 3
        Me.vvLabelP08.Text = "90%"
        Me.vvLabelP08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG08
        Me.vvLabelG08.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG08.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG08.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG08.Name = "vvLabelG08"
        Me.vvLabelG08.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG08.TabIndex = 1
        'Panel15
        Me.Panel15.Controls.Add(Me.vvLabelP07)
        Me.Panel15.Controls.Add(Me.vvLabelG07)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel15.Location = New System.Drawing.Point(271, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(37, 550)
        Me.Panel15.TabIndex = 10
        'vvLabelP07
        Me.vvLabelP07.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP07.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP07.Name = "vvLabelP07"
        Me.vvLabelP07.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP07.TabIndex = 3
        Me.vvLabelP07.Text = "90%"
        Me.vvLabelP07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG07
        Me.vvLabelG07.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG07.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG07.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG07.Name = "vvLabelG07"
        Me.vvLabelG07.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG07.TabIndex = 1
        'Panel14
        Me.Panel14.Controls.Add(Me.vvLabelP06)
        Me.Panel14.Controls.Add(Me.vvLabelG06)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel14.Location = New System.Drawing.Point(234, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(37, 550)
        Me.Panel14.TabIndex = 9
        'vvLabelP06
        Me.vvLabelP06.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP06.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP06.Name = "vvLabelP06"
        Me.vvLabelP06.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP06.TabIndex = 3
        Me.vvLabelP06.Text = "90%"
        Me.vvLabelP06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG06
        Me.vvLabelG06.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG06.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG06.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG06.Name = "vvLabelG06"
        Me.vvLabelG06.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG06.TabIndex = 1
        'Panel13
        Me.Panel13.Controls.Add(Me.vvLabelP05)
        Me.Panel13.Controls.Add(Me.vvLabelG05)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel13.Location = New System.Drawing.Point(197, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(37, 550)
        Me.Panel13.TabIndex = 8
        'vvLabelP05
        Me.vvLabelP05.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP05.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP05.Name = "vvLabelP05"
        Me.vvLabelP05.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP05.TabIndex = 3
        Me.vvLabelP05.Text = "90%"
        Me.vvLabelP05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG05
        Me.vvLabelG05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG05.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG05.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG05.Name = "vvLabelG05"
        Me.vvLabelG05.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG05.TabIndex = 1
        'Panel12
        Me.Panel12.Controls.Add(Me.vvLabelP04)
        Me.Panel12.Controls.Add(Me.vvLabelG04)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(160, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(37, 550)
        Me.Panel12.TabIndex = 7
        'vvLabelP04
        Me.vvLabelP04.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP04.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP04.Name = "vvLabelP04"
        Me.vvLabelP04.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP04.TabIndex = 3
        Me.vvLabelP04.Text = "90%"
        Me.vvLabelP04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG04
        Me.vvLabelG04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG04.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG04.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG04.Name = "vvLabelG04"
        Me.vvLabelG04.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG04.TabIndex = 1
        'Panel11
        Me.Panel11.Controls.Add(Me.vvLabelP03)
        Me.Panel11.Controls.Add(Me.vvLabelG03)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(123, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(37, 550)
        Me.Panel11.TabIndex = 6
        'vvLabelP03
        Me.vvLabelP03.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP03.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP03.Name = "vvLabelP03"
        Me.vvLabelP03.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP03.TabIndex = 3
        Me.vvLabelP03.Text = "90%"
        Me.vvLabelP03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG03
        Me.vvLabelG03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG03.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG03.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG03.Name = "vvLabelG03"
        Me.vvLabelG03.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG03.TabIndex = 1
        'Panel10
        Me.Panel10.Controls.Add(Me.vvLabelP02)
        Me.Panel10.Controls.Add(Me.vvLabelG02)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Location = New System.Drawing.Point(86, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(37, 550)
        Me.Panel10.TabIndex = 5
        'vvLabelP02
        Me.vvLabelP02.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP02.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP02.Name = "vvLabelP02"
        Me.vvLabelP02.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP02.TabIndex = 3
        Me.vvLabelP02.Text = "90%"
        Me.vvLabelP02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG02
        Me.vvLabelG02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG02.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG02.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG02.Name = "vvLabelG02"
        Me.vvLabelG02.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG02.TabIndex = 1
        'Panel9
        Me.Panel9.Controls.Add(Me.vvLabelP01)
        Me.Panel9.Controls.Add(Me.vvLabelG01)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(49, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(37, 550)
        Me.Panel9.TabIndex = 4
        'vvLabelP01
        Me.vvLabelP01.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP01.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP01.Name = "vvLabelP01"
        Me.vvLabelP01.Size = New System.Drawing.Size(42, 15)
        Me.vvLabelP01.TabIndex = 3
        Me.vvLabelP01.Text = "90%"
        Me.vvLabelP01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG01
        Me.vvLabelG01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG01.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG01.Location = New System.Drawing.Point(12, 312)
        Me.vvLabelG01.Name = "vvLabelG01"
        Me.vvLabelG01.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG01.TabIndex = 1
        'Panel7
        Me.Panel7.Controls.Add(Me.vvLabelP00)
        Me.Panel7.Controls.Add(Me.vvLabelG00)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(49, 550)
        Me.Panel7.TabIndex = 1
        'vvLabelP00
        Me.vvLabelP00.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabelP00.Location = New System.Drawing.Point(0, 276)
        Me.vvLabelP00.Name = "vvLabelP00"
        Me.vvLabelP00.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.vvLabelP00.Size = New System.Drawing.Size(54, 15)
        Me.vvLabelP00.TabIndex = 2
        Me.vvLabelP00.Text = "90%"
        Me.vvLabelP00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'vvLabelG00
        Me.vvLabelG00.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vvLabelG00.BackColor = System.Drawing.Color.Blue
        Me.vvLabelG00.Location = New System.Drawing.Point(24, 312)
        Me.vvLabelG00.Name = "vvLabelG00"
        Me.vvLabelG00.Size = New System.Drawing.Size(15, 245)
        Me.vvLabelG00.TabIndex = 1
        'Label8
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.Location = New System.Drawing.Point(0, 550)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(915, 1)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Label8"
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.LimeGreen
        Me.Panel3.Controls.Add(Me.vvLabel名稱23)
        Me.Panel3.Controls.Add(Me.vvLabel名稱22)
        Me.Panel3.Controls.Add(Me.vvLabel名稱21)
        Me.Panel3.Controls.Add(Me.vvLabel名稱20)
        Me.Panel3.Controls.Add(Me.vvLabel名稱19)
        Me.Panel3.Controls.Add(Me.vvLabel名稱18)
        Me.Panel3.Controls.Add(Me.vvLabel名稱17)
        Me.Panel3.Controls.Add(Me.vvLabel名稱16)
        Me.Panel3.Controls.Add(Me.vvLabel名稱15)
        Me.Panel3.Controls.Add(Me.vvLabel名稱14)
        Me.Panel3.Controls.Add(Me.vvLabel名稱13)
        Me.Panel3.Controls.Add(Me.vvLabel名稱12)
        Me.Panel3.Controls.Add(Me.vvLabel名稱11)
        Me.Panel3.Controls.Add(Me.vvLabel名稱10)
        Me.Panel3.Controls.Add(Me.vvLabel名稱09)
        Me.Panel3.Controls.Add(Me.vvLabel名稱08)
        Me.Panel3.Controls.Add(Me.vvLabel名稱07)
        Me.Panel3.Controls.Add(Me.vvLabel名稱06)
        Me.Panel3.Controls.Add(Me.vvLabel名稱05)
        Me.Panel3.Controls.Add(Me.vvLabel名稱04)
        Me.Panel3.Controls.Add(Me.vvLabel名稱03)
        Me.Panel3.Controls.Add(Me.vvLabel名稱02)
        Me.Panel3.Controls.Add(Me.vvLabel名稱01)
        Me.Panel3.Controls.Add(Me.vvLabel名稱00)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 551)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(915, 71)
        Me.Panel3.TabIndex = 1
        'vvLabel名稱23
        Me.vvLabel名稱23.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱23.Location = New System.Drawing.Point(863, 0)
        Me.vvLabel名稱23.Name = "vvLabel名稱23"
        Me.vvLabel名稱23.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱23.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱23.TabIndex = 24
        Me.vvLabel名稱23.Text = "張先生"
        Me.vvLabel名稱23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱22
        Me.vvLabel名稱22.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱22.Location = New System.Drawing.Point(826, 0)
        Me.vvLabel名稱22.Name = "vvLabel名稱22"
        Me.vvLabel名稱22.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱22.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱22.TabIndex = 22
        Me.vvLabel名稱22.Text = "張先生"
        Me.vvLabel名稱22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱21
        Me.vvLabel名稱21.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱21.Location = New System.Drawing.Point(789, 0)
        Me.vvLabel名稱21.Name = "vvLabel名稱21"
        Me.vvLabel名稱21.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱21.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱21.TabIndex = 21
        Me.vvLabel名稱21.Text = "張先生"
        Me.vvLabel名稱21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱20
        Me.vvLabel名稱20.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱20.Location = New System.Drawing.Point(752, 0)
        Me.vvLabel名稱20.Name = "vvLabel名稱20"
        Me.vvLabel名稱20.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱20.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱20.TabIndex = 20
        Me.vvLabel名稱20.Text = "張先生"
        Me.vvLabel名稱20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱19
        Me.vvLabel名稱19.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱19.Location = New System.Drawing.Point(715, 0)
        Me.vvLabel名稱19.Name = "vvLabel名稱19"
        Me.vvLabel名稱19.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱19.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱19.TabIndex = 19
        Me.vvLabel名稱19.Text = "張先生"
        Me.vvLabel名稱19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱18
        Me.vvLabel名稱18.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱18.Location = New System.Drawing.Point(678, 0)
        Me.vvLabel名稱18.Name = "vvLabel名稱18"
        Me.vvLabel名稱18.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱18.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱18.TabIndex = 18
        Me.vvLabel名稱18.Text = "張先生"
        Me.vvLabel名稱18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱17
        Me.vvLabel名稱17.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱17.Location = New System.Drawing.Point(641, 0)
        Me.vvLabel名稱17.Name = "vvLabel名稱17"
        Me.vvLabel名稱17.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱17.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱17.TabIndex = 17
        Me.vvLabel名稱17.Text = "張先生"
        Me.vvLabel名稱17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱16
        Me.vvLabel名稱16.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱16.Location = New System.Drawing.Point(604, 0)
        Me.vvLabel名稱16.Name = "vvLabel名稱16"
        Me.vvLabel名稱16.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱16.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱16.TabIndex = 16
        Me.vvLabel名稱16.Text = "張先生"
        Me.vvLabel名稱16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱15
        Me.vvLabel名稱15.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱15.Location = New System.Drawing.Point(567, 0)
        Me.vvLabel名稱15.Name = "vvLabel名稱15"
        Me.vvLabel名稱15.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱15.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱15.TabIndex = 15
        Me.vvLabel名稱15.Text = "張先生"
        Me.vvLabel名稱15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱14
        Me.vvLabel名稱14.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱14.Location = New System.Drawing.Point(530, 0)
        Me.vvLabel名稱14.Name = "vvLabel名稱14"
        Me.vvLabel名稱14.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱14.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱14.TabIndex = 14
        Me.vvLabel名稱14.Text = "張先生"
        Me.vvLabel名稱14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱13
        Me.vvLabel名稱13.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱13.Location = New System.Drawing.Point(493, 0)
        Me.vvLabel名稱13.Name = "vvLabel名稱13"
        Me.vvLabel名稱13.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱13.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱13.TabIndex = 13
        Me.vvLabel名稱13.Text = "張先生"
        Me.vvLabel名稱13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱12
        Me.vvLabel名稱12.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱12.Location = New System.Drawing.Point(456, 0)
        Me.vvLabel名稱12.Name = "vvLabel名稱12"
        Me.vvLabel名稱12.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱12.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱12.TabIndex = 12
        Me.vvLabel名稱12.Text = "張先生"
        Me.vvLabel名稱12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱11
        Me.vvLabel名稱11.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱11.Location = New System.Drawing.Point(419, 0)
        Me.vvLabel名稱11.Name = "vvLabel名稱11"
        Me.vvLabel名稱11.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱11.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱11.TabIndex = 11
        Me.vvLabel名稱11.Text = "張先生"
        Me.vvLabel名稱11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱10
        Me.vvLabel名稱10.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱10.Location = New System.Drawing.Point(382, 0)
        Me.vvLabel名稱10.Name = "vvLabel名稱10"
        Me.vvLabel名稱10.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱10.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱10.TabIndex = 10
        Me.vvLabel名稱10.Text = "張先生"
        Me.vvLabel名稱10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱09
        Me.vvLabel名稱09.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱09.Location = New System.Drawing.Point(345, 0)
        Me.vvLabel名稱09.Name = "vvLabel名稱09"
        Me.vvLabel名稱09.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱09.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱09.TabIndex = 9
        Me.vvLabel名稱09.Text = "張先生"
        Me.vvLabel名稱09.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱08
        Me.vvLabel名稱08.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱08.Location = New System.Drawing.Point(308, 0)
        Me.vvLabel名稱08.Name = "vvLabel名稱08"
        Me.vvLabel名稱08.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱08.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱08.TabIndex = 8
        Me.vvLabel名稱08.Text = "張先生"
        Me.vvLabel名稱08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱07
        Me.vvLabel名稱07.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱07.Location = New System.Drawing.Point(271, 0)
        Me.vvLabel名稱07.Name = "vvLabel名稱07"
        Me.vvLabel名稱07.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱07.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱07.TabIndex = 7
        Me.vvLabel名稱07.Text = "張先生"
        Me.vvLabel名稱07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱06
        Me.vvLabel名稱06.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱06.Location = New System.Drawing.Point(234, 0)
        Me.vvLabel名稱06.Name = "vvLabel名稱06"
        Me.vvLabel名稱06.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱06.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱06.TabIndex = 6
        Me.vvLabel名稱06.Text = "張先生"
        Me.vvLabel名稱06.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱05
        Me.vvLabel名稱05.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱05.Location = New System.Drawing.Point(197, 0)
        Me.vvLabel名稱05.Name = "vvLabel名稱05"
        Me.vvLabel名稱05.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱05.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱05.TabIndex = 5
        Me.vvLabel名稱05.Text = "張先生"
        Me.vvLabel名稱05.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱04
        Me.vvLabel名稱04.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱04.Location = New System.Drawing.Point(160, 0)
        Me.vvLabel名稱04.Name = "vvLabel名稱04"
        Me.vvLabel名稱04.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱04.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱04.TabIndex = 4
        Me.vvLabel名稱04.Text = "張先生"
        Me.vvLabel名稱04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱03
        Me.vvLabel名稱03.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱03.Location = New System.Drawing.Point(123, 0)
        Me.vvLabel名稱03.Name = "vvLabel名稱03"
        Me.vvLabel名稱03.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱03.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱03.TabIndex = 3
        Me.vvLabel名稱03.Text = "張先生"
        Me.vvLabel名稱03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱02
        Me.vvLabel名稱02.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱02.Location = New System.Drawing.Point(86, 0)
        Me.vvLabel名稱02.Name = "vvLabel名稱02"
        Me.vvLabel名稱02.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱02.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱02.TabIndex = 2
        Me.vvLabel名稱02.Text = "張先生"
        Me.vvLabel名稱02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱01
        Me.vvLabel名稱01.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱01.Location = New System.Drawing.Point(49, 0)
        Me.vvLabel名稱01.Name = "vvLabel名稱01"
        Me.vvLabel名稱01.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱01.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱01.TabIndex = 1
        Me.vvLabel名稱01.Text = "張先生"
        Me.vvLabel名稱01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'vvLabel名稱00
        Me.vvLabel名稱00.Dock = System.Windows.Forms.DockStyle.Left
        Me.vvLabel名稱00.Location = New System.Drawing.Point(12, 0)
        Me.vvLabel名稱00.Name = "vvLabel名稱00"
        Me.vvLabel名稱00.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.vvLabel名稱00.Size = New System.Drawing.Size(37, 71)
        Me.vvLabel名稱00.TabIndex = 0
        Me.vvLabel名稱00.Text = "張先生"
        Me.vvLabel名稱00.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label2
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 71)
        Me.Label2.TabIndex = 23
        'Panel4
        Me.Panel4.BackColor = System.Drawing.Color.LimeGreen
        Me.Panel4.Controls.Add(Me.Panel31)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.vvLabel標題)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1053, 50)
        Me.Panel4.TabIndex = 4
        'vvLabel標題
        Me.vvLabel標題.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvLabel標題.Font = New System.Drawing.Font("標楷體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel標題.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel標題.Name = "vvLabel標題"
        Me.vvLabel標題.Size = New System.Drawing.Size(1053, 50)
        Me.vvLabel標題.TabIndex = 0
        Me.vvLabel標題.Text = "Label1"
        Me.vvLabel標題.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel31
        Me.Panel31.Controls.Add(Me.vvBtn預覽)
        Me.Panel31.Controls.Add(Me.vvBtn列印)
        Me.Panel31.Controls.Add(Me.vbtn離開)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel31.Location = New System.Drawing.Point(825, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(228, 49)
        Me.Panel31.TabIndex = 4
        'vvBtn預覽
        Me.vvBtn預覽.Location = New System.Drawing.Point(76, 7)
        Me.vvBtn預覽.Name = "vvBtn預覽"
        Me.vvBtn預覽.Size = New System.Drawing.Size(65, 35)
        Me.vvBtn預覽.TabIndex = 3
        Me.vvBtn預覽.Text = "預覽"
        Me.vvBtn預覽.UseVisualStyleBackColor = True
        'vvBtn列印
        Me.vvBtn列印.Location = New System.Drawing.Point(7, 7)
        Me.vvBtn列印.Name = "vvBtn列印"
        Me.vvBtn列印.Size = New System.Drawing.Size(65, 35)
        Me.vvBtn列印.TabIndex = 2
        Me.vvBtn列印.Text = "列印"
        Me.vvBtn列印.UseVisualStyleBackColor = True
        'vbtn離開
        Me.vbtn離開.Location = New System.Drawing.Point(147, 7)
        Me.vbtn離開.Name = "vbtn離開"
        Me.vbtn離開.Size = New System.Drawing.Size(75, 35)
        Me.vbtn離開.TabIndex = 1
        Me.vbtn離開.Text = "離開"
        Me.vbtn離開.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Location = New System.Drawing.Point(0, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1053, 1)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        'vvPanel長條圖
        Me.vvPanel長條圖.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vvPanel長條圖.Controls.Add(Me.Panel2)
        Me.vvPanel長條圖.Controls.Add(Me.Panel1)
        Me.vvPanel長條圖.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvPanel長條圖.Location = New System.Drawing.Point(0, 50)
        Me.vvPanel長條圖.Name = "vvPanel長條圖"
        Me.vvPanel長條圖.Size = New System.Drawing.Size(1053, 624)
        Me.vvPanel長條圖.TabIndex = 5
        'vvPrintDialogA
        Me.vvPrintDialogA.UseEXDialog = True
        'A10系統15統計圖_1_長條Form
        Me.ClientSize = New System.Drawing.Size(1055, 676)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "A10系統15統計圖_1_長條Form"
        Me.Text = "統計圖"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.vvPanel圖底.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.vvPanel長條圖.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
