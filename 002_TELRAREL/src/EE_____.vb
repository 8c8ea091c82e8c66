''' <summary>
''' Seven implicitly numbered modes, from 瀏覽 = 0 to 瀏覽修改 = 6. Inserting a member shifts every later
''' value.
''' </summary>
Public Enum EE_操作模式
    瀏覽
    新增
    修改
    顯示
    連續
    刪除
    瀏覽修改
End Enum
