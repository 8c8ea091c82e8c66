''' <summary>
''' Declares two enums: 出庫類別, numbered implicitly 0 to 2, and 異動狀態, with explicit values that have
''' gaps.
''' </summary>
Public Enum EE_出庫類別
    銷貨
    領料
    工資
End Enum
Public Enum EE_異動狀態
    入庫 = 1
    採購 = 2
    盤盈 = 3
    調入 = 4

    剩料 = 11

    期初 = 100
    出庫 = 101
    銷貨 = 102
    盤損 = 103
    調出 = 104
    工單 = 105

    領料 = 111
    退回 = 115

    零件 = 200
End Enum
