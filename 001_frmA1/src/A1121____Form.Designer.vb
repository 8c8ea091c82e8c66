<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1121地址選單Form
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
        Me.vvDgvA = New Vic.VDataGridView()
        Me.vvA簡稱Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA電話Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vvA市鎮地址Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsX12送貨地點 = New Mono.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VicText簡稱 = New Vic.VicText()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vvBtn刪除 = New System.Windows.Forms.Button()
        Me.vvBtn新增 = New System.Windows.Forms.Button()
        Me.vvBtn修改 = New System.Windows.Forms.Button()
        Me.VicLabel稱呼 = New Vic.VicLabel()
        Me.vBtn取消 = New System.Windows.Forms.Button()
        Me.vBtn確定 = New System.Windows.Forms.Button()
        Me.vvLabel客戶 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.vBtn不選 = New System.Windows.Forms.Button()
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsX12送貨地點, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.Panel3)
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(904, 630)
        '
        'vvDgvA
        '
        Me.vvDgvA.AllowUserToAddRows = False
        Me.vvDgvA.AllowUserToDeleteRows = False
        Me.vvDgvA.AutoGenerateColumns = False
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vvA簡稱Column, Me.vvA電話Column, Me.vvA市鎮地址Column})
        Me.vvDgvA.DataSource = Me.bsX12送貨地點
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
        Me.vvDgvA.Location = New System.Drawing.Point(0, 0)
        Me.vvDgvA.MultiSelect = False
        Me.vvDgvA.Name = "vvDgvA"
        Me.vvDgvA.ReadOnly = True
        Me.vvDgvA.RowHeadersVisible = False
        Me.vvDgvA.RowHeadersWidth = 26
        Me.vvDgvA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vvDgvA.RowTemplate.Height = 30
        Me.vvDgvA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vvDgvA.Size = New System.Drawing.Size(904, 547)
        Me.vvDgvA.TabIndex = 0
        '
        'vvA簡稱Column
        '
        Me.vvA簡稱Column.DataPropertyName = "簡稱"
        Me.vvA簡稱Column.HeaderText = "簡稱"
        Me.vvA簡稱Column.Name = "vvA簡稱Column"
        Me.vvA簡稱Column.ReadOnly = True
        Me.vvA簡稱Column.Width = 150
        '
        'vvA電話Column
        '
        Me.vvA電話Column.DataPropertyName = "電話"
        Me.vvA電話Column.HeaderText = "電話"
        Me.vvA電話Column.Name = "vvA電話Column"
        Me.vvA電話Column.ReadOnly = True
        Me.vvA電話Column.Width = 150
        '
        'vvA市鎮地址Column
        '
        Me.vvA市鎮地址Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.vvA市鎮地址Column.DataPropertyName = "縣市鄉鎮"
        Me.vvA市鎮地址Column.HeaderText = "縣市鄉鎮"
        Me.vvA市鎮地址Column.Name = "vvA市鎮地址Column"
        Me.vvA市鎮地址Column.ReadOnly = True
        '
        'bsX12送貨地點
        '
        Me.bsX12送貨地點.DataSource = GetType(frm.A1.DC11.X12送貨地點)
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.vBtn不選)
        Me.Panel1.Controls.Add(Me.VicText簡稱)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.vvBtn刪除)
        Me.Panel1.Controls.Add(Me.vvBtn新增)
        Me.Panel1.Controls.Add(Me.vvBtn修改)
        Me.Panel1.Controls.Add(Me.VicLabel稱呼)
        Me.Panel1.Controls.Add(Me.vBtn取消)
        Me.Panel1.Controls.Add(Me.vBtn確定)
        Me.Panel1.Controls.Add(Me.vvLabel客戶)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(904, 83)
        Me.Panel1.TabIndex = 0
        '
        'VicText簡稱
        '
        Me.VicText簡稱.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText簡稱.Location = New System.Drawing.Point(8, 43)
        Me.VicText簡稱.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText簡稱.Modified = False
        Me.VicText簡稱.Name = "VicText簡稱"
        Me.VicText簡稱.Size = New System.Drawing.Size(74, 31)
        Me.VicText簡稱.TabIndex = 4
        Me.VicText簡稱.vvDefault = ""
        Me.VicText簡稱.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText簡稱.vvFormatString = ""
        Me.VicText簡稱.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText簡稱.vvMaskWidth = 74
        Me.VicText簡稱.vv允許符號 = ""
        Me.VicText簡稱.vv標題文字 = ""
        Me.VicText簡稱.vv注釋文字 = ""
        Me.VicText簡稱.vv空白填值 = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "搜尋簡稱"
        '
        'vvBtn刪除
        '
        Me.vvBtn刪除.Location = New System.Drawing.Point(223, 43)
        Me.vvBtn刪除.Name = "vvBtn刪除"
        Me.vvBtn刪除.Size = New System.Drawing.Size(61, 31)
        Me.vvBtn刪除.TabIndex = 127
        Me.vvBtn刪除.Text = "刪除"
        Me.vvBtn刪除.UseVisualStyleBackColor = True
        '
        'vvBtn新增
        '
        Me.vvBtn新增.Location = New System.Drawing.Point(156, 43)
        Me.vvBtn新增.Name = "vvBtn新增"
        Me.vvBtn新增.Size = New System.Drawing.Size(61, 31)
        Me.vvBtn新增.TabIndex = 125
        Me.vvBtn新增.Text = "新增"
        Me.vvBtn新增.UseVisualStyleBackColor = True
        '
        'vvBtn修改
        '
        Me.vvBtn修改.Location = New System.Drawing.Point(89, 43)
        Me.vvBtn修改.Name = "vvBtn修改"
        Me.vvBtn修改.Size = New System.Drawing.Size(61, 31)
        Me.vvBtn修改.TabIndex = 124
        Me.vvBtn修改.Text = "修改"
        Me.vvBtn修改.UseVisualStyleBackColor = True
        '
        'VicLabel稱呼
        '
        Me.VicLabel稱呼.Location = New System.Drawing.Point(290, 43)
        Me.VicLabel稱呼.Margin = New System.Windows.Forms.Padding(3, 0, 0, 7)
        Me.VicLabel稱呼.Name = "VicLabel稱呼"
        Me.VicLabel稱呼.Size = New System.Drawing.Size(446, 31)
        Me.VicLabel稱呼.TabIndex = 123
        Me.VicLabel稱呼.TabStop = False
        Me.VicLabel稱呼.vvDefault = ""
        Me.VicLabel稱呼.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel稱呼.vvFormatString = ""
        Me.VicLabel稱呼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel稱呼.vvMaskWidth = 446
        Me.VicLabel稱呼.vv標題文字 = ""
        Me.VicLabel稱呼.vv注釋文字 = ""
        Me.VicLabel稱呼.vv空白填值 = ""
        '
        'vBtn取消
        '
        Me.vBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn取消.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn取消.Location = New System.Drawing.Point(816, 42)
        Me.vBtn取消.Name = "vBtn取消"
        Me.vBtn取消.Size = New System.Drawing.Size(75, 37)
        Me.vBtn取消.TabIndex = 1
        Me.vBtn取消.Text = "取消"
        Me.vBtn取消.UseVisualStyleBackColor = True
        '
        'vBtn確定
        '
        Me.vBtn確定.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.vBtn確定.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn確定.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn確定.Location = New System.Drawing.Point(739, 42)
        Me.vBtn確定.Name = "vBtn確定"
        Me.vBtn確定.Size = New System.Drawing.Size(75, 37)
        Me.vBtn確定.TabIndex = 0
        Me.vBtn確定.Text = "確定"
        Me.vBtn確定.UseVisualStyleBackColor = True
        '
        'vvLabel客戶
        '
        Me.vvLabel客戶.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel客戶.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel客戶.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel客戶.Name = "vvLabel客戶"
        Me.vvLabel客戶.Size = New System.Drawing.Size(902, 35)
        Me.vvLabel客戶.TabIndex = 128
        Me.vvLabel客戶.Text = "Label1"
        Me.vvLabel客戶.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.vvDgvA)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 83)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(904, 547)
        Me.Panel3.TabIndex = 6
        '
        'vBtn不選
        '
        Me.vBtn不選.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBtn不選.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn不選.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn不選.Location = New System.Drawing.Point(816, 3)
        Me.vBtn不選.Name = "vBtn不選"
        Me.vBtn不選.Size = New System.Drawing.Size(75, 37)
        Me.vBtn不選.TabIndex = 130
        Me.vBtn不選.Text = "不選"
        Me.vBtn不選.UseVisualStyleBackColor = True
        '
        'A1121地址選單Form
        '
        Me.ClientSize = New System.Drawing.Size(904, 630)
        Me.Name = "A1121地址選單Form"
        Me.Text = " 請選擇地址"
        Me.vBas最底層Panel.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsX12送貨地點, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvDgvA As Vic.VDataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vBtn取消 As System.Windows.Forms.Button
    Friend WithEvents vBtn確定 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents VicText簡稱 As Vic.VicText
    Friend WithEvents VicLabel稱呼 As Vic.VicLabel
    Friend WithEvents vvBtn修改 As System.Windows.Forms.Button
    Friend WithEvents vvBtn新增 As System.Windows.Forms.Button
    Friend WithEvents vvBtn刪除 As System.Windows.Forms.Button
    Friend WithEvents vvLabel客戶 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bsX12送貨地點 As System.Windows.Forms.BindingSource
    Friend WithEvents vvA簡稱Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA電話Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vvA市鎮地址Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBtn不選 As System.Windows.Forms.Button
End Class
