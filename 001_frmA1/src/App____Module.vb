' Moved from 002_TELRAREL/src/App____Module.vb (frm.A1 needs these types; TELRAREL references frm.A1).
#Region "錯誤訊息結構"
'錯誤訊息結構
Public Structure stru錯誤訊息
    ''' <summary>[客戶名稱]</summary>
    Public v01客戶名稱 As String
    ''' <summary>[軟體名稱]</summary>
    Public v02軟體名稱 As String
    ''' <summary>[軟體版本]</summary>
    Public v03軟體版本 As String
    ''' <summary>[伺服名稱]</summary>
    Public v04伺服名稱 As String
    ''' <summary>[資庫名稱]</summary>
    Public v05資庫名稱 As String
    ''' <summary>[資庫版本]</summary>
    Public v06資庫版本 As String
    ''' <summary>[發生日期]</summary>
    Public v11發生日期 As String
    ''' <summary>[發生時間]</summary>
    Public v12發生時間 As String
    ''' <summary>[電腦名稱]</summary>
    Public v13電腦名稱 As String
    ''' <summary>[登入電腦]</summary>
    Public v14登入電腦 As String
    ''' <summary>[登入軟體]</summary>
    Public v15登入軟體 As String
    ''' <summary>[作業系統]</summary>
    Public v16作業系統 As String
    ''' <summary>[連線方式]</summary>
    Public v17連線方式 As String
    ''' <summary>[主記憶體]</summary>
    Public v18主記憶體 As String
    ''' <summary>[錯誤來源]</summary>
    Public v21錯誤來源 As String
    ''' <summary>[錯誤訊息]</summary>
    Public v22錯誤訊息 As String
    ''' <summary>[堆疊追蹤]</summary>
    Public v23堆疊追蹤 As String
    ''' <summary>[發送郵件]</summary>
    Public v31發送郵件 As String
End Structure
#End Region

Public Module App錯誤訊息Module

'列舉號碼
Public Enum E_App錯誤訊息
    ''' <summary>
    ''' Values count from 0 in declaration order, not from the digits in the names: v00日期時間 is
    ''' 0, v01客戶名稱 is 1, v11發生日期 is 7, v31發送郵件 is 18.
    ''' </summary>
    v00日期時間
    ''' <summary>
    ''' stru錯誤訊息 has no field for v00日期時間. Inserting or reordering members here shifts every
    ''' value that follows.
    ''' </summary>
    v01客戶名稱
    v02軟體名稱
    v03軟體版本
    v04伺服名稱
    v05資庫名稱
    v06資庫版本
    v11發生日期
    v12發生時間
    v13電腦名稱
    v14登入電腦
    v15登入軟體
    v16作業系統
    v17連線方式
    v18主記憶體
    v21錯誤來源
    v22錯誤訊息
    v23堆疊追蹤
    v31發送郵件
End Enum

End Module
