<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A10系統414送貨選單FormC
    Inherits TELRAREL.frm最底層傳檔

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
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vvLabel客戶 = New System.Windows.Forms.Label()
        Me.vvBtn刪除 = New System.Windows.Forms.Button()
        Me.VicLabel序 = New Vic.VicLabel()
        Me.vvBtn新增 = New System.Windows.Forms.Button()
        Me.vvBtn修改 = New System.Windows.Forms.Button()
        Me.VicLabel寶號 = New Vic.VicLabel()
        Me.vBtn取消 = New System.Windows.Forms.Button()
        Me.vBtn確定 = New System.Windows.Forms.Button()
        Me.VicText簡稱 = New Vic.VicText()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vBas最底層Panel.SuspendLayout()
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.vvDgvA.BackgroundColor = System.Drawing.Color.DarkGray
        Me.vvDgvA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vvDgvA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.Column3, Me.Column4})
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
        'Column2
        '
        Me.Column2.HeaderText = "簡稱"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column1
        '
        Me.Column1.HeaderText = "電話"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 160
        '
        'Column3
        '
        Me.Column3.HeaderText = "地址1"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 160
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.HeaderText = "地址2"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.VicText簡稱)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.vvLabel客戶)
        Me.Panel1.Controls.Add(Me.vvBtn刪除)
        Me.Panel1.Controls.Add(Me.VicLabel序)
        Me.Panel1.Controls.Add(Me.vvBtn新增)
        Me.Panel1.Controls.Add(Me.vvBtn修改)
        Me.Panel1.Controls.Add(Me.VicLabel寶號)
        Me.Panel1.Controls.Add(Me.vBtn取消)
        Me.Panel1.Controls.Add(Me.vBtn確定)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(904, 83)
        Me.Panel1.TabIndex = 0
        '
        'vvLabel客戶
        '
        Me.vvLabel客戶.Dock = System.Windows.Forms.DockStyle.Top
        Me.vvLabel客戶.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvLabel客戶.Location = New System.Drawing.Point(0, 0)
        Me.vvLabel客戶.Name = "vvLabel客戶"
        Me.vvLabel客戶.Size = New System.Drawing.Size(902, 33)
        Me.vvLabel客戶.TabIndex = 128
        Me.vvLabel客戶.Text = "Label1"
        Me.vvLabel客戶.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'VicLabel序
        '
        Me.VicLabel序.Location = New System.Drawing.Point(654, 43)
        Me.VicLabel序.Margin = New System.Windows.Forms.Padding(3, 0, 0, 7)
        Me.VicLabel序.Name = "VicLabel序"
        Me.VicLabel序.Size = New System.Drawing.Size(73, 31)
        Me.VicLabel序.TabIndex = 126
        Me.VicLabel序.TabStop = False
        Me.VicLabel序.vvDefault = ""
        Me.VicLabel序.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel序.vvFormatString = ""
        Me.VicLabel序.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel序.vvMaskWidth = 73
        Me.VicLabel序.vv標題文字 = ""
        Me.VicLabel序.vv注釋文字 = ""
        Me.VicLabel序.vv空白填值 = ""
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
        'VicLabel寶號
        '
        Me.VicLabel寶號.Location = New System.Drawing.Point(290, 43)
        Me.VicLabel寶號.Margin = New System.Windows.Forms.Padding(3, 0, 0, 7)
        Me.VicLabel寶號.Name = "VicLabel寶號"
        Me.VicLabel寶號.Size = New System.Drawing.Size(361, 31)
        Me.VicLabel寶號.TabIndex = 123
        Me.VicLabel寶號.TabStop = False
        Me.VicLabel寶號.vvDefault = ""
        Me.VicLabel寶號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel寶號.vvFormatString = ""
        Me.VicLabel寶號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel寶號.vvMaskWidth = 361
        Me.VicLabel寶號.vv標題文字 = ""
        Me.VicLabel寶號.vv注釋文字 = ""
        Me.VicLabel寶號.vv空白填值 = ""
        '
        'vBtn取消
        '
        Me.vBtn取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBtn取消.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn取消.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn取消.Location = New System.Drawing.Point(816, 35)
        Me.vBtn取消.Name = "vBtn取消"
        Me.vBtn取消.Size = New System.Drawing.Size(75, 39)
        Me.vBtn取消.TabIndex = 1
        Me.vBtn取消.Text = "取消"
        Me.vBtn取消.UseVisualStyleBackColor = True
        '
        'vBtn確定
        '
        Me.vBtn確定.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.vBtn確定.Font = New System.Drawing.Font("細明體", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBtn確定.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vBtn確定.Location = New System.Drawing.Point(735, 35)
        Me.vBtn確定.Name = "vBtn確定"
        Me.vBtn確定.Size = New System.Drawing.Size(75, 39)
        Me.vBtn確定.TabIndex = 0
        Me.vBtn確定.Text = "確定"
        Me.vBtn確定.UseVisualStyleBackColor = True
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
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.vvDgvA)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 83)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(904, 547)
        Me.Panel3.TabIndex = 6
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
        'A10系統414送貨選單FormC
        '
        Me.ClientSize = New System.Drawing.Size(904, 630)
        Me.Name = "A10系統414送貨選單FormC"
        Me.Text = " 請選擇地址"
        Me.vBas最底層Panel.ResumeLayout(False)
        CType(Me.vvDgvA, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents VicLabel寶號 As Vic.VicLabel
    Friend WithEvents vvBtn修改 As System.Windows.Forms.Button
    Friend WithEvents vvBtn新增 As System.Windows.Forms.Button
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VicLabel序 As Vic.VicLabel
    Friend WithEvents vvBtn刪除 As System.Windows.Forms.Button
    Friend WithEvents vvLabel客戶 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
