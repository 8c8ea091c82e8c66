<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A1173複製假日日期Form
    Inherits Vic.frm基底增修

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
        Me.VicDate1 = New Vic.VicDate()
        Me.VicDate2 = New Vic.VicDate()
        Me.vBas襯底Panel.SuspendLayout()
        Me.vBas按鈕Panel.SuspendLayout()
        Me.vBas最底層Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'vBas襯底Panel
        '
        Me.vBas襯底Panel.Controls.Add(Me.VicDate2)
        Me.vBas襯底Panel.Controls.Add(Me.VicDate1)
        Me.vBas襯底Panel.Size = New System.Drawing.Size(621, 213)
        '
        'vBas按鈕Panel
        '
        Me.vBas按鈕Panel.Location = New System.Drawing.Point(0, 264)
        Me.vBas按鈕Panel.Size = New System.Drawing.Size(621, 54)
        '
        'vBas標題Panel
        '
        Me.vBas標題Panel.Size = New System.Drawing.Size(621, 51)
        '
        'vBas取消Button
        '
        Me.vBas取消Button.Location = New System.Drawing.Point(485, 8)
        '
        'vBas儲存Button
        '
        Me.vBas儲存Button.Location = New System.Drawing.Point(352, 8)
        '
        'vBas儲存繼續Button
        '
        Me.vBas儲存繼續Button.Location = New System.Drawing.Point(219, 8)
        '
        'vBas最底層Panel
        '
        Me.vBas最底層Panel.Size = New System.Drawing.Size(621, 318)
        '
        'VicDate1
        '
        Me.VicDate1.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate1.Format = Vic.EE_Vic日月年.民國年月日
        Me.VicDate1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicDate1.Location = New System.Drawing.Point(52, 49)
        Me.VicDate1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicDate1.Name = "VicDate1"
        Me.VicDate1.ShowUpDown = True
        Me.VicDate1.Size = New System.Drawing.Size(514, 40)
        Me.VicDate1.TabIndex = 0
        Me.VicDate1.Value = New Date(2016, 12, 1, 0, 0, 0, 0)
        Me.VicDate1.vvDefault = New Date(2016, 12, 1, 0, 0, 0, 0)
        Me.VicDate1.vvFont = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate1.vvFormatString = ""
        Me.VicDate1.vvIsWidthFixed = True
        Me.VicDate1.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicDate1.vvMaskWidth = 183
        Me.VicDate1.vv標題文字 = "複製 舊 年度假日:"
        Me.VicDate1.vv注釋文字 = ""
        Me.VicDate1.vv空白填值 = ""
        '
        'VicDate2
        '
        Me.VicDate2.Font = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate2.Format = Vic.EE_Vic日月年.民國年月日
        Me.VicDate2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.VicDate2.Location = New System.Drawing.Point(52, 122)
        Me.VicDate2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 7)
        Me.VicDate2.Name = "VicDate2"
        Me.VicDate2.ShowUpDown = True
        Me.VicDate2.Size = New System.Drawing.Size(514, 40)
        Me.VicDate2.TabIndex = 1
        Me.VicDate2.Value = New Date(2016, 12, 1, 0, 0, 0, 0)
        Me.VicDate2.vvDefault = New Date(2016, 12, 1, 0, 0, 0, 0)
        Me.VicDate2.vvFont = New System.Drawing.Font("細明體", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.VicDate2.vvFormatString = ""
        Me.VicDate2.vvIsWidthFixed = True
        Me.VicDate2.vvMaskForeColor遮罩 = System.Drawing.Color.Empty
        Me.VicDate2.vvMaskWidth = 183
        Me.VicDate2.vv標題文字 = "　至 新 年度假日:"
        Me.VicDate2.vv注釋文字 = ""
        Me.VicDate2.vv空白填值 = ""
        '
        'A1173複製假日日期Form
        '
        Me.ClientSize = New System.Drawing.Size(621, 318)
        Me.Name = "A1173複製假日日期Form"
        Me.vBas襯底Panel.ResumeLayout(False)
        Me.vBas按鈕Panel.ResumeLayout(False)
        Me.vBas最底層Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VicDate2 As Vic.VicDate
    Friend WithEvents VicDate1 As Vic.VicDate
End Class
