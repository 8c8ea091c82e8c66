<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A120查詢編輯中資料Form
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
    '可以使用 Windows Form 設計工具修改它。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A120查詢編輯中資料Form))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.vvTBarA = New Vic.VBindingToolBar
        Me.bsBindingA = New System.Windows.Forms.BindingSource(Me.components)
        Me.vCount = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.vbtn刪除 = New System.Windows.Forms.ToolStripButton
        Me.vbtn離開 = New System.Windows.Forms.ToolStripButton
        Me.vvDgvA = New Vic.VDataGridView
        Me.資料表名稱DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.資料錄編號DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vvA時間 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.姓名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.電腦DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.操作DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1262, 676)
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
        Me.vvTBarA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vCount, Me.BindingNavigatorSeparator, Me.vbtn刪除, Me.vbtn離開})
        Me.vvTBarA.Location = New System.Drawing.Point(0, 0)
        Me.vvTBarA.MoveFirstItem = Nothing
        Me.vvTBarA.MoveLastItem = Nothing
        Me.vvTBarA.MoveNextItem = Nothing
        Me.vvTBarA.MovePreviousItem = Nothing
        Me.vvTBarA.Name = "vvTBarA"
        Me.vvTBarA.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.vvTBarA.PositionItem = Nothing
        Me.vvTBarA.Size = New System.Drawing.Size(1262, 39)
        Me.vvTBarA.TabIndex = 0
        Me.vvTBarA.Text = "VBindingToolBar1"
        '
        'bsBindingA
        '
        Me.bsBindingA.DataSource = GetType(frm.A1.DC11.X99編輯中)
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
        Me.BindingNavigatorSeparator.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
        '
        'vbtn刪除
        '
        Me.vbtn刪除.Image = CType(resources.GetObject("vbtn刪除.Image"), System.Drawing.Image)
        Me.vbtn刪除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn刪除.Margin = New System.Windows.Forms.Padding(20, 1, 4, 2)
        Me.vbtn刪除.Name = "vbtn刪除"
        Me.vbtn刪除.Size = New System.Drawing.Size(77, 28)
        Me.vbtn刪除.Text = "刪除"
        '
        'vbtn離開
        '
        Me.vbtn離開.Image = CType(resources.GetObject("vbtn離開.Image"), System.Drawing.Image)
        Me.vbtn離開.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vbtn離開.Margin = New System.Windows.Forms.Padding(30, 1, 4, 2)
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
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.資料表名稱DataGridViewTextBoxColumn, Me.資料錄編號DataGridViewTextBoxColumn, Me.vvA時間, Me.姓名DataGridViewTextBoxColumn, Me.電腦DataGridViewTextBoxColumn, Me.操作DataGridViewTextBoxColumn})
        Me.vvDgvA.DataSource = Me.bsBindingA
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vvDgvA.DefaultCellStyle = DataGridViewCellStyle2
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
        Me.vvDgvA.Size = New System.Drawing.Size(1262, 637)
        Me.vvDgvA.TabIndex = 1
        '
        '資料表名稱DataGridViewTextBoxColumn
        '
        Me.資料表名稱DataGridViewTextBoxColumn.DataPropertyName = "資料表名稱"
        Me.資料表名稱DataGridViewTextBoxColumn.HeaderText = "資料表名稱"
        Me.資料表名稱DataGridViewTextBoxColumn.Name = "資料表名稱DataGridViewTextBoxColumn"
        Me.資料表名稱DataGridViewTextBoxColumn.ReadOnly = True
        Me.資料表名稱DataGridViewTextBoxColumn.Width = 150
        '
        '資料錄編號DataGridViewTextBoxColumn
        '
        Me.資料錄編號DataGridViewTextBoxColumn.DataPropertyName = "資料錄編號"
        Me.資料錄編號DataGridViewTextBoxColumn.HeaderText = "編號"
        Me.資料錄編號DataGridViewTextBoxColumn.Name = "資料錄編號DataGridViewTextBoxColumn"
        Me.資料錄編號DataGridViewTextBoxColumn.ReadOnly = True
        Me.資料錄編號DataGridViewTextBoxColumn.Width = 160
        '
        'vvA時間
        '
        Me.vvA時間.DataPropertyName = "時間"
        DataGridViewCellStyle3.Format = "yyyy/MM/dd  HH:mm:ss"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.vvA時間.DefaultCellStyle = DataGridViewCellStyle3
        Me.vvA時間.HeaderText = "時間"
        Me.vvA時間.Name = "vvA時間"
        Me.vvA時間.ReadOnly = True
        Me.vvA時間.Width = 250
        '
        '姓名DataGridViewTextBoxColumn
        '
        Me.姓名DataGridViewTextBoxColumn.DataPropertyName = "姓名"
        Me.姓名DataGridViewTextBoxColumn.HeaderText = "姓名"
        Me.姓名DataGridViewTextBoxColumn.Name = "姓名DataGridViewTextBoxColumn"
        Me.姓名DataGridViewTextBoxColumn.ReadOnly = True
        '
        '電腦DataGridViewTextBoxColumn
        '
        Me.電腦DataGridViewTextBoxColumn.DataPropertyName = "電腦"
        Me.電腦DataGridViewTextBoxColumn.HeaderText = "電腦"
        Me.電腦DataGridViewTextBoxColumn.Name = "電腦DataGridViewTextBoxColumn"
        Me.電腦DataGridViewTextBoxColumn.ReadOnly = True
        Me.電腦DataGridViewTextBoxColumn.Width = 250
        '
        '操作DataGridViewTextBoxColumn
        '
        Me.操作DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.操作DataGridViewTextBoxColumn.DataPropertyName = "操作"
        Me.操作DataGridViewTextBoxColumn.HeaderText = "操作"
        Me.操作DataGridViewTextBoxColumn.Name = "操作DataGridViewTextBoxColumn"
        Me.操作DataGridViewTextBoxColumn.ReadOnly = True
        '
        'A120查詢編輯中資料Form
        '
        Me.ClientSize = New System.Drawing.Size(1262, 676)
        Me.Name = "A120查詢編輯中資料Form"
        Me.Text = "查詢 鎖定資料"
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
    Friend WithEvents vbtn刪除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vbtn離開 As System.Windows.Forms.ToolStripButton
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents 停機原因DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 摘要DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsBindingA As System.Windows.Forms.BindingSource
    Friend WithEvents 資料表名稱DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 資料錄編號DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA時間 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 姓名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 電腦DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 操作DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
