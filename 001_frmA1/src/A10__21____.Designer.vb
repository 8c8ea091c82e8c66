<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統21錯誤訊息Form
    Inherits Pridania.frm最底層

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A10系統21錯誤訊息Form))
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.vvDgvA = New Pridania.VDataGridView
        Me.v11發生日期 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.v15登入軟體 = New System.Windows.Forms.Label
        Me.v18主記憶體 = New System.Windows.Forms.Label
        Me.v16作業系統 = New System.Windows.Forms.Label
        Me.v14登入電腦 = New System.Windows.Forms.Label
        Me.v13電腦名稱 = New System.Windows.Forms.Label
        Me.v01客戶名稱 = New System.Windows.Forms.Label
        Me.v02軟體名稱 = New System.Windows.Forms.Label
        Me.v06資料庫版本 = New System.Windows.Forms.Label
        Me.v03軟體版本 = New System.Windows.Forms.Label
        Me.v05資料庫名稱 = New System.Windows.Forms.Label
        Me.v04伺服器名稱 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBoxPrintCtrl1 = New RichTextBoxPrintCtrl
        Me.VBindingToolBar1 = New Pridania.VBindingToolBar
        Me.vbtn刪除1筆 = New System.Windows.Forms.ToolStripButton
        Me.vbtn刪除全部 = New System.Windows.Forms.ToolStripButton
        Me.vbtn列印 = New System.Windows.Forms.ToolStripButton
        Me.vbtn儲存 = New System.Windows.Forms.ToolStripButton
        Me.vbtn加入錯誤訊息 = New System.Windows.Forms.ToolStripButton
        Me.vbtn開啟檔案 = New System.Windows.Forms.ToolStripButton
        Me.vbtn離開 = New System.Windows.Forms.ToolStripButton
        Me.vStatus1 = New System.Windows.Forms.StatusStrip
        Me.vStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.vBas最底層Panel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.VBindingToolBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VBindingToolBar1.SuspendLayout()
        Me.vStatus1.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        Me.vBas最底層Panel.Controls.Add(Me.vStatus1)
        Me.vBas最底層Panel.Controls.Add(Me.VBindingToolBar1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1014, 693)
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(426, 117)
        Me.Label125.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(99, 27)
        Me.Label125.TabIndex = 27
        Me.Label125.Text = "登入軟體:"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(3, 82)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 27)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "軟體版本:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(3, 187)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 27)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "資料庫版本:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(426, 82)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 27)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "登入電腦:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(426, 47)
        Me.Label77.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(99, 27)
        Me.Label77.TabIndex = 20
        Me.Label77.Text = "電腦名稱:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(426, 187)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 27)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "主記憶體:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(426, 152)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 27)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "作業系統:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 117)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 27)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "伺服器名稱:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 152)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 27)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "資料庫名稱:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 27)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "軟體名稱:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 27)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "客戶名稱:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel1.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(6, 0, 6, 6)
        Me.SplitContainer1.Size = New System.Drawing.Size(1014, 625)
        Me.SplitContainer1.SplitterDistance = 237
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 28
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 6)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.vvDgvA)
        Me.SplitContainer2.Panel1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.v11發生日期)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v15登入軟體)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label125)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v18主記憶體)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v16作業系統)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v14登入電腦)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v13電腦名稱)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v01客戶名稱)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v02軟體名稱)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v06資料庫版本)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label77)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v03軟體版本)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v05資料庫名稱)
        Me.SplitContainer2.Panel2.Controls.Add(Me.v04伺服器名稱)
        Me.SplitContainer2.Size = New System.Drawing.Size(1014, 231)
        Me.SplitContainer2.SplitterDistance = 242
        Me.SplitContainer2.SplitterWidth = 6
        Me.SplitContainer2.TabIndex = 0
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vvDgvA.Location = New System.Drawing.Point(6, 0)
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(236, 231)
        Me.vvDgvA.TabIndex = 1
        '
        'v11發生日期
        '
        Me.v11發生日期.BackColor = System.Drawing.SystemColors.Info
        Me.v11發生日期.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v11發生日期.Location = New System.Drawing.Point(525, 12)
        Me.v11發生日期.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v11發生日期.Name = "v11發生日期"
        Me.v11發生日期.Size = New System.Drawing.Size(235, 27)
        Me.v11發生日期.TabIndex = 40
        Me.v11發生日期.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(426, 12)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 27)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "發生日期:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v15登入軟體
        '
        Me.v15登入軟體.BackColor = System.Drawing.SystemColors.Info
        Me.v15登入軟體.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v15登入軟體.Location = New System.Drawing.Point(525, 117)
        Me.v15登入軟體.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v15登入軟體.Name = "v15登入軟體"
        Me.v15登入軟體.Size = New System.Drawing.Size(235, 27)
        Me.v15登入軟體.TabIndex = 38
        Me.v15登入軟體.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v18主記憶體
        '
        Me.v18主記憶體.BackColor = System.Drawing.SystemColors.Info
        Me.v18主記憶體.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v18主記憶體.Location = New System.Drawing.Point(525, 187)
        Me.v18主記憶體.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v18主記憶體.Name = "v18主記憶體"
        Me.v18主記憶體.Size = New System.Drawing.Size(235, 27)
        Me.v18主記憶體.TabIndex = 37
        Me.v18主記憶體.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v16作業系統
        '
        Me.v16作業系統.BackColor = System.Drawing.SystemColors.Info
        Me.v16作業系統.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v16作業系統.Location = New System.Drawing.Point(525, 152)
        Me.v16作業系統.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v16作業系統.Name = "v16作業系統"
        Me.v16作業系統.Size = New System.Drawing.Size(235, 27)
        Me.v16作業系統.TabIndex = 36
        Me.v16作業系統.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v14登入電腦
        '
        Me.v14登入電腦.BackColor = System.Drawing.SystemColors.Info
        Me.v14登入電腦.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v14登入電腦.Location = New System.Drawing.Point(525, 82)
        Me.v14登入電腦.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v14登入電腦.Name = "v14登入電腦"
        Me.v14登入電腦.Size = New System.Drawing.Size(235, 27)
        Me.v14登入電腦.TabIndex = 35
        Me.v14登入電腦.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v13電腦名稱
        '
        Me.v13電腦名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v13電腦名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v13電腦名稱.Location = New System.Drawing.Point(525, 47)
        Me.v13電腦名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v13電腦名稱.Name = "v13電腦名稱"
        Me.v13電腦名稱.Size = New System.Drawing.Size(235, 27)
        Me.v13電腦名稱.TabIndex = 34
        Me.v13電腦名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v01客戶名稱
        '
        Me.v01客戶名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v01客戶名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v01客戶名稱.Location = New System.Drawing.Point(124, 12)
        Me.v01客戶名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v01客戶名稱.Name = "v01客戶名稱"
        Me.v01客戶名稱.Size = New System.Drawing.Size(283, 27)
        Me.v01客戶名稱.TabIndex = 28
        Me.v01客戶名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v02軟體名稱
        '
        Me.v02軟體名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v02軟體名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v02軟體名稱.Location = New System.Drawing.Point(124, 47)
        Me.v02軟體名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v02軟體名稱.Name = "v02軟體名稱"
        Me.v02軟體名稱.Size = New System.Drawing.Size(283, 27)
        Me.v02軟體名稱.TabIndex = 29
        Me.v02軟體名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v06資料庫版本
        '
        Me.v06資料庫版本.BackColor = System.Drawing.SystemColors.Info
        Me.v06資料庫版本.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v06資料庫版本.Location = New System.Drawing.Point(124, 187)
        Me.v06資料庫版本.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v06資料庫版本.Name = "v06資料庫版本"
        Me.v06資料庫版本.Size = New System.Drawing.Size(283, 27)
        Me.v06資料庫版本.TabIndex = 33
        Me.v06資料庫版本.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v03軟體版本
        '
        Me.v03軟體版本.BackColor = System.Drawing.SystemColors.Info
        Me.v03軟體版本.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v03軟體版本.Location = New System.Drawing.Point(124, 82)
        Me.v03軟體版本.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v03軟體版本.Name = "v03軟體版本"
        Me.v03軟體版本.Size = New System.Drawing.Size(283, 27)
        Me.v03軟體版本.TabIndex = 30
        Me.v03軟體版本.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v05資料庫名稱
        '
        Me.v05資料庫名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v05資料庫名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v05資料庫名稱.Location = New System.Drawing.Point(124, 152)
        Me.v05資料庫名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v05資料庫名稱.Name = "v05資料庫名稱"
        Me.v05資料庫名稱.Size = New System.Drawing.Size(283, 27)
        Me.v05資料庫名稱.TabIndex = 32
        Me.v05資料庫名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v04伺服器名稱
        '
        Me.v04伺服器名稱.BackColor = System.Drawing.SystemColors.Info
        Me.v04伺服器名稱.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v04伺服器名稱.Location = New System.Drawing.Point(124, 117)
        Me.v04伺服器名稱.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.v04伺服器名稱.Name = "v04伺服器名稱"
        Me.v04伺服器名稱.Size = New System.Drawing.Size(283, 27)
        Me.v04伺服器名稱.TabIndex = 31
        Me.v04伺服器名稱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RichTextBoxPrintCtrl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(6, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1002, 376)
        Me.Panel1.TabIndex = 29
        '
        'RichTextBoxPrintCtrl1
        '
        Me.RichTextBoxPrintCtrl1.BackColor = System.Drawing.SystemColors.Info
        Me.RichTextBoxPrintCtrl1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxPrintCtrl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxPrintCtrl1.Font = New System.Drawing.Font("標楷體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RichTextBoxPrintCtrl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RichTextBoxPrintCtrl1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxPrintCtrl1.Name = "RichTextBoxPrintCtrl1"
        Me.RichTextBoxPrintCtrl1.ReadOnly = True
        Me.RichTextBoxPrintCtrl1.Size = New System.Drawing.Size(1000, 374)
        Me.RichTextBoxPrintCtrl1.TabIndex = 28
        Me.RichTextBoxPrintCtrl1.Text = ""
        '
        'VBindingToolBar1
        '
        Me.VBindingToolBar1.AddNewItem = Nothing
        Me.VBindingToolBar1.CountItem = Nothing
        Me.VBindingToolBar1.CountItemFormat = "/{0}筆"
        Me.VBindingToolBar1.DeleteItem = Nothing
        Me.VBindingToolBar1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VBindingToolBar1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.VBindingToolBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vbtn刪除1筆, Me.vbtn刪除全部, Me.vbtn列印, Me.vbtn儲存, Me.vbtn加入錯誤訊息, Me.vbtn開啟檔案, Me.vbtn離開})
        Me.VBindingToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.VBindingToolBar1.MoveFirstItem = Nothing
        Me.VBindingToolBar1.MoveLastItem = Nothing
        Me.VBindingToolBar1.MoveNextItem = Nothing
        Me.VBindingToolBar1.MovePreviousItem = Nothing
        Me.VBindingToolBar1.Name = "VBindingToolBar1"
        Me.VBindingToolBar1.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.VBindingToolBar1.PositionItem = Nothing
        Me.VBindingToolBar1.Size = New System.Drawing.Size(1014, 39)
        Me.VBindingToolBar1.TabIndex = 29
        Me.VBindingToolBar1.Text = "VBindingToolBar1"
        '
        'vbtn刪除1筆
        '
        Me.vbtn刪除1筆.Image = CType(resources.GetObject("vbtn刪除1筆.Image"), System.Drawing.Image)
        Me.vbtn刪除1筆.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除1筆.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn刪除1筆.Name = "vbtn刪除1筆"
        Me.vbtn刪除1筆.Size = New System.Drawing.Size(117, 28)
        Me.vbtn刪除1筆.Text = "刪除一筆"
        '
        'vbtn刪除全部
        '
        Me.vbtn刪除全部.Image = CType(resources.GetObject("vbtn刪除全部.Image"), System.Drawing.Image)
        Me.vbtn刪除全部.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除全部.Margin = New System.Windows.Forms.Padding(30, 1, 4, 2)
        Me.vbtn刪除全部.Name = "vbtn刪除全部"
        Me.vbtn刪除全部.Size = New System.Drawing.Size(117, 28)
        Me.vbtn刪除全部.Text = "刪除全部"
        '
        'vbtn列印
        '
        Me.vbtn列印.Image = CType(resources.GetObject("vbtn列印.Image"), System.Drawing.Image)
        Me.vbtn列印.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn列印.Margin = New System.Windows.Forms.Padding(40, 1, 0, 2)
        Me.vbtn列印.Name = "vbtn列印"
        Me.vbtn列印.Size = New System.Drawing.Size(77, 28)
        Me.vbtn列印.Text = "列印"
        '
        'vbtn儲存
        '
        Me.vbtn儲存.Image = CType(resources.GetObject("vbtn儲存.Image"), System.Drawing.Image)
        Me.vbtn儲存.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn儲存.Margin = New System.Windows.Forms.Padding(30, 1, 4, 2)
        Me.vbtn儲存.Name = "vbtn儲存"
        Me.vbtn儲存.Size = New System.Drawing.Size(77, 28)
        Me.vbtn儲存.Text = "另存"
        '
        'vbtn加入錯誤訊息
        '
        Me.vbtn加入錯誤訊息.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn加入錯誤訊息.Image = CType(resources.GetObject("vbtn加入錯誤訊息.Image"), System.Drawing.Image)
        Me.vbtn加入錯誤訊息.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn加入錯誤訊息.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.vbtn加入錯誤訊息.Name = "vbtn加入錯誤訊息"
        Me.vbtn加入錯誤訊息.Size = New System.Drawing.Size(133, 28)
        Me.vbtn加入錯誤訊息.Text = "測試錯誤訊息"
        '
        'vbtn開啟檔案
        '
        Me.vbtn開啟檔案.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vbtn開啟檔案.Image = CType(resources.GetObject("vbtn開啟檔案.Image"), System.Drawing.Image)
        Me.vbtn開啟檔案.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn開啟檔案.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.vbtn開啟檔案.Name = "vbtn開啟檔案"
        Me.vbtn開啟檔案.Size = New System.Drawing.Size(133, 28)
        Me.vbtn開啟檔案.Text = "測試開啟檔案"
        '
        'vbtn離開
        '
        Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
        Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開.Margin = New System.Windows.Forms.Padding(40, 1, 4, 2)
        Me.vbtn離開.Name = "vbtn離開"
        Me.vbtn離開.Size = New System.Drawing.Size(77, 28)
        Me.vbtn離開.Text = "離開"
        '
        'vStatus1
        '
        Me.vStatus1.AutoSize = False
        Me.vStatus1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vStatusLabel1})
        Me.vStatus1.Location = New System.Drawing.Point(0, 664)
        Me.vStatus1.Name = "vStatus1"
        Me.vStatus1.Size = New System.Drawing.Size(1014, 29)
        Me.vStatus1.TabIndex = 30
        Me.vStatus1.Text = "StatusStrip1"
        '
        'vStatusLabel1
        '
        Me.vStatusLabel1.Name = "vStatusLabel1"
        Me.vStatusLabel1.Size = New System.Drawing.Size(0, 24)
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'A10系統21錯誤訊息Form
        '
        Me.ClientSize = New System.Drawing.Size(1014, 693)
        Me.Name = "A10系統21錯誤訊息Form"
        Me.Text = "錯誤訊息 處裡中心"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas最底層Panel.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VBindingToolBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VBindingToolBar1.ResumeLayout(False)
        Me.VBindingToolBar1.PerformLayout()
        Me.vStatus1.ResumeLayout(False)
        Me.vStatus1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents v01客戶名稱 As System.Windows.Forms.Label
    Friend WithEvents VBindingToolBar1 As Pridania.VBindingToolBar
    Friend WithEvents vbtn列印 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
    Friend WithEvents v15登入軟體 As System.Windows.Forms.Label
    Friend WithEvents v18主記憶體 As System.Windows.Forms.Label
    Friend WithEvents v16作業系統 As System.Windows.Forms.Label
    Friend WithEvents v14登入電腦 As System.Windows.Forms.Label
    Friend WithEvents v13電腦名稱 As System.Windows.Forms.Label
    Friend WithEvents v02軟體名稱 As System.Windows.Forms.Label
    Friend WithEvents v06資料庫版本 As System.Windows.Forms.Label
    Friend WithEvents v03軟體版本 As System.Windows.Forms.Label
    Friend WithEvents v05資料庫名稱 As System.Windows.Forms.Label
    Friend WithEvents v04伺服器名稱 As System.Windows.Forms.Label
    Friend WithEvents v11發生日期 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents vbtn刪除1筆 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBoxPrintCtrl1 As RichTextBoxPrintCtrl
    Friend WithEvents vStatus1 As System.Windows.Forms.StatusStrip
    Friend WithEvents vStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vbtn加入錯誤訊息 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents vbtn刪除全部 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn開啟檔案 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvDgvA As Pridania.VDataGridView
    Friend WithEvents vbtn儲存 As System.Windows.Forms.ToolStripButton
End Class
