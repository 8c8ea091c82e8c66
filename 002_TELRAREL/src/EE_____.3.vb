''' <summary>
''' Four codes with explicit values 0 to 3, which stay fixed even if the members are reordered.
''' </summary>
Public Enum EE_計價方法
    一般單價 = 0
    面積才價 = 1
    長度公分 = 2
    中空板價 = 3
End Enum
