' Shared WinForms and connection helpers that other forms call directly, with state kept in module
' fields and in Dim_Module, VFunction and App錯誤訊息. The connection routines all rebuild
' Dim_Module.TOP_ConnectionBuilder from the stored server, catalog and password, and then publish
' its string to VFunction.ConnString. 測試連線 falls back to 啟動抓取伺服器, which falls back to the server
' dialog in 重新設定伺服器. The vicpass routines keep a two-line DATA=/PASS= text file that the dialog is
' pre-filled from. The other helpers handle menu-button visibility and colouring, a database
' version stamp, and file, folder and font pickers.
Imports System.Data.SqlClient
Imports Vic
Imports Vic.DataV
Imports Vic.MathV

Public Module Mai_Module
    Public Mai_是否放棄工單 As Boolean = False '客戶訂單 明細設定

    Public Mai_是否客戶简称 As Boolean = True   'A01基本資料A01客戶資料.客戶

    ''' <summary>
    ''' 是否寬螢幕=? true  false
    ''' </summary>
    ''' <remarks></remarks>
    Public Mai_是否寬螢幕 As Boolean = My.Computer.Screen.Bounds.Width > 1050 'A01基本資料

    ''' <summary>
    ''' 特檔 VicTool 記下 DATA PASS
    ''' </summary>
    ''' <remarks></remarks>
    Public Mai_特檔vicpass As String = "C:\VicTemp\vicpass.txt"
    Public Mai_使用第二名稱 As Boolean = False

    Public Mai_Cel淺綠靠左 As New DataGridViewCellStyle With {.BackColor = Color.SpringGreen, .Alignment = DataGridViewContentAlignment.MiddleLeft}
    ''' <summary>
    ''' The third format section is a single space, so a zero value shows as blank instead of "0".
    ''' </summary>
    Public Mai_Cel淺綠靠右數字 As New DataGridViewCellStyle With {.BackColor = Color.SpringGreen, .Alignment = DataGridViewContentAlignment.MiddleRight, .Format = "#0.####;; "}
    ''' <summary>
    ''' Same as the right-aligned style except for the middle (negative) format section, which here
    ''' is "0".
    ''' </summary>
    Public Mai_Cel淺綠編輯數字 As New DataGridViewCellStyle With {.BackColor = Color.SpringGreen, .Alignment = DataGridViewContentAlignment.MiddleRight, .Format = "#0.####;0; "}
    Public Mai_Cel淺綠置中 As New DataGridViewCellStyle With {.BackColor = Color.SpringGreen, .Alignment = DataGridViewContentAlignment.MiddleCenter}

#Region " Mai_選單按鈕顏色 "

    ''' <summary>
    ''' Resets every Button in the panel to the themed system look, then marks only btn in
    ''' GreenYellow; passing no button just clears the highlight. Non-button controls are skipped by
    ''' the TryCast.
    ''' </summary>
    Public Sub Mai_選單按鈕顏色(ByVal flp As FlowLayoutPanel, Optional ByVal btn As Button = Nothing)
        For Each ctl As Control In flp.Controls
            Dim btn1 As Button
            btn1 = TryCast(ctl, Button)
            If btn1 IsNot Nothing Then
                With btn1
                    .BackColor = SystemColors.Control
                    ' Setting UseVisualStyleBackColor after BackColor lets the button draw with
                    ' the visual style again instead of a flat grey fill.
                    .UseVisualStyleBackColor = True
                    .Refresh()
                End With
            End If
        Next
        If btn IsNot Nothing Then
            btn.BackColor = Color.GreenYellow
            btn.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Two-panel form of the overload above: both panels are cleared first, so the highlighted
    ''' button may sit in either panel.
    ''' </summary>
    Public Sub Mai_選單按鈕顏色(ByVal flp1 As FlowLayoutPanel, ByVal flp2 As FlowLayoutPanel, Optional ByVal btn As Button = Nothing)

        '---- //@@-- flp
        For Each ctl As Control In flp1.Controls
            Dim btn1 As Button
            btn1 = TryCast(ctl, Button)
            If btn1 IsNot Nothing Then
                With btn1
                    .BackColor = SystemColors.Control
                    .UseVisualStyleBackColor = True
                    .Refresh()
                End With
            End If
        Next

        '---- //--- flp
        For Each ctl As Control In flp2.Controls
            Dim btn1 As Button
            btn1 = TryCast(ctl, Button)
            If btn1 IsNot Nothing Then
                With btn1
                    .BackColor = SystemColors.Control
                    .UseVisualStyleBackColor = True
                    .Refresh()
                End With
            End If
        Next

        If btn IsNot Nothing Then
            btn.BackColor = Color.GreenYellow
            btn.Refresh()
        End If
    End Sub

#End Region

#Region " 關閉多餘的選單 "

    ''' <summary>
    ''' Walks the control tree depth-first, recursing into any child that has children. It acts only
    ''' on FlowLayoutPanels named vFlowA to vFlowD, whose buttons open pages of tc. Iterating
    ''' backwards by index keeps the walk stable over Container.Controls.
    ''' </summary>
    Public Sub Mai_關閉多餘的選單(ByVal IsPower As Boolean, ByVal Container As Control, ByVal tc As TabControl)
        For i = Container.Controls.Count - 1 To 0 Step -1
            Dim c As Control = Container.Controls(i)
            If TypeOf c Is FlowLayoutPanel Then
                Dim pn As FlowLayoutPanel = DirectCast(c, FlowLayoutPanel)
                If pn.Name = "vFlowA" OrElse pn.Name = "vFlowB" OrElse pn.Name = "vFlowC" OrElse pn.Name = "vFlowD" Then
                    Subp關閉選單_第一層(IsPower, pn, tc)
                End If
            ElseIf c.HasChildren Then
                Mai_關閉多餘的選單(IsPower, c, tc)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each button in a first-level panel must carry in Tag the index of a TabPage in tc. A button
    ''' stays visible and enabled only when it has text and its page still shows at least one
    ''' button. The result is True when any button stays. The panel must hold only Buttons, or the
    ''' DirectCast throws.
    ''' </summary>
    Private Function Subp關閉選單_第一層(ByVal IsPower As Boolean, ByVal fp As FlowLayoutPanel, ByVal tc As TabControl) As Boolean
        Dim ok As Boolean = False
        Dim n, nn As Integer
        For Each c As Control In fp.Controls
            Dim btn As Button = DirectCast(c, Button)
            Dim IsValid As Boolean = False
            If String.IsNullOrEmpty(btn.Text) Then
                IsValid = False
            Else
                ' Tag "3" points to tc.TabPages(3); a Tag beyond the page count throws.
                n = CInt(btn.Tag)
                IsValid = subp關閉選單_第二層(IsPower, tc.TabPages(n))
            End If
            btn.Visible = IsValid : btn.Enabled = IsValid : ok = ok Or IsValid
        Next
        Return ok
    End Function

    ''' <summary>
    ''' Expects each TabPage to contain only FlowLayoutPanels holding only Buttons. With IsPower
    ''' set, a button with text keeps whatever Enabled state it already had. Without IsPower, every
    ''' button with text is shown and re-enabled. Blank buttons are always hidden.
    ''' </summary>
    Private Function subp關閉選單_第二層(ByVal IsPower As Boolean, ByVal tp As TabPage) As Boolean
        Dim ok As Boolean = False
        Dim IsValid As Boolean = False
        For Each pn As FlowLayoutPanel In tp.Controls
            For Each ctl As Control In pn.Controls
                Dim btn As Button = DirectCast(ctl, Button)
                If IsPower AndAlso Not String.IsNullOrEmpty(btn.Text) Then
                    IsValid = btn.Enabled
                Else
                    IsValid = Not String.IsNullOrEmpty(btn.Text)
                End If
                btn.Visible = IsValid : btn.Enabled = IsValid : ok = ok Or IsValid
            Next
        Next
        Return ok
    End Function

#End Region

#Region " TOP_Conn 瀏覽資料庫的方式 "

    ''' <summary>
    ''' Rebuilds the builder first when it has no server or its catalog equals its
    ''' DefaultDataSource. It then tests the connection. A failure or exception gives one more
    ''' rebuild-and-test round, which may show the server dialog. The result is False as soon as a
    ''' rebuild is abandoned.
    ''' </summary>
    Public Function Mai_TOP_Conn測試連線() As Boolean
        Dim ok As Boolean = False : Dim IsValid As Boolean = False
        '---------- < 已知 [伺服器] > ----------
        With Dim_Module.TOP_ConnectionBuilder
            If String.IsNullOrEmpty(.DataSource) OrElse .InitialCatalog = .DefaultDataSource Then
                If Not Mai_TOP_Conn啟動抓取伺服器() Then Return ok
            End If
        End With
        '---------- < 測試連線 > ----------
        Try
            ok = Dim_Module.TOP_ConnectionBuilder.TestConnection()
        Catch ex As Exception
        End Try
        If ok = False Then
            If Not Mai_TOP_Conn啟動抓取伺服器() Then Return ok
            '---------- < 測試連線 > ----------
            Try
                ok = Dim_Module.TOP_ConnectionBuilder.TestConnection()
            Catch ex As Exception
            End Try
        End If
        Return ok
    End Function

    ''' <summary>
    ''' With no stored server it goes straight to the dialog. Otherwise it rebuilds the builder with
    ''' SQL authentication and publishes VFunction.ConnString before testing. A failed test falls
    ''' back to the dialog, whose OK result is returned without a further test.
    ''' </summary>
    Public Function Mai_TOP_Conn啟動抓取伺服器() As Boolean
        Dim ok As Boolean = False : Dim IsValid As Boolean = False
        '---------- < 測試連線 > ----------
        If String.IsNullOrEmpty(Dim_Module.TOP_In資料庫伺服器) Then
            ok = Mai_TOP_Conn重新設定伺服器()
        Else
            Dim_Module.TOP_ConnectionBuilder = New VConnStringBuilder()
            Dim_Module.TOP_ConnectionBuilder.DataSource = Dim_Module.TOP_In資料庫伺服器
            Dim_Module.TOP_ConnectionBuilder.InitialCatalog = Dim_Module.TOP_In資料庫名稱
            Dim_Module.TOP_ConnectionBuilder.Password = Dim_Module.TOP_In資料庫PassWord
            Dim_Module.TOP_ConnectionBuilder.ConnectionMode = E_登入驗證模式.SQL驗證
            VFunction.ConnString = Dim_Module.TOP_ConnectionBuilder.ConnectionString
            ok = Dim_Module.TOP_ConnectionBuilder.TestConnection()
            If ok = False Then
                ok = Mai_TOP_Conn重新設定伺服器()
            End If
        End If
        Return ok
    End Function

    ''' <summary>
    ''' A builder is created first when there is none, so the dialog can be pre-filled from it. On
    ''' OK only the server and authentication mode come from the dialog, while the catalog and
    ''' password stay the stored ones. The result is True on OK even though no connection is tested;
    ''' on cancel the builder and strings are left unchanged.
    ''' </summary>
    Public Function Mai_TOP_Conn重新設定伺服器() As Boolean
        Dim ok As Boolean = False : Dim IsValid As Boolean = False
        If Dim_Module.TOP_ConnectionBuilder Is Nothing Then
            Dim_Module.TOP_ConnectionBuilder = New VConnStringBuilder()
            Dim_Module.TOP_ConnectionBuilder.DataSource = Dim_Module.TOP_In資料庫伺服器
            Dim_Module.TOP_ConnectionBuilder.InitialCatalog = Dim_Module.TOP_In資料庫名稱
            Dim_Module.TOP_ConnectionBuilder.Password = Dim_Module.TOP_In資料庫PassWord
            Dim_Module.TOP_ConnectionBuilder.ConnectionMode = E_登入驗證模式.SQL驗證
        End If
        '---------- < 輸入 伺服 > ----------
        Dim Frm As New A10系統31指定伺服器1庫Form
        Frm.vInPut_DataSource = Dim_Module.TOP_ConnectionBuilder.DataSource
        Frm.vInPut_ConnectionMode = Dim_Module.TOP_ConnectionBuilder.ConnectionMode
        Frm.vInPut_InitialCatalog = Dim_Module.TOP_In資料庫名稱
        Frm.vInPut_saPassWord = Dim_Module.TOP_In資料庫PassWord
        '---------- < 儲存新的資料 > ----------
        If Frm.ShowDialog() = DialogResult.OK Then
            Dim_Module.TOP_ConnectionBuilder = New VConnStringBuilder()
            Dim_Module.TOP_ConnectionBuilder.DataSource = Frm.vReturn_DataSource
            Dim_Module.TOP_ConnectionBuilder.InitialCatalog = Dim_Module.TOP_In資料庫名稱
            Dim_Module.TOP_ConnectionBuilder.Password = Dim_Module.TOP_In資料庫PassWord
            Dim_Module.TOP_ConnectionBuilder.ConnectionMode = Frm.vReturn_ConnectionMode
            VFunction.ConnString = Dim_Module.TOP_ConnectionBuilder.ConnectionString
            ' When an image-database name is configured, a second connection string to that
            ' catalog on the same server and mode is kept in step.
            If Not String.IsNullOrEmpty(VFunction.Other資料庫_圖庫) Then
                Dim asPublic As New VConnStringBuilder()
                asPublic.DataSource = Frm.vReturn_DataSource
                asPublic.InitialCatalog = VFunction.Other資料庫_圖庫
                asPublic.Password = Dim_Module.TOP_In資料庫PassWord
                asPublic.ConnectionMode = Frm.vReturn_ConnectionMode
                VFunction.ConnString_圖庫 = asPublic.ConnectionString
            End If
            ok = True
        End If
        Return ok
    End Function

    Public Function Mai_TOP_Conn顯示伺服器() As String
        ' Drops a port suffix for display: "SRV01,1500" gives "SRV01". This assumes the builder is
        ' not Nothing.
        Dim ss As String = Dim_Module.TOP_ConnectionBuilder.DataSource
        If ss.Contains(",") Then ss = ss.Split(","c)(0)
        Return ss
    End Function

    Public Function Mai_TOP_Conn顯示驗證方式() As String
        Dim ss As String = "SQL"
        If Dim_Module.TOP_ConnectionBuilder.ConnectionMode = E_登入驗證模式.Win驗證 Then
            ss = "WIN"
        End If
        Return ss
    End Function

    ''' <summary>
    ''' 持續連線到成功為止
    ''' </summary>
    ''' <param name="nn持續秒數"></param>
    ''' <returns></returns>
    Public Function Mai_Top_Conn持續連線到成功為止(ByVal nn持續秒數 As Integer) As Integer
        ' Returns CInt of a Boolean, so success gives -1 and failure gives 0. An empty stored
        ' server returns 0 without any attempt. After a first failed test it retries in a tight
        ' loop until nn持續秒數 seconds pass, moving the wait form's progress.
        Dim ok As Boolean = False
        If Not String.IsNullOrEmpty(Dim_Module.TOP_In資料庫伺服器) Then
            Dim_Module.TOP_ConnectionBuilder = New VConnStringBuilder()
            Dim_Module.TOP_ConnectionBuilder.DataSource = Dim_Module.TOP_In資料庫伺服器
            Dim_Module.TOP_ConnectionBuilder.InitialCatalog = Dim_Module.TOP_In資料庫名稱
            Dim_Module.TOP_ConnectionBuilder.Password = Dim_Module.TOP_In資料庫PassWord
            Dim_Module.TOP_ConnectionBuilder.ConnectionMode = E_登入驗證模式.SQL驗證
            '---------- < 測試連線 > ----------
            ok = Dim_Module.TOP_ConnectionBuilder.TestConnection()
            If ok = False Then
                Dim dT迄 As Double
                Dim Frm As New A10系統14顯示等待狀態Form
                Frm.Show("連線中 請稍候 ...")
                Frm.vvMAX = nn持續秒數
                Dim Start時間 As Double = DateAndTime.Timer
                ' DateAndTime.Timer counts seconds since midnight, so the end time is Start plus
                ' the requested seconds; 30 seconds from Timer 100.5 ends at 130.5.
                dT迄 = Start時間 + nn持續秒數
                Do While DateAndTime.Timer < dT迄
                    VFunction.ConnString = Dim_Module.TOP_ConnectionBuilder.ConnectionString
                    '---------- < 測試連線 > ----------
                    ok = Dim_Module.TOP_ConnectionBuilder.TestConnection()
                    If ok Then Exit Do
                    Frm.vvValue = CInt(DateAndTime.Timer - Start時間)
                Loop
                Frm.Close() : Frm.Dispose()
            End If
        End If
        Return CInt(ok)
    End Function

#End Region

#Region " vicpass "

    Public Function Mai_連線vicpass_Save() As Boolean
        Dim ok As Boolean = False
        Dim ssDATA, ssPASS As String
        ' Passing "" as the default makes a missing file or key show as empty boxes in the dialog.
        ssDATA = Mai_連線vicpass_DATA("") : ssPASS = Mai_連線vicpass_PASS("")

        Dim Frm As New A10系統24輸入伺服器Form
        Frm.VicTextDATA.Text = ssDATA : Frm.VicTextPASS.Text = ssPASS
        If Frm.ShowDialog() = DialogResult.OK Then
            Try
                ssDATA = Frm.VicTextDATA.Text.Trim()
                ssPASS = Frm.VicTextPASS.Text.Trim()
                ' Clearing either box removes the saved file instead of writing a half-filled one.
                If String.IsNullOrEmpty(ssDATA) OrElse String.IsNullOrEmpty(ssPASS) Then
                    If My.Computer.FileSystem.FileExists(Mai_特檔vicpass) Then
                        My.Computer.FileSystem.DeleteFile(Mai_特檔vicpass)
                    End If
                Else
                    ' Written as two lines "DATA=<server>" and "PASS=<password>", the shape the
                    ' two readers below parse; False overwrites any previous content.
                    Dim ssText As String = "DATA=" & ssDATA & Environment.NewLine & "PASS=" & ssPASS
                    Dim ssFolder As String = "C:\VicTemp"
                    If Mai_特檔vicpass.StartsWith(ssFolder) AndAlso Not My.Computer.FileSystem.DirectoryExists(ssFolder) Then
                        My.Computer.FileSystem.CreateDirectory(ssFolder)
                    End If
                    My.Computer.FileSystem.WriteAllText(Mai_特檔vicpass, ssText, False)
                End If
                ok = True
            Catch ex As Exception
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        End If
        Return ok
    End Function

    ''' <summary>
    ''' Returns the text after the first line starting with DATA=, case-insensitively: "data=SRV01"
    ''' gives "SRV01". A missing file, missing key, empty value or read error returns ssPass
    ''' unchanged.
    ''' </summary>
    Public Function Mai_連線vicpass_DATA(ssPass As String) As String
        Dim result As String = ssPass
        Try
            If My.Computer.FileSystem.FileExists(Mai_特檔vicpass) Then
                Dim ssArr() As String = Data_讀取文字檔_ASCII_ToStringArr(Mai_特檔vicpass)
                Dim sss As String = ""
                For i = 0 To ssArr.Count - 1
                    Dim ss As String = ssArr(i)
                    If ss.ToUpper.StartsWith("DATA=") Then
                        ' Substring(5) skips exactly the five characters of "DATA=".
                        sss = ssArr(i).Substring(5)
                        Exit For
                    End If
                Next
                If Not String.IsNullOrEmpty(sss) Then result = sss
            End If
        Catch ex As Exception
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same parsing as the DATA reader, for the PASS= line: "Pass=abc" gives "abc". Otherwise
    ''' ssPass is returned.
    ''' </summary>
    Public Function Mai_連線vicpass_PASS(ssPass As String) As String
        Dim result As String = ssPass
        Try
            If My.Computer.FileSystem.FileExists(Mai_特檔vicpass) Then
                Dim ssArr() As String = Data_讀取文字檔_ASCII_ToStringArr(Mai_特檔vicpass)
                Dim sss As String = ""
                For i = 0 To ssArr.Count - 1
                    Dim ss As String = ssArr(i)
                    If ss.ToUpper.StartsWith("PASS=") Then
                        sss = ssArr(i).Substring(5)
                        Exit For
                    End If
                Next
                If Not String.IsNullOrEmpty(sss) Then result = sss
            End If
        Catch ex As Exception
        End Try
        Return result
    End Function

#End Region

#Region " 作業系統版本 "

    ''' <summary>
    '''   取得作業系統版本 
    ''' </summary>
    ''' <returns>XP、WIN7 ...</returns>
    ''' <remarks></remarks>
    Public Function Mai_GetWindowsVersion() As String
        ' Maps the platform and version numbers to a display name. Any combination not listed
        ' falls through to My.Computer.Info.OSPlatform.
        Dim osVersion As OperatingSystem = Environment.OSVersion
        With osVersion
            Select Case .Platform
                Case PlatformID.Win32Windows
                    Select Case .Version.Minor
                        Case 0 : Return "Windows 95"
                        Case 10
                            If .Version.Revision.ToString() = "2222A" Then Return "Windows 98 Second Edition"
                            Return "Windows 98"
                        Case 90 : Return "Windows Me"
                    End Select
                Case PlatformID.Win32NT
                    Select Case .Version.Major
                        Case 3 : Return "Windows NT 3.51"
                        Case 4 : Return "Windows NT 4.0"
                        Case 5
                            Select Case .Version.Minor
                                Case 0 : Return "Windows 2000"
                                Case 1 : Return "Windows XP"
                                Case 2 : Return "Windows Server 2003"
                            End Select
                        Case 6
                            Select Case .Version.Minor
                                Case 0 : Return "Windows Vista"
                                Case 1 : Return "Windows 7"
                                Case 2 : Return "Windows 10"
                                Case 3 : Return "Windows 10"
                            End Select
                    End Select
            End Select
        End With
        Return My.Computer.Info.OSPlatform
    End Function

    Public Function Mai_是否暢通_網際網路() As Boolean
        Dim ok As Boolean = False
        If My.Computer.Network.IsAvailable Then
            ' Only pings the configured test host when a network is present; with no network it
            ' returns False without pinging.
            ok = My.Computer.Network.Ping(My.Settings.網際網路測試主機)
        End If
        Return ok
    End Function


    ''' <summary>
    ''' 2017 / 05 / 09 ==========> 設定 紙張大小
    ''' </summary>
    ''' <param name="ssVic99x99">Vic135x135</param>
    ''' <remarks></remarks>
    Public Sub Mai_設定紙張大小範例(ByVal ssVic99x99 As String)
        ' Aborts with a message when the internet check fails, since the document is opened from a
        ' web location.
        If Not Mai_是否暢通_網際網路() Then
            MsgBox("網際網路 未連線 ...", MsgBoxStyle.OkOnly, "禁止操作:")
            Exit Sub
        End If

        Dim ss_PDF_Path As String = "http://docs.example:8003/VicDoc/"
        Dim sssXP_pdf, sssW7_pdf As String
        ' For ssVic99x99 "Vic135x135" this gives "設定W7紙張大小_Vic135x135.pdf". The XP name is chosen
        ' only when the OS name is exactly "Windows XP".
        sssXP_pdf = "設定XP紙張大小_" & ssVic99x99 & ".pdf"
        sssW7_pdf = "設定W7紙張大小_" & ssVic99x99 & ".pdf"

        Dim sss As String = sssW7_pdf
        If Mai_GetWindowsVersion() = "Windows XP" Then
            sss = sssXP_pdf
        Else
            sss = sssW7_pdf
        End If

        Dim ssFullPath As String = ss_PDF_Path & sss
        Process.Start("iexplore.exe", ssFullPath)
    End Sub

#End Region

#Region "資料庫 Take Chk"

    ''' <summary>
    ''' Reads the 資料 column of the 系統設定 row with 序號 2001, the same row Mai_資料庫Chk writes. Any open
    ''' or query error yields "".
    ''' </summary>
    Public Function Mai_資料庫Take(ByVal ssConnStr As String) As String
        Dim rr As String = ""
        Dim nn序號 As Integer = 0
        Dim ssSQL As String = String.Format("SELECT TOP 1 資料  FROM VPublic.系統設定 WHERE (序號 = {0})", 2001)

        Using sqlConn_GetDate As New SqlConnection(ssConnStr)
            Using sqlCmd As New SqlCommand(ssSQL, sqlConn_GetDate)
                Try
                    sqlCmd.CommandType = CommandType.Text
                    sqlConn_GetDate.Open()
                    rr = CStr(sqlCmd.ExecuteScalar)
                Catch ex As Exception
                    rr = ""
                Finally
                    sqlConn_GetDate.Close()
                End Try
            End Using
        End Using
        Return rr
    End Function

    ''' <summary>
    ''' Compares only the first 8 characters of the stored and the given version: "ABCDEFGH12" and
    ''' "ABCDEFGH" match. When row 2001 is absent it is inserted with the current version, so the
    ''' first run on a new database passes.
    ''' </summary>
    Public Function Mai_資料庫Chk(ByVal ssConnStr As String, ss軟體版本 As String) As Boolean
        Dim ok As Boolean = False
        Dim ss As String = ""
        If ss軟體版本.Length > 8 Then ss軟體版本 = ss軟體版本.Substring(0, 8)
        Using ctx As New DC11系統設定DataContext(ssConnStr)
            Dim r = ctx.系統設定.SingleOrDefault(Function(w) w.序號 = 2001)
            If r Is Nothing Then
                r = New DC11.系統設定
                r.序號 = 2001
                r.資料 = ss軟體版本
                ctx.系統設定.InsertOnSubmit(r)
                ctx.SubmitChanges()
                ss = ss軟體版本
            Else
                ss = r.資料
            End If
        End Using
        If ss.Length > 8 Then ss = ss.Substring(0, 8)
        If ss = ss軟體版本 Then ok = True
        Return ok
    End Function

#End Region

    Public Sub Mai_尺寸單位(ee尺寸單位 As LengthUnitType, ss尺寸 As VicSize, Iss近似值 As Boolean)
        ' zFit always disables rounding; every other unit takes the caller's flag. The unit is set
        ' after the rounding flag, and unit changes are then allowed.
        If ee尺寸單位 = LengthUnitType.zFit Then
            ss尺寸.vAutoRound = False
        Else
            ss尺寸.vAutoRound = Iss近似值
        End If
        ss尺寸.vUnit = ee尺寸單位
        ss尺寸.vAllowUnitChanged = True
    End Sub

    '---- //@@-- 錯誤訊息 會用到

    Public Sub Mai_更新錯誤訊息的資料()
        ' Needs TOP_ConnectionBuilder to be set and VFunction.ConnString to be current, since the
        ' version read below uses that string.
        App錯誤訊息.ERR_In_ConnectionMode = TOP_ConnectionBuilder.ConnectionMode
        App錯誤訊息.ERR_In_DataSource = TOP_ConnectionBuilder.DataSource
        App錯誤訊息.ERR_In_InitialCatalog = TOP_ConnectionBuilder.InitialCatalog
        App錯誤訊息.ERR_In_軟體版本 = TOP_軟體版本
        App錯誤訊息.ERR_In_資庫版本 = Mai_資料庫Take(VFunction.ConnString)
        ' The table check comes first so the count query never runs against a database without
        ' dbo.X91公司資料. More than one row not marked 停用 means branches exist.
        If TSQL_Module.TSQL_資料表_是否存在(VFunction.ConnString, "dbo.X91公司資料") Then
            TOP_是否分公司 = TOP_DC常駐.X91公司資料.Where(Function(r) Not r.停用).Select(Function(r) r).Count > 1
        Else
            TOP_是否分公司 = False
        End If
    End Sub

    ''' <summary>
    ''' 當有其他視窗出貨中... 提供關閉動作..
    ''' </summary>
    ''' <param name="ss允許停留視窗">以 半形逗號分開 2個視窗 ..</param>
    ''' <returns></returns>
    Public Function Mai_是否其他視窗開啟中(ss允許停留視窗 As String) As Boolean
        Dim ok As Boolean = False
        Dim ss As String = ss允許停留視窗
        ' Names must match Form.Name exactly with no trimming, so "FormA, FormB" does not allow
        ' "FormB" because of the space.
        Dim ssA() As String = ss.Split(","c)
        ' Stops at the first open form not in the list: that form is restored, brought to the
        ' front and reported, and the result is True. With every open form allowed, the result is
        ' False.
        For Each f As Form In Application.OpenForms
            Dim okOK As Boolean = ssA.Contains(f.Name)
            If Not okOK Then
                f.WindowState = FormWindowState.Normal : f.BringToFront()
                ok = True
                MsgBox("請關閉...  開啟中的... 視窗", MsgBoxStyle.OkOnly, "提示:")
                Exit For
            End If
        Next
        Return ok
    End Function

    Public Function Mai_轉換幣別TW(ee幣別 As E0_幣別) As String
        ' "TW" is also the result for any currency not listed.
        Dim result As String = "TW"
        Select Case ee幣別
            Case E0_幣別.人民幣 : result = "CN"
            Case E0_幣別.日圓 : result = "JP"
            Case E0_幣別.台幣 : result = "TW"
            Case E0_幣別.美金 : result = "US"
            Case E0_幣別.英鎊 : result = "GB"
            Case E0_幣別.港幣 : result = "HK"
            Case E0_幣別.歐元 : result = "EU"
            Case Else
        End Select
        Return result
    End Function

    '--- //@@-- 取得系統字型 
    Public Function Mai_取得系統字型() As String()
        Dim ss = New List(Of String)()
        Dim fonts As New System.Drawing.Text.InstalledFontCollection()
        For Each f In fonts.Families
            ' Keeps only families whose first character sorts at or after "A", so names beginning
            ' with a digit or "@" are dropped.
            If Not String.IsNullOrEmpty(f.Name) AndAlso f.Name.Substring(0, 1) >= "A" Then ss.Add(f.Name)
        Next f
        Return ss.ToArray()
    End Function

    Public Function Mai_選一個_資料夾(ByVal ssPath As String) As String
        Dim ResultS As String = String.Empty
        Dim fd As New FolderBrowserDialog
        With fd
            .Description = "指定 資料夾..."
            .ShowNewFolderButton = True
            ' An empty start path opens at the desktop. Cancelling returns an empty string.
            If String.IsNullOrEmpty(ssPath) Then
                .SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
            Else
                .SelectedPath = ssPath
            End If
            If .ShowDialog() = DialogResult.OK Then
                ResultS = .SelectedPath
            End If
        End With
        Return ResultS
    End Function

    Public Function Mai_選一個_檔案(ByVal ssPath As String, Optional ByVal ssFilter As String = "檔案 格式 (*.*)|*.*") As String
        Dim ResultS As String = ""
        With New OpenFileDialog
            ' An empty start path opens at the desktop. The default filter shows all files, and
            ' cancelling returns "".
            If String.IsNullOrEmpty(ssPath) Then
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Else
                .InitialDirectory = ssPath
            End If
            .Multiselect = False
            .Filter = ssFilter
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ResultS = .FileName
            End If
        End With
        Return ResultS
    End Function

    ''' <summary>
    ''' Next code after ssCode, the highest code of the prefix ssGroup: the digits at its end (after the
    ''' prefix) go up by one and keep their width (A0099 gives A0100); with no digits, "1" is appended.
    ''' Missing from the repository: written from its callers (DC12/DC13/DC14 GetNew*代號).
    ''' </summary>
    Public Function Data_字首代號累加1號(ByVal ssGroup As String, ByVal ssCode As String) As String
        Dim n As Integer = ssCode.Length
        ' Scans back from the end over digits but never into the prefix, so with group "A1" and
        ' code "A1005" only "005" counts and the result is "A1006". A null group acts as empty.
        Do While n > If(ssGroup, "").Length AndAlso Char.IsDigit(ssCode(n - 1))
            n -= 1
        Loop
        Dim ssDigits As String = ssCode.Substring(n)
        ' A code with no trailing digits, including one equal to the prefix, just gets "1": "AB"
        ' gives "AB1".
        If ssDigits.Length = 0 Then Return ssCode & "1"
        ' Decimal keeps long digit runs from overflowing Integer. PadLeft never truncates, so
        ' "A99" grows to "A100".
        Return ssCode.Substring(0, n) & (Decimal.Parse(ssDigits) + 1).ToString.PadLeft(ssDigits.Length, "0"c)
    End Function

End Module
