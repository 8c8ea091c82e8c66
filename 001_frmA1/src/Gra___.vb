' Reads, writes and deletes images kept in a separate image database, keyed by customer code,
' supplier code or by numeric IDs for four other image tables, and renders a space-separated
' process string as a coloured strip bitmap. Each public reader calls a private 讀取 helper, which
' opens its own DataContext, and then converts or tests the Binary it returns. Every writer first
' sends the image through Gra_產品_東莞圖檔_降解析 before SubmitChanges. The process, base and material
' writers then refresh a status flag or call a procedure on the main database. That follow-up runs
' after the image context is disposed, so the check sees the committed state.
Imports System.Text
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Windows.Forms

Module Gra_東莞
    ''' <summary>
    ''' Returns connection settings as a positional array: index 0 host, 1 account, 2 password, 3
    ''' port. Callers must read them by those indexes.
    ''' </summary>
    Public Function Gra_東莞2_上傳的網址() As String()
        Dim vsIP As String = ""
        Dim vsAcc As String = ""
        Dim vsPass As String = ""
        Dim vsPort As String = ""

        ' Four slots pre-filled with empty strings, so every index holds a value even before
        ' either branch assigns.
        Dim Arr(4 - 1) As String
        Arr(0) = ""
        Arr(1) = ""
        Arr(2) = ""
        Arr(3) = ""

        ' Chooses the test settings only when the displayed server name is exactly ".\sqlexpress".
        ' Any other server name takes the production values from SYS.
        If Mai_TOP_Conn顯示伺服器() = ".\sqlexpress" Then
            '測試
            vsIP = "ftp://ftp-test.example"
            vsAcc = "<ftp-user>"
            vsPass = "<ftp-password>"
            vsPort = "21"
        Else
            '正式
            vsIP = SYS.東莞_FTP圖庫_1FTP
            vsAcc = SYS.東莞_FTP圖庫_2Acc
            vsPass = SYS.東莞_FTP圖庫_Pass
            vsPort = SYS.東莞_FTP圖庫_Port
        End If
        '回應資料
        Arr(0) = vsIP
        Arr(1) = vsAcc
        Arr(2) = vsPass
        Arr(3) = vsPort

        Return Arr
    End Function


    ''' <summary>
    ''' Shrinks an image before storage by passing its bytes and a height limit to Gra_BinaryTo解析度.
    ''' A Nothing input gives Nothing, which is how writers clear a stored image.
    ''' </summary>
    Public Function Gra_產品_東莞圖檔_降解析(ByVal value As Binary) As Binary
        Dim nnLimitHeight As Integer
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        ' The height limit used for every stored image written through this module.
        nnLimitHeight = 400
        If value IsNot Nothing Then vaBinary = Gra_BinaryTo解析度(value.ToArray, nnLimitHeight)
        Return vaBinary
    End Function

#Region "東莞2 客戶圖"
    ''' <summary>
    ''' Lets the user pick one image file and shows it in the given PictureBox, then applies
    ''' Gra_ImageLayout to it. Cancelling the dialog leaves the PictureBox unchanged.
    ''' </summary>
    Public Sub Gra_東莞2_圖檔_Load(ByVal vv相片PictureBox As PictureBox)
        Dim FileDIG As OpenFileDialog


        ' Filter pairs are "label|pattern", each joined by "|". The last entry has no trailing
        ' bar, since an extra bar would break the filter string.
        Dim vsSB As New StringBuilder
        With vsSB
            .Append("Jpeg|*.jpg|")
            .Append("Bmp|*.bmp|")
            .Append("Gif|*.gif|")
            .Append("Icon|*.ico|")
            .Append("Png|*.png|")
            .Append("Tiff|*.tif|")
            .Append("Wmf|*.wmf|")
            .Append("Emf|*.emf|")
            .Append("All Files|*.*")
        End With
        Dim vsStrFilter As String = vsSB.ToString

        FileDIG = New OpenFileDialog
        Using FileDIG
            With FileDIG
                .Filter = vsStrFilter
                .Multiselect = False
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Try
                        Cursor.Current = Cursors.WaitCursor
                        vv相片PictureBox.Image = Image.FromFile(.FileName)
                        Gra_ImageLayout(vv相片PictureBox)
                    Catch ex As OutOfMemoryException
                        MsgBox("圖檔格式 錯誤...", MsgBoxStyle.OkOnly, "提示:")
                    Catch ex As Exception
                        App錯誤訊息.Write_錯誤訊息(ex)
                    Finally
                        ' Restores the cursor on success and on every caught error alike.
                        Cursor.Current = Cursors.Default
                    End Try
                End If
            End With
        End Using
    End Sub
#Region "東莞2 客戶圖"
    ''' <summary>
    ''' Returns the customer image in slot 1 or 2 as an Image. It returns Nothing when the code is
    ''' empty, the row is missing, the slot is empty or the slot number is not 1 or 2.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_ToImage(ByVal ss客戶代號 As String, ByVal nn指定 As Integer) As Image
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_客戶圖_讀取(ss客戶代號, nn指定)
        Dim Result As Image = Nothing
        If vaBinary IsNot Nothing Then Result = Gra_BinaryToImage(vaBinary.ToArray)
        Return Result
    End Function
    Public Function Gra_東莞2_客戶圖_ToArray(ByVal ss客戶代號 As String, ByVal nn指定 As Integer) As Byte()
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_客戶圖_讀取(ss客戶代號, nn指定)
        Dim Result As Byte() = Nothing
        If vaBinary IsNot Nothing Then Result = vaBinary.ToArray
        Return Result
    End Function
    ''' <summary>
    ''' True if either slot holds an image. AndAlso skips the second database read when slot 1
    ''' already has one.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_是否(ByVal ss客戶代號 As String) As Boolean
        If Gra_東莞2_客戶圖_讀取(ss客戶代號, 1) Is Nothing AndAlso Gra_東莞2_客戶圖_讀取(ss客戶代號, 2) Is Nothing Then Return False
        Return True
    End Function
    Public Function Gra_東莞2_客戶圖_是否(ByVal ss客戶代號 As String, ByVal nn指定 As Integer) As Boolean
        Dim vaBinary As System.Data.Linq.Binary
        vaBinary = Gra_東莞2_客戶圖_讀取(ss客戶代號, nn指定)
        Return Not vaBinary Is Nothing
    End Function
    ''' <summary>
    ''' Looks up the single X11 row for the customer code and returns the Binary in the requested
    ''' slot. An empty code returns Nothing without querying. SingleOrDefault throws if more than
    ''' one row shares the code.
    ''' </summary>
    Private Function Gra_東莞2_客戶圖_讀取(ByVal ss客戶代號 As String, ByVal nn指定 As Integer) As System.Data.Linq.Binary
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss客戶代號) Then
                Dim r = (From c In DB.X11圖檔 Where c.客戶代號 = ss客戶代號).SingleOrDefault
                If r IsNot Nothing Then
                    ' Every path that finds nothing jumps to jum, which sits inside the Using
                    ' block, so the context is still disposed. vaBinary stays Nothing on those
                    ' paths.
                    Select Case nn指定
                        Case 1
                            If r.本圖1 Is Nothing Then
                                GoTo jum
                            End If
                            vaBinary = r.本圖1
                        Case 2
                            If r.本圖2 Is Nothing Then
                                GoTo jum
                            End If
                            vaBinary = r.本圖2
                        Case Else
                            GoTo jum
                    End Select
                End If
            End If
jum:
        End Using
        Return vaBinary
    End Function

    ''' <summary>
    ''' Stores a reduced image in slot 1 or 2 for the customer, inserting the row first if none
    ''' exists. Returns True once SubmitChanges succeeds. An empty code does nothing and returns
    ''' False.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_寫入(ByVal ss客戶代號 As String, ByVal nn指定 As Integer, ByVal value As Binary) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss客戶代號) Then


                Dim r = (From c In DB.X11圖檔 Where c.客戶代號 = ss客戶代號).SingleOrDefault
                ' A missing row is created with only the code set and queued for insert. The
                ' chosen slot is then filled, and both happen in the same SubmitChanges.
                If r Is Nothing Then
                    r = New DC611.X11圖檔
                    r.客戶代號 = ss客戶代號
                    DB.X11圖檔.InsertOnSubmit(r)
                End If

                ' A slot number other than 1 or 2 changes no image, but a new row is still
                ' inserted and True returned. A Nothing value clears the slot, because 降解析 returns
                ' Nothing.
                Select Case nn指定
                    Case 1
                        r.本圖1 = Gra_產品_東莞圖檔_降解析(value)
                    Case 2
                        r.本圖2 = Gra_產品_東莞圖檔_降解析(value)
                End Select

                DB.SubmitChanges()


                vaFunc = True
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Sets one slot of an existing customer row to Nothing and keeps the row. Returns True
    ''' whenever the row exists, even if the slot number matched neither case.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_刪除圖檔(ByVal ss客戶代號 As String, ByVal nn指定 As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss客戶代號) Then
                Dim r = (From c In DB.X11圖檔 Where c.客戶代號 = ss客戶代號).SingleOrDefault
                If r IsNot Nothing Then
                    Select Case nn指定
                        Case 1
                            r.本圖1 = Nothing
                        Case 2
                            r.本圖2 = Nothing
                    End Select

                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Removes the customer's whole image row, both slots with it. Returns False for an empty code
    ''' or when no row is found.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_刪除客戶(ByVal ss客戶代號 As String) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss客戶代號) Then
                Dim r = (From c In DB.X11圖檔 Where c.客戶代號 = ss客戶代號).SingleOrDefault
                If r IsNot Nothing Then
                    DB.X11圖檔.DeleteOnSubmit(r)
                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Moves the images to a new customer code by rewriting the key column on the tracked row. Both
    ''' codes must be non-empty, and a missing old row returns False.
    ''' </summary>
    Public Function Gra_東莞2_客戶圖_更改客戶代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss代號old) AndAlso Not String.IsNullOrEmpty(ss代號new) Then
                Dim r = (From c In DB.X11圖檔 Where c.客戶代號 = ss代號old).SingleOrDefault
                If r IsNot Nothing Then
                    r.客戶代號 = ss代號new
                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function
#End Region

#Region "東莞2 廠商圖"
    ''' <summary>
    ''' The supplier section mirrors the customer section, with the same slot rules, but works on
    ''' the X21 table keyed by supplier code.
    ''' </summary>
    Public Function Gra_東莞2_廠商圖_ToImage(ByVal ss廠商代號 As String, ByVal nn指定 As Integer) As Image
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_廠商圖_讀取(ss廠商代號, nn指定)
        Dim Result As Image = Nothing
        If vaBinary IsNot Nothing Then Result = Gra_BinaryToImage(vaBinary.ToArray)
        Return Result
    End Function
    Public Function Gra_東莞2_廠商圖_ToArray(ByVal ss廠商代號 As String, ByVal nn指定 As Integer) As Byte()
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_廠商圖_讀取(ss廠商代號, nn指定)
        Dim Result As Byte() = Nothing
        If vaBinary IsNot Nothing Then Result = vaBinary.ToArray
        Return Result
    End Function
    Public Function Gra_東莞2_廠商圖_是否(ByVal ss廠商代號 As String) As Boolean
        If Gra_東莞2_廠商圖_讀取(ss廠商代號, 1) Is Nothing AndAlso Gra_東莞2_廠商圖_讀取(ss廠商代號, 2) Is Nothing Then Return False
        Return True
    End Function
    Public Function Gra_東莞2_廠商圖_是否(ByVal ss廠商代號 As String, ByVal nn指定 As Integer) As Boolean
        Dim vaBinary As System.Data.Linq.Binary
        vaBinary = Gra_東莞2_廠商圖_讀取(ss廠商代號, nn指定)
        Return Not vaBinary Is Nothing
    End Function
    ''' <summary>
    ''' Same lookup as the customer reader, against X21 by supplier code. Other slot numbers, empty
    ''' codes and empty slots all give Nothing through jum.
    ''' </summary>
    Private Function Gra_東莞2_廠商圖_讀取(ByVal ss廠商代號 As String, ByVal nn指定 As Integer) As System.Data.Linq.Binary
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss廠商代號) Then
                Dim r = (From c In DB.X21圖檔 Where c.廠商代號 = ss廠商代號).SingleOrDefault
                If r IsNot Nothing Then
                    Select Case nn指定
                        Case 1
                            If r.本圖1 Is Nothing Then
                                GoTo jum
                            End If
                            vaBinary = r.本圖1
                        Case 2
                            If r.本圖2 Is Nothing Then
                                GoTo jum
                            End If
                            vaBinary = r.本圖2
                        Case Else
                            GoTo jum
                    End Select
                End If
            End If
jum:
        End Using
        Return vaBinary
    End Function

    ''' <summary>
    ''' Inserts the supplier row if it is missing and stores the reduced image in slot 1 or 2. As
    ''' with customers, other slot numbers still insert the row and return True.
    ''' </summary>
    Public Function Gra_東莞2_廠商圖_寫入(ByVal ss廠商代號 As String, ByVal nn指定 As Integer, ByVal value As Binary) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss廠商代號) Then


                Dim r = (From c In DB.X21圖檔 Where c.廠商代號 = ss廠商代號).SingleOrDefault
                If r Is Nothing Then
                    r = New DC611.X21圖檔
                    r.廠商代號 = ss廠商代號
                    DB.X21圖檔.InsertOnSubmit(r)
                End If

                Select Case nn指定
                    Case 1
                        r.本圖1 = Gra_產品_東莞圖檔_降解析(value)
                    Case 2
                        r.本圖2 = Gra_產品_東莞圖檔_降解析(value)
                End Select

                DB.SubmitChanges()

                vaFunc = True
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Clears one slot of the supplier row and keeps the row. Returns True if the row exists.
    ''' </summary>
    Public Function Gra_東莞2_廠商圖_刪除圖檔(ByVal ss廠商代號 As String, ByVal nn指定 As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss廠商代號) Then
                Dim r = (From c In DB.X21圖檔 Where c.廠商代號 = ss廠商代號).SingleOrDefault
                If r IsNot Nothing Then
                    Select Case nn指定
                        Case 1
                            r.本圖1 = Nothing
                        Case 2
                            r.本圖2 = Nothing
                    End Select

                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Deletes the supplier's row with both images. Returns False when the code is empty or not
    ''' found.
    ''' </summary>
    Public Function Gra_東莞2_廠商圖_刪除廠商(ByVal ss廠商代號 As String) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss廠商代號) Then
                Dim r = (From c In DB.X21圖檔 Where c.廠商代號 = ss廠商代號).SingleOrDefault
                If r IsNot Nothing Then
                    DB.X21圖檔.DeleteOnSubmit(r)
                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function

    ''' <summary>
    ''' Renames the supplier key on the existing row. Returns True only when both codes are
    ''' non-empty and the old row is found.
    ''' </summary>
    Public Function Gra_東莞2_廠商圖_更改廠商代號(ByVal ss代號old As String, ByVal ss代號new As String) As Boolean
        Dim vaFunc As Boolean = False
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            If Not String.IsNullOrEmpty(ss代號old) AndAlso Not String.IsNullOrEmpty(ss代號new) Then
                Dim r = (From c In DB.X21圖檔 Where c.廠商代號 = ss代號old).SingleOrDefault
                If r IsNot Nothing Then
                    r.廠商代號 = ss代號new
                    DB.SubmitChanges()

                    vaFunc = True
                End If
            End If
        End Using
        Return vaFunc
    End Function

#End Region

#Region "東莞2 本圖"
    ''' <summary>
    ''' Reads the single image stored for an X42 ID. No matching row and a row with an empty image
    ''' both give Nothing.
    ''' </summary>
    Private Function Gra_東莞2_本圖_讀取(ByVal nnX42序號 As Integer) As System.Data.Linq.Binary
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            Dim r = (From c In DB.X42圖檔 Where c.X42序號 = nnX42序號).SingleOrDefault
            If r IsNot Nothing AndAlso r.本圖 IsNot Nothing Then
                vaBinary = r.本圖
            End If
        End Using
        Return vaBinary
    End Function

    Public Function Gra_東莞2_本圖_ToImage(ByVal nnX42序號 As Integer) As Image
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_本圖_讀取(nnX42序號)
        Dim Result As Image = Nothing
        If vaBinary IsNot Nothing Then Result = Gra_BinaryToImage(vaBinary.ToArray)
        Return Result
    End Function
    Public Function Gra_東莞2_本圖_ToArray(ByVal nnX42序號 As Integer) As Byte()
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_本圖_讀取(nnX42序號)
        Dim Result As Byte() = Nothing
        If vaBinary IsNot Nothing Then Result = vaBinary.ToArray
        Return Result
    End Function

    Public Function Gra_東莞2_本圖_是否(ByVal nnX42序號 As Integer) As Boolean
        Dim vaBinary As System.Data.Linq.Binary
        vaBinary = Gra_東莞2_本圖_讀取(nnX42序號)
        Return Not vaBinary Is Nothing
    End Function
    ''' <summary>
    ''' Upserts the X42 image and then refreshes the low-image flag. IDs of zero or below skip the
    ''' database write and return False, but the flag refresh still runs for them.
    ''' </summary>
    Public Function Gra_東莞2_本圖_寫入(ByVal nnX42序號 As Integer, ByVal value As Binary) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            If nnX42序號 > 0 Then
                Dim r = (From c In DB.X42圖檔 Where c.X42序號 = nnX42序號).SingleOrDefault
                If r Is Nothing Then
                    r = New DC611.X42圖檔
                    r.X42序號 = nnX42序號
                    DB.X42圖檔.InsertOnSubmit(r)
                End If
                ' A Nothing value stores Nothing, so the flag refresh that follows then sets "無".
                r.本圖 = Gra_產品_東莞圖檔_降解析(value)
                DB.SubmitChanges()

                vaFunc = True
            End If
        Finally
            ' Explicit Try/Finally disposes the context before the flag refresh opens new
            ' connections. If an exception is thrown, it propagates and the refresh is skipped.
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        ' Runs after disposal and after SubmitChanges, so Gra_東莞2_本圖_是否, which reads through its
        ' own context, sees the new image or its absence.
        Gra_東莞2_本圖_寫入_低图(nnX42序號)

        Return vaFunc
    End Function
    ''' <summary>
    ''' Deletes the X42 row together with any FTP files named in its two download paths, then
    ''' refreshes the flag. A missing row returns False, but the flag is still refreshed.
    ''' </summary>
    Public Function Gra_東莞2_本圖_刪除(ByVal nnX42序號 As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim r = (From c In DB.X42圖檔 Where c.X42序號 = nnX42序號).SingleOrDefault
            If r IsNot Nothing Then
                Dim vs下載網址1 As String = Vic.VFunction.IsNull(r.下載網址1, "")
                Dim vs下載網址2 As String = Vic.VFunction.IsNull(r.下載網址2, "")
                ' Each path is sent to Data_FTP_DeleteFile only when non-empty. Both run before
                ' the row is queued for deletion, while the row's values are still in hand.
                If Not String.IsNullOrEmpty(vs下載網址1) Then Data_FTP_DeleteFile(vs下載網址1)
                If Not String.IsNullOrEmpty(vs下載網址2) Then Data_FTP_DeleteFile(vs下載網址2)

                DB.X42圖檔.DeleteOnSubmit(r)
                DB.SubmitChanges()

                vaFunc = True
            End If
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        Gra_東莞2_本圖_寫入_低图(nnX42序號)

        Return vaFunc
    End Function

    ''' <summary>
    ''' Sets the low-image column of the matching X42 row in the main database to "◎" when an image
    ''' exists in the image database, else "無". A Nothing ID and a missing row change nothing.
    ''' </summary>
    Public Sub Gra_東莞2_本圖_寫入_低图(ByVal nnX42序號 As Integer?)
        If nnX42序號 Is Nothing Then Exit Sub

        Using DB As New DC613高底图DataContext(Vic.VFunction.ConnString)
            ' This check opens a second context on the image database while the main-database
            ' context is still open.
            Dim vaBOLCheck As Boolean = Gra_東莞2_本圖_是否(nnX42序號.Value)

            Dim r = (From c In DB.X42高低图 Where c.序號 = nnX42序號.Value).SingleOrDefault
            If r IsNot Nothing Then
                If vaBOLCheck Then
                    r.低图 = "◎"
                Else
                    r.低图 = "無"
                End If

                DB.SubmitChanges()
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Resets both the high and low flags of an existing X42 row to "無". It never inserts a row.
    ''' </summary>
    Public Sub Gra_東莞2_本圖_寫入_新增高图低图(ByVal nnX42序號 As Integer?)
        If nnX42序號 Is Nothing Then Exit Sub

        Using DB As New DC613高底图DataContext(Vic.VFunction.ConnString)
            Dim r = (From c In DB.X42高低图 Where c.序號 = nnX42序號.Value).SingleOrDefault
            If r IsNot Nothing Then
                r.低图 = "無"
                r.高图 = "無"
                DB.SubmitChanges()
            End If
        End Using
    End Sub
#End Region

#Region "東莞2 製程圖"
    ''' <summary>
    ''' The process section repeats the base-image pattern for the D39 table. These reads return
    ''' Nothing when the row or its image is missing.
    ''' </summary>
    Private Function Gra_東莞2_製程圖_讀取(ByVal nnD39序號 As Integer) As System.Data.Linq.Binary
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            Dim r = (From c In DB.D39圖檔 Where c.D39序號 = nnD39序號).SingleOrDefault
            If r IsNot Nothing AndAlso r.本圖 IsNot Nothing Then
                vaBinary = r.本圖
            End If
        End Using
        Return vaBinary
    End Function

    Public Function Gra_東莞2_製程圖_ToImage(ByVal nnD39序號 As Integer) As Image
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_製程圖_讀取(nnD39序號)
        Dim Result As Image = Nothing
        If vaBinary IsNot Nothing Then Result = Gra_BinaryToImage(vaBinary.ToArray)
        Return Result
    End Function
    Public Function Gra_東莞2_製程圖_ToArray(ByVal nnD39序號 As Integer) As Byte()
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_製程圖_讀取(nnD39序號)
        Dim Result As Byte() = Nothing
        If vaBinary IsNot Nothing Then Result = vaBinary.ToArray
        Return Result
    End Function

    Public Function Gra_東莞2_製程圖_是否(ByVal nnD39序號 As Integer) As Boolean
        Dim vaBinary As System.Data.Linq.Binary
        vaBinary = Gra_東莞2_製程圖_讀取(nnD39序號)
        Return Not vaBinary Is Nothing
    End Function
    ''' <summary>
    ''' Upserts the D39 image with no ID check, so any integer, including zero, can create a row. It
    ''' then refreshes the low-image flag for that ID.
    ''' </summary>
    Public Function Gra_東莞2_製程圖_寫入(ByVal nnD39序號 As Integer, ByVal value As Binary) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim r = (From c In DB.D39圖檔 Where c.D39序號 = nnD39序號).SingleOrDefault
            If r Is Nothing Then
                r = New DC611.D39圖檔
                r.D39序號 = nnD39序號
                DB.D39圖檔.InsertOnSubmit(r)
            End If
            r.本圖 = Gra_產品_東莞圖檔_降解析(value)
            DB.SubmitChanges()

            vaFunc = True
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        Gra_東莞2_製程圖_寫入_低图(nnD39序號)

        Return vaFunc
    End Function
    ''' <summary>
    ''' Deletes one D39 row and its FTP files, then refreshes the flag. Returns False when the row
    ''' is not found.
    ''' </summary>
    Public Function Gra_東莞2_製程圖_刪除(ByVal nnD39序號 As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim r = (From c In DB.D39圖檔 Where c.D39序號 = nnD39序號).SingleOrDefault
            If r IsNot Nothing Then
                Dim vs下載網址1 As String = Vic.VFunction.IsNull(r.下載網址1, "")
                Dim vs下載網址2 As String = Vic.VFunction.IsNull(r.下載網址2, "")
                If Not String.IsNullOrEmpty(vs下載網址1) Then Data_FTP_DeleteFile(vs下載網址1)
                If Not String.IsNullOrEmpty(vs下載網址2) Then Data_FTP_DeleteFile(vs下載網址2)

                DB.D39圖檔.DeleteOnSubmit(r)
                DB.SubmitChanges()

                vaFunc = True
            End If
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        Gra_東莞2_製程圖_寫入_低图(nnD39序號)

        Return vaFunc
    End Function

    ''' <summary>
    ''' Batch variant over an array of D39 IDs sharing one context. It returns True if at least one
    ''' row was found and deleted.
    ''' </summary>
    Public Function Gra_東莞2_製程圖_刪除(ByVal ArrD39序號() As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim nnD39序號 As Integer = 0
            For I As Integer = 0 To ArrD39序號.Count - 1
                '找下載網址
                nnD39序號 = ArrD39序號(I)
                Dim r = (From c In DB.D39圖檔 Where c.D39序號 = nnD39序號).SingleOrDefault
                If r IsNot Nothing Then
                    Dim vs下載網址1 As String = Vic.VFunction.IsNull(r.下載網址1, "")
                    Dim vs下載網址2 As String = Vic.VFunction.IsNull(r.下載網址2, "")
                    If Not String.IsNullOrEmpty(vs下載網址1) Then Data_FTP_DeleteFile(vs下載網址1)
                    If Not String.IsNullOrEmpty(vs下載網址2) Then Data_FTP_DeleteFile(vs下載網址2)

                    DB.D39圖檔.DeleteOnSubmit(r)
                    ' SubmitChanges runs per ID, so rows deleted before a later exception stay
                    ' deleted. The Finally still disposes the context when that happens.
                    DB.SubmitChanges()

                    vaFunc = True
                End If

                ' The flag is refreshed for every ID in the array, found or not, while the batch
                ' context is still open.
                Gra_東莞2_製程圖_寫入_低图(nnD39序號)
            Next
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        Return vaFunc
    End Function

    ''' <summary>
    ''' Writes "◎" or "無" into the low-image column of the D39 row in the main database, according
    ''' to whether the image database holds an image for that ID.
    ''' </summary>
    Public Sub Gra_東莞2_製程圖_寫入_低图(ByVal nnD39序號 As Integer?)
        If nnD39序號 Is Nothing Then Exit Sub

        Using DB As New DC613高底图DataContext(Vic.VFunction.ConnString)
            Dim vaBOLCheck As Boolean = Gra_東莞2_製程圖_是否(nnD39序號.Value)

            Dim r = (From c In DB.D39高低图 Where c.序號 = nnD39序號.Value).SingleOrDefault
            If r IsNot Nothing Then
                If vaBOLCheck Then
                    r.低图 = "◎"
                Else
                    r.低图 = "無"
                End If

                DB.SubmitChanges()
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Resets both flags of an existing D39 row to "無" without inserting.
    ''' </summary>
    Public Sub Gra_東莞2_製程圖_寫入_新增高图低图(ByVal nnD39序號 As Integer?)
        If nnD39序號 Is Nothing Then Exit Sub

        Using DB As New DC613高底图DataContext(Vic.VFunction.ConnString)
            Dim r = (From c In DB.D39高低图 Where c.序號 = nnD39序號.Value).SingleOrDefault
            If r IsNot Nothing Then
                r.低图 = "無"
                r.高图 = "無"
                DB.SubmitChanges()
            End If
        End Using
    End Sub
#End Region

#Region "東莞2 材料圖"
    ''' <summary>
    ''' Reads the single image for an M1 ID. Nothing comes back when the row or image is missing.
    ''' </summary>
    Private Function Gra_東莞2_材料圖_讀取(ByVal nnM1序號 As Integer) As System.Data.Linq.Binary
        Dim vaBinary As System.Data.Linq.Binary = Nothing
        Using DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
            Dim r = (From c In DB.M1圖檔 Where c.M1序號 = nnM1序號).SingleOrDefault
            If r IsNot Nothing AndAlso r.本圖 IsNot Nothing Then
                vaBinary = r.本圖
            End If
        End Using
        Return vaBinary
    End Function

    Public Function Gra_東莞2_材料圖_ToImage(ByVal nnM1序號 As Integer) As Image
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_材料圖_讀取(nnM1序號)
        Dim Result As Image = Nothing
        If vaBinary IsNot Nothing Then Result = Gra_BinaryToImage(vaBinary.ToArray)
        Return Result
    End Function
    Public Function Gra_東莞2_材料圖_ToArray(ByVal nnM1序號 As Integer) As Byte()
        Dim vaBinary As System.Data.Linq.Binary = Gra_東莞2_材料圖_讀取(nnM1序號)
        Dim Result As Byte() = Nothing
        If vaBinary IsNot Nothing Then Result = vaBinary.ToArray
        Return Result
    End Function

    Public Function Gra_東莞2_材料圖_是否(ByVal nnM1序號 As Integer) As Boolean
        Dim vaBinary As System.Data.Linq.Binary
        vaBinary = Gra_東莞2_材料圖_讀取(nnM1序號)
        Return Not vaBinary Is Nothing
    End Function
    ''' <summary>
    ''' Upserts the M1 image, then reports whether an image now exists to the main database through
    ''' Lsp_調整M1品圖, instead of setting a flag column.
    ''' </summary>
    Public Function Gra_東莞2_材料圖_寫入(ByVal nnM1序號 As Integer, ByVal value As Binary) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim r = (From c In DB.M1圖檔 Where c.M1序號 = nnM1序號).SingleOrDefault
            If r Is Nothing Then
                r = New DC611.M1圖檔
                r.M1序號 = nnM1序號
                DB.M1圖檔.InsertOnSubmit(r)
            End If
            r.本圖 = Gra_產品_東莞圖檔_降解析(value)
            DB.SubmitChanges()

            vaFunc = True
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        ' Opened only after the image context is disposed, so the existence check reflects the
        ' value just submitted.
        Using DB2 As New DC62東莞材料DataContext(Vic.VFunction.ConnString)
            Dim vaBOLCheck As Boolean = Gra_東莞2_材料圖_是否(nnM1序號)
            DB2.Lsp_調整M1品圖(nnM1序號, vaBOLCheck)
        End Using

        Return vaFunc
    End Function
    ''' <summary>
    ''' Deletes the M1 row and its FTP files. Lsp_調整M1品圖 is then called with the current existence
    ''' state, which is False once the row is gone.
    ''' </summary>
    Public Function Gra_東莞2_材料圖_刪除(ByVal nnM1序號 As Integer) As Boolean
        Dim vaFunc As Boolean = False
        Dim DB As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
        Try
            Dim r = (From c In DB.M1圖檔 Where c.M1序號 = nnM1序號).SingleOrDefault
            If r IsNot Nothing Then
                Dim vs下載網址1 As String = Vic.VFunction.IsNull(r.下載網址1, "")
                Dim vs下載網址2 As String = Vic.VFunction.IsNull(r.下載網址2, "")
                If Not String.IsNullOrEmpty(vs下載網址1) Then Data_FTP_DeleteFile(vs下載網址1)
                If Not String.IsNullOrEmpty(vs下載網址2) Then Data_FTP_DeleteFile(vs下載網址2)

                DB.M1圖檔.DeleteOnSubmit(r)
                DB.SubmitChanges()

                vaFunc = True
            End If
        Finally
            If DB IsNot Nothing Then DB.Dispose()
        End Try

        Using DB2 As New DC62東莞材料DataContext(Vic.VFunction.ConnString)
            Dim vaBOLCheck As Boolean = Gra_東莞2_材料圖_是否(nnM1序號)
            DB2.Lsp_調整M1品圖(nnM1序號, vaBOLCheck)
        End Using

        Return vaFunc
    End Function
#End Region

#Region "prinofen 串接製程"
    ''' <summary>
    ''' Builds one strip bitmap from a process string: each space-separated token becomes a coloured
    ''' box, and the boxes are laid side by side. An empty string returns Nothing.
    ''' </summary>
    Public Function Gra_東莞_串接製程_Bitmap(ByVal ss串接製程 As String, ByVal nn行高 As Integer) As System.Drawing.Bitmap
        Dim vaBmp As Bitmap = Nothing
        If String.IsNullOrEmpty(ss串接製程) Then Return Nothing

        ' Consecutive spaces produce empty tokens, which the check below skips. For "A  (B C",
        ' three boxes are built: A, B and C.
        Dim vaStrs() As String = ss串接製程.Split(" "c)
        Dim vaBmps As New List(Of Bitmap)
        For I As Integer = 0 To vaStrs.Count - 1
            If Not String.IsNullOrEmpty(vaStrs(I)) Then
                vaBmps.Add(Gra_東莞_串接製程_小段(vaStrs(I), nn行高))
            End If
        Next

        ' If every token was empty, for example "   ", the list is empty and the merge returns
        ' Nothing.
        vaBmp = Gra_東莞_串接製程_合併(vaBmps.ToArray)
        Return vaBmp
    End Function

    ''' <summary>
    ''' Draws one token as a box nn行高 pixels tall and just wide enough for its text.
    ''' </summary>
    Private Function Gra_東莞_串接製程_小段(ByVal ssStr As String, ByVal nn行高 As Integer) As System.Drawing.Bitmap
        If String.IsNullOrEmpty(ssStr) Then Return Nothing

        Dim vaWidth As Integer = Nothing
        Dim vaHeight As Integer = Nothing
        Dim vaBackColor As Drawing.Color = Nothing
        Dim vaRect As Rectangle = Rectangle.Empty
        Dim vaBmp As System.Drawing.Bitmap
        Dim vaGra As System.Drawing.Graphics
        Dim vaForeColor As Drawing.Color = Color.Black
        Dim vaFont As New Font("細明體", 12, FontStyle.Regular, GraphicsUnit.Point, 136)
        Dim vaSize As SizeF
        Dim vaDY As Integer

        ' A leading "(" is removed from the text and selects the Aquamarine background. Other
        ' tokens get LightSkyBlue, the same colour as the strip's fill.
        If ssStr.StartsWith("(") Then
            ssStr = ssStr.Substring(1)
            vaBackColor = Color.Aquamarine
        Else
            vaBackColor = Color.LightSkyBlue
        End If

        ' A 1×1 bitmap exists only to obtain a Graphics for MeasureString. The box size is not
        ' known until the text has been measured.
        vaBmp = New System.Drawing.Bitmap(1, 1)
        vaGra = Graphics.FromImage(vaBmp)

        Dim vaFormat As New StringFormat(StringFormatFlags.NoClip)
        vaSize = vaGra.MeasureString(ssStr, vaFont, PointF.Empty, vaFormat)

        ' Vertical text offset is 6, or 14 when the row is taller than 40. A height of 40 still
        ' uses 6.
        vaDY = 6
        If nn行高 > 40 Then vaDY = 14

        ' Adds 8 to the measured width and draws the text at x=4, leaving 4 pixels on each side.
        ' Text measured at 52.3 gives CInt(60.3) = 60.
        vaWidth = CInt(vaSize.Width + 8)
        vaHeight = nn行高

        vaRect = New Rectangle(0, 0, vaWidth, vaHeight)

        vaBmp.Dispose()

        vaBmp = New System.Drawing.Bitmap(vaWidth, vaHeight)
        vaGra = Graphics.FromImage(vaBmp)

        vaGra.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit

        ' The background fills the whole box before the text is drawn, so the glyphs sit on top of
        ' it.
        vaGra.FillRectangle(New SolidBrush(vaBackColor), vaRect)
        vaGra.DrawString(ssStr, vaFont, New SolidBrush(vaForeColor), 4, vaDY)

        Return vaBmp
    End Function

    ''' <summary>
    ''' Lays the boxes left to right on a fixed canvas. An empty array returns Nothing.
    ''' </summary>
    Private Function Gra_東莞_串接製程_合併(ByVal Arr() As System.Drawing.Bitmap) As System.Drawing.Bitmap
        If Arr.Count = 0 Then Return Nothing

        Dim vaBox300 As System.Drawing.Bitmap = Nothing
        Dim vaGra As System.Drawing.Graphics
        ' The canvas is 1800 pixels wide whatever the total box width. Boxes reaching past that
        ' edge are cut off.
        Dim vaWidth300 As Integer = 1800
        ' Height is taken from the first box. Every box from 小段 shares the same nn行高, so they all
        ' match.
        Dim vaHeight As Integer = Arr(0).Height
        vaBox300 = New System.Drawing.Bitmap(vaWidth300, vaHeight)
        vaGra = System.Drawing.Graphics.FromImage(vaBox300)

        Dim vaR As New Rectangle(0, 0, vaWidth300 - 1, vaHeight - 1)
        vaGra.DrawRectangle(Pens.LightSkyBlue, vaR)
        vaGra.FillRectangle(Brushes.LightSkyBlue, vaR)
        ' The first box is drawn at x=0, before the loop starts at index 1.
        vaGra.DrawImage(Arr(0), 0, 0)

        Dim vaX As Integer = 0
        ' Each box's x is the sum of the widths of all boxes before it. Widths 50, 70 and 40 place
        ' the boxes at 0, 50 and 120.
        For II As Integer = 1 To Arr.Count - 1
            vaX = 0
            For I As Integer = 0 To II - 1
                vaX += Arr(I).Width
            Next
            vaGra.DrawImage(Arr(II), vaX, 0)
        Next

        ' Only the Graphics is disposed. The canvas bitmap is returned to the caller.
        Dim vaBmp1 As Bitmap = vaBox300
        vaGra.Dispose()
        Return vaBmp1
    End Function
#End Region
#End Region

End Module
