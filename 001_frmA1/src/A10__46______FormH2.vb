''' <summary>
''' Product menu form of the 合版 price list, held by Dim_Module.TopH_商品. Its own file is not in the
''' repository and nothing else uses it; written from that one caller (the type only).
''' </summary>
Public Class A10系統46商品選單FormH2
    Inherits Form
End Class
