Imports System.Net '為了FTP連線網路
Imports System.IO

Public Module FTP_Module



    Public Function Data_FTP_遠端全名(ByVal mC1_FTP As String, _
                                ByVal mC2_PORT As String, _
                                ByVal mC3_資料夾 As String, _
                                ByVal mB1_帳號 As String, _
                                ByVal mB2_密碼 As String, _
                                ByVal ss檔名 As String) As String

        '*記得前面要 System.Net '為了FTP連線網路 , Imports System.IO

        Dim 遠端全名 = ""

        Dim my1_FTP = mC1_FTP.Trim.ToLower.Replace("ftp://", "")

        ' Removes only one trailing slash, so the "/" added by the format strings is not doubled.
        If my1_FTP.EndsWith("/") Then
            my1_FTP = my1_FTP.Substring(0, my1_FTP.Length - 1)
        End If


        '檢查 起來
        If String.IsNullOrEmpty(mC2_PORT) AndAlso String.IsNullOrEmpty(mC3_資料夾) Then
            'ftp://{0}:{1}@{2}/{3}/20120808_000.jpg
            '{0}按照帳號;{1}按照密碼;{2}內容來源網站;{3}內容來源檔案名稱,序號
            遠端全名 = String.Format("ftp://{0}:{1}@{2}/{3}", mB1_帳號, mB2_密碼, my1_FTP, ss檔名)
        ElseIf Not String.IsNullOrEmpty(mC2_PORT) AndAlso Not String.IsNullOrEmpty(mC3_資料夾) Then
            '有 文字:PORT, 有填 資料夾--◎◎完整使用
            'ftp://{0}:{1}@{2}:{3}/{4}/20120808_000.jpg
            '{0}按照帳號;{1}按照密碼;{2}內容來源網站;{3}內容來源port;{4}內容來源資料夾;{5}內容來源檔案名稱,序號
            遠端全名 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}/{5}", mB1_帳號, mB2_密碼, my1_FTP, mC2_PORT, mC3_資料夾, ss檔名)
        ElseIf Not String.IsNullOrEmpty(mC2_PORT) AndAlso String.IsNullOrEmpty(mC3_資料夾) Then
            '有 文字:PORT, 空白資料夾--
            'ftp://{0}:{1}@{2}:{3}/20120808_000.jpg
            '{0}按照帳號;{1}按照密碼;{2}內容來源網站;{3}內容來源port;{4}內容來源檔案名稱,序號
            遠端全名 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}", mB1_帳號, mB2_密碼, my1_FTP, mC2_PORT, ss檔名)
        ElseIf String.IsNullOrEmpty(mC2_PORT) AndAlso Not String.IsNullOrEmpty(mC3_資料夾) Then
            '空白:PORT, 有填 資料夾--傳到檔案
            'ftp://{0}:{1}@{2}/{3}/20120808_000.jpg
            '{0}按照帳號;{1}按照密碼;{2}內容來源網站;{3}內容來源資料夾;{4}內容來源檔案名稱,序號
            遠端全名 = String.Format("ftp://{0}:{1}@{2}/{3}/{4}", mB1_帳號, mB2_密碼, my1_FTP, mC3_資料夾, ss檔名)
        End If

        Return 遠端全名

    End Function


    ''' <summary>
    ''' `myArray(7)` has upper bound 7, so it holds 8 slots. Every early return gives all 8 slots as
    ''' "", so callers never see Nothing in the array.
    ''' </summary>
    Public Function Data_FTP_遠端全名_拆開(ByVal ss遠端全名 As String) As String()
        Dim myArray(7) As String
        myArray(0) = ""
        myArray(1) = ""
        myArray(2) = ""
        myArray(3) = ""
        myArray(4) = ""
        myArray(5) = ""
        myArray(6) = ""
        myArray(7) = ""
        If String.IsNullOrEmpty(ss遠端全名) Then '結束
            Return myArray
        End If

        Dim S0網站 = ""
        Dim S1來源帳號 = ""
        Dim S1來源密碼 = ""
        Dim S1來源port = ""
        Dim S1來源資料夾 = ""
        Dim S1來源檔名 = ""
        Dim S1來源資料夾檔名 = ""
        Dim S1來源完整 = ""

        ss遠端全名 = ss遠端全名.Replace("ftp://", "") '去掉頭
        If ss遠端全名.EndsWith("/") Then ss遠端全名 = ss遠端全名.Substring(0, ss遠端全名.Length - 1) '去掉尾

        ' Both the account part and the host part must contain ":". An address without a port, as
        ' built by the no-port branches above, returns the empty array.
        If ss遠端全名.Contains("@") = False Then Return myArray

        Dim str帳密網 = ss遠端全名.Split("@"c)
        If str帳密網(0).Contains(":") = False OrElse str帳密網(1).Contains(":") = False Then Return myArray

        ' Only the first two pieces are used: "u:p" gives account "u" and password "p".
        Dim 帳密 = str帳密網(0).Split(":"c)
        S1來源帳號 = 帳密(0)
        S1來源密碼 = 帳密(1)

        Dim str網路port = str帳密網(1).Split(":"c)
        S0網站 = str網路port(0)
        ' Trace for "u:p@host:21/img/a.jpg": the host side "host:21/img/a.jpg" splits into "host"
        ' and "21/img/a.jpg", and then into {"21","img","a.jpg"}. That is 3 parts, so the folder
        ' is "img" and the file is "a.jpg". With only "21/a.jpg" there are 2 parts, the folder
        ' stays "" and the file is "a.jpg".
        Dim aa2 = str網路port(1).Split("/"c)
        S1來源port = aa2(0)

        If aa2.Count = 3 Then
            S1來源資料夾 = aa2(1)
            S1來源檔名 = aa2(2)
            S1來源資料夾檔名 = S1來源資料夾 & "/" & S1來源檔名
        Else
            S1來源檔名 = aa2(1)
            S1來源資料夾檔名 = S1來源檔名
        End If

        S1來源完整 = "ftp://" & S0網站 & ":" & S1來源port & "/"
        If Not String.IsNullOrEmpty(S1來源資料夾) Then S1來源完整 &= S1來源資料夾 & "/"
        S1來源完整 &= S1來源檔名

        '來源網站,帳號,密碼, port, 資料夾, 檔案名稱
        myArray(0) = "ftp://" & S0網站
        myArray(1) = S1來源帳號
        myArray(2) = S1來源密碼
        myArray(3) = S1來源port
        myArray(4) = S1來源資料夾
        myArray(5) = S1來源檔名

        myArray(6) = S1來源資料夾檔名
        myArray(7) = S1來源完整

        Return myArray

    End Function


    Public Function Data_FTP_GetFileSize(ByVal ss遠端全名 As String) As Long
        ' Parses the full address, then calls the three-argument overload with slot 7 and the
        ' credentials from slots 1 and 2.
        Dim AA = Data_FTP_遠端全名_拆開(ss遠端全名)
        Dim ss帳號 = AA(1)
        Dim ss密碼 = AA(2)
        Dim ssFtpFile = AA(7)

        Dim xx = Data_FTP_GetFileSize(ssFtpFile, ss帳號, ss密碼)
        Return xx
    End Function
    ''' <summary>
    ''' Sends the FTP SIZE command; the server's answer comes back in `ContentLength`. Any
    ''' exception, such as a missing file or a rejected login, is caught and leaves the result at 0.
    ''' Callers therefore treat 0 as "not there", which also covers a zero-byte file.
    ''' </summary>
    Public Function Data_FTP_GetFileSize(ByVal ssFtpFile As String, ByVal ss帳號 As String, ByVal ss密碼 As String) As Long
        Dim hhRequest As FtpWebRequest
        Dim xxResponse As System.Net.FtpWebResponse
        Dim lngFileSize As Long = 0

        hhRequest = DirectCast(WebRequest.Create(New Uri(ssFtpFile)), FtpWebRequest)

        With hhRequest
            .Method = "SIZE"

            .Credentials = New Net.NetworkCredential(ss帳號, ss密碼)
            .UseBinary = True
            .UsePassive = True
            .KeepAlive = True
        End With

        Try
            xxResponse = DirectCast(hhRequest.GetResponse(), FtpWebResponse)
            'Method = SIZE
            lngFileSize = xxResponse.ContentLength
            xxResponse.Close()
        Catch ex As Exception
        Finally
            hhRequest = Nothing
        End Try

        Return lngFileSize
    End Function

    '把檔案改成重新命名, 不用先刪除-2014/0906 ok -----------
    Public Function Data_FTP_Rename加前(ByVal ss資料夾與檔名 As String) As Boolean
        'ex:"img/7.jpg" 將加入_前-> "img/7_前.jpg"
        Dim RR As Boolean = True
        '先把檔案 加上 _前' 字, 確定有上傳成功後, 再刪掉
        Dim BB = Gra_東莞.Gra_東莞2_上傳的網址()
        ' `Gra_東莞2_上傳的網址` returns, in order, the site, the account, the password and the target
        ' folder.
        Dim ss來源網站 = BB(0)
        Dim ss來源帳號 = BB(1)
        Dim ss來源密碼 = BB(2)
        Dim ss目的資料夾 = BB(3)

        ' Full addresses are made by joining the site, ":", the target folder and the relative
        ' path. The first address is the file to be renamed; the second is its "_前" copy in the
        ' same subfolder.
        Dim ss要改過名字的 = ss來源網站 & ":" & ss目的資料夾 & "/" & ss資料夾與檔名 '存放目的【遠端】 資料夾檔名
        Dim ss原本的舊檔名 As String = ""

        ' Only a single "folder/file" split counts as having a folder. Any other count treats the
        ' whole input as the file name.
        Dim aa1 = ss資料夾與檔名.Split("/"c) '"img/7.jpg"
        Dim ss資料夾 As String = ""
        Dim ss檔名 As String = ""
        If aa1.Count = 2 Then
            ss資料夾 = aa1(0)
            ss檔名 = aa1(1)
        Else
            ss檔名 = ss資料夾與檔名
        End If

        ' Inserts "_前" before the extension: "7.jpg" becomes "7_前.jpg" and "7" becomes "7_前". A
        ' name with two or more dots, such as "a.b.jpg", takes the Else branch and becomes "a_前".
        Dim cc檔名 = ss檔名.Split("."c)
        Dim ss改版檔名 As String = ""
        If cc檔名.Count = 2 Then
            ss改版檔名 = cc檔名(0) & "_前." & cc檔名(1)
        Else
            ss改版檔名 = cc檔名(0) & "_前"
        End If

        If String.IsNullOrEmpty(ss資料夾) Then
            ss原本的舊檔名 = ss來源網站 & ":" & ss目的資料夾 & "/" & ss改版檔名
        Else
            ss原本的舊檔名 = ss來源網站 & ":" & ss目的資料夾 & "/" & ss資料夾 & "/" & ss改版檔名
        End If

        ' Works only when the source file reports a size above 0. An existing "_前" copy is deleted
        ' first so the rename has a free target name. If the source is missing, nothing is sent
        ' and the result stays True.
        If Data_FTP_GetFileSize(ss要改過名字的, ss來源帳號, ss來源密碼) > 0 Then
            '檢查 要變更名字的檔案存在--
            '檢查 原本的檔案存在--
            If Data_FTP_GetFileSize(ss原本的舊檔名, ss來源帳號, ss來源密碼) > 0 Then
                Data_FTP_DeleteFile(ss原本的舊檔名, ss來源帳號, ss來源密碼)
            End If

            ' `RenameTo` receives only the new file name, without a folder or host.
            RR = Data_FTP_Rename(ss要改過名字的, ss來源帳號, ss來源密碼, ss改版檔名)
        End If
        Return RR
    End Function
    '-----------


    Public Function Data_FTP_DeleteFile(ByVal ss遠端全名 As String) As Boolean
        ' Starts as True, so an address whose file size reads as 0 (missing or unreachable) counts
        ' as success with nothing deleted.
        Dim RR As Boolean = True

        If Data_FTP_GetFileSize(ss遠端全名) > 0 Then
            Dim AA = Data_FTP_遠端全名_拆開(ss遠端全名)
            Dim ss帳號 = AA(1)
            Dim ss密碼 = AA(2)
            Dim ssFtpFile = AA(7)
            RR = Data_FTP_DeleteFile(ssFtpFile, ss帳號, ss密碼)
        End If

        Return RR

    End Function
    ''' <summary>
    ''' Success means the server answered `FileActionOK`. Any exception, or any other status, leaves
    ''' the result False.
    ''' </summary>
    Public Function Data_FTP_Rename(ByVal ssFtpFile As String, ByVal ss帳號 As String, ByVal ss密碼 As String, ByVal ssRenameTo As String) As Boolean
        Dim RR As Boolean = False

        Dim RequestFtp As FtpWebRequest
        Dim responseFTP As System.Net.FtpWebResponse

        RequestFtp = DirectCast(WebRequest.Create(New Uri(ssFtpFile)), FtpWebRequest)
        With RequestFtp
            .Method = "RENAME"
            .RenameTo = ssRenameTo  '移動後的檔案
            .Credentials = New Net.NetworkCredential(ss帳號, ss密碼)
            .UseBinary = True
            .UsePassive = True
            .KeepAlive = True
        End With
        Try
            responseFTP = DirectCast(RequestFtp.GetResponse(), FtpWebResponse)
            RR = (responseFTP.StatusCode = FtpStatusCode.FileActionOK)
            responseFTP.Close()
        Catch ex As Exception
        Finally
            RequestFtp = Nothing
        End Try
        Return RR

    End Function
    ''' <summary>
    ''' Same request pattern as `Data_FTP_Rename`, but with the DELE command. It returns True only
    ''' on `FileActionOK`.
    ''' </summary>
    Public Function Data_FTP_DeleteFile(ByVal ssFtpFile As String, ByVal ss帳號 As String, ByVal ss密碼 As String) As Boolean
        Dim RR As Boolean = False

        Dim RequestFtp As FtpWebRequest
        Dim responseFTP As System.Net.FtpWebResponse

        RequestFtp = DirectCast(WebRequest.Create(New Uri(ssFtpFile)), FtpWebRequest)
        With RequestFtp
            .Method = "DELE"
            .Credentials = New Net.NetworkCredential(ss帳號, ss密碼)
            .UseBinary = True
            .UsePassive = True
            .KeepAlive = True
        End With
        Try
            responseFTP = DirectCast(RequestFtp.GetResponse(), FtpWebResponse)
            RR = (responseFTP.StatusCode = FtpStatusCode.FileActionOK)
            responseFTP.Close()
        Catch ex As Exception
        Finally
            RequestFtp = Nothing
        End Try
        Return RR
    End Function


    ''' <summary>
    ''' Beeps and returns at once if either the base address or the folder name is empty.
    ''' </summary>
    Public Sub Data_FTP_MakeDirectory(ByVal ssFtp As String, ByVal ssDir As String, ByVal ss帳號 As String, ByVal ss密碼 As String)
        '在 ssFtp 底下建立 ssDir 資料夾
        If String.IsNullOrEmpty(ssFtp) OrElse String.IsNullOrEmpty(ssDir) Then
            Console.Beep()
            Exit Sub
        End If

        If ssFtp.EndsWith("/") = False Then ssFtp &= "/"
        ssFtp &= ssDir & "/"
        Dim hhRequest As FtpWebRequest

        hhRequest = DirectCast(WebRequest.Create(New Uri(ssFtp)), FtpWebRequest)

        With hhRequest
            .Method = "MKD"

            .Credentials = New Net.NetworkCredential(ss帳號, ss密碼)
            .UseBinary = True
            .UsePassive = True
            .KeepAlive = True
        End With
        Dim xxResponse As FtpWebResponse
        Dim DD As FtpStatusCode
        ' No result is returned to the caller, and any exception from the server is caught. The
        ' Sub therefore ends normally whether or not the folder was created.
        Try
            xxResponse = DirectCast(hhRequest.GetResponse(), FtpWebResponse)
            'Method = MKD

            DD = xxResponse.StatusCode
            xxResponse.Close()
        Catch ex As Exception

        Finally
            hhRequest = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Opens at the Desktop when no folder is given. It returns "" when the dialog is cancelled, so
    ''' an empty result means no choice.
    ''' </summary>
    Public Function Data_選一個_資料夾(ByVal ss資料夾 As String) As String
        '選資料夾
        Dim S1 As String = ""
        Dim PP_fp As New FolderBrowserDialog
        PP_fp.ShowNewFolderButton = True
        PP_fp.Description = "指定一個 資料夾 ..."

        If String.IsNullOrEmpty(ss資料夾) Then
            PP_fp.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        Else
            PP_fp.SelectedPath = ss資料夾
        End If

        If PP_fp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            S1 = PP_fp.SelectedPath
        End If

        Return S1
    End Function

    ''' <summary>
    ''' Allows one file of any type, opens at the Desktop when no folder is given, returns "" on
    ''' cancel, and disposes the dialog before returning.
    ''' </summary>
    Public Function Data_選一個_檔案(ByVal ss資料夾 As String) As String
        '選檔
        Dim S1 As String = ""
        Dim PP_fp As New OpenFileDialog
        If String.IsNullOrEmpty(ss資料夾) Then
            PP_fp.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        Else
            PP_fp.InitialDirectory = ss資料夾
        End If

        PP_fp.Multiselect = False
        PP_fp.Filter = "檔案 格式 (*.*)|*.*"

        If PP_fp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            S1 = PP_fp.FileName
        End If
        PP_fp.Dispose()
        Return S1
    End Function


End Module
