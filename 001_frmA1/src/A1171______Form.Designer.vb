<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1171查詢假日日期Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A1171查詢假日日期Form))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.vvTBarA = New Vic.VBindingToolBar()
        Me.bsBindingA = New System.Windows.Forms.BindingSource(Me.components)
        Me.vCount = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.vbtn複製 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn新增 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn修改 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn刪除 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn列印 = New System.Windows.Forms.ToolStripButton()
        Me.vbtn離開 = New System.Windows.Forms.ToolStripButton()
        Me.vvDgvA = New Vic.VDataGridView()
        Me.假日日期DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.工作日 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.假日名稱DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.vvTBarA.SuspendLayout()
        CType(Me.bsBindingA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vvDgvA)
        Me.vBas最底層Panel.Controls.Add(Me.vvTBarA)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(692, 691)
        '
        'vvTBarA
        '
        Me.vvTBarA.AddNewItem = Nothing
        Me.vvTBarA.BindingSource = Me.bsBindingA
        Me.vvTBarA.CountItem = Me.vCount
        Me.vvTBarA.CountItemFormat = "{0} 筆"
        Me.vvTBarA.DeleteItem = Nothing
        Me.vvTBarA.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvTBarA.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.vvTBarA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vCount, Me.BindingNavigatorSeparator, Me.vbtn複製, Me.vbtn新增, Me.vbtn修改, Me.vbtn刪除, Me.vbtn列印, Me.vbtn離開})
        Me.vvTBarA.Location = New System.Drawing.Point(0, 0)
        Me.vvTBarA.MoveFirstItem = Nothing
        Me.vvTBarA.MoveLastItem = Nothing
        Me.vvTBarA.MoveNextItem = Nothing
        Me.vvTBarA.MovePreviousItem = Nothing
        Me.vvTBarA.Name = "vvTBarA"
        Me.vvTBarA.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vvTBarA.PositionItem = Nothing
        Me.vvTBarA.Size = New System.Drawing.Size(692, 39)
        Me.vvTBarA.TabIndex = 0
        Me.vvTBarA.Text = "VBindingToolBar1"
        '
        'bsBindingA
        '
        Me.bsBindingA.DataSource = GetType(frm.A1.DC11.X33假日日期)
        '
        'vCount
        '
        Me.vCount.AutoSize = False
        Me.vCount.Name = "vCount"
        Me.vCount.Size = New System.Drawing.Size(100, 23)
        Me.vCount.Text = "{0} 筆"
        Me.vCount.ToolTipText = "總筆數"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
        '
        'vbtn複製
        '
        Me.vbtn複製.Image = CType(resources.GetObject("vbtn複製.Image"), System.Drawing.Image)
        Me.vbtn複製.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn複製.Name = "vbtn複製"
        Me.vbtn複製.RightToLeftAutoMirrorImage = True
        Me.vbtn複製.Size = New System.Drawing.Size(77, 28)
        Me.vbtn複製.Text = "複製"
        '
        'vbtn新增
        '
        Me.vbtn新增.Image = CType(resources.GetObject("vbtn新增.Image"), System.Drawing.Image)
        Me.vbtn新增.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn新增.Name = "vbtn新增"
        Me.vbtn新增.RightToLeftAutoMirrorImage = True
        Me.vbtn新增.Size = New System.Drawing.Size(77, 28)
        Me.vbtn新增.Text = "新增"
        '
        'vbtn修改
        '
        Me.vbtn修改.Image = CType(resources.GetObject("vbtn修改.Image"), System.Drawing.Image)
        Me.vbtn修改.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn修改.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn修改.Name = "vbtn修改"
        Me.vbtn修改.Size = New System.Drawing.Size(77, 28)
        Me.vbtn修改.Text = "修改"
        '
        'vbtn刪除
        '
        Me.vbtn刪除.Image = CType(resources.GetObject("vbtn刪除.Image"), System.Drawing.Image)
        Me.vbtn刪除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn刪除.Name = "vbtn刪除"
        Me.vbtn刪除.Size = New System.Drawing.Size(77, 28)
        Me.vbtn刪除.Text = "刪除"
        '
        'vbtn列印
        '
        Me.vbtn列印.Image = CType(resources.GetObject("vbtn列印.Image"), System.Drawing.Image)
        Me.vbtn列印.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn列印.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn列印.Name = "vbtn列印"
        Me.vbtn列印.Size = New System.Drawing.Size(77, 28)
        Me.vbtn列印.Text = "列印"
        '
        'vbtn離開
        '
        Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
        Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開.Margin = New System.Windows.Forms.Padding(10, 1, 4, 2)
        Me.vbtn離開.Name = "vbtn離開"
        Me.vbtn離開.Size = New System.Drawing.Size(77, 28)
        Me.vbtn離開.Text = "離開"
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.假日日期DataGridViewTextBoxColumn, Me.工作日, Me.假日名稱DataGridViewTextBoxColumn})
        Me.vvDgvA.DataSource = Me.bsBindingA
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle3
        Me.vvDgvA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvDgvA.Location = New System.Drawing.Point(0, 39)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(692, 652)
        Me.vvDgvA.TabIndex = 1
        '
        '假日日期DataGridViewTextBoxColumn
        '
        Me.假日日期DataGridViewTextBoxColumn.DataPropertyName = "假日日期"
        DataGridViewCellStyle2.Format = "yyyy/MM/dd (ddd)"
        Me.假日日期DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.假日日期DataGridViewTextBoxColumn.HeaderText = "假日日期"
        Me.假日日期DataGridViewTextBoxColumn.Name = "假日日期DataGridViewTextBoxColumn"
        Me.假日日期DataGridViewTextBoxColumn.ReadOnly = True
        Me.假日日期DataGridViewTextBoxColumn.Width = 220
        '
        '工作日
        '
        Me.工作日.DataPropertyName = "工作日"
        Me.工作日.HeaderText = "工作日"
        Me.工作日.Name = "工作日"
        Me.工作日.ReadOnly = True
        '
        '假日名稱DataGridViewTextBoxColumn
        '
        Me.假日名稱DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.假日名稱DataGridViewTextBoxColumn.DataPropertyName = "假日名稱"
        Me.假日名稱DataGridViewTextBoxColumn.HeaderText = "假日名稱"
        Me.假日名稱DataGridViewTextBoxColumn.Name = "假日名稱DataGridViewTextBoxColumn"
        Me.假日名稱DataGridViewTextBoxColumn.ReadOnly = True
        '
        'A1171查詢假日日期Form
        '
        Me.ClientSize = New System.Drawing.Size(692, 691)
        Me.Name = "A1171查詢假日日期Form"
        Me.Text = "查詢 假日日期"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas最底層Panel.PerformLayout()
        CType(Me.vvTBarA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.vvTBarA.ResumeLayout(False)
        Me.vvTBarA.PerformLayout()
        CType(Me.bsBindingA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvTBarA As Vic.VBindingToolBar
    Friend WithEvents vCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vbtn新增 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn刪除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn修改 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents 停機原因DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 摘要DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsBindingA As System.Windows.Forms.BindingSource
    Friend WithEvents vbtn列印 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 假日日期DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 工作日 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 假日名稱DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vbtn複製 As System.Windows.Forms.ToolStripButton
End Class
