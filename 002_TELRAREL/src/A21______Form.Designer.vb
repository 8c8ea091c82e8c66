<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A21採購商品材料Form
    Inherits frm最底層傳檔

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
        Me.components = New System.ComponentModel.Container
        Me.VicLabel品名規格 = New Vic.VicLabel
        Me.VicLabel採購料號 = New Vic.VicLabel
        Me.vvBtn指定商品 = New System.Windows.Forms.Button
        Me.VicLabel單價 = New Vic.VicLabel
        Me.VicNumeric數量 = New Vic.VicNumeric
        Me.vv9Label幣別 = New System.Windows.Forms.Label
        Me.vv9Label單位 = New System.Windows.Forms.Label
        Me.VicLabel金額 = New Vic.VicLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.vbtnCancel = New System.Windows.Forms.Button
        Me.vbtnOK = New System.Windows.Forms.Button
        Me.VicMaskControler1 = New Vic.VicMaskControler(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.VicRich訂單說明 = New Vic.VicRich
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.vvBtn選擇收貨人 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.VicText送貨地址2 = New Vic.VicText
        Me.VicText縣市鄉鎮 = New Vic.VicText
        Me.Label3 = New System.Windows.Forms.Label
        Me.VicText連絡電話 = New Vic.VicText
        Me.VicText收件人 = New Vic.VicText
        Me.Label2 = New System.Windows.Forms.Label
        Me.vvPanel地址 = New System.Windows.Forms.Panel
        Me.vvLabel縣市鄉鎮 = New System.Windows.Forms.Label
        Me.VicCombo郵遞區號鄉鎮 = New Vic.VicCombo
        Me.VicCombo郵遞區號縣市 = New Vic.VicCombo
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.vvChk代寄 = New System.Windows.Forms.CheckBox
        Me.VicText送貨地點 = New Vic.VicText
        Me.VicCombo送貨方式 = New Vic.VicCombo
        Me.VicText郵遞區號 = New Vic.VicText
        Me.vBas最底層Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.vvPanel地址.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.BackColor = System.Drawing.Color.Aquamarine
        Me.vBas最底層Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas最底層Panel.Controls.Add(Me.Panel1)
        Me.vBas最底層Panel.Controls.Add(Me.Panel3)
        Me.vBas最底層Panel.Controls.Add(Me.Panel2)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(1006, 506)
        '
        'VicLabel品名規格
        '
        Me.VicLabel品名規格.Location = New System.Drawing.Point(88, 72)
        Me.VicLabel品名規格.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicLabel品名規格.Name = "VicLabel品名規格"
        Me.VicLabel品名規格.Size = New System.Drawing.Size(828, 31)
        Me.VicLabel品名規格.TabIndex = 1
        Me.VicLabel品名規格.TabStop = False
        Me.VicLabel品名規格.vvDefault = ""
        Me.VicLabel品名規格.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel品名規格.vvFormatString = ""
        Me.VicLabel品名規格.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel品名規格.vvMaskWidth = 729
        Me.VicLabel品名規格.vv標題文字 = "品名規格:"
        Me.VicLabel品名規格.vv注釋文字 = ""
        Me.VicLabel品名規格.vv空白填值 = ""
        '
        'VicLabel採購料號
        '
        Me.VicLabel採購料號.Location = New System.Drawing.Point(88, 31)
        Me.VicLabel採購料號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel採購料號.Name = "VicLabel採購料號"
        Me.VicLabel採購料號.Size = New System.Drawing.Size(385, 31)
        Me.VicLabel採購料號.TabIndex = 2
        Me.VicLabel採購料號.TabStop = False
        Me.VicLabel採購料號.Tag = "0"
        Me.VicLabel採購料號.vvDefault = ""
        Me.VicLabel採購料號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel採購料號.vvFormatString = ""
        Me.VicLabel採購料號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel採購料號.vvMaskWidth = 286
        Me.VicLabel採購料號.vv標題文字 = "商品編號:"
        Me.VicLabel採購料號.vv注釋文字 = ""
        Me.VicLabel採購料號.vv空白填值 = ""
        '
        'vvBtn指定商品
        '
        Me.vvBtn指定商品.Location = New System.Drawing.Point(486, 30)
        Me.vvBtn指定商品.Name = "vvBtn指定商品"
        Me.vvBtn指定商品.Size = New System.Drawing.Size(102, 33)
        Me.vvBtn指定商品.TabIndex = 3
        Me.vvBtn指定商品.Text = "指定商品"
        Me.vvBtn指定商品.UseVisualStyleBackColor = True
        '
        'VicLabel單價
        '
        Me.VicLabel單價.Location = New System.Drawing.Point(88, 124)
        Me.VicLabel單價.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel單價.Name = "VicLabel單價"
        Me.VicLabel單價.Size = New System.Drawing.Size(225, 31)
        Me.VicLabel單價.TabIndex = 4
        Me.VicLabel單價.TabStop = False
        Me.VicLabel單價.vvDefault = ""
        Me.VicLabel單價.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel單價.vvFormatString = ""
        Me.VicLabel單價.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel單價.vvMaskWidth = 126
        Me.VicLabel單價.vv標題文字 = "單    價:"
        Me.VicLabel單價.vv注釋文字 = ""
        Me.VicLabel單價.vv空白填值 = ""
        '
        'VicNumeric數量
        '
        Me.VicNumeric數量.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicNumeric數量.Location = New System.Drawing.Point(88, 165)
        Me.VicNumeric數量.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicNumeric數量.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric數量.Name = "VicNumeric數量"
        Me.VicNumeric數量.ReadOnly = True
        Me.VicNumeric數量.Size = New System.Drawing.Size(225, 31)
        Me.VicNumeric數量.TabIndex = 5
        Me.VicNumeric數量.Text = "1"
        Me.VicNumeric數量.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.VicNumeric數量.vvBackColor = System.Drawing.Color.White
        Me.VicNumeric數量.vvDefault = 1
        Me.VicNumeric數量.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicNumeric數量.vvFormatString = ""
        Me.VicNumeric數量.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicNumeric數量.vvMaskWidth = 126
        Me.VicNumeric數量.vv標題文字 = "數    量:"
        Me.VicNumeric數量.vv注釋文字 = ""
        Me.VicNumeric數量.vv空白填值 = "1"
        '
        'vv9Label幣別
        '
        Me.vv9Label幣別.BackColor = System.Drawing.SystemColors.Info
        Me.vv9Label幣別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv9Label幣別.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vv9Label幣別.Location = New System.Drawing.Point(327, 206)
        Me.vv9Label幣別.Name = "vv9Label幣別"
        Me.vv9Label幣別.Size = New System.Drawing.Size(83, 31)
        Me.vv9Label幣別.TabIndex = 8
        Me.vv9Label幣別.Text = "新台幣"
        Me.vv9Label幣別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vv9Label單位
        '
        Me.vv9Label單位.BackColor = System.Drawing.SystemColors.Info
        Me.vv9Label單位.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vv9Label單位.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vv9Label單位.Location = New System.Drawing.Point(327, 165)
        Me.vv9Label單位.Name = "vv9Label單位"
        Me.vv9Label單位.Size = New System.Drawing.Size(83, 31)
        Me.vv9Label單位.TabIndex = 9
        Me.vv9Label單位.Text = "包"
        Me.vv9Label單位.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VicLabel金額
        '
        Me.VicLabel金額.Location = New System.Drawing.Point(88, 206)
        Me.VicLabel金額.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicLabel金額.Name = "VicLabel金額"
        Me.VicLabel金額.Size = New System.Drawing.Size(225, 31)
        Me.VicLabel金額.TabIndex = 10
        Me.VicLabel金額.TabStop = False
        Me.VicLabel金額.vvDefault = ""
        Me.VicLabel金額.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicLabel金額.vvFormatString = ""
        Me.VicLabel金額.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicLabel金額.vvMaskWidth = 126
        Me.VicLabel金額.vv標題文字 = "金    額:"
        Me.VicLabel金額.vv注釋文字 = ""
        Me.VicLabel金額.vv空白填值 = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VicLabel金額)
        Me.Panel1.Controls.Add(Me.vv9Label單位)
        Me.Panel1.Controls.Add(Me.vv9Label幣別)
        Me.Panel1.Controls.Add(Me.VicNumeric數量)
        Me.Panel1.Controls.Add(Me.VicLabel單價)
        Me.Panel1.Controls.Add(Me.vvBtn指定商品)
        Me.Panel1.Controls.Add(Me.VicLabel採購料號)
        Me.Panel1.Controls.Add(Me.VicLabel品名規格)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1004, 282)
        Me.Panel1.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.vbtnCancel)
        Me.Panel2.Controls.Add(Me.vbtnOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 440)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1004, 64)
        Me.Panel2.TabIndex = 13
        '
        'vbtnCancel
        '
        Me.vbtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vbtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vbtnCancel.Location = New System.Drawing.Point(873, 6)
        Me.vbtnCancel.Margin = New System.Windows.Forms.Padding(8, 3, 3, 3)
        Me.vbtnCancel.Name = "vbtnCancel"
        Me.vbtnCancel.Size = New System.Drawing.Size(108, 41)
        Me.vbtnCancel.TabIndex = 4
        Me.vbtnCancel.Text = "取 消"
        Me.vbtnCancel.UseVisualStyleBackColor = True
        '
        'vbtnOK
        '
        Me.vbtnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vbtnOK.Enabled = False
        Me.vbtnOK.Location = New System.Drawing.Point(742, 6)
        Me.vbtnOK.Margin = New System.Windows.Forms.Padding(8, 3, 3, 3)
        Me.vbtnOK.Name = "vbtnOK"
        Me.vbtnOK.Size = New System.Drawing.Size(108, 41)
        Me.vbtnOK.TabIndex = 3
        Me.vbtnOK.Text = "確 定"
        Me.vbtnOK.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 282)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Panel3.Size = New System.Drawing.Size(1004, 158)
        Me.Panel3.TabIndex = 38
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel4.Controls.Add(Me.Panel8)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(6, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(992, 158)
        Me.Panel4.TabIndex = 36
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.VicRich訂單說明)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 98)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(992, 60)
        Me.Panel5.TabIndex = 113
        '
        'VicRich訂單說明
        '
        Me.VicRich訂單說明.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicRich訂單說明.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicRich訂單說明.Location = New System.Drawing.Point(0, 0)
        Me.VicRich訂單說明.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicRich訂單說明.MaxLength = 100
        Me.VicRich訂單說明.Name = "VicRich訂單說明"
        Me.VicRich訂單說明.Size = New System.Drawing.Size(992, 60)
        Me.VicRich訂單說明.TabIndex = 0
        Me.VicRich訂單說明.vvDefault = ""
        Me.VicRich訂單說明.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicRich訂單說明.vvForeColor = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvFormatString = ""
        Me.VicRich訂單說明.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicRich訂單說明.vvMaskTextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.VicRich訂單說明.vvMaskWidth = 893
        Me.VicRich訂單說明.vv標題文字 = "訂單說明:"
        Me.VicRich訂單說明.vv注釋文字 = ""
        Me.VicRich訂單說明.vv空白填值 = ""
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29611!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.44503!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.6617!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.59716!))
        Me.TableLayoutPanel1.Controls.Add(Me.vvBtn選擇收貨人, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText送貨地址2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText縣市鄉鎮, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText連絡電話, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.VicText收件人, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.vvPanel地址, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.77419!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.22581!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(992, 65)
        Me.TableLayoutPanel1.TabIndex = 109
        '
        'vvBtn選擇收貨人
        '
        Me.vvBtn選擇收貨人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vvBtn選擇收貨人.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvBtn選擇收貨人.Location = New System.Drawing.Point(3, 30)
        Me.vvBtn選擇收貨人.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.vvBtn選擇收貨人.Name = "vvBtn選擇收貨人"
        Me.vvBtn選擇收貨人.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.vvBtn選擇收貨人.Size = New System.Drawing.Size(70, 32)
        Me.vvBtn選擇收貨人.TabIndex = 111
        Me.vvBtn選擇收貨人.Text = "選地址"
        Me.vvBtn選擇收貨人.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(548, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 30, 3)
        Me.Label6.Size = New System.Drawing.Size(441, 30)
        Me.Label6.TabIndex = 108
        Me.Label6.Text = "地        址"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VicText送貨地址2
        '
        Me.VicText送貨地址2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText送貨地址2.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地址2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText送貨地址2.Location = New System.Drawing.Point(545, 30)
        Me.VicText送貨地址2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText送貨地址2.MaxLength = 60
        Me.VicText送貨地址2.Modified = False
        Me.VicText送貨地址2.Name = "VicText送貨地址2"
        Me.VicText送貨地址2.Size = New System.Drawing.Size(447, 31)
        Me.VicText送貨地址2.TabIndex = 3
        Me.VicText送貨地址2.vvDefault = ""
        Me.VicText送貨地址2.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地址2.vvFormatString = ""
        Me.VicText送貨地址2.vvMaskControl = Me.VicMaskControler1
        Me.VicText送貨地址2.vvMaskWidth = 447
        Me.VicText送貨地址2.vv允許符號 = ""
        Me.VicText送貨地址2.vv標題文字 = ""
        Me.VicText送貨地址2.vv注釋文字 = ""
        Me.VicText送貨地址2.vv空白填值 = ""
        '
        'VicText縣市鄉鎮
        '
        Me.VicText縣市鄉鎮.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText縣市鄉鎮.Location = New System.Drawing.Point(356, 30)
        Me.VicText縣市鄉鎮.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText縣市鄉鎮.MaxLength = 20
        Me.VicText縣市鄉鎮.Modified = False
        Me.VicText縣市鄉鎮.Name = "VicText縣市鄉鎮"
        Me.VicText縣市鄉鎮.Size = New System.Drawing.Size(189, 31)
        Me.VicText縣市鄉鎮.TabIndex = 2
        Me.VicText縣市鄉鎮.vvDefault = ""
        Me.VicText縣市鄉鎮.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText縣市鄉鎮.vvFormatString = ""
        Me.VicText縣市鄉鎮.vvMaskControl = Me.VicMaskControler1
        Me.VicText縣市鄉鎮.vvMaskWidth = 189
        Me.VicText縣市鄉鎮.vv允許符號 = ""
        Me.VicText縣市鄉鎮.vv標題文字 = ""
        Me.VicText縣市鄉鎮.vv注釋文字 = ""
        Me.VicText縣市鄉鎮.vv空白填值 = ""
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(209, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 3)
        Me.Label3.Size = New System.Drawing.Size(144, 30)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "電話"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VicText連絡電話
        '
        Me.VicText連絡電話.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText連絡電話.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText連絡電話.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText連絡電話.Location = New System.Drawing.Point(206, 30)
        Me.VicText連絡電話.Margin = New System.Windows.Forms.Padding(0, 0, 3, 7)
        Me.VicText連絡電話.MaxLength = 32
        Me.VicText連絡電話.Modified = False
        Me.VicText連絡電話.Name = "VicText連絡電話"
        Me.VicText連絡電話.Size = New System.Drawing.Size(147, 31)
        Me.VicText連絡電話.TabIndex = 1
        Me.VicText連絡電話.vvDefault = ""
        Me.VicText連絡電話.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText連絡電話.vvFormatString = ""
        Me.VicText連絡電話.vvMaskControl = Me.VicMaskControler1
        Me.VicText連絡電話.vvMaskWidth = 147
        Me.VicText連絡電話.vv允許符號 = ""
        Me.VicText連絡電話.vv標題文字 = ""
        Me.VicText連絡電話.vv注釋文字 = ""
        Me.VicText連絡電話.vv空白填值 = ""
        '
        'VicText收件人
        '
        Me.VicText收件人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicText收件人.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText收件人.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText收件人.Location = New System.Drawing.Point(76, 30)
        Me.VicText收件人.Margin = New System.Windows.Forms.Padding(0, 0, 3, 7)
        Me.VicText收件人.MaxLength = 12
        Me.VicText收件人.Modified = False
        Me.VicText收件人.Name = "VicText收件人"
        Me.VicText收件人.Size = New System.Drawing.Size(127, 31)
        Me.VicText收件人.TabIndex = 0
        Me.VicText收件人.vvDefault = ""
        Me.VicText收件人.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText收件人.vvFormatString = ""
        Me.VicText收件人.vvMaskControl = Me.VicMaskControler1
        Me.VicText收件人.vvMaskWidth = 127
        Me.VicText收件人.vv允許符號 = ""
        Me.VicText收件人.vv標題文字 = ""
        Me.VicText收件人.vv注釋文字 = ""
        Me.VicText收件人.vv空白填值 = ""
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(79, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 10, 3)
        Me.Label2.Size = New System.Drawing.Size(124, 30)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "收件人"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'vvPanel地址
        '
        Me.vvPanel地址.Controls.Add(Me.vvLabel縣市鄉鎮)
        Me.vvPanel地址.Controls.Add(Me.VicCombo郵遞區號鄉鎮)
        Me.vvPanel地址.Controls.Add(Me.VicCombo郵遞區號縣市)
        Me.vvPanel地址.Location = New System.Drawing.Point(356, 0)
        Me.vvPanel地址.Margin = New System.Windows.Forms.Padding(0)
        Me.vvPanel地址.Name = "vvPanel地址"
        Me.vvPanel地址.Size = New System.Drawing.Size(188, 30)
        Me.vvPanel地址.TabIndex = 112
        '
        'vvLabel縣市鄉鎮
        '
        Me.vvLabel縣市鄉鎮.Location = New System.Drawing.Point(122, 4)
        Me.vvLabel縣市鄉鎮.Name = "vvLabel縣市鄉鎮"
        Me.vvLabel縣市鄉鎮.Size = New System.Drawing.Size(46, 15)
        Me.vvLabel縣市鄉鎮.TabIndex = 111
        Me.vvLabel縣市鄉鎮.Text = "縣市鄉鎮"
        Me.vvLabel縣市鄉鎮.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vvLabel縣市鄉鎮.Visible = False
        '
        'VicCombo郵遞區號鄉鎮
        '
        Me.VicCombo郵遞區號鄉鎮.DataSource = Nothing
        Me.VicCombo郵遞區號鄉鎮.DisplayMember = ""
        Me.VicCombo郵遞區號鄉鎮.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VicCombo郵遞區號鄉鎮.DroppedDown = False
        Me.VicCombo郵遞區號鄉鎮.Location = New System.Drawing.Point(96, 0)
        Me.VicCombo郵遞區號鄉鎮.Margin = New System.Windows.Forms.Padding(0)
        Me.VicCombo郵遞區號鄉鎮.Name = "VicCombo郵遞區號鄉鎮"
        Me.VicCombo郵遞區號鄉鎮.SelectedIndex = -1
        Me.VicCombo郵遞區號鄉鎮.SelectedItem = Nothing
        Me.VicCombo郵遞區號鄉鎮.SelectedText = ""
        Me.VicCombo郵遞區號鄉鎮.SelectedValue = Nothing
        Me.VicCombo郵遞區號鄉鎮.Size = New System.Drawing.Size(92, 28)
        Me.VicCombo郵遞區號鄉鎮.TabIndex = 110
        Me.VicCombo郵遞區號鄉鎮.TabStop = False
        Me.VicCombo郵遞區號鄉鎮.ValueMember = ""
        Me.VicCombo郵遞區號鄉鎮.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo郵遞區號鄉鎮.vvFormatString = ""
        Me.VicCombo郵遞區號鄉鎮.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo郵遞區號鄉鎮.vvMaskWidth = 92
        Me.VicCombo郵遞區號鄉鎮.vv允許符號 = ""
        Me.VicCombo郵遞區號鄉鎮.vv標題文字 = ""
        Me.VicCombo郵遞區號鄉鎮.vv注釋文字 = ""
        Me.VicCombo郵遞區號鄉鎮.vv空白填值 = ""
        '
        'VicCombo郵遞區號縣市
        '
        Me.VicCombo郵遞區號縣市.DataSource = Nothing
        Me.VicCombo郵遞區號縣市.DisplayMember = ""
        Me.VicCombo郵遞區號縣市.Dock = System.Windows.Forms.DockStyle.Left
        Me.VicCombo郵遞區號縣市.DroppedDown = False
        Me.VicCombo郵遞區號縣市.Location = New System.Drawing.Point(0, 0)
        Me.VicCombo郵遞區號縣市.Margin = New System.Windows.Forms.Padding(0)
        Me.VicCombo郵遞區號縣市.Name = "VicCombo郵遞區號縣市"
        Me.VicCombo郵遞區號縣市.SelectedIndex = -1
        Me.VicCombo郵遞區號縣市.SelectedItem = Nothing
        Me.VicCombo郵遞區號縣市.SelectedText = ""
        Me.VicCombo郵遞區號縣市.SelectedValue = Nothing
        Me.VicCombo郵遞區號縣市.Size = New System.Drawing.Size(96, 28)
        Me.VicCombo郵遞區號縣市.TabIndex = 109
        Me.VicCombo郵遞區號縣市.TabStop = False
        Me.VicCombo郵遞區號縣市.ValueMember = ""
        Me.VicCombo郵遞區號縣市.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo郵遞區號縣市.vvFormatString = ""
        Me.VicCombo郵遞區號縣市.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo郵遞區號縣市.vvMaskWidth = 96
        Me.VicCombo郵遞區號縣市.vv允許符號 = ""
        Me.VicCombo郵遞區號縣市.vv標題文字 = ""
        Me.VicCombo郵遞區號縣市.vv注釋文字 = ""
        Me.VicCombo郵遞區號縣市.vv空白填值 = ""
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.vvChk代寄)
        Me.Panel8.Controls.Add(Me.VicText送貨地點)
        Me.Panel8.Controls.Add(Me.VicCombo送貨方式)
        Me.Panel8.Controls.Add(Me.VicText郵遞區號)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(992, 33)
        Me.Panel8.TabIndex = 114
        '
        'vvChk代寄
        '
        Me.vvChk代寄.AutoSize = True
        Me.vvChk代寄.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vvChk代寄.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vvChk代寄.Location = New System.Drawing.Point(627, 4)
        Me.vvChk代寄.Name = "vvChk代寄"
        Me.vvChk代寄.Size = New System.Drawing.Size(73, 24)
        Me.vvChk代寄.TabIndex = 120
        Me.vvChk代寄.Text = "代寄"
        Me.vvChk代寄.UseVisualStyleBackColor = True
        '
        'VicText送貨地點
        '
        Me.VicText送貨地點.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VicText送貨地點.Location = New System.Drawing.Point(508, 1)
        Me.VicText送貨地點.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText送貨地點.Modified = False
        Me.VicText送貨地點.Name = "VicText送貨地點"
        Me.VicText送貨地點.ReadOnly = True
        Me.VicText送貨地點.Size = New System.Drawing.Size(107, 31)
        Me.VicText送貨地點.TabIndex = 118
        Me.VicText送貨地點.TabStop = False
        Me.VicText送貨地點.vvBackColor = System.Drawing.SystemColors.Control
        Me.VicText送貨地點.vvDefault = ""
        Me.VicText送貨地點.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText送貨地點.vvFormatString = ""
        Me.VicText送貨地點.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText送貨地點.vvMaskWidth = 107
        Me.VicText送貨地點.vv允許符號 = "-"
        Me.VicText送貨地點.vv標題文字 = ""
        Me.VicText送貨地點.vv注釋文字 = ""
        Me.VicText送貨地點.vv空白填值 = ""
        '
        'VicCombo送貨方式
        '
        Me.VicCombo送貨方式.DataSource = Nothing
        Me.VicCombo送貨方式.DisplayMember = ""
        Me.VicCombo送貨方式.DroppedDown = False
        Me.VicCombo送貨方式.Location = New System.Drawing.Point(1, 2)
        Me.VicCombo送貨方式.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.VicCombo送貨方式.Name = "VicCombo送貨方式"
        Me.VicCombo送貨方式.SelectedIndex = -1
        Me.VicCombo送貨方式.SelectedItem = Nothing
        Me.VicCombo送貨方式.SelectedText = ""
        Me.VicCombo送貨方式.SelectedValue = Nothing
        Me.VicCombo送貨方式.Size = New System.Drawing.Size(503, 28)
        Me.VicCombo送貨方式.TabIndex = 0
        Me.VicCombo送貨方式.TabStop = False
        Me.VicCombo送貨方式.ValueMember = ""
        Me.VicCombo送貨方式.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicCombo送貨方式.vvFormatString = ""
        Me.VicCombo送貨方式.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicCombo送貨方式.vvMaskWidth = 404
        Me.VicCombo送貨方式.vv允許符號 = ""
        Me.VicCombo送貨方式.vv標題文字 = "送貨方式:"
        Me.VicCombo送貨方式.vv注釋文字 = ""
        Me.VicCombo送貨方式.vv空白填值 = ""
        Me.VicCombo送貨方式.vv遮罩模式 = Vic.EE_Vic遮罩模式.ReadOnly
        '
        'VicText郵遞區號
        '
        Me.VicText郵遞區號.Font = New System.Drawing.Font("細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText郵遞區號.Location = New System.Drawing.Point(569, 5)
        Me.VicText郵遞區號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText郵遞區號.MaxLength = 6
        Me.VicText郵遞區號.Modified = False
        Me.VicText郵遞區號.Name = "VicText郵遞區號"
        Me.VicText郵遞區號.Size = New System.Drawing.Size(69, 25)
        Me.VicText郵遞區號.TabIndex = 116
        Me.VicText郵遞區號.Text = "郵遞區號"
        Me.VicText郵遞區號.vvDefault = ""
        Me.VicText郵遞區號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText郵遞區號.vvFormatString = ""
        Me.VicText郵遞區號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText郵遞區號.vvMaskWidth = 69
        Me.VicText郵遞區號.vv允許符號 = ""
        Me.VicText郵遞區號.vv標題文字 = ""
        Me.VicText郵遞區號.vv注釋文字 = ""
        Me.VicText郵遞區號.vv空白填值 = ""
        '
        'A21採購商品材料Form
        '
        Me.AcceptButton = Me.vbtnOK
        Me.CancelButton = Me.vbtnCancel
        Me.ClientSize = New System.Drawing.Size(1006, 506)
        Me.Name = "A21採購商品材料Form"
        Me.Text = "採購商品"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.vvPanel地址.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vvBtn指定商品 As System.Windows.Forms.Button
    Friend WithEvents VicLabel採購料號 As Vic.VicLabel
    Friend WithEvents VicLabel品名規格 As Vic.VicLabel
    Friend WithEvents VicNumeric數量 As Vic.VicNumeric
    Friend WithEvents VicLabel單價 As Vic.VicLabel
    Friend WithEvents vv9Label幣別 As System.Windows.Forms.Label
    Friend WithEvents vv9Label單位 As System.Windows.Forms.Label
    Friend WithEvents VicLabel金額 As Vic.VicLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents vbtnCancel As System.Windows.Forms.Button
    Friend WithEvents vbtnOK As System.Windows.Forms.Button
    Friend WithEvents VicMaskControler1 As Vic.VicMaskControler
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents VicRich訂單說明 As Vic.VicRich
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents vvBtn選擇收貨人 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VicText送貨地址2 As Vic.VicText
    Friend WithEvents VicText縣市鄉鎮 As Vic.VicText
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents VicText連絡電話 As Vic.VicText
    Friend WithEvents VicText收件人 As Vic.VicText
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents vvPanel地址 As System.Windows.Forms.Panel
    Friend WithEvents vvLabel縣市鄉鎮 As System.Windows.Forms.Label
    Friend WithEvents VicCombo郵遞區號鄉鎮 As Vic.VicCombo
    Friend WithEvents VicCombo郵遞區號縣市 As Vic.VicCombo
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents vvChk代寄 As System.Windows.Forms.CheckBox
    Friend WithEvents VicText送貨地點 As Vic.VicText
    Friend WithEvents VicCombo送貨方式 As Vic.VicCombo
    Friend WithEvents VicText郵遞區號 As Vic.VicText

End Class
