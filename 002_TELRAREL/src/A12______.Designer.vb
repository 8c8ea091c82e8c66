Partial Class A12華山傳檔更名Form
    Inherits TELRAREL.frm最底層傳檔

#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvSplitContainer3分類1 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvSplitContainer4分類2 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvSplitContainer5分類3 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel大分類 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel分類1 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel分類2 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel分類3 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvPanel單雙面 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel單雙面 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel數量 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel其他項目 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvRdio2雙面 As System.Windows.Forms.RadioButton
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvRdio1單面 As System.Windows.Forms.RadioButton
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox大分類 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox1 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox2 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox3 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox數量 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvKeyLabel數量 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvKeyVicText數量 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvKeyLabel數量單位 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvPanel襯底9 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvBtn取消 As System.Windows.Forms.Button
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvBtn確定下單 As System.Windows.Forms.Button
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText更名 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvSplitContainer1群組 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvSplitContainer2大分類 As System.Windows.Forms.SplitContainer
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvListBox群組 As System.Windows.Forms.ListBox
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel群組 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel訊息說明 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvPanel秀圖圖片 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel線 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvKeyPanel數量 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicNumeric種數 As Vic.VicNumeric
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicMaskControler1 As Vic.VicMaskControler
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicRich訂單說明 As Vic.VicRich
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvBtn選擇收貨人 As System.Windows.Forms.Button
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Label6 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText送貨地址2 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText縣市鄉鎮 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Label3 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText連絡電話 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText收件人 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Label2 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvPanel地址 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvLabel縣市鄉鎮 As System.Windows.Forms.Label
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicCombo郵遞區號鄉鎮 As Vic.VicCombo
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicCombo郵遞區號縣市 As Vic.VicCombo
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicSize尺寸 As Vic.VicSize
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicCombo送貨方式 As Vic.VicCombo
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents VicText郵遞區號 As Vic.VicText
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
#Disable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
    Friend WithEvents vvBtn加工項目 As System.Windows.Forms.Button
#Enable Warning BC60002 ' 如果從元件設計工具中共用型別，此檔案中的未標記為 CLSCompliant 的公用型別可能無法公用。
End Class
