' Collects an exception together with machine, user, database and version details, tries to mail
' it, and keeps it in a local XML log. Write_錯誤訊息 and Write_錯誤訊息_測試資料 fill a stru錯誤訊息 from the
' exception and the module-level ERR_In_ values. They call Sub_Send電子郵件 only when the network
' answers a ping, then hand the record to Write_錯誤訊息_到檔案. That writer trims the oldest row,
' appends the new one to the file named by TOP_錯誤訊息檔名 and opens a dialog form. Until other code
' assigns the ERR_In_ fields, records carry their initial text.
Option Strict On
Option Explicit On
Imports frm.A1

Public Module App錯誤訊息
#Region "程式宣告區"
    ''' <summary>
    ''' Module-wide context copied into the error records built below; until other code assigns
    ''' them, records show these initial values such as 未定義 or 00000000.
    ''' </summary>
    Public ERR_In_公司名稱 As String = "未定義"                                 '錯誤訊息處理時必須要有的資訊
    Public ERR_In_操作人員 As String = "未定義"
    Public ERR_In_軟體版本 As String = "00000000"
    Public ERR_In_資庫版本 As String = "00000000"                               'xx.xx-xxx.xx
    Public ERR_In_DataSource As String = "未定義"
    Public ERR_In_InitialCatalog As String = "未定義"
    ''' <summary>
    ''' Compared only against SQL_Mode when a record is built; any other value is recorded as WIN.
    ''' </summary>
    Public ERR_In_ConnectionMode As Vic.DataV.E_登入驗證模式
#End Region

    ''' <summary>
    ''' Builds the record, tries to mail it, then logs it to file, in that order; the file step
    ''' receives the record returned by the mail step.
    ''' </summary>
    Public Sub Write_錯誤訊息(ByVal ex As System.Exception)                     '--- 記錄錯誤訊息系統

        ' Bytes are divided by 1048576 and one is added before the "#0" format rounds to a whole
        ' number, e.g. 8589934592 bytes gives 8192 + 1, shown as "共 8193 MB".
        Dim sFullMemory As String = "共 " & (My.Computer.Info.TotalPhysicalMemory / 1048576 + 1).ToString("#0") & " MB"   '--- 不計數小數點
        Dim sAvailableMemory As String = "剩 " & (My.Computer.Info.AvailablePhysicalMemory / 1048576 + 1).ToString("#0") & " MB"
        Dim sMemory As String = sFullMemory & " / " & sAvailableMemory

        Dim sMessage As String = ex.Message
        ' CR-LF pairs are removed first and then any remaining lone CR, so those breaks are
        ' stripped from the stored text; lone LF characters are left as they are.
        sMessage = sMessage.Replace(ControlChars.CrLf, String.Empty)
        sMessage = sMessage.Replace(ControlChars.Cr, String.Empty)
        Dim sStackTrace As String = ex.StackTrace
        sStackTrace = sStackTrace.Replace(ControlChars.CrLf, String.Empty)
        sStackTrace = sStackTrace.Replace(ControlChars.Cr, String.Empty)

        Dim oErrStru As New stru錯誤訊息
        oErrStru.v01客戶名稱 = ERR_In_公司名稱
        oErrStru.v02軟體名稱 = My.Application.Info.ProductName
        oErrStru.v03軟體版本 = ERR_In_軟體版本
        oErrStru.v04伺服名稱 = ERR_In_DataSource
        oErrStru.v05資庫名稱 = ERR_In_InitialCatalog
        oErrStru.v06資庫版本 = ERR_In_資庫版本

        ' The "/" in this custom format is the current culture's date separator, and the time is
        ' built from a two-digit hour and minute, so 9:05 in the morning becomes "09:05".
        oErrStru.v11發生日期 = Mai_現在時間().Date.ToString("yyyy/MM/dd")
        oErrStru.v12發生時間 = Mai_現在時間().Hour.ToString("00") & ":" & Mai_現在時間().Minute.ToString("00")
        oErrStru.v13電腦名稱 = My.Computer.Name
        oErrStru.v14登入電腦 = My.User.Name
        oErrStru.v15登入軟體 = ERR_In_操作人員
        oErrStru.v16作業系統 = Mai_GetWindowsVersion()
        ' IIf returns Object, hence CStr; both texts keep their leading space.
        oErrStru.v17連線方式 = CStr(IIf(ERR_In_ConnectionMode = Vic.DataV.E_登入驗證模式.SQL_Mode, " SQL", " WIN"))
        oErrStru.v18主記憶體 = sMemory

        oErrStru.v21錯誤來源 = ex.Source
        oErrStru.v22錯誤訊息 = sMessage
        oErrStru.v23堆疊追蹤 = sStackTrace

        oErrStru.v31發送郵件 = ""
        '--- 網路可用時，才發電子郵件
        If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping(My.Settings.vv連線測試位址) Then
            ' Mailing is attempted only when a network is present and the configured test address
            ' answers a ping; the returned copy carries the v31 note, otherwise v31 stays empty.
            oErrStru = Sub_Send電子郵件(oErrStru)
        End If

        ' Runs whether or not mail was attempted, so the local log is still written when offline.
        Write_錯誤訊息_到檔案(oErrStru)                                         '--- 將錯誤訊息, 寫入XML檔

    End Sub

    ''' <summary>
    ''' Same steps as Write_錯誤訊息, except the client name is fixed to 測試資料 so these records can be
    ''' told apart in the log and the mail.
    ''' </summary>
    Public Function Write_錯誤訊息_測試資料(ByVal ex As System.Exception) As Boolean   '--- 記錄錯誤訊息系統

        Dim sFullMemory As String = "共 " & (My.Computer.Info.TotalPhysicalMemory / 1048576 + 1).ToString("#0") & " MB"   '--- 不計數小數點
        Dim sAvailableMemory As String = "剩 " & (My.Computer.Info.AvailablePhysicalMemory / 1048576 + 1).ToString("#0") & " MB"
        Dim sMemory As String = sFullMemory & " / " & sAvailableMemory

        Dim sMessage As String = ex.Message
        sMessage = sMessage.Replace(ControlChars.CrLf, String.Empty)
        sMessage = sMessage.Replace(ControlChars.Cr, String.Empty)
        Dim sStackTrace As String = ex.StackTrace
        sStackTrace = sStackTrace.Replace(ControlChars.CrLf, String.Empty)
        sStackTrace = sStackTrace.Replace(ControlChars.Cr, String.Empty)

        Dim oErrStru As New stru錯誤訊息
        oErrStru.v01客戶名稱 = "測試資料"
        oErrStru.v02軟體名稱 = My.Application.Info.ProductName
        oErrStru.v03軟體版本 = ERR_In_軟體版本
        oErrStru.v04伺服名稱 = ERR_In_DataSource
        oErrStru.v05資庫名稱 = ERR_In_InitialCatalog
        oErrStru.v06資庫版本 = ERR_In_資庫版本

        oErrStru.v11發生日期 = Mai_現在時間().Date.ToString("yyyy/MM/dd")
        oErrStru.v12發生時間 = Mai_現在時間().Hour.ToString("00") & ":" & Mai_現在時間().Minute.ToString("00")
        oErrStru.v13電腦名稱 = My.Computer.Name
        oErrStru.v14登入電腦 = My.User.Name
        oErrStru.v15登入軟體 = ERR_In_操作人員
        oErrStru.v16作業系統 = Mai_GetWindowsVersion()
        oErrStru.v17連線方式 = CStr(IIf(ERR_In_ConnectionMode = Vic.DataV.E_登入驗證模式.SQL_Mode, " SQL", " WIN"))
        oErrStru.v18主記憶體 = sMemory

        oErrStru.v21錯誤來源 = ex.Source
        oErrStru.v22錯誤訊息 = sMessage
        oErrStru.v23堆疊追蹤 = sStackTrace

        oErrStru.v31發送郵件 = ""
        '--- 網路可用時，才發電子郵件
        If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping(My.Settings.vv連線測試位址) Then
            oErrStru = Sub_Send電子郵件(oErrStru)
        End If

        Write_錯誤訊息_到檔案(oErrStru)                                         '--- 將錯誤訊息, 寫入XML檔

    End Function

    ''' <summary>
    ''' Loads the existing log if the file exists, drops one old row when more than 50 were loaded,
    ''' saves, appends the new row, saves again and then shows the error form modally. A failure in
    ''' any of these steps is reported in a message box rather than thrown.
    ''' </summary>
    Private Sub Write_錯誤訊息_到檔案(ByVal oErrStru As stru錯誤訊息)           '--- 將錯誤訊息, 寫入XML檔
        Try
            Dim oDS As New App錯誤訊息DataSet
            '----------------------------------------------------------------------------------------------------
            Dim oBind As New BindingSource(oDS, oDS.App錯誤訊息.ToString)
            Dim v_con最多筆數 As Integer = 50
            '----------------------------------------------------------------------------------------------------
            If My.Computer.FileSystem.FileExists(TOP_錯誤訊息檔名) = True Then oDS.ReadXml(TOP_錯誤訊息檔名)
            '---刪除最舊資料, 保持只有50筆資料-------------------------------------------------------------------
            With oBind
                ' At most one row is removed per call, the one at position 0, which is the first
                ' row read from the file; with 51 rows loaded, one is removed and the new one is
                ' added, leaving 51.
                If .Count > v_con最多筆數 Then
                    ' Moving away and back makes position 0 the current row before RemoveCurrent.
                    .Position = 1
                    .Position = 0
                    .RemoveCurrent()
                End If
                oDS.WriteXml(TOP_錯誤訊息檔名)
            End With
            '--- 新增資料這行 ----------------------------------------------------------------------------------
            Dim oRowR As App錯誤訊息DataSet.App錯誤訊息Row = oDS.App錯誤訊息.NewApp錯誤訊息Row

            ' The combined column joins the date text and the time text with a single space.
            oRowR.v00日期時間 = oErrStru.v11發生日期 & " " & oErrStru.v12發生時間
            oRowR.v01客戶名稱 = oErrStru.v01客戶名稱
            oRowR.v02軟體名稱 = oErrStru.v02軟體名稱
            oRowR.v03軟體版本 = oErrStru.v03軟體版本
            oRowR.v04伺服名稱 = oErrStru.v04伺服名稱
            oRowR.v05資庫名稱 = oErrStru.v05資庫名稱
            oRowR.v06資庫版本 = oErrStru.v06資庫版本

            oRowR.v11發生日期 = oErrStru.v11發生日期
            oRowR.v12發生時間 = oErrStru.v12發生時間
            oRowR.v13電腦名稱 = oErrStru.v13電腦名稱
            oRowR.v14登入電腦 = oErrStru.v14登入電腦
            oRowR.v15登入軟體 = oErrStru.v15登入軟體
            oRowR.v16作業系統 = oErrStru.v16作業系統
            oRowR.v17連線方式 = oErrStru.v17連線方式
            oRowR.v18主記憶體 = oErrStru.v18主記憶體

            oRowR.v21錯誤來源 = oErrStru.v21錯誤來源
            oRowR.v22錯誤訊息 = oErrStru.v22錯誤訊息
            oRowR.v23堆疊追蹤 = oErrStru.v23堆疊追蹤

            oRowR.v31發送郵件 = oErrStru.v31發送郵件
            '--- 新增資料這行 ----------------------------------------------------------------------------------
            oDS.App錯誤訊息.AddApp錯誤訊息Row(oRowR)
            ' The second write saves the appended row; WriteXml rewrites the whole file each time.
            oDS.WriteXml(TOP_錯誤訊息檔名)
            '---------------------------------------------------------------------------------------------------
            Dim oF36 As New A10系統21錯誤訊息Form
            ' Opened only after both writes complete; it blocks until the user closes it.
            oF36.ShowDialog()
        Catch ex As Exception
            MsgBox("檔案無法建立、寫入或讀取。" & System.Environment.NewLine & _
                 "請確認檔案名稱是否正確，以及您是否擁有建立、寫入與讀取權限。" & _
                 System.Environment.NewLine & _
                 System.Environment.NewLine & _
                 "例外狀況：" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Formats the record as a plain-text body, sends it through SmtpClient to a fixed host and
    ''' recipient, and returns the same record with v31 filled in.
    ''' </summary>
    Public Function Sub_Send電子郵件(ByVal oErr As stru錯誤訊息) As stru錯誤訊息  '--- 發送錯誤訊息電子郵件

        Dim oMessage As New Text.StringBuilder(String.Empty)
        oMessage.AppendLine("發生日期: " & oErr.v11發生日期 & "  " & oErr.v12發生時間)
        oMessage.AppendLine("客戶名稱: " & oErr.v01客戶名稱)
        oMessage.AppendLine("軟體名稱: " & oErr.v02軟體名稱 & "  " & oErr.v03軟體版本)
        oMessage.AppendLine("伺 服 器: " & oErr.v04伺服名稱 & "  " & oErr.v17連線方式)

        oMessage.AppendLine("資 料 庫: " & oErr.v05資庫名稱 & "  " & oErr.v06資庫版本 & "  " & oErr.v15登入軟體)

        oMessage.AppendLine("電腦名稱: " & oErr.v13電腦名稱 & "  " & oErr.v16作業系統 & "  " & oErr.v14登入電腦 & "  " & oErr.v18主記憶體)

        Dim s1 As String = "錯誤訊息: " & Environment.NewLine & "  " & oErr.v22錯誤訊息 & Environment.NewLine
        Dim s2 As String = oErr.v23堆疊追蹤
        ' Puts each stack frame, marked by " 於 ", on its own indented line, because the stored
        ' trace had its line breaks removed.
        s2 = s2.Replace(" 於 ", " " & Environment.NewLine & "  於 ")
        s2 = "堆疊追蹤:  " & s2
        Dim s3 As String = Environment.NewLine & s1 & Environment.NewLine & s2
        oMessage.AppendLine(s3)

        Dim success As Boolean = False

        Dim oSmtp As New System.Net.Mail.SmtpClient
        oSmtp.Host = "mail.errorreport.example"
        '----------------------------------------
        Dim oFEMAIL As String = "support@errorreport.example"
        Dim oFNAME As String = "--- 錯誤訊息 ---"
        Dim oTEMAIL As String = "support@errorreport.example"
        Dim OSUBJECT As String = "錯誤訊息"
        Dim mContent As String = oMessage.ToString

        Dim sender As New System.Net.Mail.MailAddress(oFEMAIL, oFNAME)
        Dim recipient As New System.Net.Mail.MailAddress(oTEMAIL)

        Dim mailMessage As New System.Net.Mail.MailMessage(sender, recipient)
        mailMessage.Body = mContent
        mailMessage.Subject = OSUBJECT
        '----------------------------------------
        Try
            ' A send exception is caught and only sets success to False, so a mail failure does
            ' not reach the caller.
            oSmtp.Send(mailMessage)
            success = True
        Catch ex As Exception
            success = False
        Finally
        End Try

        ' Assigned after the Try whether or not Send succeeded.
        oErr.v31發送郵件 = "錯誤訊息: 已記錄於 < 主選單\系統狀態\錯誤訊息 >"

        ' Returning the record lets the caller keep the v31 text; both callers assign this result
        ' back to their own variable.
        Return oErr

    End Function

End Module
