' Maintains customer-level records through a LINQ to SQL data context. A binding source lists the
' records by 順序, and each change of the current row copies that record into the detail controls.
' The 修改/儲存 button switches between a browse mode, where the grid and move buttons work, and an
' edit panel; saving writes the controls back and submits. The up and down buttons swap 順序 with
' the neighbouring row. Reloads that reselect a record by 序 set a flag, and closing the form then
' rebuilds the shared context in Dim_Module.
Partial Public Class A1161客戶等級Form
   '=================================================== 程式設定
   Dim m_dc As New DC21常駐資料DataContext(Vic.VFunction.ConnString)
   Dim m_XL1 As DC21.XL1客戶等級
   Dim m_Iss異動 As Boolean = False
   '=================================================== 生命週期
   Private Sub Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
      ' Entering or leaving edit mode reloads with the current 序, so toggling the mode also sets
      ' this flag whenever that 序 is above zero.
      If m_Iss異動 Then Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(Vic.VFunction.ConnString)
   End Sub
   Private Sub Form_Load(sender As Object, e As System.EventArgs) Handles Me.Load
      Me.Cursor = Cursors.WaitCursor
      ' Zero reloads without reselecting a row and leaves m_Iss異動 unchanged.
      subp更新資料(0)
      Me.Cursor = Cursors.Default
   End Sub
   Private Sub Form_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
      ' The toggle flips vvPanel編輯.Enabled, so this first call sets the starting mode from the
      ' panel's state at this point.
      vIs完成Shown = True : subp調整Dgv編輯模式()
   End Sub
   Private Sub vbtn離開_Click(sender As System.Object, e As System.EventArgs) Handles vBtn離開.Click
      Me.Close()
   End Sub

   ''' <summary>
   ''' nn序 is a record's 序 key, not a row index; after requerying, the loop finds the row with that
   ''' key so the selection follows the record even after its 順序 changed.
   ''' </summary>
   Private Sub subp更新資料(ByVal nn序 As Int32)
      Me.Cursor = Cursors.WaitCursor
      bsXL1客戶等級.DataSource = From r In m_dc.XL1客戶等級 Select r Order By r.順序
      ' Called directly so the detail controls show the current row after rebinding, before any
      ' reselection below.
      bsXL1客戶等級.ResetBindings(False) : bsXL1客戶等級_PositionChanged(Me, New System.EventArgs)

      With bsXL1客戶等級
         If nn序 > 0 Then
            Dim cc As DC21.XL1客戶等級
            For nn = 0 To .Count - 1
               cc = CType(bsXL1客戶等級(nn), DC21.XL1客戶等級)
               If cc.序 = nn序 Then .Position = nn : Exit For
            Next : m_Iss異動 = True
         End If
      End With
      Me.Cursor = Cursors.Default
   End Sub
   Private Sub bsXL1客戶等級_PositionChanged(sender As Object, e As System.EventArgs) Handles bsXL1客戶等級.PositionChanged
      ' With no rows, m_XL1 and the controls keep their previous values.
      If vvDgvA.Rows.Count = 0 Then Exit Sub
      m_XL1 = CType(bsXL1客戶等級.Current, DC21.XL1客戶等級)
      '---------------------------------------
      With m_XL1
         vvChk啟用等級.Checked = .啟用等級
         vvChk是否會員.Checked = .是否會員
         vvChk加工免費.Checked = .加工免費
         '----------------------
         VicText等級名稱.Text = Vic.VFunction.IsNull(.等級名稱, "")
         VicText等級代碼.Text = Vic.VFunction.IsNull(.等級代碼, "")
         VicNumeric提醒.Value = .超額提醒
         VicNumeric鎖定.Value = .超額鎖定
         VicRich提醒文字.Text = Vic.VFunction.IsNull(.提醒文字, "")
         VicRich出貨備註.Text = Vic.VFunction.IsNull(.出貨備註, "")
         ' For example, 12.5 shows as "12.5" and 3 as "3".
         VicText業積點數.Text = .會員點數.ToString("#0.####")
      End With
      vvLabel客戶等級.Text = m_XL1.序
      vvLabel價格序號.Text = m_XL1.價格序號

      ' Only 價格序號 values 1 to 16 show the member options; 0, for example, hides them and disables
      ' 啟用等級.
      Dim nn序 As Byte = m_XL1.價格序號
      vvChk啟用等級.Enabled = nn序 >= 1 And nn序 <= 16
      vvChk加工免費.Visible = nn序 >= 1 And nn序 <= 16
      vvChk是否會員.Visible = nn序 >= 1 And nn序 <= 16
      vvLabel免運費.Visible = nn序 >= 1 And nn序 <= 16
      vvLabel免加工費.Visible = nn序 >= 1 And nn序 <= 16
      VicText業積點數.Visible = nn序 >= 1 And nn序 <= 16
      vvPanel超額.Visible = nn序 >= 1 And nn序 <= 16
   End Sub
   Private Sub vbtn上移_Click(sender As System.Object, e As System.EventArgs) Handles vBtn上移.Click
      With bsXL1客戶等級
         Try
            Cursor.Current = Cursors.WaitCursor
            ' The first row has nothing above it; Exit Sub still runs Finally, which resets the
            ' cursor.
            If .Position <= 0 OrElse .Position >= .Count Then Console.Beep() : Exit Sub
            Dim mm客戶 As DC21.XL1客戶等級 = CType(bsXL1客戶等級.Current, DC21.XL1客戶等級)
            Dim dd客戶 As DC21.XL1客戶等級 = CType(bsXL1客戶等級(.Position - 1), DC21.XL1客戶等級)
            Dim nn序 As Integer = mm客戶.序, nn順序 As Integer = mm客戶.順序
            ' Swaps the two 順序 values, e.g. 5 and 3 become 3 and 5, then reloads by 序 so the moved
            ' row stays selected.
            mm客戶.順序 = dd客戶.順序 : dd客戶.順序 = nn順序 : m_dc.SubmitChanges() : subp更新資料(nn序)
         Catch ex As Exception
            ' Any failure is logged and the form closes.
            App錯誤訊息.Write_錯誤訊息(ex) : Me.Close()
         Finally
            Cursor.Current = Cursors.Default
         End Try
      End With
   End Sub
   Private Sub vbtn下移_Click(sender As System.Object, e As System.EventArgs) Handles vBtn下移.Click
      With bsXL1客戶等級
         Try
            Cursor.Current = Cursors.WaitCursor
            ' The last row cannot move down, and an empty list gives Position -1.
            If .Position < 0 OrElse .Position >= .Count - 1 Then Console.Beep() : Exit Sub
            Dim mm客戶 As DC21.XL1客戶等級 = CType(bsXL1客戶等級.Current, DC21.XL1客戶等級)
            Dim dd客戶 As DC21.XL1客戶等級 = CType(bsXL1客戶等級(.Position + 1), DC21.XL1客戶等級)
            Dim nn序 As Integer = mm客戶.序, nn順序 As Integer = mm客戶.順序
            mm客戶.順序 = dd客戶.順序 : dd客戶.順序 = nn順序 : m_dc.SubmitChanges() : subp更新資料(nn序)
         Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex) : Me.Close()
         Finally
            Cursor.Current = Cursors.Default
         End Try
      End With
   End Sub
   '=================================================== 儲存與取消
   Private Sub vvBtn儲存_Click(sender As System.Object, e As System.EventArgs) Handles vvBtn儲存.Click
      ' When the panel is disabled the button reads 修改, and the click only enters edit mode
      ' through the toggle below.
      If vvPanel編輯.Enabled Then
         Try
            Cursor = Cursors.WaitCursor
            '------------------------------------ 寫入資料庫
            m_XL1 = CType(bsXL1客戶等級.Current, DC21.XL1客戶等級)
            '----------------------------------------
            ' 停用等級時,檢查是否存在客戶
            '----------------------------------------
            Dim i可以修改 As Boolean = True
            Dim sTableName As String = "X11客戶資料"
            Dim sConditionT As String = "客戶等級 = {0}"
            Dim sString As String
            If vvChk啟用等級.Checked = False Then
               Dim nn序 As Int32 = m_XL1.價格序號, ss等級 As String = m_XL1.等級名稱
               If nn序 > 0 Then
                  sString = String.Format(sConditionT, nn序.ToString)
                  ' Counts X11客戶資料 rows whose 客戶等級 equals this level's 價格序號; for 3 the condition
                  ' is "客戶等級 = 3", and any count above zero blocks the save. 價格序號 0 skips the
                  ' check.
                  i可以修改 = (TSQL_計算筆數ss條件式(sTableName, sString, TOP_ConnectionBuilder.ConnectionString) = 0)
                  If Not i可以修改 Then MsgBox("< " & ss等級 & " >  尚有客戶設定 , 請勿停用", MsgBoxStyle.Critical, "禁止操作:")
               End If
            End If
            If i可以修改 Then
               With m_XL1
                  .啟用等級 = vvChk啟用等級.Checked
                  .是否會員 = vvChk是否會員.Checked
                  .加工免費 = vvChk加工免費.Checked
                  '----------------------
                  .等級名稱 = VicText等級名稱.Text
                  .等級代碼 = VicText等級代碼.Text
                  .超額提醒 = CInt(VicNumeric提醒.Value)
                  .超額鎖定 = CInt(VicNumeric鎖定.Value)
                  .提醒文字 = VicRich提醒文字.Text
                  .出貨備註 = VicRich出貨備註.Text
                  ' Text that does not convert to 會員點數 throws; the Catch logs the error and
                  ' nothing is submitted.
                  .會員點數 = VicText業積點數.Text
               End With
               m_dc.SubmitChanges()
               '----------------------
            End If
         Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
         Finally
            Cursor = Cursors.Default
         End Try
      End If
      ' Runs after a save, a refused save or an error, so the form always returns to browse mode
      ' with the list reloaded.
      subp調整Dgv編輯模式()
   End Sub

   Private Sub vvBtn取消_Click(sender As System.Object, e As System.EventArgs) Handles vvBtn取消.Click
      ' Edits made in the controls are dropped, because the reload refills them from the unchanged
      ' record.
      subp調整Dgv編輯模式()
   End Sub
   Private Sub subp調整Dgv編輯模式()
      '===============================================修改/完成 儲存 取消
      vvPanel編輯.Enabled = Not vvPanel編輯.Enabled
      If vvPanel編輯.Enabled Then
         '---------------------------- 開始編輯模式
         vvBtn儲存.Text = "儲存" : vvBtn取消.Visible = True
         vBtn離開.Enabled = False : vvPanel移動.Enabled = False
         vvDgvA.Enabled = False : vvDgvA.DefaultCellStyle.BackColor = Cor_唯讀
         '---------------------------- 開始編輯模式
      Else
         '-------------------------- 取消編輯模式
         vvBtn儲存.Text = "修改" : vvBtn取消.Visible = False
         vBtn離開.Enabled = True : vvPanel移動.Enabled = True
         vvDgvA.Enabled = True : vvDgvA.DefaultCellStyle.BackColor = Cor_瀏覽
         '-------------------------- 取消編輯模式
      End If
      ' Reloads with the current record's 序 so it stays selected after the mode change.
      subp更新資料(m_XL1.序)
   End Sub

End Class
