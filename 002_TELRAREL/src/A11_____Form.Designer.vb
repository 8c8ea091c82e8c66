<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A11華山主程式Form
#Region " Windows 表單設計工具產生的程式碼 "

  '表單覆寫 Dispose 以清除元件清單。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  '為 Windows 表單設計工具的必要項
  Private components As System.ComponentModel.IContainer

  '注意: 以下為 Windows 表單設計工具所需的程序
  '可以使用 Windows 表單設計工具進行修改。
  '請不要使用程式碼編輯器進行修改。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("新資料夾")
    Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("C:", New System.Windows.Forms.TreeNode() {TreeNode7})
    Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("D:")
    Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("E:")
    Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("F:")
    Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("G:")
    Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("H:")
    Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("I:")
    Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("J:")
    Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("K:")
    Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("L:")
    Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M:")
    Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("N:")
    Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("O:")
    Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("P:")
    Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Q:")
    Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("R:")
    Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("S:")
    Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("T:")
    Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("U:")
    Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("V:")
    Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W:")
    Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("X:")
    Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Y:")
    Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Z:")
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A11華山主程式Form))
    Me.vvTBarA = New Vic.VBindingToolBar
    Me.vvTLabel客戶 = New System.Windows.Forms.ToolStripLabel
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
    Me.vbtn確認檔案 = New System.Windows.Forms.ToolStripButton
    Me.vbtn傳檔記錄 = New System.Windows.Forms.ToolStripButton
    Me.vbtn出貨記錄 = New System.Windows.Forms.ToolStripButton
    Me.vbtn設定參數 = New System.Windows.Forms.ToolStripButton
    Me.vvTLabel餘額1 = New System.Windows.Forms.ToolStripLabel
    Me.vvTLabel餘額2 = New System.Windows.Forms.ToolStripLabel
    Me.vbtn離開 = New System.Windows.Forms.ToolStripButton
    Me.vvImage = New System.Windows.Forms.ImageList(Me.components)
    Me.vvToolTip = New System.Windows.Forms.ToolTip(Me.components)
    Me.vvTreeDisk = New System.Windows.Forms.TreeView
    Me.vvMenu重新整理 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.重新整理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.vvTimerA = New System.Windows.Forms.Timer(Me.components)
    Me.vvMenu這個檔案 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.更名傳檔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.vvPanel主機標題 = New System.Windows.Forms.Panel
    Me.vvPanel傳檔狀態 = New System.Windows.Forms.Panel
    Me.vvLabel本地檔名 = New System.Windows.Forms.Label
    Me.Panel4 = New System.Windows.Forms.Panel
    Me.Label10 = New System.Windows.Forms.Label
    Me.vvPanelA3 = New System.Windows.Forms.Panel
    Me.vvPanelA31 = New System.Windows.Forms.Panel
    Me.vvProgressBarUP = New System.Windows.Forms.ProgressBar
    Me.vvPanelA34 = New System.Windows.Forms.Panel
    Me.vvLabel已傳 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.vvPanelA32 = New System.Windows.Forms.Panel
    Me.vvLabel時間UP = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.vvPanelA33 = New System.Windows.Forms.Panel
    Me.Label6 = New System.Windows.Forms.Label
    Me.vvLabel速率UP = New System.Windows.Forms.Label
    Me.vvPanel選圖案 = New System.Windows.Forms.Panel
    Me.vvRdioG3採購成品 = New System.Windows.Forms.RadioButton
    Me.Label1 = New System.Windows.Forms.Label
    Me.vvRdioG1自備圖案 = New System.Windows.Forms.RadioButton
    Me.Label5 = New System.Windows.Forms.Label
    Me.vvPanel檔案總管 = New System.Windows.Forms.Panel
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
    Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
    Me.vvListFile = New System.Windows.Forms.ListView
    Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
    Me.Panel10 = New System.Windows.Forms.Panel
    Me.VicCombo目前位置 = New Vic.VicCombo
    Me.Panel14 = New System.Windows.Forms.Panel
    Me.vBtn全部展開 = New System.Windows.Forms.Button
    Me.Panel6 = New System.Windows.Forms.Panel
    Me.vvBtn我的文件夾 = New System.Windows.Forms.Button
    Me.Panel11 = New System.Windows.Forms.Panel
    Me.vBtn上一層 = New System.Windows.Forms.Button
    Me.Panel9 = New System.Windows.Forms.Panel
    Me.VicLabel目前檔案 = New Vic.VicLabel
    Me.Panel8 = New System.Windows.Forms.Panel
    Me.vvBtn桌面 = New System.Windows.Forms.Button
    Me.vvDgvA = New Vic.VDataGridView
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.vBas最底層Panel.SuspendLayout()
    CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.vvTBarA.SuspendLayout()
    Me.vvMenu重新整理.SuspendLayout()
    Me.vvMenu這個檔案.SuspendLayout()
    Me.vvPanel主機標題.SuspendLayout()
    Me.vvPanel傳檔狀態.SuspendLayout()
    Me.Panel4.SuspendLayout()
    Me.vvPanelA3.SuspendLayout()
    Me.vvPanelA31.SuspendLayout()
    Me.vvPanelA34.SuspendLayout()
    Me.vvPanelA32.SuspendLayout()
    Me.vvPanelA33.SuspendLayout()
    Me.vvPanel選圖案.SuspendLayout()
    Me.vvPanel檔案總管.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    Me.SplitContainer3.Panel1.SuspendLayout()
    Me.SplitContainer3.Panel2.SuspendLayout()
    Me.SplitContainer3.SuspendLayout()
    Me.Panel10.SuspendLayout()
    Me.Panel14.SuspendLayout()
    Me.Panel6.SuspendLayout()
    Me.Panel11.SuspendLayout()
    Me.Panel9.SuspendLayout()
    Me.Panel8.SuspendLayout()
    CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'vBas最底層Panel
    '
    Me.vBas最底層Panel.Controls.Add(Me.vvPanel檔案總管)
    Me.vBas最底層Panel.Controls.Add(Me.vvPanel主機標題)
    Me.vBas最底層Panel.Location = New System.Drawing.Point(0, 46)
    Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 645)
    '
    'vvTBarA
    '
    Me.vvTBarA.AddNewItem = Nothing
    Me.vvTBarA.AutoSize = False
    Me.vvTBarA.CountItem = Nothing
    Me.vvTBarA.CountItemFormat = "/{0}筆"
    Me.vvTBarA.DeleteItem = Nothing
    Me.vvTBarA.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvTBarA.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.vvTBarA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vvTLabel客戶, Me.ToolStripSeparator1, Me.vbtn確認檔案, Me.vbtn傳檔記錄, Me.vbtn出貨記錄, Me.vbtn設定參數, Me.vvTLabel餘額1, Me.vvTLabel餘額2, Me.vbtn離開})
    Me.vvTBarA.Location = New System.Drawing.Point(0, 0)
    Me.vvTBarA.MoveFirstItem = Nothing
    Me.vvTBarA.MoveLastItem = Nothing
    Me.vvTBarA.MoveNextItem = Nothing
    Me.vvTBarA.MovePreviousItem = Nothing
    Me.vvTBarA.Name = "vvTBarA"
    Me.vvTBarA.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
    Me.vvTBarA.PositionItem = Nothing
    Me.vvTBarA.Size = New System.Drawing.Size(1006, 46)
    Me.vvTBarA.TabIndex = 3
    Me.vvTBarA.Text = "VBindingToolBar1"
    '
    'vvTLabel客戶
    '
    Me.vvTLabel客戶.AutoSize = False
    Me.vvTLabel客戶.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvTLabel客戶.Name = "vvTLabel客戶"
    Me.vvTLabel客戶.Size = New System.Drawing.Size(180, 35)
    Me.vvTLabel客戶.Text = "華山彩印 您好.."
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
    '
    'vbtn確認檔案
    '
    Me.vbtn確認檔案.Image = CType(resources.GetObject("vbtn確認檔案.Image"), System.Drawing.Image)
    Me.vbtn確認檔案.Margin = New System.Windows.Forms.Padding(8, 1, 4, 2)
    Me.vbtn確認檔案.Name = "vbtn確認檔案"
    Me.vbtn確認檔案.RightToLeftAutoMirrorImage = True
    Me.vbtn確認檔案.Size = New System.Drawing.Size(117, 35)
    Me.vbtn確認檔案.Text = "確認檔案"
    '
    'vbtn傳檔記錄
    '
    Me.vbtn傳檔記錄.Image = CType(resources.GetObject("vbtn傳檔記錄.Image"), System.Drawing.Image)
    Me.vbtn傳檔記錄.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.vbtn傳檔記錄.Margin = New System.Windows.Forms.Padding(8, 1, 4, 2)
    Me.vbtn傳檔記錄.Name = "vbtn傳檔記錄"
    Me.vbtn傳檔記錄.Size = New System.Drawing.Size(117, 35)
    Me.vbtn傳檔記錄.Text = "傳檔記錄"
    '
    'vbtn出貨記錄
    '
    Me.vbtn出貨記錄.Image = CType(resources.GetObject("vbtn出貨記錄.Image"), System.Drawing.Image)
    Me.vbtn出貨記錄.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.vbtn出貨記錄.Margin = New System.Windows.Forms.Padding(8, 1, 4, 2)
    Me.vbtn出貨記錄.Name = "vbtn出貨記錄"
    Me.vbtn出貨記錄.Size = New System.Drawing.Size(117, 35)
    Me.vbtn出貨記錄.Text = "出貨記錄"
    '
    'vbtn設定參數
    '
    Me.vbtn設定參數.Image = CType(resources.GetObject("vbtn設定參數.Image"), System.Drawing.Image)
    Me.vbtn設定參數.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.vbtn設定參數.Margin = New System.Windows.Forms.Padding(8, 1, 4, 2)
    Me.vbtn設定參數.Name = "vbtn設定參數"
    Me.vbtn設定參數.Size = New System.Drawing.Size(77, 35)
    Me.vbtn設定參數.Text = "設定"
    '
    'vvTLabel餘額1
    '
    Me.vvTLabel餘額1.Margin = New System.Windows.Forms.Padding(12, 1, 0, 2)
    Me.vvTLabel餘額1.Name = "vvTLabel餘額1"
    Me.vvTLabel餘額1.Size = New System.Drawing.Size(59, 35)
    Me.vvTLabel餘額1.Text = "餘額:"
    '
    'vvTLabel餘額2
    '
    Me.vvTLabel餘額2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.vvTLabel餘額2.Margin = New System.Windows.Forms.Padding(0, 1, 4, 2)
    Me.vvTLabel餘額2.Name = "vvTLabel餘額2"
    Me.vvTLabel餘額2.Size = New System.Drawing.Size(97, 35)
    Me.vvTLabel餘額2.Text = "999,999"
    '
    'vbtn離開
    '
    Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
    Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.vbtn離開.Margin = New System.Windows.Forms.Padding(12, 1, 4, 2)
    Me.vbtn離開.Name = "vbtn離開"
    Me.vbtn離開.Size = New System.Drawing.Size(77, 35)
    Me.vbtn離開.Text = "離開"
    '
    'vvImage
    '
    Me.vvImage.ImageStream = CType(resources.GetObject("vvImage.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.vvImage.TransparentColor = System.Drawing.Color.Transparent
    Me.vvImage.Images.SetKeyName(0, "floppydrive.bmp")
    Me.vvImage.Images.SetKeyName(1, "cddrive.bmp")
    Me.vvImage.Images.SetKeyName(2, "localdrive.bmp")
    Me.vvImage.Images.SetKeyName(3, "network.bmp")
    Me.vvImage.Images.SetKeyName(4, "folderclosed.bmp")
    Me.vvImage.Images.SetKeyName(5, "folderopen.bmp")
    Me.vvImage.Images.SetKeyName(6, "controlpanel.bmp")
    Me.vvImage.Images.SetKeyName(7, "recycle.bmp")
    Me.vvImage.Images.SetKeyName(8, "textFile.bmp")
    '
    'vvTreeDisk
    '
    Me.vvTreeDisk.BackColor = System.Drawing.SystemColors.Info
    Me.vvTreeDisk.ContextMenuStrip = Me.vvMenu重新整理
    Me.vvTreeDisk.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvTreeDisk.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvTreeDisk.HideSelection = False
    Me.vvTreeDisk.ImageIndex = 0
    Me.vvTreeDisk.ImageList = Me.vvImage
    Me.vvTreeDisk.ItemHeight = 25
    Me.vvTreeDisk.Location = New System.Drawing.Point(0, 0)
    Me.vvTreeDisk.Name = "vvTreeDisk"
    TreeNode7.Name = "Node3"
    TreeNode7.Text = "新資料夾"
    TreeNode8.Name = "Node0"
    TreeNode8.Text = "C:"
    TreeNode9.Name = "Node1"
    TreeNode9.Text = "D:"
    TreeNode10.Name = "Node2"
    TreeNode10.Text = "E:"
    TreeNode11.Name = "Node0"
    TreeNode11.Text = "F:"
    TreeNode12.Name = "Node1"
    TreeNode12.Text = "G:"
    TreeNode13.Name = "Node2"
    TreeNode13.Text = "H:"
    TreeNode14.Name = "Node3"
    TreeNode14.Text = "I:"
    TreeNode15.Name = "Node4"
    TreeNode15.Text = "J:"
    TreeNode16.Name = "Node5"
    TreeNode16.Text = "K:"
    TreeNode17.Name = "Node6"
    TreeNode17.Text = "L:"
    TreeNode18.Name = "Node7"
    TreeNode18.Text = "M:"
    TreeNode19.Name = "Node8"
    TreeNode19.Text = "N:"
    TreeNode20.Name = "Node9"
    TreeNode20.Text = "O:"
    TreeNode21.Name = "Node10"
    TreeNode21.Text = "P:"
    TreeNode22.Name = "Node11"
    TreeNode22.Text = "Q:"
    TreeNode23.Name = "Node12"
    TreeNode23.Text = "R:"
    TreeNode24.Name = "Node13"
    TreeNode24.Text = "S:"
    TreeNode25.Name = "Node14"
    TreeNode25.Text = "T:"
    TreeNode26.Name = "Node15"
    TreeNode26.Text = "U:"
    TreeNode27.Name = "Node16"
    TreeNode27.Text = "V:"
    TreeNode28.Name = "Node17"
    TreeNode28.Text = "W:"
    TreeNode29.Name = "Node18"
    TreeNode29.Text = "X:"
    TreeNode30.Name = "Node19"
    TreeNode30.Text = "Y:"
    TreeNode31.Name = "Node20"
    TreeNode31.Text = "Z:"
    Me.vvTreeDisk.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31})
    Me.vvTreeDisk.SelectedImageIndex = 0
    Me.vvTreeDisk.Size = New System.Drawing.Size(283, 340)
    Me.vvTreeDisk.TabIndex = 3
    Me.vvToolTip.SetToolTip(Me.vvTreeDisk, "按右鍵: 功能表")
    '
    'vvMenu重新整理
    '
    Me.vvMenu重新整理.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.重新整理ToolStripMenuItem})
    Me.vvMenu重新整理.Name = "vvMenu重新整理"
    Me.vvMenu重新整理.Size = New System.Drawing.Size(139, 28)
    '
    '重新整理ToolStripMenuItem
    '
    Me.重新整理ToolStripMenuItem.Name = "重新整理ToolStripMenuItem"
    Me.重新整理ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
    Me.重新整理ToolStripMenuItem.Text = "重新整理"
    '
    'vvTimerA
    '
    Me.vvTimerA.Interval = 1000
    '
    'vvMenu這個檔案
    '
    Me.vvMenu這個檔案.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvMenu這個檔案.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.更名傳檔ToolStripMenuItem})
    Me.vvMenu這個檔案.Name = "vvMenu這個檔案"
    Me.vvMenu這個檔案.Size = New System.Drawing.Size(169, 28)
    '
    '更名傳檔ToolStripMenuItem
    '
    Me.更名傳檔ToolStripMenuItem.Name = "更名傳檔ToolStripMenuItem"
    Me.更名傳檔ToolStripMenuItem.Size = New System.Drawing.Size(168, 24)
    Me.更名傳檔ToolStripMenuItem.Text = "確認檔案"
    '
    'vvPanel主機標題
    '
    Me.vvPanel主機標題.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.vvPanel主機標題.Controls.Add(Me.vvPanel傳檔狀態)
    Me.vvPanel主機標題.Controls.Add(Me.vvPanel選圖案)
    Me.vvPanel主機標題.Dock = System.Windows.Forms.DockStyle.Top
    Me.vvPanel主機標題.ForeColor = System.Drawing.Color.MediumBlue
    Me.vvPanel主機標題.Location = New System.Drawing.Point(0, 0)
    Me.vvPanel主機標題.Name = "vvPanel主機標題"
    Me.vvPanel主機標題.Size = New System.Drawing.Size(1006, 51)
    Me.vvPanel主機標題.TabIndex = 5
    '
    'vvPanel傳檔狀態
    '
    Me.vvPanel傳檔狀態.BackColor = System.Drawing.Color.Gold
    Me.vvPanel傳檔狀態.Controls.Add(Me.vvLabel本地檔名)
    Me.vvPanel傳檔狀態.Controls.Add(Me.Panel4)
    Me.vvPanel傳檔狀態.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvPanel傳檔狀態.Location = New System.Drawing.Point(322, 0)
    Me.vvPanel傳檔狀態.Name = "vvPanel傳檔狀態"
    Me.vvPanel傳檔狀態.Size = New System.Drawing.Size(682, 49)
    Me.vvPanel傳檔狀態.TabIndex = 1
    '
    'vvLabel本地檔名
    '
    Me.vvLabel本地檔名.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvLabel本地檔名.Font = New System.Drawing.Font("細明體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvLabel本地檔名.Location = New System.Drawing.Point(0, 0)
    Me.vvLabel本地檔名.Name = "vvLabel本地檔名"
    Me.vvLabel本地檔名.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.vvLabel本地檔名.Size = New System.Drawing.Size(682, 22)
    Me.vvLabel本地檔名.TabIndex = 1
    Me.vvLabel本地檔名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel4
    '
    Me.Panel4.Controls.Add(Me.Label10)
    Me.Panel4.Controls.Add(Me.vvPanelA3)
    Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel4.Location = New System.Drawing.Point(0, 22)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(682, 27)
    Me.Panel4.TabIndex = 0
    '
    'Label10
    '
    Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
    Me.Label10.Location = New System.Drawing.Point(0, 0)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(682, 1)
    Me.Label10.TabIndex = 2
    Me.Label10.Text = "Label10"
    '
    'vvPanelA3
    '
    Me.vvPanelA3.Controls.Add(Me.vvPanelA31)
    Me.vvPanelA3.Controls.Add(Me.vvPanelA34)
    Me.vvPanelA3.Controls.Add(Me.vvPanelA32)
    Me.vvPanelA3.Controls.Add(Me.vvPanelA33)
    Me.vvPanelA3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvPanelA3.Location = New System.Drawing.Point(0, 0)
    Me.vvPanelA3.Name = "vvPanelA3"
    Me.vvPanelA3.Size = New System.Drawing.Size(682, 27)
    Me.vvPanelA3.TabIndex = 1
    '
    'vvPanelA31
    '
    Me.vvPanelA31.Controls.Add(Me.vvProgressBarUP)
    Me.vvPanelA31.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvPanelA31.Location = New System.Drawing.Point(0, 0)
    Me.vvPanelA31.Name = "vvPanelA31"
    Me.vvPanelA31.Padding = New System.Windows.Forms.Padding(8, 6, 8, 6)
    Me.vvPanelA31.Size = New System.Drawing.Size(292, 27)
    Me.vvPanelA31.TabIndex = 2
    '
    'vvProgressBarUP
    '
    Me.vvProgressBarUP.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvProgressBarUP.Location = New System.Drawing.Point(8, 6)
    Me.vvProgressBarUP.Name = "vvProgressBarUP"
    Me.vvProgressBarUP.Size = New System.Drawing.Size(276, 15)
    Me.vvProgressBarUP.TabIndex = 1
    '
    'vvPanelA34
    '
    Me.vvPanelA34.Controls.Add(Me.vvLabel已傳)
    Me.vvPanelA34.Controls.Add(Me.Label2)
    Me.vvPanelA34.Dock = System.Windows.Forms.DockStyle.Right
    Me.vvPanelA34.Location = New System.Drawing.Point(292, 0)
    Me.vvPanelA34.Name = "vvPanelA34"
    Me.vvPanelA34.Size = New System.Drawing.Size(148, 27)
    Me.vvPanelA34.TabIndex = 4
    '
    'vvLabel已傳
    '
    Me.vvLabel已傳.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvLabel已傳.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.vvLabel已傳.Location = New System.Drawing.Point(1, 0)
    Me.vvLabel已傳.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
    Me.vvLabel已傳.Name = "vvLabel已傳"
    Me.vvLabel已傳.Size = New System.Drawing.Size(147, 27)
    Me.vvLabel已傳.TabIndex = 5
    Me.vvLabel已傳.Text = "999,999,999"
    Me.vvLabel已傳.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label2.Location = New System.Drawing.Point(0, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(1, 27)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Label2"
    '
    'vvPanelA32
    '
    Me.vvPanelA32.Controls.Add(Me.vvLabel時間UP)
    Me.vvPanelA32.Controls.Add(Me.Label4)
    Me.vvPanelA32.Dock = System.Windows.Forms.DockStyle.Right
    Me.vvPanelA32.Location = New System.Drawing.Point(440, 0)
    Me.vvPanelA32.Name = "vvPanelA32"
    Me.vvPanelA32.Size = New System.Drawing.Size(108, 27)
    Me.vvPanelA32.TabIndex = 1
    '
    'vvLabel時間UP
    '
    Me.vvLabel時間UP.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvLabel時間UP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.vvLabel時間UP.Location = New System.Drawing.Point(1, 0)
    Me.vvLabel時間UP.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
    Me.vvLabel時間UP.Name = "vvLabel時間UP"
    Me.vvLabel時間UP.Size = New System.Drawing.Size(107, 27)
    Me.vvLabel時間UP.TabIndex = 5
    Me.vvLabel時間UP.Text = "00:00:00"
    Me.vvLabel時間UP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label4
    '
    Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label4.Location = New System.Drawing.Point(0, 0)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(1, 27)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "Label4"
    '
    'vvPanelA33
    '
    Me.vvPanelA33.Controls.Add(Me.Label6)
    Me.vvPanelA33.Controls.Add(Me.vvLabel速率UP)
    Me.vvPanelA33.Dock = System.Windows.Forms.DockStyle.Right
    Me.vvPanelA33.Location = New System.Drawing.Point(548, 0)
    Me.vvPanelA33.Name = "vvPanelA33"
    Me.vvPanelA33.Size = New System.Drawing.Size(134, 27)
    Me.vvPanelA33.TabIndex = 0
    '
    'Label6
    '
    Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label6.Location = New System.Drawing.Point(0, 0)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(1, 27)
    Me.Label6.TabIndex = 4
    Me.Label6.Text = "Label6"
    '
    'vvLabel速率UP
    '
    Me.vvLabel速率UP.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvLabel速率UP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.vvLabel速率UP.Location = New System.Drawing.Point(0, 0)
    Me.vvLabel速率UP.Name = "vvLabel速率UP"
    Me.vvLabel速率UP.Size = New System.Drawing.Size(134, 27)
    Me.vvLabel速率UP.TabIndex = 3
    Me.vvLabel速率UP.Text = "1234 KB/秒"
    Me.vvLabel速率UP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'vvPanel選圖案
    '
    Me.vvPanel選圖案.BackColor = System.Drawing.Color.Gold
    Me.vvPanel選圖案.Controls.Add(Me.vvRdioG3採購成品)
    Me.vvPanel選圖案.Controls.Add(Me.Label1)
    Me.vvPanel選圖案.Controls.Add(Me.vvRdioG1自備圖案)
    Me.vvPanel選圖案.Controls.Add(Me.Label5)
    Me.vvPanel選圖案.Dock = System.Windows.Forms.DockStyle.Left
    Me.vvPanel選圖案.Location = New System.Drawing.Point(0, 0)
    Me.vvPanel選圖案.Name = "vvPanel選圖案"
    Me.vvPanel選圖案.Size = New System.Drawing.Size(322, 49)
    Me.vvPanel選圖案.TabIndex = 10
    '
    'vvRdioG3採購成品
    '
    Me.vvRdioG3採購成品.AutoSize = True
    Me.vvRdioG3採購成品.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvRdioG3採購成品.ForeColor = System.Drawing.SystemColors.WindowText
    Me.vvRdioG3採購成品.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vvRdioG3採購成品.Location = New System.Drawing.Point(177, 12)
    Me.vvRdioG3採購成品.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
    Me.vvRdioG3採購成品.Name = "vvRdioG3採購成品"
    Me.vvRdioG3採購成品.Size = New System.Drawing.Size(114, 24)
    Me.vvRdioG3採購成品.TabIndex = 4
    Me.vvRdioG3採購成品.TabStop = True
    Me.vvRdioG3採購成品.Text = "採購成品"
    Me.vvRdioG3採購成品.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
    Me.Label1.Location = New System.Drawing.Point(321, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(1, 49)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "Label1"
    '
    'vvRdioG1自備圖案
    '
    Me.vvRdioG1自備圖案.AutoSize = True
    Me.vvRdioG1自備圖案.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.vvRdioG1自備圖案.ForeColor = System.Drawing.SystemColors.WindowText
    Me.vvRdioG1自備圖案.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vvRdioG1自備圖案.Location = New System.Drawing.Point(32, 12)
    Me.vvRdioG1自備圖案.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
    Me.vvRdioG1自備圖案.Name = "vvRdioG1自備圖案"
    Me.vvRdioG1自備圖案.Size = New System.Drawing.Size(114, 24)
    Me.vvRdioG1自備圖案.TabIndex = 1
    Me.vvRdioG1自備圖案.TabStop = True
    Me.vvRdioG1自備圖案.Text = "傳送圖案"
    Me.vvRdioG1自備圖案.UseVisualStyleBackColor = True
    '
    'Label5
    '
    Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label5.Location = New System.Drawing.Point(0, 0)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(1, 49)
    Me.Label5.TabIndex = 0
    Me.Label5.Text = "Label5"
    '
    'vvPanel檔案總管
    '
    Me.vvPanel檔案總管.Controls.Add(Me.SplitContainer1)
    Me.vvPanel檔案總管.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvPanel檔案總管.Location = New System.Drawing.Point(0, 51)
    Me.vvPanel檔案總管.Name = "vvPanel檔案總管"
    Me.vvPanel檔案總管.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
    Me.vvPanel檔案總管.Size = New System.Drawing.Size(1006, 594)
    Me.vvPanel檔案總管.TabIndex = 7
    '
    'SplitContainer1
    '
    Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 5)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Panel10)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Panel9)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.Controls.Add(Me.vvDgvA)
    Me.SplitContainer1.Size = New System.Drawing.Size(1006, 589)
    Me.SplitContainer1.SplitterDistance = 409
    Me.SplitContainer1.TabIndex = 6
    '
    'SplitContainer3
    '
    Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
    Me.SplitContainer3.Location = New System.Drawing.Point(0, 65)
    Me.SplitContainer3.Name = "SplitContainer3"
    '
    'SplitContainer3.Panel1
    '
    Me.SplitContainer3.Panel1.Controls.Add(Me.vvTreeDisk)
    '
    'SplitContainer3.Panel2
    '
    Me.SplitContainer3.Panel2.Controls.Add(Me.vvListFile)
    Me.SplitContainer3.Size = New System.Drawing.Size(1006, 344)
    Me.SplitContainer3.SplitterDistance = 287
    Me.SplitContainer3.TabIndex = 3
    '
    'vvListFile
    '
    Me.vvListFile.AccessibleDescription = ""
    Me.vvListFile.AccessibleName = ""
    Me.vvListFile.BackColor = System.Drawing.SystemColors.Info
    Me.vvListFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
    Me.vvListFile.ContextMenuStrip = Me.vvMenu這個檔案
    Me.vvListFile.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvListFile.Location = New System.Drawing.Point(0, 0)
    Me.vvListFile.MultiSelect = False
    Me.vvListFile.Name = "vvListFile"
    Me.vvListFile.Size = New System.Drawing.Size(711, 340)
    Me.vvListFile.TabIndex = 0
    Me.vvListFile.UseCompatibleStateImageBehavior = False
    Me.vvListFile.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader1
    '
    Me.ColumnHeader1.Text = "檔名"
    Me.ColumnHeader1.Width = 350
    '
    'ColumnHeader2
    '
    Me.ColumnHeader2.Text = "檔案大小"
    Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ColumnHeader2.Width = 140
    '
    'ColumnHeader3
    '
    Me.ColumnHeader3.Text = "日期"
    Me.ColumnHeader3.Width = 173
    '
    'Panel10
    '
    Me.Panel10.Controls.Add(Me.VicCombo目前位置)
    Me.Panel10.Controls.Add(Me.Panel14)
    Me.Panel10.Controls.Add(Me.Panel6)
    Me.Panel10.Controls.Add(Me.Panel11)
    Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel10.Location = New System.Drawing.Point(0, 29)
    Me.Panel10.Name = "Panel10"
    Me.Panel10.Padding = New System.Windows.Forms.Padding(0, 5, 8, 0)
    Me.Panel10.Size = New System.Drawing.Size(1006, 36)
    Me.Panel10.TabIndex = 5
    '
    'VicCombo目前位置
    '
    Me.VicCombo目前位置.DataSource = Nothing
    Me.VicCombo目前位置.DisplayMember = ""
    Me.VicCombo目前位置.Dock = System.Windows.Forms.DockStyle.Fill
    Me.VicCombo目前位置.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.VicCombo目前位置.DroppedDown = False
    Me.VicCombo目前位置.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.VicCombo目前位置.Location = New System.Drawing.Point(143, 5)
    Me.VicCombo目前位置.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
    Me.VicCombo目前位置.Name = "VicCombo目前位置"
    Me.VicCombo目前位置.SelectedIndex = -1
    Me.VicCombo目前位置.SelectedItem = Nothing
    Me.VicCombo目前位置.SelectedText = ""
    Me.VicCombo目前位置.SelectedValue = Nothing
    Me.VicCombo目前位置.Size = New System.Drawing.Size(679, 28)
    Me.VicCombo目前位置.TabIndex = 6
    Me.VicCombo目前位置.TabStop = False
    Me.VicCombo目前位置.ValueMember = ""
    Me.VicCombo目前位置.vvBackColor = System.Drawing.Color.PowderBlue
    Me.VicCombo目前位置.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.VicCombo目前位置.vvFormatString = ""
    Me.VicCombo目前位置.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
    Me.VicCombo目前位置.vvMaskWidth = 620
    Me.VicCombo目前位置.vv允許符號 = ""
    Me.VicCombo目前位置.vv標題文字 = "位置:"
    Me.VicCombo目前位置.vv注釋文字 = ""
    Me.VicCombo目前位置.vv空白填值 = ""
    '
    'Panel14
    '
    Me.Panel14.Controls.Add(Me.vBtn全部展開)
    Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
    Me.Panel14.Location = New System.Drawing.Point(822, 5)
    Me.Panel14.Name = "Panel14"
    Me.Panel14.Padding = New System.Windows.Forms.Padding(10, 0, 2, 0)
    Me.Panel14.Size = New System.Drawing.Size(85, 31)
    Me.Panel14.TabIndex = 1
    '
    'vBtn全部展開
    '
    Me.vBtn全部展開.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vBtn全部展開.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vBtn全部展開.Location = New System.Drawing.Point(10, 0)
    Me.vBtn全部展開.Name = "vBtn全部展開"
    Me.vBtn全部展開.Size = New System.Drawing.Size(73, 31)
    Me.vBtn全部展開.TabIndex = 0
    Me.vBtn全部展開.Text = "展開"
    Me.vBtn全部展開.UseVisualStyleBackColor = True
    '
    'Panel6
    '
    Me.Panel6.Controls.Add(Me.vvBtn我的文件夾)
    Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
    Me.Panel6.Location = New System.Drawing.Point(0, 5)
    Me.Panel6.Name = "Panel6"
    Me.Panel6.Padding = New System.Windows.Forms.Padding(10, 0, 10, 2)
    Me.Panel6.Size = New System.Drawing.Size(143, 31)
    Me.Panel6.TabIndex = 3
    '
    'vvBtn我的文件夾
    '
    Me.vvBtn我的文件夾.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvBtn我的文件夾.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vvBtn我的文件夾.Location = New System.Drawing.Point(10, 0)
    Me.vvBtn我的文件夾.Name = "vvBtn我的文件夾"
    Me.vvBtn我的文件夾.Size = New System.Drawing.Size(123, 29)
    Me.vvBtn我的文件夾.TabIndex = 3
    Me.vvBtn我的文件夾.Text = "我的文件夾"
    Me.vvBtn我的文件夾.UseVisualStyleBackColor = True
    '
    'Panel11
    '
    Me.Panel11.Controls.Add(Me.vBtn上一層)
    Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
    Me.Panel11.Location = New System.Drawing.Point(907, 5)
    Me.Panel11.Name = "Panel11"
    Me.Panel11.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
    Me.Panel11.Size = New System.Drawing.Size(91, 31)
    Me.Panel11.TabIndex = 0
    '
    'vBtn上一層
    '
    Me.vBtn上一層.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vBtn上一層.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vBtn上一層.Location = New System.Drawing.Point(10, 0)
    Me.vBtn上一層.Name = "vBtn上一層"
    Me.vBtn上一層.Size = New System.Drawing.Size(81, 31)
    Me.vBtn上一層.TabIndex = 1
    Me.vBtn上一層.Text = "上一層"
    Me.vBtn上一層.UseVisualStyleBackColor = True
    '
    'Panel9
    '
    Me.Panel9.Controls.Add(Me.VicLabel目前檔案)
    Me.Panel9.Controls.Add(Me.Panel8)
    Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel9.Location = New System.Drawing.Point(0, 0)
    Me.Panel9.Name = "Panel9"
    Me.Panel9.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
    Me.Panel9.Size = New System.Drawing.Size(1006, 29)
    Me.Panel9.TabIndex = 4
    '
    'VicLabel目前檔案
    '
    Me.VicLabel目前檔案.Dock = System.Windows.Forms.DockStyle.Fill
    Me.VicLabel目前檔案.Location = New System.Drawing.Point(143, 0)
    Me.VicLabel目前檔案.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
    Me.VicLabel目前檔案.Name = "VicLabel目前檔案"
    Me.VicLabel目前檔案.Size = New System.Drawing.Size(855, 29)
    Me.VicLabel目前檔案.TabIndex = 1
    Me.VicLabel目前檔案.TabStop = False
    Me.VicLabel目前檔案.vvDefault = ""
    Me.VicLabel目前檔案.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    Me.VicLabel目前檔案.vvFormatString = ""
    Me.VicLabel目前檔案.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
    Me.VicLabel目前檔案.vvMaskWidth = 796
    Me.VicLabel目前檔案.vv標題文字 = "檔案:"
    Me.VicLabel目前檔案.vv注釋文字 = ""
    Me.VicLabel目前檔案.vv空白填值 = ""
    '
    'Panel8
    '
    Me.Panel8.Controls.Add(Me.vvBtn桌面)
    Me.Panel8.Dock = System.Windows.Forms.DockStyle.Left
    Me.Panel8.Location = New System.Drawing.Point(0, 0)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
    Me.Panel8.Size = New System.Drawing.Size(143, 29)
    Me.Panel8.TabIndex = 0
    '
    'vvBtn桌面
    '
    Me.vvBtn桌面.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvBtn桌面.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vvBtn桌面.Location = New System.Drawing.Point(10, 0)
    Me.vvBtn桌面.Name = "vvBtn桌面"
    Me.vvBtn桌面.Size = New System.Drawing.Size(123, 29)
    Me.vvBtn桌面.TabIndex = 2
    Me.vvBtn桌面.Text = "桌面"
    Me.vvBtn桌面.UseVisualStyleBackColor = True
    '
    'vvDgvA
    '
    Me.vvDgvA.AccessibleDescription = ""
    Me.vvDgvA.AccessibleName = ""
    Me.vvDgvA.AllowUserToAddRows = False
    Me.vvDgvA.AllowUserToDeleteRows = False
    Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
    Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.Column1})
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle18.BackColor = System.Drawing.Color.PowderBlue
    DataGridViewCellStyle18.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle18
    Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
    Me.vvDgvA.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.vvDgvA.Location = New System.Drawing.Point(0, 0)
    Me.vvDgvA.MultiSelect = False
    Me.vvDgvA.Name = "vvDgvA"
    Me.vvDgvA.ReadOnly = True
    Me.vvDgvA.RowHeadersVisible = False
    Me.vvDgvA.RowHeadersWidth = 26
    Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
    Me.vvDgvA.RowTemplate.Height = 30
    Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.vvDgvA.Size = New System.Drawing.Size(1002, 172)
    Me.vvDgvA.TabIndex = 8
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.HeaderText = "本地檔名"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Width = 300
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.DataGridViewTextBoxColumn3.HeaderText = "遠端檔名"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.HeaderText = "檔案大小"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    Me.DataGridViewTextBoxColumn5.Width = 120
    '
    'Column1
    '
    Me.Column1.HeaderText = "狀態"
    Me.Column1.Name = "Column1"
    Me.Column1.ReadOnly = True
    '
    'A11華山主程式Form
    '
    Me.ClientSize = New System.Drawing.Size(1006, 691)
    Me.Controls.Add(Me.vvTBarA)
    Me.Name = "A11華山主程式Form"
    Me.Text = "傳檔系統"
    Me.Controls.SetChildIndex(Me.vvTBarA, 0)
    Me.Controls.SetChildIndex(Me.vBas最底層Panel, 0)
    Me.vBas最底層Panel.ResumeLayout(False)
    CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).EndInit()
    Me.vvTBarA.ResumeLayout(False)
    Me.vvTBarA.PerformLayout()
    Me.vvMenu重新整理.ResumeLayout(False)
    Me.vvMenu這個檔案.ResumeLayout(False)
    Me.vvPanel主機標題.ResumeLayout(False)
    Me.vvPanel傳檔狀態.ResumeLayout(False)
    Me.Panel4.ResumeLayout(False)
    Me.vvPanelA3.ResumeLayout(False)
    Me.vvPanelA31.ResumeLayout(False)
    Me.vvPanelA34.ResumeLayout(False)
    Me.vvPanelA32.ResumeLayout(False)
    Me.vvPanelA33.ResumeLayout(False)
    Me.vvPanel選圖案.ResumeLayout(False)
    Me.vvPanel選圖案.PerformLayout()
    Me.vvPanel檔案總管.ResumeLayout(False)
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    Me.SplitContainer3.Panel1.ResumeLayout(False)
    Me.SplitContainer3.Panel2.ResumeLayout(False)
    Me.SplitContainer3.ResumeLayout(False)
    Me.Panel10.ResumeLayout(False)
    Me.Panel14.ResumeLayout(False)
    Me.Panel6.ResumeLayout(False)
    Me.Panel11.ResumeLayout(False)
    Me.Panel9.ResumeLayout(False)
    Me.Panel8.ResumeLayout(False)
    CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents vvTBarA As Vic.VBindingToolBar
  Friend WithEvents vvTLabel客戶 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents vbtn確認檔案 As System.Windows.Forms.ToolStripButton
  Friend WithEvents vbtn傳檔記錄 As System.Windows.Forms.ToolStripButton
  Friend WithEvents vbtn出貨記錄 As System.Windows.Forms.ToolStripButton
  Friend WithEvents vbtn設定參數 As System.Windows.Forms.ToolStripButton
  Friend WithEvents vvTLabel餘額1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents vvTLabel餘額2 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents vvImage As System.Windows.Forms.ImageList
  Friend WithEvents vvToolTip As System.Windows.Forms.ToolTip
  Friend WithEvents vvTimerA As System.Windows.Forms.Timer
  Friend WithEvents vvMenu重新整理 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents 重新整理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents vvMenu這個檔案 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents 更名傳檔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents vvPanel主機標題 As System.Windows.Forms.Panel
  Friend WithEvents vvPanel傳檔狀態 As System.Windows.Forms.Panel
  Friend WithEvents vvLabel本地檔名 As System.Windows.Forms.Label
  Friend WithEvents Panel4 As System.Windows.Forms.Panel
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents vvPanelA3 As System.Windows.Forms.Panel
  Friend WithEvents vvPanelA31 As System.Windows.Forms.Panel
  Friend WithEvents vvProgressBarUP As System.Windows.Forms.ProgressBar
  Friend WithEvents vvPanelA34 As System.Windows.Forms.Panel
  Friend WithEvents vvLabel已傳 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents vvPanelA32 As System.Windows.Forms.Panel
  Friend WithEvents vvLabel時間UP As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents vvPanelA33 As System.Windows.Forms.Panel
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents vvLabel速率UP As System.Windows.Forms.Label
  Friend WithEvents vvPanel選圖案 As System.Windows.Forms.Panel
  Friend WithEvents vvRdioG3採購成品 As System.Windows.Forms.RadioButton
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents vvRdioG1自備圖案 As System.Windows.Forms.RadioButton
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents vvPanel檔案總管 As System.Windows.Forms.Panel
  Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
  Friend WithEvents vvTreeDisk As System.Windows.Forms.TreeView
  Friend WithEvents vvListFile As System.Windows.Forms.ListView
  Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
  Friend WithEvents Panel10 As System.Windows.Forms.Panel
  Friend WithEvents VicCombo目前位置 As Vic.VicCombo
  Friend WithEvents Panel14 As System.Windows.Forms.Panel
  Friend WithEvents vBtn全部展開 As System.Windows.Forms.Button
  Friend WithEvents Panel6 As System.Windows.Forms.Panel
  Friend WithEvents vvBtn我的文件夾 As System.Windows.Forms.Button
  Friend WithEvents Panel11 As System.Windows.Forms.Panel
  Friend WithEvents vBtn上一層 As System.Windows.Forms.Button
  Friend WithEvents Panel9 As System.Windows.Forms.Panel
  Friend WithEvents VicLabel目前檔案 As Vic.VicLabel
  Friend WithEvents Panel8 As System.Windows.Forms.Panel
  Friend WithEvents vvBtn桌面 As System.Windows.Forms.Button
  Friend WithEvents vvDgvA As Vic.VDataGridView
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
#End Region

End Class
