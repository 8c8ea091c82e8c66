<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1186材料分類管理Form
    Inherits Vic.frm最底層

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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A1186材料分類管理Form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.vvDgvA = New Vic.VDataGridView()
        Me.vvA欄位資料 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsBindingA = New System.Windows.Forms.BindingSource(Me.components)
        Me.vvTBarA = New Vic.VBindingToolBar()
        Me.vCount = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.vbtn設定分類 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vvChk啟用分類管理 = New System.Windows.Forms.CheckBox()
        Me.vvCheckedListBoxA = New System.Windows.Forms.CheckedListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vvTBarB = New Vic.VBindingToolBar()
        Me.vvLabel已選 = New System.Windows.Forms.ToolStripLabel()
        Me.vvBtn清除 = New System.Windows.Forms.ToolStripButton()
        Me.vvBtn全選 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.vbtn儲存 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn離開1 = New System.Windows.Forms.ToolStripButton()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBindingA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvTBarA.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.vvTBarB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvTBarB.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvDgvA)
        Me.SplitContainer1.Panel1.Controls.Add(Me.vvTBarA)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.vvCheckedListBoxA)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.vvTBarB)
        Me.SplitContainer1.Size = New System.Drawing.Size(1006, 676)
        Me.SplitContainer1.SplitterDistance = 298
        Me.SplitContainer1.TabIndex = 0
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vvA欄位資料})
        Me.vvDgvA.DataSource = Me.bsBindingA
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle1
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.Location = New System.Drawing.Point(0, 39)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersVisible = False
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(294, 633)
        Me.vvDgvA.TabIndex = 1
        '
        'vvA欄位資料
        '
        Me.vvA欄位資料.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.vvA欄位資料.DataPropertyName = "欄位資料"
        Me.vvA欄位資料.HeaderText = "材料分類1"
        Me.vvA欄位資料.Name = "vvA欄位資料"
        Me.vvA欄位資料.ReadOnly = True
        Me.vvA欄位資料.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'bsBindingA
        '
        Me.bsBindingA.DataSource = GetType(frm.A1.DC21.預設項目)
        '
        'vvTBarA
        '
        Me.vvTBarA.AddNewItem = Nothing
        Me.vvTBarA.CountItem = Nothing
        Me.vvTBarA.CountItemFormat = "{0}筆"
        Me.vvTBarA.DeleteItem = Nothing
        Me.vvTBarA.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvTBarA.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.vvTBarA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vCount, Me.BindingNavigatorSeparator, Me.vbtn設定分類})
        Me.vvTBarA.Location = New System.Drawing.Point(0, 0)
        Me.vvTBarA.MoveFirstItem = Nothing
        Me.vvTBarA.MoveLastItem = Nothing
        Me.vvTBarA.MoveNextItem = Nothing
        Me.vvTBarA.MovePreviousItem = Nothing
        Me.vvTBarA.Name = "vvTBarA"
        Me.vvTBarA.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vvTBarA.PositionItem = Nothing
        Me.vvTBarA.Size = New System.Drawing.Size(294, 39)
        Me.vvTBarA.TabIndex = 0
        Me.vvTBarA.Text = "VBindingToolBar1"
        '
        'vCount
        '
        Me.vCount.AutoSize = False
        Me.vCount.Name = "vCount"
        Me.vCount.Size = New System.Drawing.Size(60, 23)
        Me.vCount.Tag = "{0}筆"
        Me.vCount.Text = "{0}筆"
        Me.vCount.ToolTipText = "總筆數"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
        '
        'vbtn設定分類
        '
        Me.vbtn設定分類.Image = CType(resources.GetObject("vbtn設定分類.Image"), System.Drawing.Image)
        Me.vbtn設定分類.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn設定分類.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn設定分類.Name = "vbtn設定分類"
        Me.vbtn設定分類.Size = New System.Drawing.Size(157, 28)
        Me.vbtn設定分類.Text = "設定材料分類"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SpringGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vvChk啟用分類管理)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(229, 41)
        Me.Panel1.TabIndex = 4
        '
        'vvChk啟用分類管理
        '
        Me.vvChk啟用分類管理.AutoSize = True
        Me.vvChk啟用分類管理.BackColor = System.Drawing.Color.Transparent
        Me.vvChk啟用分類管理.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChk啟用分類管理.Location = New System.Drawing.Point(26, 6)
        Me.vvChk啟用分類管理.Name = "vvChk啟用分類管理"
        Me.vvChk啟用分類管理.Size = New System.Drawing.Size(176, 28)
        Me.vvChk啟用分類管理.TabIndex = 3
        Me.vvChk啟用分類管理.Text = "啟用分類管理"
        Me.vvChk啟用分類管理.UseVisualStyleBackColor = False
        '
        'vvCheckedListBoxA
        '
        Me.vvCheckedListBoxA.CheckOnClick = True
        Me.vvCheckedListBoxA.ColumnWidth = 230
        Me.vvCheckedListBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvCheckedListBoxA.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvCheckedListBoxA.FormattingEnabled = True
        Me.vvCheckedListBoxA.Location = New System.Drawing.Point(0, 69)
        Me.vvCheckedListBoxA.MultiColumn = True
        Me.vvCheckedListBoxA.Name = "vvCheckedListBoxA"
        Me.vvCheckedListBoxA.Size = New System.Drawing.Size(700, 602)
        Me.vvCheckedListBoxA.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 30)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "請勾選 隸屬的  材料分類2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vvTBarB
        '
        Me.vvTBarB.AddNewItem = Nothing
        Me.vvTBarB.CountItem = Nothing
        Me.vvTBarB.CountItemFormat = "選{0}筆"
        Me.vvTBarB.DeleteItem = Nothing
        Me.vvTBarB.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvTBarB.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.vvTBarB.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vvLabel已選, Me.vvBtn清除, Me.vvBtn全選, Me.ToolStripSeparator1, Me.vbtn儲存, Me.vbtn離開1})
        Me.vvTBarB.Location = New System.Drawing.Point(0, 0)
        Me.vvTBarB.MoveFirstItem = Nothing
        Me.vvTBarB.MoveLastItem = Nothing
        Me.vvTBarB.MoveNextItem = Nothing
        Me.vvTBarB.MovePreviousItem = Nothing
        Me.vvTBarB.Name = "vvTBarB"
        Me.vvTBarB.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vvTBarB.PositionItem = Nothing
        Me.vvTBarB.Size = New System.Drawing.Size(700, 39)
        Me.vvTBarB.TabIndex = 0
        Me.vvTBarB.Text = "VBindingToolBar2"
        '
        'vvLabel已選
        '
        Me.vvLabel已選.AutoSize = False
        Me.vvLabel已選.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vvLabel已選.ForeColor = System.Drawing.Color.Blue
        Me.vvLabel已選.Margin = New System.Windows.Forms.Padding(230, 1, 0, 2)
        Me.vvLabel已選.Name = "vvLabel已選"
        Me.vvLabel已選.Size = New System.Drawing.Size(90, 28)
        Me.vvLabel已選.Tag = "選{0}筆"
        Me.vvLabel已選.Text = "選{0}筆"
        Me.vvLabel已選.ToolTipText = "挑選要出的筆數"
        '
        'vvBtn清除
        '
        Me.vvBtn清除.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vvBtn清除.ForeColor = System.Drawing.Color.Blue
        Me.vvBtn清除.Image = CType(resources.GetObject("vvBtn清除.Image"), System.Drawing.Image)
        Me.vvBtn清除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vvBtn清除.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.vvBtn清除.Name = "vvBtn清除"
        Me.vvBtn清除.Size = New System.Drawing.Size(53, 28)
        Me.vvBtn清除.Text = "清除"
        '
        'vvBtn全選
        '
        Me.vvBtn全選.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.vvBtn全選.ForeColor = System.Drawing.Color.Blue
        Me.vvBtn全選.Image = CType(resources.GetObject("vvBtn全選.Image"), System.Drawing.Image)
        Me.vvBtn全選.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vvBtn全選.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.vvBtn全選.Name = "vvBtn全選"
        Me.vvBtn全選.Size = New System.Drawing.Size(53, 28)
        Me.vvBtn全選.Text = "全選"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'vbtn儲存
        '
        Me.vbtn儲存.Image = CType(resources.GetObject("vbtn儲存.Image"), System.Drawing.Image)
        Me.vbtn儲存.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn儲存.Margin = New System.Windows.Forms.Padding(20, 1, 4, 2)
        Me.vbtn儲存.Name = "vbtn儲存"
        Me.vbtn儲存.Size = New System.Drawing.Size(77, 28)
        Me.vbtn儲存.Text = "儲存"
        '
        'vbtn離開1
        '
        Me.vbtn離開1.Image = CType(resources.GetObject("vbtn離開1.Image"), System.Drawing.Image)
        Me.vbtn離開1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開1.Margin = New System.Windows.Forms.Padding(20, 1, 4, 2)
        Me.vbtn離開1.Name = "vbtn離開1"
        Me.vbtn離開1.Size = New System.Drawing.Size(77, 28)
        Me.vbtn離開1.Text = "離開"
        '
        'A1186材料分類管理Form
        '
        Me.ClientSize = New System.Drawing.Size(1006, 676)
        Me.Name = "A1186材料分類管理Form"
        Me.Text = "材料分類管理"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBindingA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvTBarA.ResumeLayout(False)
        Me.vvTBarA.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.vvTBarB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvTBarB.ResumeLayout(False)
        Me.vvTBarB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents vvTBarA As Vic.VBindingToolBar
    Friend WithEvents vCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn設定分類 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvTBarB As Vic.VBindingToolBar
    Friend WithEvents vbtn離開1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn儲存 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents vvCheckedListBoxA As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents vvLabel已選 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents vvBtn清除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvBtn全選 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bsBindingA As System.Windows.Forms.BindingSource
    Friend WithEvents vvChk啟用分類管理 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vvA欄位資料 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
