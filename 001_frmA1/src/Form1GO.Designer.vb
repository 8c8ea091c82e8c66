<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1GO
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VicText0抬頭 = New Vic.VicText()
        Me.VicText1資料庫 = New Vic.VicText()
        Me.VicText2產品 = New Vic.VicText()
        Me.VicText3主機 = New Vic.VicText()
        Me.VicText4帳號 = New Vic.VicText()
        Me.VicText5密碼 = New Vic.VicText()
        Me.VicText6UserID = New Vic.VicText()
        Me.VicText7Module = New Vic.VicText()
        Me.vvBtn寫入 = New System.Windows.Forms.Button()
        Me.vvBtn讀取 = New System.Windows.Forms.Button()
        Me.vvBtn清除 = New System.Windows.Forms.Button()
        Me.VicText8硬體ID = New Vic.VicText()
        Me.SuspendLayout()
        '
        'VicText0抬頭
        '
        Me.VicText0抬頭.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText0抬頭.Location = New System.Drawing.Point(41, 10)
        Me.VicText0抬頭.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText0抬頭.Modified = False
        Me.VicText0抬頭.Name = "VicText0抬頭"
        Me.VicText0抬頭.Size = New System.Drawing.Size(607, 31)
        Me.VicText0抬頭.TabIndex = 0
        Me.VicText0抬頭.Text = "VicText1"
        Me.VicText0抬頭.vvDefault = ""
        Me.VicText0抬頭.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText0抬頭.vvFormatString = ""
        Me.VicText0抬頭.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText0抬頭.vvMaskWidth = 518
        Me.VicText0抬頭.vv允許符號 = ""
        Me.VicText0抬頭.vv標題文字 = "　抬頭："
        Me.VicText0抬頭.vv注釋文字 = ""
        Me.VicText0抬頭.vv空白填值 = ""
        '
        'VicText1資料庫
        '
        Me.VicText1資料庫.Location = New System.Drawing.Point(41, 47)
        Me.VicText1資料庫.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText1資料庫.Modified = False
        Me.VicText1資料庫.Name = "VicText1資料庫"
        Me.VicText1資料庫.Size = New System.Drawing.Size(607, 31)
        Me.VicText1資料庫.TabIndex = 1
        Me.VicText1資料庫.Text = "VicText2"
        Me.VicText1資料庫.vvDefault = ""
        Me.VicText1資料庫.vvFont = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText1資料庫.vvFormatString = ""
        Me.VicText1資料庫.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText1資料庫.vvMaskWidth = 518
        Me.VicText1資料庫.vv允許符號 = ""
        Me.VicText1資料庫.vv標題文字 = "資料庫："
        Me.VicText1資料庫.vv注釋文字 = ""
        Me.VicText1資料庫.vv空白填值 = ""
        '
        'VicText2產品
        '
        Me.VicText2產品.Location = New System.Drawing.Point(41, 86)
        Me.VicText2產品.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText2產品.Modified = False
        Me.VicText2產品.Name = "VicText2產品"
        Me.VicText2產品.Size = New System.Drawing.Size(607, 31)
        Me.VicText2產品.TabIndex = 2
        Me.VicText2產品.Text = "VicText3"
        Me.VicText2產品.vvDefault = ""
        Me.VicText2產品.vvFont = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText2產品.vvFormatString = ""
        Me.VicText2產品.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText2產品.vvMaskWidth = 518
        Me.VicText2產品.vv允許符號 = ""
        Me.VicText2產品.vv標題文字 = "　產品："
        Me.VicText2產品.vv注釋文字 = ""
        Me.VicText2產品.vv空白填值 = ""
        '
        'VicText3主機
        '
        Me.VicText3主機.Location = New System.Drawing.Point(41, 123)
        Me.VicText3主機.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText3主機.Modified = False
        Me.VicText3主機.Name = "VicText3主機"
        Me.VicText3主機.Size = New System.Drawing.Size(607, 31)
        Me.VicText3主機.TabIndex = 3
        Me.VicText3主機.Text = "VicText4"
        Me.VicText3主機.vvDefault = ""
        Me.VicText3主機.vvFont = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText3主機.vvFormatString = ""
        Me.VicText3主機.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText3主機.vvMaskWidth = 518
        Me.VicText3主機.vv允許符號 = ""
        Me.VicText3主機.vv標題文字 = "　主機："
        Me.VicText3主機.vv注釋文字 = ""
        Me.VicText3主機.vv空白填值 = ""
        '
        'VicText4帳號
        '
        Me.VicText4帳號.Location = New System.Drawing.Point(41, 161)
        Me.VicText4帳號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText4帳號.Modified = False
        Me.VicText4帳號.Name = "VicText4帳號"
        Me.VicText4帳號.Size = New System.Drawing.Size(607, 31)
        Me.VicText4帳號.TabIndex = 4
        Me.VicText4帳號.Text = "VicText5"
        Me.VicText4帳號.vvDefault = ""
        Me.VicText4帳號.vvFont = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText4帳號.vvFormatString = ""
        Me.VicText4帳號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText4帳號.vvMaskWidth = 518
        Me.VicText4帳號.vv允許符號 = ""
        Me.VicText4帳號.vv標題文字 = "　帳號："
        Me.VicText4帳號.vv注釋文字 = ""
        Me.VicText4帳號.vv空白填值 = ""
        '
        'VicText5密碼
        '
        Me.VicText5密碼.Location = New System.Drawing.Point(41, 199)
        Me.VicText5密碼.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText5密碼.Modified = False
        Me.VicText5密碼.Name = "VicText5密碼"
        Me.VicText5密碼.Size = New System.Drawing.Size(607, 31)
        Me.VicText5密碼.TabIndex = 5
        Me.VicText5密碼.Text = "VicText6"
        Me.VicText5密碼.vvDefault = ""
        Me.VicText5密碼.vvFont = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText5密碼.vvFormatString = ""
        Me.VicText5密碼.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText5密碼.vvMaskWidth = 518
        Me.VicText5密碼.vv允許符號 = ""
        Me.VicText5密碼.vv標題文字 = "　密碼："
        Me.VicText5密碼.vv注釋文字 = ""
        Me.VicText5密碼.vv空白填值 = ""
        '
        'VicText6UserID
        '
        Me.VicText6UserID.Location = New System.Drawing.Point(41, 237)
        Me.VicText6UserID.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText6UserID.Modified = False
        Me.VicText6UserID.Name = "VicText6UserID"
        Me.VicText6UserID.Size = New System.Drawing.Size(607, 31)
        Me.VicText6UserID.TabIndex = 6
        Me.VicText6UserID.Text = "123456"
        Me.VicText6UserID.vvDefault = ""
        Me.VicText6UserID.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText6UserID.vvFormatString = ""
        Me.VicText6UserID.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText6UserID.vvMaskWidth = 518
        Me.VicText6UserID.vv允許符號 = ""
        Me.VicText6UserID.vv標題文字 = "UserID："
        Me.VicText6UserID.vv注釋文字 = ""
        Me.VicText6UserID.vv空白填值 = ""
        '
        'VicText7Module
        '
        Me.VicText7Module.Location = New System.Drawing.Point(41, 275)
        Me.VicText7Module.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText7Module.Modified = False
        Me.VicText7Module.Name = "VicText7Module"
        Me.VicText7Module.Size = New System.Drawing.Size(607, 31)
        Me.VicText7Module.TabIndex = 7
        Me.VicText7Module.Text = "000001111100000111110000011111000001"
        Me.VicText7Module.vvDefault = ""
        Me.VicText7Module.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText7Module.vvFormatString = ""
        Me.VicText7Module.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText7Module.vvMaskWidth = 518
        Me.VicText7Module.vv允許符號 = ""
        Me.VicText7Module.vv標題文字 = "Module："
        Me.VicText7Module.vv注釋文字 = ""
        Me.VicText7Module.vv空白填值 = ""
        '
        'vvBtn寫入
        '
        Me.vvBtn寫入.Location = New System.Drawing.Point(202, 384)
        Me.vvBtn寫入.Name = "vvBtn寫入"
        Me.vvBtn寫入.Size = New System.Drawing.Size(104, 42)
        Me.vvBtn寫入.TabIndex = 8
        Me.vvBtn寫入.Text = "寫入"
        Me.vvBtn寫入.UseVisualStyleBackColor = True
        '
        'vvBtn讀取
        '
        Me.vvBtn讀取.Location = New System.Drawing.Point(328, 384)
        Me.vvBtn讀取.Name = "vvBtn讀取"
        Me.vvBtn讀取.Size = New System.Drawing.Size(104, 42)
        Me.vvBtn讀取.TabIndex = 9
        Me.vvBtn讀取.Text = "讀取"
        Me.vvBtn讀取.UseVisualStyleBackColor = True
        '
        'vvBtn清除
        '
        Me.vvBtn清除.Location = New System.Drawing.Point(454, 384)
        Me.vvBtn清除.Name = "vvBtn清除"
        Me.vvBtn清除.Size = New System.Drawing.Size(104, 42)
        Me.vvBtn清除.TabIndex = 10
        Me.vvBtn清除.Text = "清除"
        Me.vvBtn清除.UseVisualStyleBackColor = True
        '
        'VicText8硬體ID
        '
        Me.VicText8硬體ID.Location = New System.Drawing.Point(41, 313)
        Me.VicText8硬體ID.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicText8硬體ID.Modified = False
        Me.VicText8硬體ID.Name = "VicText8硬體ID"
        Me.VicText8硬體ID.Size = New System.Drawing.Size(607, 31)
        Me.VicText8硬體ID.TabIndex = 11
        Me.VicText8硬體ID.TabStop = False
        Me.VicText8硬體ID.vvDefault = ""
        Me.VicText8硬體ID.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText8硬體ID.vvFormatString = ""
        Me.VicText8硬體ID.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText8硬體ID.vvMaskWidth = 518
        Me.VicText8硬體ID.vv允許符號 = ""
        Me.VicText8硬體ID.vv標題文字 = "硬體ID："
        Me.VicText8硬體ID.vv注釋文字 = ""
        Me.VicText8硬體ID.vv空白填值 = ""
        Me.VicText8硬體ID.vv遮罩模式 = Vic.EE_Vic遮罩模式.El
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 465)
        Me.Controls.Add(Me.VicText8硬體ID)
        Me.Controls.Add(Me.vvBtn清除)
        Me.Controls.Add(Me.vvBtn讀取)
        Me.Controls.Add(Me.vvBtn寫入)
        Me.Controls.Add(Me.VicText7Module)
        Me.Controls.Add(Me.VicText6UserID)
        Me.Controls.Add(Me.VicText5密碼)
        Me.Controls.Add(Me.VicText4帳號)
        Me.Controls.Add(Me.VicText3主機)
        Me.Controls.Add(Me.VicText2產品)
        Me.Controls.Add(Me.VicText1資料庫)
        Me.Controls.Add(Me.VicText0抬頭)
        Me.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1GO"
        Me.Padding = New System.Windows.Forms.Padding(20)
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VicText0抬頭 As Vic.VicText
    Friend WithEvents VicText1資料庫 As Vic.VicText
    Friend WithEvents VicText2產品 As Vic.VicText
    Friend WithEvents VicText3主機 As Vic.VicText
    Friend WithEvents VicText4帳號 As Vic.VicText
    Friend WithEvents VicText5密碼 As Vic.VicText
    Friend WithEvents VicText6UserID As Vic.VicText
    Friend WithEvents VicText7Module As Vic.VicText
    Friend WithEvents vvBtn寫入 As System.Windows.Forms.Button
    Friend WithEvents vvBtn讀取 As System.Windows.Forms.Button
    Friend WithEvents vvBtn清除 As System.Windows.Forms.Button
    Friend WithEvents VicText8硬體ID As Vic.VicText

End Class
