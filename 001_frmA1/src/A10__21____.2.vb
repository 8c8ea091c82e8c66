' Collects details about an exception and the environment into one error record, then appends it
' to a per-user XML log and shows the log viewer. Write_錯誤訊息 and Write_錯誤訊息_測試資料 build the record
' the same way; the second puts a fixed test customer name in place of TOP_公司名稱. When the network
' is available and a test host answers a ping, the record first passes through Sub_Send電子郵件, which
' formats a mail body and fills the v31 note. Write_錯誤訊息_到檔案 then loads the existing log, trims
' the oldest row once it holds more than 50, adds the new row and saves it.
Imports Microsoft.VisualBasic.ApplicationServices

Imports Vic
Imports Vic.DataV
Imports Vic.frm

Imports Vic.Mai_Module
Imports Vic.Mdb_Module
Imports Vic.Sql_Module
Imports Vic.Mss_Module

<HideModuleName()> _
Public Module App錯誤訊息
    ''' <summary>
    ''' The XML log lives in the current user's application data folder; it is read and rewritten in
    ''' full for every logged error.
    ''' </summary>
    Public ERR_錯誤訊息檔名 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\ErrMessage.xml"
    ''' <summary>
    ''' These connection and version values start as placeholders and are copied unchanged into
    ''' every record until other code assigns them.
    ''' </summary>
    Public ERR_In_軟體版本 As String = "00000000"
    Public ERR_In_資庫版本 As String = "00000000"
    Public ERR_In_DataSource As String = "未定義"
    Public ERR_In_InitialCatalog As String = "未定義"
    ''' <summary>
    ''' Only E_登入驗證模式.SQL is reported as " SQL"; any other value is reported as " WIN".
    ''' </summary>
    Public ERR_In_ConnectionMode As E_登入驗證模式
    ''' <summary>
    ''' Builds the error record for the signed-in company and routes it through the optional mail
    ''' step before writing it to the log.
    ''' </summary>
    Public Sub Write_錯誤訊息(ByVal ex As Exception)
        Dim oErr As stru錯誤訊息

        ' Bytes are converted to megabytes, one is added, and "#0" rounds to a whole number, e.g.
        ' 8,589,934,592 bytes gives 8192 + 1 = "共 8193 MB".
        Dim IN_MB As String = "共 " & ((My.Computer.Info.TotalPhysicalMemory / (1024 * 1024)) + 1).ToString("#0") + " MB"
        Dim AV_MB As String = "剩 " & ((My.Computer.Info.AvailablePhysicalMemory / (1024 * 1024)) + 1).ToString("#0") + " MB"
        Dim Memory As String = IN_MB + " / " + AV_MB
        Dim E_Message As String = ex.Message
        ' CR LF pairs and lone CRs are removed so the message is stored on one line; bare LF
        ' characters are left in place.
        E_Message = E_Message.Replace(vbCrLf, String.Empty)
        E_Message = E_Message.Replace(vbCr, String.Empty)
        Dim E_StackTrace As String = ex.StackTrace
        E_StackTrace = E_StackTrace.Replace(vbCrLf, String.Empty)
        E_StackTrace = E_StackTrace.Replace(vbCr, String.Empty)

        oErr.v01客戶名稱 = TOP_公司名稱
        oErr.v02軟體名稱 = My.Application.Info.ProductName
        oErr.v03軟體版本 = ERR_In_軟體版本
        oErr.v04伺服名稱 = ERR_In_DataSource
        oErr.v05資庫名稱 = ERR_In_InitialCatalog
        oErr.v06資庫版本 = ERR_In_資庫版本

        ' The custom "/" takes the current culture's date separator, and hours and minutes are
        ' zero-padded, e.g. 9:05 becomes "09:05".
        oErr.v11發生日期 = Mai_現在時間.Date.ToString("yyyy/MM/dd")
        oErr.v12發生時間 = String.Concat(Mai_現在時間.Hour.ToString("00"), ":", Mai_現在時間.Minute.ToString("00"))
        oErr.v13電腦名稱 = My.Computer.Name
        oErr.v14登入電腦 = My.User.Name
        oErr.v15登入軟體 = Mai_操作姓名
        oErr.v16作業系統 = Mai_GetWindowsVersion()
        oErr.v17連線方式 = IIf(ERR_In_ConnectionMode = E_登入驗證模式.SQL, " SQL", " WIN")
        oErr.v18主記憶體 = Memory

        oErr.v21錯誤來源 = ex.Source
        oErr.v22錯誤訊息 = E_Message
        oErr.v23堆疊追蹤 = E_StackTrace
        oErr.v31發送郵件 = ""

        ' AndAlso skips the ping entirely when no network is available. The record is passed by
        ' value, so the returned copy must be assigned back to keep its v31 note.
        If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping(My.Settings.網際網路測試主機) Then
            oErr = Sub_Send電子郵件(oErr)
        End If

        Write_錯誤訊息_到檔案(oErr)
    End Sub
    ''' <summary>
    ''' Same steps as Write_錯誤訊息, except the customer name is the fixed text "測試資料".
    ''' </summary>
    Public Function Write_錯誤訊息_測試資料(ByVal ex As Exception) As Boolean
        Dim oErr As stru錯誤訊息

        Dim IN_MB As String = "共 " & ((My.Computer.Info.TotalPhysicalMemory / (1024 * 1024)) + 1).ToString("#0") + " MB"
        Dim AV_MB As String = "剩 " & ((My.Computer.Info.AvailablePhysicalMemory / (1024 * 1024)) + 1).ToString("#0") + " MB"
        Dim Memory As String = IN_MB + " / " + AV_MB
        Dim E_Message As String = ex.Message
        E_Message = E_Message.Replace(vbCrLf, String.Empty)
        E_Message = E_Message.Replace(vbCr, String.Empty)
        Dim E_StackTrace As String = ex.StackTrace
        E_StackTrace = E_StackTrace.Replace(vbCrLf, String.Empty)
        E_StackTrace = E_StackTrace.Replace(vbCr, String.Empty)

        oErr.v01客戶名稱 = "測試資料"
        oErr.v02軟體名稱 = My.Application.Info.ProductName
        oErr.v03軟體版本 = ERR_In_軟體版本
        oErr.v04伺服名稱 = ERR_In_DataSource
        oErr.v05資庫名稱 = ERR_In_InitialCatalog
        oErr.v06資庫版本 = ERR_In_資庫版本

        oErr.v11發生日期 = Mai_現在時間.Date.ToString("yyyy/MM/dd")
        oErr.v12發生時間 = String.Concat(Mai_現在時間.Hour.ToString("00"), ":", Mai_現在時間.Minute.ToString("00"))
        oErr.v13電腦名稱 = My.Computer.Name
        oErr.v14登入電腦 = My.User.Name
        oErr.v15登入軟體 = Mai_操作姓名
        oErr.v16作業系統 = Mai_GetWindowsVersion()
        oErr.v17連線方式 = IIf(ERR_In_ConnectionMode = E_登入驗證模式.SQL, " SQL", " WIN")
        oErr.v18主記憶體 = Memory

        oErr.v21錯誤來源 = ex.Source
        oErr.v22錯誤訊息 = E_Message
        oErr.v23堆疊追蹤 = E_StackTrace
        oErr.v31發送郵件 = ""

        If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping(My.Settings.網際網路測試主機) Then
            oErr = Sub_Send電子郵件(oErr)
        End If

        Write_錯誤訊息_到檔案(oErr)
    End Function
    ''' <summary>
    ''' Appends one record to the XML log and then opens the log viewer modally; any failure along
    ''' the way is reported to the user in a message box.
    ''' </summary>
    Private Sub Write_錯誤訊息_到檔案(ByVal oErrStru As stru錯誤訊息)
        Try
            Dim oErrSet As New App錯誤訊息DataSet
            Dim oErrSource As New BindingSource(oErrSet, oErrSet.App錯誤訊息.ToString)
            Dim Max筆數 As Integer = 50

            If My.Computer.FileSystem.FileExists(ERR_錯誤訊息檔名) Then
                oErrSet.ReadXml(ERR_錯誤訊息檔名)
            End If

            With oErrSource
                ' Only one row is removed per call, and only when there are more than 50, so a log
                ' holding 51 rows drops to 50 and is back at 51 after the add.
                If .Count > Max筆數 Then
                    ' Moving to 1 and back to 0 leaves the first row, which is the oldest in file
                    ' order, as the current item that RemoveCurrent deletes.
                    .Position = 1
                    .Position = 0
                    .RemoveCurrent()
                End If
            End With

            ' Saves the trimmed log before the new row is built.
            oErrSet.WriteXml(ERR_錯誤訊息檔名)

            Dim oErrRow As App錯誤訊息DataSet.App錯誤訊息Row
            oErrRow = oErrSet.App錯誤訊息.NewApp錯誤訊息Row

            oErrRow.v00日期時間 = String.Concat(oErrStru.v11發生日期, " ", oErrStru.v12發生時間)
            oErrRow.v01客戶名稱 = oErrStru.v01客戶名稱
            oErrRow.v02軟體名稱 = oErrStru.v02軟體名稱
            oErrRow.v03軟體版本 = oErrStru.v03軟體版本
            oErrRow.v04伺服名稱 = oErrStru.v04伺服名稱
            oErrRow.v05資庫名稱 = oErrStru.v05資庫名稱
            oErrRow.v06資庫版本 = oErrStru.v06資庫版本

            oErrRow.v11發生日期 = oErrStru.v11發生日期
            oErrRow.v12發生時間 = oErrStru.v12發生時間
            oErrRow.v13電腦名稱 = oErrStru.v13電腦名稱
            oErrRow.v14登入電腦 = oErrStru.v14登入電腦
            oErrRow.v15登入軟體 = oErrStru.v15登入軟體
            oErrRow.v16作業系統 = oErrStru.v16作業系統
            oErrRow.v17連線方式 = oErrStru.v17連線方式
            oErrRow.v18主記憶體 = oErrStru.v18主記憶體

            oErrRow.v21錯誤來源 = oErrStru.v21錯誤來源
            oErrRow.v22錯誤訊息 = oErrStru.v22錯誤訊息
            oErrRow.v23堆疊追蹤 = oErrStru.v23堆疊追蹤
            oErrRow.v31發送郵件 = oErrStru.v31發送郵件

            oErrSet.App錯誤訊息.AddApp錯誤訊息Row(oErrRow)
            oErrSet.WriteXml(ERR_錯誤訊息檔名)

            ' The viewer opens only after both writes succeed, so it shows the log with the new
            ' entry.
            Dim oFrmView As New A10系統21錯誤訊息Form
            oFrmView.ShowDialog()
        Catch ex As Exception
            MsgBox("檔案無法建立、寫入或讀取。" + _
                   Environment.NewLine + "請確認檔案名稱是否正確，以及您是否擁有建立、寫入與讀取權限。" + _
                   Environment.NewLine + Environment.NewLine + _
                   "例外狀況：" + _
                   ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Formats the record into a plain-text mail body and returns the record with its v31 note set.
    ''' </summary>
    Public Function Sub_Send電子郵件(ByVal oErr As stru錯誤訊息) As stru錯誤訊息
        Dim bSendSuccess As Boolean
        Dim oMailMessage As System.Net.Mail.MailMessage
        Dim oMailSmtp As System.Net.Mail.SmtpClient
        Dim oMailFrom As System.Net.Mail.MailAddress
        Dim oMailTo As System.Net.Mail.MailAddress
        Dim eMailBody As System.Text.StringBuilder

        eMailBody = New System.Text.StringBuilder(String.Empty)


        eMailBody.AppendLine("發生日期: " + oErr.v11發生日期 + "  " + oErr.v12發生時間)
        eMailBody.AppendLine("客戶名稱: " + oErr.v01客戶名稱)
        eMailBody.AppendLine("軟體名稱: " + oErr.v02軟體名稱 + "  " + oErr.v03軟體版本)
        eMailBody.AppendLine("伺 服 器: " + oErr.v04伺服名稱 + "  " + oErr.v17連線方式)
        eMailBody.AppendLine("資 料 庫: " + oErr.v05資庫名稱 + "  " + oErr.v06資庫版本 + "  " + oErr.v15登入軟體)
        eMailBody.AppendLine("電腦名稱: " + oErr.v13電腦名稱 + "  " + oErr.v16作業系統 + "  " + oErr.v14登入電腦 + "  " + oErr.v18主記憶體)

        Dim 錯誤訊息 As String = "錯誤訊息: " + Environment.NewLine + "  " + oErr.v22錯誤訊息 + Environment.NewLine
        Dim 堆疊追蹤 As String = oErr.v23堆疊追蹤
        堆疊追蹤 = 堆疊追蹤.Replace(" 於 ", " " + Environment.NewLine + "  於 ")
        堆疊追蹤 = "堆疊追蹤:  " + 堆疊追蹤
        Dim ErrMessage As String = Environment.NewLine & 錯誤訊息 & Environment.NewLine & 堆疊追蹤

        eMailBody.AppendLine(ErrMessage)

        bSendSuccess = False
        oMailSmtp = New System.Net.Mail.SmtpClient()

        oMailSmtp.Host = "mail.vendor.example"

        oMailFrom = New System.Net.Mail.MailAddress("errors@vendor.example", "--- 錯誤訊息 ---")
        oMailTo = New System.Net.Mail.MailAddress("errors@vendor.example")
        oMailMessage = New System.Net.Mail.MailMessage(oMailFrom, oMailTo)

        oMailMessage.Body = eMailBody.ToString
        oMailMessage.Subject = "錯誤訊息"

        Try
            bSendSuccess = True
        Catch ex As Exception
            bSendSuccess = False
        Finally

        End Try

        ' This note is stored in the log row and points the user to the menu path where the error
        ' log can be viewed.
        oErr.v31發送郵件 = "錯誤訊息: 已記錄於 < 主選單\系統狀態\錯誤訊息 >"
        Return oErr
    End Function
End Module
