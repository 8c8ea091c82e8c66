''' <summary>
''' Shows a log of application error records, loaded from the XML file ERR_錯誤訊息檔名 into m_DsA, as a
''' list sorted newest first. The selected row's details are shown in text boxes and a rich text
''' box. Loading fills m_DsA, and m_BsA is both the grid's source and the cursor for the other
''' methods. When the selection changes, subp傳出stru錯誤訊息陣列 copies the current row into a stru錯誤訊息,
''' which ShowProperties displays. Saving and printing format the same structure through
''' ShowPropertiesForPrint. Deleting rows rewrites the XML file right away, so the file on disk
''' matches the list.
''' </summary>
Public Class A10系統21錯誤訊息Form
    Private m_DsA As App錯誤訊息DataSet = New App錯誤訊息DataSet
    ''' <summary>
    ''' Bound to m_DsA's App錯誤訊息 table. Its position is the current row that every display, delete,
    ''' save and print action works on.
    ''' </summary>
    Private WithEvents m_BsA As BindingSource = New BindingSource(m_DsA, m_DsA.App錯誤訊息.ToString)

    Private Const STR_StackTrace As String = "於"
    ''' <summary>
    ''' Index of the next character to print from RichTextBoxPrintCtrl1. It is shared across
    ''' PrintPage calls within one print job.
    ''' </summary>
    Private checkPrint As Integer
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        vbtn加入錯誤訊息.Visible = False
        vbtn開啟檔案.Visible = False

        ' Sorting descending on v00日期時間 puts the most recent record at position 0, which is
        ' selected once loading ends.
        m_BsA.Sort = E_App錯誤訊息.v00日期時間.ToString & " DESC"

        With vvDgvA
            .vSetDataSource(m_BsA, False)
            .vSetColumn(0, E_App錯誤訊息.v00日期時間.ToString, -1, Pridania.E_FormatString.YYYYMMDDHHMM000, "發生時間")
        End With

        ' If the file is missing, the table stays empty and the list shows no rows.
        If My.Computer.FileSystem.FileExists(ERR_錯誤訊息檔名) Then m_DsA.ReadXml(ERR_錯誤訊息檔名)

        m_BsA.Position = 0

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub
    Private Sub m_BsA_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_BsA.CurrentChanged
        ' The position is -1 when the list is empty, for example after deleting everything.
        ' Reading fields then would give nothing worth showing.
        If m_BsA.Position < 0 Then Return
        Dim oErr As stru錯誤訊息 = subp傳出stru錯誤訊息陣列()
        ShowProperties(oErr)
    End Sub

    Private Sub ShowProperties(ByVal oErr As stru錯誤訊息)

        v01客戶名稱.Text = oErr.v01客戶名稱
        v02軟體名稱.Text = oErr.v02軟體名稱
        v03軟體版本.Text = oErr.v03軟體版本
        v04伺服器名稱.Text = oErr.v04伺服名稱
        v05資料庫名稱.Text = oErr.v05資庫名稱
        v06資料庫版本.Text = oErr.v06資庫版本
        v11發生日期.Text = oErr.v11發生日期 & "_" & oErr.v12發生時間
        v13電腦名稱.Text = oErr.v13電腦名稱
        v14登入電腦.Text = oErr.v14登入電腦
        v15登入軟體.Text = oErr.v15登入軟體
        v16作業系統.Text = oErr.v16作業系統
        v18主記憶體.Text = oErr.v18主記憶體

        Dim ErrorSource As String = "錯誤來源: " & Environment.NewLine _
                                & "  " & oErr.v21錯誤來源 & Environment.NewLine

        Dim ErrorMessage As String = "錯誤訊息: " & Environment.NewLine _
                                   & "  " & oErr.v22錯誤訊息 & Environment.NewLine

        Dim StackTraceMessage As String = oErr.v23堆疊追蹤
        ' Stack frames are joined by " 於 ", so this puts each frame on its own indented line. For
        ' example, "x 於 A() 於 B()" becomes "x", then "  於 A()", then "  於 B()".
        StackTraceMessage = StackTraceMessage.Replace(" 於 ", " " & Environment.NewLine & "  於 ")
        StackTraceMessage = "堆疊追蹤: " & Environment.NewLine _
                          & "  " & StackTraceMessage

        ' The error message comes first, then the reformatted stack trace, then v31發送郵件 after a
        ' blank line.
        Dim All As String = ErrorMessage & Environment.NewLine & StackTraceMessage
        All = All & Environment.NewLine & Environment.NewLine & oErr.v31發送郵件

        RichTextBoxPrintCtrl1.Text = All

    End Sub

    ''' <summary>
    ''' Copies each column of m_BsA's current row into the structure, with "" as the default. If
    ''' there is no current row, the structure comes back with its fields unset.
    ''' </summary>
    Private Function subp傳出stru錯誤訊息陣列() As stru錯誤訊息
        Dim oErr As stru錯誤訊息

        If m_BsA.Current IsNot Nothing Then
            oErr.v01客戶名稱 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v01客戶名稱.ToString, "")
            oErr.v02軟體名稱 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v02軟體名稱.ToString, "")
            oErr.v03軟體版本 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v03軟體版本.ToString, "")
            '--(只取出 伺服名稱 即可;其它不要; 心理安慰作用.)
            oErr.v04伺服名稱 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v04伺服名稱.ToString, "").ToString.Split(","c)(0)
            oErr.v05資庫名稱 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v05資庫名稱.ToString, "")
            oErr.v06資庫版本 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v06資庫版本.ToString, "")

            oErr.v11發生日期 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v11發生日期.ToString, "")
            oErr.v12發生時間 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v12發生時間.ToString, "")
            oErr.v13電腦名稱 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v13電腦名稱.ToString, "")
            oErr.v14登入電腦 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v14登入電腦.ToString, "")
            oErr.v15登入軟體 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v15登入軟體.ToString, "")
            oErr.v16作業系統 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v16作業系統.ToString, "")
            oErr.v17連線方式 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v17連線方式.ToString, "")
            oErr.v18主記憶體 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v18主記憶體.ToString, "")

            oErr.v21錯誤來源 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v21錯誤來源.ToString, "")
            oErr.v22錯誤訊息 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v22錯誤訊息.ToString, "")
            oErr.v23堆疊追蹤 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v23堆疊追蹤.ToString, "")
            oErr.v31發送郵件 = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v31發送郵件.ToString, "")
        End If
        Return oErr
    End Function

#Region "Toolbar"
    Private Sub vbtn加入錯誤訊息_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn加入錯誤訊息.Click
        Try
            ' Opening this file in the current directory is expected to throw. The exception is
            ' then passed to Write_錯誤訊息_測試資料.
            Dim fileName As String = Environment.CurrentDirectory + "\此道陳述式將會失敗.TXT"
            Using fileStream As System.IO.FileStream = System.IO.File.Open(fileName, IO.FileMode.Open)
                MsgBox("檔案的大小是：" & fileStream.Length, MsgBoxStyle.OkOnly, MessageBoxIcon.Asterisk)
                Return
            End Using
        Catch ex As Exception
            Write_錯誤訊息_測試資料(ex)
        End Try
    End Sub
    Private Sub vbtn刪除1筆_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除1筆.Click

        If m_BsA.Position < 0 Then Console.Beep() : Return

        ' Rewriting the whole dataset to the file right after the removal keeps the file in step
        ' with the list.
        m_BsA.RemoveCurrent()
        m_DsA.WriteXml(ERR_錯誤訊息檔名)

    End Sub

    Private Sub vbtn刪除全部_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn刪除全部.Click

        ' With no rows, it only beeps and skips the confirmation.
        If m_BsA.Position < 0 Then Console.Beep() : Return

        If MsgBox("錯誤訊息 是否 < 全部刪除 > ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            ' Clearing the table and then writing it leaves the file holding an empty dataset.
            m_DsA.App錯誤訊息.Clear()
            m_DsA.WriteXml(ERR_錯誤訊息檔名)
        End If
    End Sub

    Private Sub vbtn離開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn離開.Click
        Me.Close()
    End Sub

    Private Sub vbtn開啟檔案_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn開啟檔案.Click
        If Not Pridania.Func.StartOpen(ERR_錯誤訊息檔名) Then
            MsgBox("檔案 不存在 ...", MsgBoxStyle.Critical, "禁止操作:")
        End If
    End Sub

    Private Sub vbtn儲存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn儲存.Click
        ' The current row's timestamp text becomes the base of the output file name.
        Dim d As String = Tak1_欄位值(m_BsA, -1, E_App錯誤訊息.v00日期時間.ToString, "") ' 檔案名稱;
        ' An empty value means there is no current row, so nothing is saved.
        If String.IsNullOrEmpty(d) Then MsgBox("查 無 資 料 ...", MsgBoxStyle.Critical, "禁止操作:") : Return
        ' Characters that are not allowed or are awkward in file names are replaced. For example,
        ' "A/B C:D" becomes "Err_A-B_C-D.TXT".
        d = "Err_" & d.Replace("/", "-").Replace(" ", "_").Replace(":", "-") & ".TXT"
        Dim oErr As stru錯誤訊息 = subp傳出stru錯誤訊息陣列()
        Dim ErrorMessage As String = ShowPropertiesForPrint(oErr)
        Dim fullFilePath As String
        fullFilePath = My.Computer.FileSystem.CombinePath(My.Computer.FileSystem.SpecialDirectories.MyDocuments, d)         ' ~\MyDocuments\XXX.TXT; 建立 < 此一 檔案 > 在:
        Try
            ' False means the file is overwritten, not appended to. This copy in My Documents is
            ' written even if the user later cancels the dialog.
            My.Computer.FileSystem.WriteAllText(fullFilePath, ErrorMessage, False)  ' 前所儲存的檔案 < 刪除掉 >;  開啟 此一檔案 加入;

            Dim MySaveFileDialog As New System.Windows.Forms.SaveFileDialog
            MySaveFileDialog.FileName = fullFilePath

            MySaveFileDialog.Filter = "文字檔 | *.TXT"
            If MySaveFileDialog.ShowDialog = DialogResult.OK Then
                Dim fileN As String = MySaveFileDialog.FileName
                ' COPY  (複製) 檔案 < 會 > 覆蓋 掉 相同檔案名稱; 
                My.Computer.FileSystem.CopyFile(fullFilePath, fileN, True)
                MsgBox("存檔 成功 ...", MsgBoxStyle.OkOnly, "提示:")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub vbtn列印_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbtn列印.Click

        ' Printing needs a current row, so with an empty list it only beeps.
        If m_BsA.Position < 0 Then Console.Beep() : Return

        Dim oErr As stru錯誤訊息 = subp傳出stru錯誤訊息陣列()
        Dim ErrorMessage As String = ShowPropertiesForPrint(oErr)

        ' The control's text is replaced with the print layout because the PrintPage handler
        ' prints straight from this control. The on-screen text stays in that layout until the
        ' selection changes.
        RichTextBoxPrintCtrl1.Text = ErrorMessage

        If PrintDialog1.ShowDialog = DialogResult.OK Then
            Try
                ' PrintDocument margins are in hundredths of an inch, so 25 gives a quarter-inch
                ' margin on each side.
                PrintDocument1.DefaultPageSettings.Margins.Top = 25
                PrintDocument1.DefaultPageSettings.Margins.Left = 25
                PrintDocument1.DefaultPageSettings.Margins.Right = 25
                PrintDocument1.DefaultPageSettings.Margins.Bottom = 25

                PrintDocument1.Print()
            Catch ex As Exception
                MsgBox(ex.Message, , "錯誤訊息...")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds the text used for both saving and printing. It has a fixed header, one line per group
    ''' of environment fields, then the error message, the stack trace split into one frame per
    ''' line, and finally v31發送郵件.
    ''' </summary>
    Private Function ShowPropertiesForPrint(ByVal oErr As stru錯誤訊息) As String
        Dim ErrorMessage As String = ""
        Dim myBuilder As System.Text.StringBuilder = New System.Text.StringBuilder(String.Empty)
        myBuilder.AppendLine("非常抱歉: 系統運行問題對您造成不便,請將本訊息傳真給敝公司,感激不盡...")
        myBuilder.AppendLine("研發單位: 範例科技工作室    傳真電話：（０２）５５５５０１００")
        myBuilder.AppendLine("")
        myBuilder.AppendLine("發生日期: " & oErr.v11發生日期 & "  " & oErr.v12發生時間)
        myBuilder.AppendLine("客戶名稱: " & oErr.v01客戶名稱)
        myBuilder.AppendLine("軟體名稱: " & oErr.v02軟體名稱 & "  " & oErr.v03軟體版本)
        myBuilder.AppendLine("伺 服 器: " & oErr.v04伺服名稱 & "  " & oErr.v17連線方式)
        myBuilder.AppendLine("資 料 庫: " & oErr.v05資庫名稱 & "  " & oErr.v06資庫版本 & "  " & oErr.v15登入軟體)
        myBuilder.AppendLine("電腦名稱: " & oErr.v13電腦名稱 & "  " & oErr.v16作業系統 & "  " & oErr.v14登入電腦 & "  " & oErr.v18主記憶體)


        Dim ErrorSource As String = "錯誤訊息: " & Environment.NewLine _
                                    & "  " & oErr.v22錯誤訊息 & Environment.NewLine
        Dim StackTraceMessage As String = oErr.v23堆疊追蹤
        ' Uses the same " 於 " frame splitting as ShowProperties, so the screen and printed layouts
        ' match.
        StackTraceMessage = StackTraceMessage.Replace(" 於 ", " " & Environment.NewLine & "  於 ")
        StackTraceMessage = "堆疊追蹤: " & Environment.NewLine _
                          & "  " & StackTraceMessage

        Dim All As String = Environment.NewLine & ErrorSource & Environment.NewLine & StackTraceMessage
        myBuilder.AppendLine(All)
        myBuilder.AppendLine("")
        myBuilder.AppendLine(oErr.v31發送郵件)

        ErrorMessage = myBuilder.ToString
        Return ErrorMessage
    End Function
#End Region


#Region "Print Preview"
    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resetting the index at the start of each job makes every new print start from the first
        ' character, not where the last job stopped.
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try

            ' Print renders characters from checkPrint up to TextLength on this page and returns
            ' the index of the first character that did not fit.
            checkPrint = Me.RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)
            ' If characters remain, another PrintPage call follows and starts from the returned
            ' index. For example, with 3000 characters and 1200 fitting per page, the calls return
            ' 1200, 2400 and 3000.
            If (checkPrint < RichTextBoxPrintCtrl1.TextLength) Then
                e.HasMorePages = True
                Return
            End If

            e.HasMorePages = False

        Catch ex As Exception
            MsgBox(ex.Message, , "錯誤訊息...")
        End Try

    End Sub
#End Region

End Class
