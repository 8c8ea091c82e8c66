' Loads system settings from a database table into one shared object, next to a module of fixed
' labels and process-wide globals. SYS is created with built-in defaults, and Get_ValueAll then
' overwrites each field from the 系統設定 table row whose 序號 matches the SYE key for that field. Rows
' that are missing leave the default in place, so code that reads SYS before Get_ValueAll runs
' sees only the defaults.
Imports Vic.VFunction

Public Module Rep_SYTAREX
    Public Const SYC_傳檔群組代寄 As String = "代寄"
    Public Const SYC_基本字數單位 As String = "字"
    ''' <summary>
    ''' These module-level fields start at zero or an empty string and are shared by the whole
    ''' process; nothing in this file assigns them.
    ''' </summary>
    Public TOP_合版幣別 As frm.A1.E0_幣別 = 0
    Public TOP_決算幣別 As frm.A1.E0_幣別 = 0
    Public TOP_公版URL As String = ""
    Public TOP_本機_公司序號 As Integer = 0
End Module

Public Module SYS_系統設定
    ''' <summary>
    ''' The instance is built once, when the module is first used, so the field defaults below stay
    ''' in force until Get_ValueAll replaces them.
    ''' </summary>
    Public SYS As New SYS_Class
    Public Class SYS_Class
        Public 合版_加工群組寬度 As Integer = 244
        Public 合版_加工群組高度 As Integer = 268
        Public 合版_選單資料寬度 As String = ""
        Public 公版圖_取用分類 As Integer = 3
        Public 公版圖_階層要分 As Integer = 0
        Public 公版圖_階層資料 As Integer = 0
        Public 公版圖_的附檔名 As String = "jpg"
        Public Version As String = ""
        Public VersionRename As String = ""
        Public VersionSender As String = ""

        Public 參數A_E1決算幣別 As frm.A1.E0_幣別 = 0
        Public 參數A_E2合版幣別 As frm.A1.E0_幣別 = 0
        Public 參數A_I3公版URL As String = ""


        ''' <summary>
        ''' Uses one data context on ConnString and runs a separate keyed lookup for each setting,
        ''' in a fixed order.
        ''' </summary>
        Public Sub Get_ValueAll()

            With New frm.A1.DC11系統設定DataContext(ConnString)

                Dim qq = From p In .系統設定 Select p
                Dim r As frm.A1.DC11.系統設定

                ' SingleOrDefault returns Nothing when no row has this 序號, which keeps the
                ' default; two rows with the same 序號 make it throw.
                r = (From p In .系統設定 Where p.序號 = SYE.合版_加工群組高度).SingleOrDefault
                ' CInt turns "268" into 268, but non-numeric 資料 throws and stops the remaining
                ' settings from loading.
                If r Is Nothing = False Then 合版_加工群組高度 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.合版_加工群組寬度).SingleOrDefault
                If r Is Nothing = False Then 合版_加工群組寬度 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.合版_選單資料寬度).SingleOrDefault
                If r Is Nothing = False Then 合版_選單資料寬度 = r.資料
                r = (From p In .系統設定 Where p.序號 = SYE.公版圖_取用分類).SingleOrDefault
                If r Is Nothing = False Then 公版圖_取用分類 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.公版圖_的附檔名).SingleOrDefault
                If r Is Nothing = False Then 公版圖_的附檔名 = r.資料
                r = (From p In .系統設定 Where p.序號 = SYE.公版圖_階層要分).SingleOrDefault
                If r Is Nothing = False Then 公版圖_階層要分 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.公版圖_階層資料).SingleOrDefault
                If r Is Nothing = False Then 公版圖_階層資料 = CInt(r.資料)

                r = (From p In .系統設定 Where p.序號 = SYE.Version).SingleOrDefault
                If r Is Nothing = False Then Version = r.資料
                r = (From p In .系統設定 Where p.序號 = SYE.VersionRename).SingleOrDefault
                If r Is Nothing = False Then VersionRename = r.資料
                r = (From p In .系統設定 Where p.序號 = SYE.VersionSender).SingleOrDefault
                If r Is Nothing = False Then VersionSender = r.資料

                r = (From p In .系統設定 Where p.序號 = SYE.參數A_E1決算幣別).SingleOrDefault
                ' The integer is stored in an enum-typed field, so 資料 "2" gives 幣別 value 2.
                If r Is Nothing = False Then 參數A_E1決算幣別 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.參數A_E2合版幣別).SingleOrDefault
                If r Is Nothing = False Then 參數A_E2合版幣別 = CInt(r.資料)
                r = (From p In .系統設定 Where p.序號 = SYE.參數A_I3公版URL).SingleOrDefault
                If r Is Nothing = False Then 參數A_I3公版URL = r.資料

            End With

        End Sub
    End Class
End Module
