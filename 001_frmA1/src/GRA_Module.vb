''' <summary>
''' Finds, counts, copies, opens and deletes image files kept under the root folder
''' Dim_Module.TOP_圖檔位置Path, keyed by a number whose "." characters are first turned into "_". Each
''' of these file operations resolves its folder through func圖檔傳出路徑, which builds root[\_估價單_]\first
''' two chars\first four chars and creates that folder when it is missing. If it cannot, it clears
''' the shared flag Dim_Module.TOP_圖檔位置Exists, so later calls return early. When no files match and
''' Vic.Mai_Module.Mai_軟體識別 is "C", counting and opening fall back to product image names found
''' through database lookups (order row, then product row, then customer folder). A second group of
''' routines builds product image paths under a per-customer folder and converts images to and from
''' byte arrays for display and resizing.
''' </summary>
Public Module GRA_Module

#Region "《圖檔部份》"

#Region "‹ 供應部份 ›"
#Region "GRA_料號轉檔名 | 不可用文字 轉為 -"
    ''' <summary>
    ''' Each of space * ? / \ : &gt; &lt; | , " ' becomes "-", so the result can serve as a file or
    ''' folder name; e.g. "AB/12 C" gives "AB-12-C". Other characters, including ".", are kept. The
    ''' input must not be Nothing, since Contains is called on it.
    ''' </summary>
    Public Function GRA_料號轉檔名(ByVal ss料號 As String) As String
        Dim S1 As String = ss料號
        If (S1.Contains(" ")) Then S1 = S1.Replace(" ", "-")
        If (S1.Contains("*")) Then S1 = S1.Replace("*", "-")
        If (S1.Contains("?")) Then S1 = S1.Replace("?", "-")
        If (S1.Contains("/")) Then S1 = S1.Replace("/", "-")
        If (S1.Contains("\")) Then S1 = S1.Replace("\", "-")
        If (S1.Contains(":")) Then S1 = S1.Replace(":", "-")
        If (S1.Contains(">")) Then S1 = S1.Replace(">", "-")
        If (S1.Contains("<")) Then S1 = S1.Replace("<", "-")
        If (S1.Contains("|")) Then S1 = S1.Replace("|", "-")
        If (S1.Contains(",")) Then S1 = S1.Replace(",", "-")
        If (S1.Contains("""")) Then S1 = S1.Replace("""", "-")
        If (S1.Contains("'")) Then S1 = S1.Replace("'", "-")
        Return S1
    End Function
#End Region

#Region "GRA_圖檔第1個檔名"
    ''' <summary>
    ''' Returns the full path of the first file in the resolved folder whose name starts with the
    ''' converted number. Returns "" when the image root is flagged unavailable, the number is empty
    ''' or nothing matches. GetFiles gives no guaranteed order, so "first" is whichever file the
    ''' file system lists first.
    ''' </summary>
    Public Function GRA_圖檔第1個檔名(ByVal sNo1 As String) As String
        Dim Imgs() As String, ImgPath As String, sPattern As String
        Dim Ret圖檔第1個檔 As String = ""
        If Dim_Module.TOP_圖檔位置Exists = False Then Return Ret圖檔第1個檔
        If String.IsNullOrEmpty(sNo1) Then Return Ret圖檔第1個檔
        ' Conversion must come before the path is built, because func圖檔傳出路徑 inspects characters 0
        ' to 4 of the converted number and the search pattern uses it too.
        sNo1 = func估價工單轉碼(sNo1)
        ReDim Imgs(-1)
        ImgPath = func圖檔傳出路徑(sNo1)    '傳->修理廠之圖檔路徑
        sPattern = sNo1 & "*.*"
        ' Checked again because func圖檔傳出路徑 may have just cleared the flag after failing to find or
        ' create the folder. In that case it handed back the bare root, which must not be
        ' searched.
        If Dim_Module.TOP_圖檔位置Exists = False Then Return Ret圖檔第1個檔
        ' The pattern sNo1*.* matches any file whose name begins with the number; e.g.
        ' "A123_01*.*" matches "A123_01.jpg" and "A123_01-2.png". Subfolders are not searched.
        Imgs = System.IO.Directory.GetFiles(ImgPath, sPattern, IO.SearchOption.TopDirectoryOnly)
        If Imgs.Length > 0 Then Return Imgs(0)
        Return Ret圖檔第1個檔
    End Function
#End Region

#Region "GRA_圖檔數量"
    ''' <summary>
    ''' Caption text: "圖檔" when the count is 0, otherwise the count in brackets, e.g. three images
    ''' give "圖檔(3)".
    ''' </summary>
    Public Function GRA_圖檔數的Text(ByVal sNo1 As String) As String
        Dim cnt As Integer = GRA_圖檔數(sNo1)
        Return IIf(cnt = 0, "圖檔", "圖檔(" & cnt.ToString & ")")
    End Function
    ''' <summary>
    ''' Counts files matching the number in its resolved folder. When none match and Mai_軟體識別 is
    ''' "C", it counts the product image names from the database instead (0, 1 or 2 entries); those
    ''' names are not checked for existence.
    ''' </summary>
    Public Function GRA_圖檔數(ByVal sNo1 As String) As Integer
        Dim Imgs() As String, ImgPath As String, sPattern As String
        Dim RetCount As Integer = 0
        If Dim_Module.TOP_圖檔位置Exists = False Then Return RetCount
        If String.IsNullOrEmpty(sNo1) Then Return RetCount
        sNo1 = func估價工單轉碼(sNo1)
        ReDim Imgs(-1)
        ImgPath = func圖檔傳出路徑(sNo1)    '傳->修理廠之圖檔路徑
        sPattern = sNo1 & "*.*"
        If Dim_Module.TOP_圖檔位置Exists = False Then Return RetCount
        Imgs = System.IO.Directory.GetFiles(ImgPath, sPattern, IO.SearchOption.TopDirectoryOnly)
        If Imgs.Length < 1 Then
            ' The fallback passes the converted number (dots already replaced) as the value
            ' compared with 工單編號.
            If Vic.Mai_Module.Mai_軟體識別 = "C" Then
                Imgs = func取得產品圖檔_檔名Arr(sNo1)
            End If
        End If
        If Imgs.Length > 0 Then Return Imgs.Length
        Return RetCount
    End Function
#End Region
#End Region

#Region "‹ 系統部份 ›"
#Region "GRA_複製檔L20130307"
    ''' <summary>
    ''' Copies every file matching sNo1 into sNo2's folder, replacing each occurrence of sNo1 in the
    ''' name with sNo2; e.g. "A1_01-2.jpg" becomes "B7_05-2.jpg". Existing targets are overwritten.
    ''' Both numbers are converted first so the replacement matches names as stored. An IO error
    ''' ends the loop with a message, and files already copied stay.
    ''' </summary>
    Public Sub GRA_複製圖檔(ByVal oForm As Form, ByVal sNo1 As String, ByVal sNo2 As String)
        If Dim_Module.TOP_圖檔位置Exists = False Then Exit Sub
        If String.IsNullOrEmpty(sNo1) Then Exit Sub
        If String.IsNullOrEmpty(sNo2) Then Exit Sub
        sNo1 = func估價工單轉碼(sNo1)
        sNo2 = func估價工單轉碼(sNo2)
        oForm.Cursor = Cursors.WaitCursor

        Dim Imgs() As String, ImgPath As String, sPattern As String
        ReDim Imgs(-1)
        ImgPath = func圖檔傳出路徑(sNo1)    '傳->修理廠之圖檔路徑
        ' Resolving the target path also creates its folder when absent, so CopyFile has a
        ' destination.
        Dim TargetPath As String = func圖檔傳出路徑(sNo2)
        sPattern = sNo1 & "*.*"

        Dim orgFile As String = "", tgtFile As String = "", orgName As String = "", tgtName As String = ""
        Try
            Imgs = System.IO.Directory.GetFiles(ImgPath, sPattern, IO.SearchOption.TopDirectoryOnly)
            If Imgs.Length > 0 Then
                orgFile = "" : tgtFile = "" : orgName = "" : tgtName = ""
                For Each xImage As String In Imgs
                    orgName = My.Computer.FileSystem.GetName(xImage)
                    tgtName = orgName.Replace(sNo1, sNo2)
                    orgFile = My.Computer.FileSystem.CombinePath(ImgPath, orgName)
                    tgtFile = My.Computer.FileSystem.CombinePath(TargetPath, tgtName)
                    My.Computer.FileSystem.CopyFile(orgFile, tgtFile, True)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "複製圖檔 失敗...")
        End Try
        oForm.Cursor = Cursors.Default
    End Sub
#End Region

#Region "GRA_開啟圖檔L20130307"
    ''' <summary>
    ''' With Is可否刪除 True, any found images are shown in A10系統22選檔秀圖Form with its delete option set.
    ''' Otherwise a single file is opened with Vic.Func.StartOpen, and several go to that form for
    ''' selection. The method shows a message and returns when the root is flagged unavailable or
    ''' the number is empty.
    ''' </summary>
    Public Sub GRA_開啟圖檔(ByVal oForm As Form, ByVal sNo1 As String, Optional ByVal Is可否刪除 As Boolean = False)
        If Dim_Module.TOP_圖檔位置Exists = False Then
            MsgBox(Dim_Module.TOP_圖檔位置Path & vbNewLine & vbNewLine & " 圖檔路徑 不存在 ... ", MsgBoxStyle.OkOnly, "提示:")
            Exit Sub
        End If
        If String.IsNullOrEmpty(sNo1) Then MsgBox("編號 未指定...", MsgBoxStyle.Information, "提示:") : Exit Sub
        sNo1 = func估價工單轉碼(sNo1)

        Dim Imgs() As String, ImgPath As String, sPattern As String
        ReDim Imgs(-1)
        ImgPath = func圖檔傳出路徑(sNo1)    '傳->修理廠之圖檔路徑
        sPattern = sNo1 & "*.*"
        Dim aPattern As String = "", aPath As String = ""
        Imgs = System.IO.Directory.GetFiles(ImgPath, sPattern, IO.SearchOption.TopDirectoryOnly)
        ' In the fallback, aPattern keeps the pattern searched first so the message can show it.
        ' ImgPath switches to the customer folder, so the form receives the folder that matches
        ' the product file names.
        If Imgs.Length < 1 Then
            If Vic.Mai_Module.Mai_軟體識別 = "C" Then
                aPattern = ImgPath + "\" + sNo1 + ".*"
                ImgPath = func取得產品圖檔_路徑(sNo1)
                Imgs = func取得產品圖檔_檔名Arr(sNo1)
            End If
        End If

        ' The not-found message shows aPattern and ITEM.* under ImgPath; aPattern is "" unless the
        ' fallback branch ran.
        If Imgs.Length < 1 Then
            aPath = ImgPath + "\" + "ITEM.*"
            MsgBox(aPattern + "    與" & vbNewLine & aPath + vbNewLine & " 均查無圖檔...    ", MsgBoxStyle.Information, "提示:")
        Else
            If Is可否刪除 Then
                Dim aForm As New A10系統22選檔秀圖Form(Imgs, ImgPath)
                aForm.v1可否刪除 = Is可否刪除
                aForm.ShowDialog()
            Else
                If Imgs.Length = 1 Then
                    oForm.Cursor = Cursors.WaitCursor
                    If Not Vic.Func.StartOpen(Imgs(0)) Then MsgBox("開啟檔案失敗: " & Imgs(0), MsgBoxStyle.Critical, "提示:")
                    oForm.Cursor = Cursors.Default
                ElseIf Imgs.Length > 1 Then
                    Dim aForm As New A10系統22選檔秀圖Form(Imgs, ImgPath)
                    aForm.ShowDialog()
                End If
            End If
        End If
    End Sub
#End Region

#Region "GRA_刪除圖檔"
    ''' <summary>
    ''' Deletes every file in the resolved folder whose name starts with the converted number. An
    ''' error stops at that file with a message, leaving earlier deletions done. Product images from
    ''' the database fallback are not touched.
    ''' </summary>
    Public Sub GRA_刪除圖檔(ByVal oForm As Form, ByVal sNo1 As String)
        If Dim_Module.TOP_圖檔位置Exists = False Then Exit Sub
        If String.IsNullOrEmpty(sNo1) Then Exit Sub
        sNo1 = func估價工單轉碼(sNo1)
        oForm.Cursor = Cursors.WaitCursor

        Dim Imgs() As String, ImgPath As String, sPattern As String
        ReDim Imgs(-1)
        ImgPath = func圖檔傳出路徑(sNo1)    '傳->修理廠之圖檔路徑
        sPattern = sNo1 & "*.*"

        Try
            Imgs = System.IO.Directory.GetFiles(ImgPath, sPattern, IO.SearchOption.TopDirectoryOnly)
            If Imgs.Length > 0 Then
                For Each xImage As String In Imgs
                    My.Computer.FileSystem.DeleteFile(xImage)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "刪除圖檔 失敗...")
        End Try
        oForm.Cursor = Cursors.Default
    End Sub
#End Region

#Region "私有函式"
#Region "func圖檔傳出路徑 | 傳回->傳出路徑"
    ''' <summary>
    ''' Builds root[\_估價單_]\XX\XXXX from the first two and four characters. E.g. "2301_05" (index 4
    ''' is "_") gives root\_估價單_\23\2301, while "A230105" gives root\A2\A230. Needs at least 4
    ''' characters or Substring throws; a 5-character number skips the "_" test because Length must
    ''' exceed 5.
    ''' </summary>
    Private Function func圖檔傳出路徑(ByVal ss工單編號 As String) As String
        Dim xPath As String
        xPath = Dim_Module.TOP_圖檔位置Path

        If ss工單編號.Length > 5 AndAlso ss工單編號.Substring(4, 1) = "_" Then
            Dim aPath As String = My.Computer.FileSystem.CombinePath(xPath, "_估價單_")
            xPath = aPath
        End If

        Dim xPath2 As String = My.Computer.FileSystem.CombinePath(xPath, ss工單編號.Substring(0, 2))
        Dim xPath3 As String = My.Computer.FileSystem.CombinePath(xPath2, ss工單編號.Substring(0, 4))

        ' The bare root is the fallback result; callers re-check TOP_圖檔位置Exists before searching
        ' it.
        Dim RetPath As String = Dim_Module.TOP_圖檔位置Path
        If System.IO.Directory.Exists(xPath3) Then
            RetPath = xPath3
        ElseIf System.IO.Directory.Exists(Dim_Module.TOP_圖檔位置Path) Then
            Try
                System.IO.Directory.CreateDirectory(xPath3)
                RetPath = xPath3
            Catch ex As Exception
                MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & xPath3 _
                  & Environment.NewLine & Environment.NewLine _
                  & "< 建立 圖檔資料夾 失敗 > , 將停止讀取圖檔...", MsgBoxStyle.Exclamation, "建立圖檔資料夾 失敗...")
                ' Clearing the shared flag makes every later image routine here return early; this
                ' module never sets it back to True.
                Dim_Module.TOP_圖檔位置Exists = False
            End Try
        Else
            MsgBox("< 圖檔資料夾 已消失 > " & Environment.NewLine & Environment.NewLine & Dim_Module.TOP_圖檔位置Path _
                    & Environment.NewLine & Environment.NewLine _
                   & "< 圖檔資料夾 已消失 > , 將停止讀取圖檔...", MsgBoxStyle.Exclamation, "圖檔資料夾 消失...")
            Dim_Module.TOP_圖檔位置Exists = False
        End If
        Return RetPath
    End Function
#End Region

#Region "func估價工單轉碼L20130307"
    ''' <summary>
    ''' Replaces every "." with "_", e.g. "2301.05" becomes "2301_05". That is what lets func圖檔傳出路徑
    ''' see "_" at index 4 and choose the _估價單_ branch.
    ''' </summary>
    Private Function func估價工單轉碼(ByVal sNo As String) As String
        Dim S1 As String = sNo
        If S1.Contains(".") Then S1 = S1.Replace(".", "_")
        Return S1
    End Function
#End Region

#Region "func取得產品圖檔【路徑】 | A圖檔"
    '傳->產品圖存放路徑,本路徑需200117已改為->存放B傳產業-圖檔
    Private Function func取得產品圖檔_路徑(ByVal ss工單 As String) As String
        ' Finds the first order row whose 工單編號 equals ss工單 and follows its nullable AX42序號 to one
        ' product row. It then joins the root with the customer short name from
        ' TOP_DC常駐.Take_客戶_簡稱. Returns "" when any link in that chain is missing.
        Dim xValue As String = ""
        Using VCO工單訂單簡表DC As New DC26製程工單DataContext(Vic.VFunction.ConnString)
            Using X42產品資料DC As New DC15產品資料DataContext(Vic.VFunction.ConnString)
                Dim wVCO工單訂單簡表 = VCO工單訂單簡表DC.VCO工單訂單簡表.FirstOrDefault(Function(r) r.工單編號 = ss工單)
                If wVCO工單訂單簡表 IsNot Nothing Then
                    If wVCO工單訂單簡表.AX42序號 IsNot Nothing Then
                        Dim x序號 As Integer = wVCO工單訂單簡表.AX42序號.Value
                        ' SingleOrDefault throws if more than one product row has the same 序號.
                        Dim wX42產品資料 = X42產品資料DC.X42產品資料.SingleOrDefault(Function(r) r.序號 = x序號)
                        If wX42產品資料 IsNot Nothing Then
                            Dim 客戶簡稱 As String = Dim_Module.TOP_DC常駐.Take_客戶_簡稱(wX42產品資料.客戶代號)
                            xValue = My.Computer.FileSystem.CombinePath(Dim_Module.TOP_圖檔位置Path, 客戶簡稱)

                        End If
                    End If
                End If
            End Using
        End Using
        Return xValue
    End Function
#End Region

#Region "func取得產品圖檔【檔名Arr】 | B圖檔,minEmun"
    '傳->產品圖存放檔名(陣列),若有則->有2種取法(產品.圖檔 -and- 產品.圖檔B)
    Private Function func取得產品圖檔_檔名Arr(ByVal ss工單 As String) As String()
        ' Uses the same lookup chain as func取得產品圖檔_路徑, then turns the product's 圖檔 and 圖檔B fields
        ' into full paths under root\customer name. Returns 0 to 2 entries, and none when any link
        ' is missing. When the customer name is empty, the raw field values are kept as they are
        ' and still added.
        Dim xRetArr As New List(Of String)
        Using VCO工單訂單簡表DC As New DC26製程工單DataContext(Vic.VFunction.ConnString)
            Using X42產品資料DC As New DC15產品資料DataContext(Vic.VFunction.ConnString)
                Dim wVCO工單訂單簡表 = VCO工單訂單簡表DC.VCO工單訂單簡表.FirstOrDefault(Function(r) r.工單編號 = ss工單)
                If wVCO工單訂單簡表 IsNot Nothing Then
                    If wVCO工單訂單簡表.AX42序號 IsNot Nothing Then
                        Dim x序號 As Integer = wVCO工單訂單簡表.AX42序號.Value
                        Dim wX42產品資料 = X42產品資料DC.X42產品資料.SingleOrDefault(Function(r) r.序號 = x序號)
                        If wX42產品資料 IsNot Nothing Then
                            Dim 客戶簡稱 As String = Dim_Module.TOP_DC常駐.Take_客戶_簡稱(wX42產品資料.客戶代號)
                            Dim 圖檔 As String = Vic.VFunction.IsNull(wX42產品資料.圖檔, "")
                            Dim 圖檔B As String = Vic.VFunction.IsNull(wX42產品資料.圖檔B, "")

                            ' Gra_產品_圖檔全名 returns "" when the root path is empty or the name
                            ' sanitizes to empty; such an entry is then dropped by the checks
                            ' below.
                            If Not String.IsNullOrEmpty(客戶簡稱) AndAlso Not String.IsNullOrEmpty(圖檔) Then
                                圖檔 = Gra_產品_圖檔全名(客戶簡稱, 圖檔)
                            End If
                            If Not String.IsNullOrEmpty(客戶簡稱) AndAlso Not String.IsNullOrEmpty(圖檔B) Then
                                圖檔B = Gra_產品_圖檔全名(客戶簡稱, 圖檔B)
                            End If

                            If Not String.IsNullOrEmpty(圖檔) Then xRetArr.Add(圖檔)
                            If Not String.IsNullOrEmpty(圖檔B) Then xRetArr.Add(圖檔B)
                        End If
                    End If
                End If
            End Using
        End Using
        Return xRetArr.ToArray
    End Function
#End Region
#End Region
#End Region

#Region "<產品> 圖庫副程式"
#Region "Gra_產品_ITEM轉檔名"
    ''' <summary>
    ''' Returns the sanitized item name plus the extension of ss圖檔, e.g. ("AB/1", "x\photo.JPG")
    ''' gives "AB-1.JPG"; with an empty ss圖檔 no extension is added. GetFileInfo only parses the
    ''' path, so the file need not exist.
    ''' </summary>
    Public Function Gra_產品_ITEM轉檔名(ByVal ssITEM As String, ByVal ss圖檔 As String) As String
        Dim xExtension As String = ""
        If String.IsNullOrEmpty(ss圖檔) = False Then xExtension = My.Computer.FileSystem.GetFileInfo(ss圖檔).Extension
        Dim sPath As String = GRA_料號轉檔名(ssITEM)
        Dim aFullFileName As String = sPath + xExtension
        Return aFullFileName
    End Function
#End Region

#Region "Gra_產品_ITEM轉檔名B"
    ''' <summary>
    ''' Same as Gra_產品_ITEM轉檔名 but with "_B" before the extension, e.g. "AB-1_B.JPG", so a second
    ''' image gets a distinct name.
    ''' </summary>
    Public Function Gra_產品_ITEM轉檔名B(ByVal ssITEM As String, ByVal ss圖檔 As String) As String
        Dim xExtension As String = ""
        If String.IsNullOrEmpty(ss圖檔) = False Then xExtension = My.Computer.FileSystem.GetFileInfo(ss圖檔).Extension
        Dim sPath As String = GRA_料號轉檔名(ssITEM) + "_B"
        Dim aFullFileName As String = sPath + xExtension    '傳->檔名
        Return aFullFileName
    End Function
#End Region

#Region "Gra_產品_圖檔全名L20130307"
    ''' <summary>
    ''' Full path is root\sanitized customer name\ss圖檔, with the file name used unchanged; e.g.
    ''' ("A/B", "p.jpg") gives root\A-B\p.jpg. Returns "" if the root path, the sanitized name or
    ''' the file name is empty.
    ''' </summary>
    Public Function Gra_產品_圖檔全名(ByVal ss客戶簡稱 As String, ByVal ss圖檔 As String) As String
        Dim sRet As String = ""    '201117改傳->資料庫之檔案原名(*不改檔名)
        If String.IsNullOrEmpty(Dim_Module.TOP_圖檔位置Path) = True Then Return sRet
        Dim ssFileName As String = GRA_料號轉檔名(ss客戶簡稱)
        If String.IsNullOrEmpty(ssFileName) = True Then Return sRet
        If String.IsNullOrEmpty(ss圖檔) = True Then Return sRet

        Dim orgPath As String = My.Computer.FileSystem.CombinePath(Dim_Module.TOP_圖檔位置Path, ssFileName)
        sRet = My.Computer.FileSystem.CombinePath(orgPath, ss圖檔)    '傳->圖檔全名

        Return sRet
    End Function
    ''' <summary>
    ''' Builds root\sanitized customer short name\ss圖檔 in the same steps as the two-argument
    ''' overload, returning "" on an empty root, name or file.
    ''' </summary>
    Public Function Gra_產品_圖檔全名(ByVal ss客戶代號 As String, ByVal ss客戶簡稱 As String, ByVal ss圖檔 As String) As String
        Dim sRet As String = ""    '201117改傳->資料庫之檔案原名(*不改檔名)
        If String.IsNullOrEmpty(Dim_Module.TOP_圖檔位置Path) = True Then Return sRet
        Dim ssFileName As String = GRA_料號轉檔名(ss客戶簡稱)
        If String.IsNullOrEmpty(ssFileName) = True Then Return sRet
        If String.IsNullOrEmpty(ss圖檔) = True Then Return sRet

        Dim orgPath As String = My.Computer.FileSystem.CombinePath(Dim_Module.TOP_圖檔位置Path, ssFileName)
        sRet = My.Computer.FileSystem.CombinePath(orgPath, ss圖檔)    '傳->圖檔全名

        Return sRet
    End Function
#End Region

#Region "Gra_產品_圖庫資料夾更名L20130307"
    ''' <summary>
    ''' Renames root\name to root\code+name, both parts sanitized; e.g. code "C01" and name "A/B"
    ''' move root\A-B to root\C01A-B. Acts only when the old folder exists and the new one does not,
    ''' and a failed rename shows a message. The result is True in every case.
    ''' </summary>
    Public Function Gra_產品_圖庫資料夾更名(ByVal ss客戶代號 As String, ByVal ss客戶簡稱 As String) As Boolean
        Dim sRet As Boolean = True
        If String.IsNullOrEmpty(Dim_Module.TOP_圖檔位置Path) = True Then Return sRet
        Dim ss客戶代號歸零 As String = GRA_料號轉檔名(ss客戶代號)
        Dim ss客戶簡稱歸零 As String = GRA_料號轉檔名(ss客戶簡稱)

        Dim orgPath As String = My.Computer.FileSystem.CombinePath(Dim_Module.TOP_圖檔位置Path, ss客戶簡稱歸零)
        Dim newPath As String = My.Computer.FileSystem.CombinePath(Dim_Module.TOP_圖檔位置Path, ss客戶代號歸零 & ss客戶簡稱歸零)
        If My.Computer.FileSystem.DirectoryExists(orgPath) = True Then
            If My.Computer.FileSystem.DirectoryExists(newPath) = False Then
                Try
                    My.Computer.FileSystem.RenameDirectory(orgPath, newPath)
                Catch ex As Exception
                    MsgBox("更名 圖庫資料夾: " & newPath & " ...失敗...", MsgBoxStyle.OkOnly, "提示:")
                Finally
                End Try
            End If
        End If

        Return sRet
    End Function
#End Region

#Region "Gra_產品_圖檔是否存在 | 利用傳入值是->檔案原名(200117) 或 檔案另名(更名為 ITEM.jpg)"
    ''' <summary>
    ''' With a customer name, the path is built under that customer's folder; without one, ss圖檔 is
    ''' taken as a full path already. Returns False for an empty path or when TOP_圖檔位置Exists is
    ''' cleared.
    ''' </summary>
    Public Function Gra_產品_圖檔是否存在(ByVal ss客戶簡稱 As String, ByVal ss圖檔 As String) As Boolean
        Dim sRet As Boolean = False
        Dim 圖檔全名 As String = ss圖檔
        If String.IsNullOrEmpty(ss客戶簡稱) = False Then 圖檔全名 = Gra_產品_圖檔全名(ss客戶簡稱, ss圖檔)
        If String.IsNullOrEmpty(圖檔全名) = True Then Return sRet
        If Dim_Module.TOP_圖檔位置Exists = False Then Return sRet
        If My.Computer.FileSystem.FileExists(圖檔全名) Then sRet = True
        Return sRet
    End Function
#End Region

#Region "Gra_產品_圖檔秀出L20130307"
    ''' <summary>
    ''' Clears the picture and both labels first so a previous image never lingers, then resolves
    ''' the path the same way as Gra_產品_圖檔是否存在. A missing file shows "圖檔 不存在 ...", and a file that
    ''' fails to load shows "圖檔 請按 &lt; 開啟 &gt;". The label's Text gets the full path; Tag stays "".
    ''' </summary>
    Public Sub Gra_產品_圖檔秀出(ByVal ss客戶簡稱 As String, ByVal ss檔名 As String, ByVal vvPict As PictureBox, ByVal vvLabel檔名 As Vic.VicLabel, ByVal vvLabel格式不符 As Label)
        vvLabel檔名.Text = ""
        vvLabel檔名.Tag = ""
        vvLabel格式不符.Text = "圖檔 不存在 ..."
        vvLabel格式不符.Visible = False
        vvPict.Image = Nothing

        If String.IsNullOrEmpty(ss檔名) Then Exit Sub
        Dim 圖檔全名 As String = ss檔名
        If Not String.IsNullOrEmpty(ss客戶簡稱) Then
            圖檔全名 = Gra_產品_圖檔全名(ss客戶簡稱, ss檔名)
        End If

        If Not String.IsNullOrEmpty(圖檔全名) Then
            vvLabel檔名.Text = 圖檔全名
            If Dim_Module.TOP_圖檔位置Exists AndAlso My.Computer.FileSystem.FileExists(圖檔全名) Then
                Try
                    vvPict.Image = Gra_JpgToImage(圖檔全名)
                    Gra_ImageLayout(vvPict)
                Catch ex As Exception
                    vvPict.Image = Nothing
                    vvLabel格式不符.Visible = True
                    vvLabel格式不符.Text = "圖檔 請按 < 開啟 >"
                End Try
            Else
                vvLabel格式不符.Visible = True
                vvLabel格式不符.Text = "圖檔 不存在 ..."
            End If

        End If
    End Sub
#End Region

#Region "Gra_JpgToImage"
    ''' <summary>
    ''' Reads the file, re-encodes it to JPEG bytes and decodes them from memory, so the returned
    ''' image does not keep the file open the way Image.FromFile does. Returns Nothing when the file
    ''' does not exist.
    ''' </summary>
    Public Function Gra_JpgToImage(ByVal ssJpgFileName As String) As Image
        Dim xBytes() As Byte = Gra_BinaryFrJPG(ssJpgFileName)
        Return Gra_BinaryToImage(xBytes)
    End Function
#End Region

    'Gra_BinaryFrJPG - Gra_BinaryFrImage - Gra_BinaryToImage - Gra_BinaryToBitmap - Gra_BinaryFrBitmap
#Region "Gra_BinaryFrJPG"
    Public Function Gra_BinaryFrJPG(ByVal ssJpgFileName As String) As Byte()
        Dim Buff As Byte() = Nothing
        If My.Computer.FileSystem.FileExists(ssJpgFileName) Then
            ' Disposing straight after encoding releases the lock that Image.FromFile holds on the
            ' file.
            Dim aImage As Image = Image.FromFile(ssJpgFileName)
            Buff = Gra_BinaryFrImage(aImage)
            aImage.Dispose()
        End If
        Return Buff
    End Function
#End Region

#Region "Gra_BinaryFrImage"
    ''' <summary>
    ''' Copies through a new Bitmap and saves as JPEG, so any input format comes out as lossy JPEG
    ''' bytes.
    ''' </summary>
    Public Function Gra_BinaryFrImage(ByVal mImage As Image) As Byte()
        If mImage Is Nothing Then Return Nothing
        Dim Buff() As Byte          '輸出緩存區
        Dim mStream As New System.IO.MemoryStream

        Dim bm As New Bitmap(mImage)
        bm.Save(mStream, System.Drawing.Imaging.ImageFormat.Jpeg)   '將圖像以指定的格式寫入到指定的流中

        ' The upper bound Length-1 sizes the buffer to exactly Length bytes. Position must be
        ' reset because Save leaves the stream at its end.
        ReDim Buff(mStream.Length - 1) '定位輸出緩存區
        mStream.Position = 0           '定位數據流開始位置
        mStream.Read(Buff, 0, mStream.Length)    '讀出數據
        mStream.Close()
        Return Buff
    End Function
#End Region

#Region "Gra_BinaryFrBitmap"
    ''' <summary>
    ''' Same steps as Gra_BinaryFrImage but saves the bitmap itself in uncompressed BMP format.
    ''' </summary>
    Public Function Gra_BinaryFrBitmap(ByVal mBitmap As Bitmap) As Byte()
        If mBitmap Is Nothing Then Return Nothing
        Dim Buff() As Byte          '輸出緩存區
        Dim mStream As New System.IO.MemoryStream

        mBitmap.Save(mStream, System.Drawing.Imaging.ImageFormat.Bmp)        '將圖像以指定的格式寫入到指定的流中

        ReDim Buff(mStream.Length - 1) '定位輸出緩存區
        mStream.Position = 0           '定位數據流開始位置
        mStream.Read(Buff, 0, mStream.Length)    '讀出數據
        mStream.Close()
        Return Buff
    End Function
#End Region

#Region "Gra_BinaryToImage"
    ''' <summary>
    ''' The MemoryStream is left open because an image decoded by FromStream needs its stream for as
    ''' long as the image is used.
    ''' </summary>
    Public Function Gra_BinaryToImage(ByVal mBytes() As Byte) As Image
        If mBytes Is Nothing Then Return Nothing
        Dim mStream As New System.IO.MemoryStream(mBytes)    '輸入流
        Return System.Drawing.Bitmap.FromStream(mStream)   '將數據流轉換為Bitmap
    End Function
#End Region

#Region "Gra_BinaryToBitmap"
    Public Function Gra_BinaryToBitmap(ByVal mBytes() As Byte) As Bitmap
        If mBytes Is Nothing Then Return Nothing
        Dim mStream As New System.IO.MemoryStream(mBytes)    '輸入流
        Return CType(System.Drawing.Bitmap.FromStream(mStream), Bitmap)   '將數據流轉換為Bitmap
    End Function
#End Region

#Region "Gra_BinaryTo解析度"
    ''' <summary>
    ''' Scales to width nn解析寬度 and keeps the aspect ratio, using height = width / original width *
    ''' original height; e.g. 800x600 at width 400 gives 400x300. The "/" is floating division, and
    ''' the result is rounded when stored in an Integer. Output is BMP bytes whatever the source
    ''' format.
    ''' </summary>
    Public Function Gra_BinaryTo解析度(ByVal mBytes() As Byte, ByVal nn解析寬度 As Integer) As Byte()
        Dim buff() As Byte = Nothing
        If Not mBytes Is Nothing Then
            Dim aImage As Image = Gra_BinaryToImage(mBytes)
            Dim format As System.Drawing.Imaging.ImageFormat = aImage.RawFormat
            Dim aWidth As Integer = nn解析寬度
            Dim aHeight As Integer = aWidth / aImage.Width * aImage.Height
            Dim aNewImage As New Bitmap(aImage, aWidth, aHeight) '產生 縮/放圖
            buff = Gra_BinaryFrBitmap(aNewImage)
            aImage.Dispose()
            aNewImage.Dispose()
        End If
        Return buff
    End Function
#End Region
#End Region

#Region "左右居中背景"
    ''' <summary>
    ''' Shows the image at its natural size, centred, when it fits in both dimensions. If it is
    ''' larger in either one, Zoom scales it down keeping its aspect ratio; e.g. a 200x150 box with
    ''' a 300x100 image has a width difference of -100, so Zoom is chosen.
    ''' </summary>
    Public Sub Gra_ImageLayout(ByVal oPict As PictureBox)
        With oPict
            If .Image Is Nothing Then Exit Sub
            Dim xSize As Size = Size.Subtract(.Size, .Image.Size)
            If xSize.Height < 0 OrElse xSize.Width < 0 Then
                .SizeMode = PictureBoxSizeMode.Zoom
            Else
                .SizeMode = PictureBoxSizeMode.CenterImage
            End If
        End With
    End Sub
#End Region

#Region "截取畫面"
    ''' <summary>
    ''' Creates a bitmap the size of the control, compatible with its graphics, and copies the
    ''' screen area that starts at mCon.Location and has the control's size into it.
    ''' </summary>
    Public Function Gra_截取畫面(ByVal mCon As Control) As Bitmap
        Dim oGraphics As Graphics = mCon.CreateGraphics()  ' 宣告圖面格式
        Dim xSize As Size = mCon.Size    '取得控制項大小
        Dim iBitmap As New Bitmap(xSize.Width, xSize.Height, oGraphics)
        Dim xGraphics As Graphics
        xGraphics = Graphics.FromImage(iBitmap)        '建立一個新的繪圖平面
        xGraphics.CopyFromScreen(mCon.Location.X, mCon.Location.Y, 0, 0, xSize)
        Return iBitmap
    End Function
#End Region
#End Region

End Module
