' Holds one delivery recipient's name, phone, postal code, city and street address, and Clear
' blanks them all.
Namespace A3訂單
Public Structure OT新地址
    Public 收件人 As String
    Public 電話 As String
    Public 郵遞區號 As String
    Public 縣市 As String
    Public 地址 As String
    Public Sub Clear()
        收件人 = ""
        電話 = ""
        郵遞區號 = ""
        縣市 = ""
        地址 = ""
    End Sub
End Structure
End Namespace
