' Shared color palette for screen states. HideModuleName lets callers write Cor_編輯 without the
' module name. The fields are public and mutable, so assigning one changes it for every later
' reader.
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.SystemColors

<HideModuleName()> _
Public Module Cor_Module
    Public Cor_唯讀 As Color = Control
    Public Cor_瀏覽 As Color = PowderBlue
    Public Cor_標示 As Color = Aquamarine
    Public Cor_編輯 As Color = Lime
    Public Cor_大藍色 As Color = MediumBlue
    Public Cor_系統藍 As Color = Highlight
    Public Cor_修改 As Color = Khaki
    Public Cor_大桃紅 As Color = HotPink
    Public Cor_大橘色 As Color = DarkOrange
    ''' <summary>
    ''' FromArgb with three arguments gives a fully opaque color. For example, Cor_進行紅 has alpha
    ''' 255.
    ''' </summary>
    Public Cor_進行紅 As Color = Color.FromArgb(255, 128, 255)
    Public Cor_淺桃紅 As Color = Color.FromArgb(255, 208, 255)
    Public Cor_待命紫 As Color = Color.FromArgb(192, 192, 255)
    Public Cor_系統紫 As Color = Color.FromArgb(128, 128, 255)
    Public Cor_提醒 As Color = Pink
    Public Cor_黃金滿 As Color = Gold
    Public Cor_註解 As Color = LemonChiffon
    Public Cor_亮燈 As Color = GreenYellow
End Module
