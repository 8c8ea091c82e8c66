' Declares the order-category and order-progress enumerations. The order-detail entity compares
' progress values numerically, so their ascending order carries meaning.
Namespace A3訂單
 
#Region " 訂單類別 "
Public Enum E1_訂單類別
    訂貨 = 0
    成品 = 1
    廢除 = 2
    商品傳檔 = 3
End Enum
#End Region

#Region " 訂單處理進度 "
Public Enum E1_訂單進度
    新建 = 0            ' 訂單新建(洽詢、估價)
    確認 = 1            ' 訂單已確認(產品、數量)
    列印 = 2            ' 訂單單號欄已填(已編號)
    大貨 = 3            ' 訂單轉大貨中(已下工單)
    結案 = 4            ' 表示完全結案(此時完全結案, 後續不會再變動)
    轉商 = 5            ' 已經完全轉入商品(重複出貨)
    作廢 = 6            ' 訂單無效(不列入統計)
    傳檔 = 7
End Enum
#End Region

End Namespace
