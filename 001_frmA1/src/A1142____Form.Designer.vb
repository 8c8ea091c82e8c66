<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1142增修郵區Form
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
        Me.components = New System.ComponentModel.Container
        Me.vBas按鈕Panel = New System.Windows.Forms.Panel
        Me.vBas取消Button = New System.Windows.Forms.Button
        Me.vBas儲存Button = New System.Windows.Forms.Button
        Me.vBas標題Panel = New System.Windows.Forms.Panel
        Me.vBas標題Label = New System.Windows.Forms.Label
        Me.vBas襯底Panel = New System.Windows.Forms.Panel
        Me.VicText市鄉鎮 = New Vic.VicText
        Me.VicText省縣市 = New Vic.VicText
        Me.VicText郵遞區號 = New Vic.VicText
        Me.vBas最底層Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas標題Panel.SuspendLayout()
        Me.vBas襯底Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Controls.Add(Me.vBas襯底Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas標題Panel)
        Me.vBas最底層Panel.Controls.Add(Me.vBas按鈕Panel)
        Me.vBas最底層Panel.Size = New System.Drawing.Size(507, 305)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.BackColor = System.Drawing.Color.LimeGreen
        Me.vBas按鈕Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas按鈕Panel.Controls.Add(Me.vBas取消Button)
        Me.vBas按鈕Panel.Controls.Add(Me.vBas儲存Button)
        Me.vBas按鈕Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 251)
        Me.vBas按鈕Panel.Name = "vBas按鈕Panel"
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(507, 54)
        Me.vBas按鈕Panel.TabIndex = 0
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas取消Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.vBas取消Button.Location = New System.Drawing.Point(371, 8)
        Me.vBas取消Button.Name = "vBas取消Button"
        Me.vBas取消Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas取消Button.TabIndex = 1
        Me.vBas取消Button.Text = "取 消"
        Me.vBas取消Button.UseVisualStyleBackColor = True
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vBas儲存Button.Location = New System.Drawing.Point(238, 8)
        Me.vBas儲存Button.Name = "vBas儲存Button"
        Me.vBas儲存Button.Size = New System.Drawing.Size(115, 36)
        Me.vBas儲存Button.TabIndex = 0
        Me.vBas儲存Button.Text = "儲 存"
        Me.vBas儲存Button.UseVisualStyleBackColor = True
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.BackColor = System.Drawing.Color.SpringGreen
        Me.vBas標題Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas標題Panel.Controls.Add(Me.vBas標題Label)
        Me.vBas標題Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.vBas標題Panel.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Panel.Name = "vBas標題Panel"
        Me.vBas標題Panel.Size = New System.Drawing.Size(507, 51)
        Me.vBas標題Panel.TabIndex = 4
        '
        'vBas標題Label
        '
        Me.vBas標題Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas標題Label.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.vBas標題Label.Location = New System.Drawing.Point(0, 0)
        Me.vBas標題Label.Name = "vBas標題Label"
        Me.vBas標題Label.Size = New System.Drawing.Size(505, 49)
        Me.vBas標題Label.TabIndex = 0
        Me.vBas標題Label.Text = "新 增"
        Me.vBas標題Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.BackColor = System.Drawing.Color.GreenYellow
        Me.vBas襯底Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vBas襯底Panel.Controls.Add(Me.VicText市鄉鎮)
        Me.vBas襯底Panel.Controls.Add(Me.VicText省縣市)
        Me.vBas襯底Panel.Controls.Add(Me.VicText郵遞區號)
        Me.vBas襯底Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBas襯底Panel.Location = New System.Drawing.Point(0, 51)
        Me.vBas襯底Panel.Name = "vBas襯底Panel"
        Me.vBas襯底Panel.Size = New System.Drawing.Size(507, 200)
        Me.vBas襯底Panel.TabIndex = 5
        '
        'VicText市鄉鎮
        '
        Me.VicText市鄉鎮.Location = New System.Drawing.Point(61, 133)
        Me.VicText市鄉鎮.Margin = New System.Windows.Forms.Padding(0, 0, 0, 18)
        Me.VicText市鄉鎮.MaxLength = 10
        Me.VicText市鄉鎮.Modified = False
        Me.VicText市鄉鎮.Name = "VicText市鄉鎮"
        Me.VicText市鄉鎮.Size = New System.Drawing.Size(382, 31)
        Me.VicText市鄉鎮.TabIndex = 2
        Me.VicText市鄉鎮.vvDefault = ""
        Me.VicText市鄉鎮.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText市鄉鎮.vvFormatString = ""
        Me.VicText市鄉鎮.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText市鄉鎮.vvMaskWidth = 253
        Me.VicText市鄉鎮.vv允許符號 = ""
        Me.VicText市鄉鎮.vv標題文字 = "選單 市鄉鎮:"
        Me.VicText市鄉鎮.vv注釋文字 = ""
        Me.VicText市鄉鎮.vv空白填值 = ""
        '
        'VicText省縣市
        '
        Me.VicText省縣市.Location = New System.Drawing.Point(61, 84)
        Me.VicText省縣市.Margin = New System.Windows.Forms.Padding(0, 0, 0, 18)
        Me.VicText省縣市.MaxLength = 10
        Me.VicText省縣市.Modified = False
        Me.VicText省縣市.Name = "VicText省縣市"
        Me.VicText省縣市.Size = New System.Drawing.Size(382, 31)
        Me.VicText省縣市.TabIndex = 1
        Me.VicText省縣市.vvDefault = ""
        Me.VicText省縣市.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText省縣市.vvFormatString = ""
        Me.VicText省縣市.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText省縣市.vvMaskWidth = 253
        Me.VicText省縣市.vv允許符號 = ""
        Me.VicText省縣市.vv標題文字 = "選單 省縣市:"
        Me.VicText省縣市.vv注釋文字 = ""
        Me.VicText省縣市.vv空白填值 = ""
        '
        'VicText郵遞區號
        '
        Me.VicText郵遞區號.Location = New System.Drawing.Point(61, 35)
        Me.VicText郵遞區號.Margin = New System.Windows.Forms.Padding(0, 0, 0, 18)
        Me.VicText郵遞區號.MaxLength = 6
        Me.VicText郵遞區號.Modified = False
        Me.VicText郵遞區號.Name = "VicText郵遞區號"
        Me.VicText郵遞區號.Size = New System.Drawing.Size(382, 31)
        Me.VicText郵遞區號.TabIndex = 0
        Me.VicText郵遞區號.vvDefault = ""
        Me.VicText郵遞區號.vvFont = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicText郵遞區號.vvFormatString = ""
        Me.VicText郵遞區號.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicText郵遞區號.vvMaskWidth = 253
        Me.VicText郵遞區號.vv允許符號 = ""
        Me.VicText郵遞區號.vv標題文字 = "郵 遞 區 號:"
        Me.VicText郵遞區號.vv注釋文字 = ""
        Me.VicText郵遞區號.vv空白填值 = ""
        '
        'A1142增修郵區Form
        '
        Me.ClientSize = New System.Drawing.Size(507, 305)
        Me.Name = "A10系統232增修郵區Form"
        Me.Text = "郵遞區號"
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas標題Panel.ResumeLayout(False)
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents vBas按鈕Panel As System.Windows.Forms.Panel
    Protected WithEvents vBas取消Button As System.Windows.Forms.Button
    Protected WithEvents vBas儲存Button As System.Windows.Forms.Button

    Protected Friend WithEvents vBas標題Panel As System.Windows.Forms.Panel
    Private WithEvents vBas標題Label As System.Windows.Forms.Label

    Protected Friend WithEvents vBas襯底Panel As System.Windows.Forms.Panel
    Friend WithEvents VicText市鄉鎮 As Vic.VicText
    Friend WithEvents VicText省縣市 As Vic.VicText
    Friend WithEvents VicText郵遞區號 As Vic.VicText
End Class
