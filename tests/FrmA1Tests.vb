' Exercises frm.A1 by calling its helper modules directly and by driving its dialogs as a user
' would: a test builds a form, calls Show, sets controls found by name through Controls.Find or
' reflection, clicks buttons with PerformClick, and then reads the resulting rows back through a
' fresh LINQ to SQL DataContext. Modal dialogs opened during a click are answered by the nested
' Dialogs class, which works from Application.Idle and must have its steps queued before the click
' that opens them. Shared fields such as Vic.VFunction.ConnString and Dim_Module.TOP_DC常駐 are set
' by each test before its form is created. Rows get random GUID-based keys and are removed in
' Finally blocks, so runs can share the database.
Imports frm.A1

''' <summary>Jobs of frm.A1 (shared/survey/jobs-frmA1-forms.md) through its dialogs and modules; the master-data dialogs work on 華山彩印 through the SQL Server stand-in.</summary>
Public Class FrmA1Tests

    ''' <summary>
    ''' Controls.Find with True searches nested containers as well; indexing (0) throws when no
    ''' control has the name, and CType throws when the control is not a Button.
    ''' </summary>
    Private Shared Function Btn(f As Form, name As String) As Button
        Return CType(f.Controls.Find(name, True)(0), Button)
    End Function

    ' J02: the major-delete prompt answers OK when confirmed and raises v1確定Click.
    <Fact>
    Public Sub J02_DeletePrompt_ConfirmAnswersOK()
        ' The argument picks the prompt's size from EE_刪除的Form面積; the Using block disposes the
        ' form even when an assertion fails.
        Using f As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)
            Dim raised As Boolean = False
            ' PerformClick raises the event synchronously, so the flag is already set when the
            ' assertion below reads it.
            AddHandler f.v1確定Click, Sub() raised = True
            ' Button.PerformClick only raises Click on a button that can be selected, which needs
            ' the form shown, so every dialog test calls Show first.
            f.Show()
            Btn(f, "vBas確定Button").PerformClick()
            ' The form is shown modelessly, so the answer is read from the form's DialogResult
            ' property rather than from a ShowDialog return value.
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.True(raised)
        End Using
    End Sub

    ' J02: in "only the OK button" mode the remaining button reads 確 定 but still answers Cancel.
    <Fact>
    Public Sub J02_DeletePrompt_OnlyOkModeStillCancels()
        Using f As New A10系統12提示重大刪除Form(EE_刪除的Form面積.大)
            f.v1只秀確定鈕 = True
            f.Show()
            ' The form itself is visible, so a false Visible here means the OK button itself is
            ' hidden, not merely its parent.
            Assert.False(Btn(f, "vBas確定Button").Visible)
            Dim b = Btn(f, "vBas取消Button")
            ' The comparison is exact, so the space between the two characters is part of the
            ' expected caption.
            Assert.Equal("確 定", b.Text)
            b.PerformClick()
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
    End Sub

    ' J45: a work type that already carries a modulus gets the new one in its place.
    <Fact>
    Public Sub J45_WorkTypeModulus_ReplacesExisting()
        ' Worked example: "ABC x 2" joined with "3" must give "ABC x 3", not "ABC x 2 x 3";
        ' splitting "ABC x 2" gives the two-element array {"ABC", "2"}.
        Assert.Equal("ABC x 3", Lib_VB.Sub_工作類別x模數_串起來("ABC x 2", "3"))
        Assert.Equal({"ABC", "2"}, Lib_VB.Sub_工作類別x模數_拆開("ABC x 2"))
    End Sub

    ' J45: the multiplier counts only when the work type before " x " does not end in a digit.
    <Fact>
    Public Sub J45_WorkTypeMultiplier_OnlyAfterNonDigit()
        ' "Board x 3": the character before " x " is "d", not a digit, so 3 is returned; in "Part2
        ' x 3" it is "2", so the multiplier falls back to 1.
        Assert.Equal(3D, Lib_VB.Sub_工作類別_x倍數("Board x 3"))
        Assert.Equal(1D, Lib_VB.Sub_工作類別_x倍數("Part2 x 3"))
    End Sub

    ' J45: a NULL field gives the caller's default.
    <Fact>
    Public Sub J45_FieldValue_NullGivesDefault()
        ' The column is typed Integer, and Rows.Add(DBNull.Value) makes a one-field row whose only
        ' value is DBNull, so the default of 7 has to come back.
        Dim t As New DataTable()
        t.Columns.Add("a", GetType(Integer))
        Dim r = t.Rows.Add(DBNull.Value)
        Assert.Equal(7, Lib_VB.Tak1_欄位值(r, "a", 7))
    End Sub

    ' J10: a logged error is appended to the error-log file (then the viewer opens; closed here).
    <Fact>
    Public Sub J10_ErrorLog_WritesRecord()
        ' A new file under the temp folder per run means the log holds only this test's record,
        ' which the row count of 1 below relies on; assigning the shared file name redirects
        ' Write_錯誤訊息 to it.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "ErrMessage-" & Guid.NewGuid().ToString("N") & ".xml")
        App錯誤訊息.ERR_錯誤訊息檔名 = file
        ' Any open error viewer is closed whenever the message loop goes idle, so the viewer that
        ' opens after logging cannot block the test; ToList copies the forms first because Close
        ' changes Application.OpenForms during the loop.
        Dim closeViewer As EventHandler = Sub()
                                              For Each f In Application.OpenForms.OfType(Of A10系統21錯誤訊息Form)().ToList()
                                                  f.Close()
                                              Next
                                          End Sub
        AddHandler Application.Idle, closeViewer
        Try
            ' The exception is thrown and caught, not just constructed, so it carries a stack
            ' trace the way a logged error does.
            Try
                Throw New InvalidOperationException("J10 測試訊息")
            Catch ex As Exception
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        Finally
            ' Application.Idle is a shared event; removing the handler in Finally stops it from
            ' closing viewers that later tests open.
            RemoveHandler Application.Idle, closeViewer
        End Try
        ' The file is read back into the same typed DataSet, so its table, App錯誤訊息, can be counted
        ' directly.
        Dim ds As New App錯誤訊息DataSet
        ds.ReadXml(file)
        Assert.Equal(1, ds.App錯誤訊息.Rows.Count)
        Assert.Contains("J10 測試訊息", ds.GetXml())
        ' The file is removed only after the assertions pass; a failed assertion leaves it in the
        ' temp folder.
        IO.File.Delete(file)
    End Sub

    ' J46: Taiwan VAT-ID check digit (weights 1,2,1,2,1,2,4,1; digit sums add up to a multiple of 10).
    <Fact>
    Public Sub J46_VatId_CheckDigit()
        ' Worked example: digits 2,2,0,9,9,1,3,1 times weights 1,2,1,2,1,2,4,1 give
        ' 2,4,0,18,9,2,12,1; their digit sums 2,4,0,9,9,2,3,1 add up to 30, a multiple of 10. With
        ' last digit 2 the total is 31, so the second number fails.
        Assert.True(Data_Module.Data_驗證_台灣8碼統編("22099131"))
        Assert.False(Data_Module.Data_驗證_台灣8碼統編("22099132"))
    End Sub

    ' J46: with a 7 in the seventh place a remainder of 9 is also accepted.
    <Fact>
    Public Sub J46_VatId_SeventhDigitSevenRule()
        ' Worked example: products 1,0,0,0,0,0,28,8; the digits of 28 add up to 10, so the total
        ' is 19, which leaves 9 when divided by 10, and only the seventh-digit-7 rule accepts it.
        Assert.True(Data_Module.Data_驗證_台灣8碼統編("10000078"))
    End Sub

    ' J46: printing hours leave out the lunch break.
    <Fact>
    Public Sub J46_PrintMinutes_LeaveOutLunch()
        Dim d = New Date(2020, 3, 2)
        ' From 8:00 to 17:00 is 540 minutes; taking away the 60-minute break from 12:00 to 13:00
        ' leaves 480.
        Assert.Equal(480, Data_Module.Data_計算_印刷工時(d.AddHours(8), d.AddHours(17), d.AddHours(12), d.AddHours(13)))
    End Sub

    ' J46: ROC (Minguo) dates keep the month and day of the original date.
    <Fact>
    Public Sub J46_RocDate()
        ' Year 2000 minus 1911 gives 89; 29 February is used because year 89 is not a leap year,
        ' so a value built as a Date in year 89 with the same month and day could not exist.
        Assert.Equal("89/02/29", Data_Module.Data_西元轉民國(New Date(2000, 2, 29)))
    End Sub

    ''' <summary>
    ''' Every form and DataContext in the tests below opens this database through this string or
    ''' through the shared fields set from it.
    ''' </summary>
    Private Const CS As String = "Data Source=127.0.0.1;Initial Catalog=華山彩印;User ID=sa;Password=sa"

    ''' <summary>
    ''' The result is Object, so callers set .Value, .Text or .Checked and call PerformClick late
    ''' bound, and pass it where a DataGridView or CheckedListBox is expected, which needs Option
    ''' Strict Off.
    ''' </summary>
    Private Shared Function Ctl(f As Form, name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    ' J29: adding a holiday through the edit dialog; a working day always gets the name 工作日.
    <Fact>
    Public Sub J29_HolidayDialog_WorkingDayGetsFixedName()
        ' Random.Next(600) gives 0 to 599, so the year lies from 2300 to 2899, far from dates in
        ' real use and unlikely to match another run's holiday row.
        Dim d = New Date(2300 + New Random().Next(600), 5, 4)
        Using dc As New DC11系統設定DataContext(CS)
            ' The dialog is handed the test's own DataContext and a new, empty BindingSource; the
            ' saved row is then read and deleted through that same context.
            Using f As New A1172增修假日日期Form(Vic.E0_操作模式.新增, dc, New BindingSource())
                f.Show()
                Ctl(f, "VicDate假日日期").Value = d
                Ctl(f, "VicText假日名稱").Text = "補班"
                ' With 工作日 checked, the name 補班 typed above is expected to be replaced by 工作日 on
                ' save.
                Ctl(f, "vvChk工作日").Checked = True
                Ctl(f, "vBas儲存Button").PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                ' Ret_序 holds the 序 of the row the dialog saved; Single throws unless exactly one
                ' row has it.
                Dim row = dc.X33假日日期.Single(Function(r) r.序 = f.Ret_序)
                Assert.Equal(d, row.假日日期)
                Assert.Equal("工作日", row.假日名稱)
                Assert.True(row.工作日)
                dc.X33假日日期.DeleteOnSubmit(row)
                dc.SubmitChanges()
            End Using
        End Using
    End Sub

    ' J43: an edit lock is the caller's own when the same computer holds it, even under another user; unlocking twice fails.
    <Fact>
    Public Sub J43_EditLock_SameComputerCountsAsOwner()
        ' ConnString is a shared field, so each test that reaches the lock module sets it itself
        ' instead of relying on test order.
        Vic.VFunction.ConnString = CS
        Dim key = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Both calls use the same key and different users from the same computer; both succeed
        ' and, per the count below, leave one lock row.
        Assert.True(Lib_異動_鎖定.Sub_編輯中_鎖定(E0_編輯中.未定義, key, "修改", "甲"))
        Assert.True(Lib_異動_鎖定.Sub_編輯中_鎖定(E0_編輯中.未定義, key, "修改", "乙"))
        Using dc As New DC11系統設定DataContext(CS)
            Assert.Equal(1, dc.X99編輯中.Count(Function(r) r.資料錄編號 = key))
        End Using
        Assert.True(Lib_異動_鎖定.Sub_編輯中_解除(E0_編輯中.未定義, key))
        ' After the first release no lock row is left for the key, so the second release reports
        ' False.
        Assert.False(Lib_異動_鎖定.Sub_編輯中_解除(E0_編輯中.未定義, key))
    End Sub

    ' J25: a new machine-stop reason is saved with its code and summary through the edit dialog.
    <Fact>
    Public Sub J25_StopReasonDialog_AddsReason()
        Using dc As New DC11系統設定DataContext(CS)
            Dim used = dc.P06停機原因.Select(Function(r) r.停機原因).ToList()
            ' The first code from 1 to 255 not yet stored is chosen; First throws if all 255 are
            ' in use.
            Dim code = Enumerable.Range(1, 255).First(Function(n) Not used.Contains(n))
            Using f As New A1132增修停機原因Form(Vic.E0_操作模式.新增, dc, New BindingSource())
                f.Show()
                Ctl(f, "VicNumeric停機原因").Value = code
                Ctl(f, "VicText停機摘要").Text = "換版"
                Ctl(f, "vBas儲存Button").PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Dim row = dc.P06停機原因.Single(Function(r) r.序 = f.Ret_序)
                Assert.Equal(code, row.停機原因)
                Assert.Equal("換版", row.摘要)
                dc.P06停機原因.DeleteOnSubmit(row)
                dc.SubmitChanges()
            End Using
        End Using
    End Sub

    ' ---- master-data dialogs (J22–J31), driven as a user drives them; Dialogs answers the modal dialogs they open ----

    Private Shared Function NewKey(prefix As String, Optional n As Integer = 6) As String
        ' Format "N" gives 32 hex digits without dashes, so n may be at most 32; NewKey("P")
        ' yields "P" plus 6 hex digits, 7 characters in all.
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, n)
    End Function

    ' Removes what a test made, also when it failed half-way (tests may run on a database with other runs' rows).
    Private Shared Sub Cleanup(sql As String, ParamArray args() As Object)
        ' A fresh context is used, so cleanup works even when the test's own context is left in a
        ' failed state; ExecuteCommand sends the {0}-style values as parameters rather than
        ' pasting them into the SQL text.
        Using dc As New DC11系統設定DataContext(CS)
            dc.ExecuteCommand(sql, args)
        End Using
    End Sub

    ' A component the form's designer declares Friend (toolbar buttons are not controls).
    Private Shared Function Member(f As Object, name As String) As Object
        ' VB exposes designer WithEvents members as properties, which is why GetProperty finds
        ' them; a missing name gives Nothing and then a NullReferenceException on GetValue.
        Const flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Return f.GetType().GetProperty(name, flags).GetValue(f)
    End Function

    ' Clicks the grid row whose bound item matches, as a user picks a row.
    Private Shared Sub PickRow(Of T)(g As DataGridView, match As Func(Of T, Boolean))
        ' First throws when no bound row matches, for example when the grid has not loaded the
        ' test's row.
        Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) match(CType(r.DataBoundItem, T)))
        ' DataGridView refuses an invisible cell as CurrentCell, so the first visible cell is
        ' taken; setting it moves the current row as a user's click would.
        g.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
    End Sub

    ' Answers, in order, the dialogs that the code under test opens modally (from the UI loop's idle time). A message
    ' box or error viewer that no step expects is closed (the test can't hang) and reported by Left.
    Private NotInheritable Class Dialogs : Implements IDisposable
        ''' <summary>
        ''' Each step holds a name for Left, a predicate that recognises the dialog, and the action
        ''' that answers it; queue order is the order the dialogs are expected to appear.
        ''' </summary>
        Private ReadOnly m_Steps As New Queue(Of Tuple(Of String, Func(Of Form, Boolean), Action(Of Form)))
        ''' <summary>
        ''' Texts of stray message boxes and error viewers that were closed without a matching step.
        ''' </summary>
        Private ReadOnly m_Unexpected As New List(Of String)
        Public Sub New()
            ' A modal dialog runs its own message loop, which also raises Application.Idle, so
            ' OnIdle runs while the test's click is still blocked inside ShowDialog.
            AddHandler Application.Idle, AddressOf OnIdle
        End Sub
        Public Function Answer(Of T As Form)(act As Action(Of T)) As Dialogs
            ' TypeOf also matches subclasses of T; returning Me lets steps be chained.
            m_Steps.Enqueue(Tuple.Create(Of String, Func(Of Form, Boolean), Action(Of Form))(GetType(T).Name, Function(f) TypeOf f Is T, Sub(f) act(CType(f, T))))
            Return Me
        End Function
        ' A message box (MsgBox) closed with the given answer.
        Public Function MsgBox(result As DialogResult) As Dialogs
            ' Setting a non-None DialogResult on a form shown modally closes it, which returns
            ' control to the code that called MsgBox with that answer.
            m_Steps.Enqueue(Tuple.Create(Of String, Func(Of Form, Boolean), Action(Of Form))("MsgBox", AddressOf IsMessage, Sub(f) f.DialogResult = result))
            Return Me
        End Function
        ' "" when every step was answered and nothing unexpected showed up.
        Public ReadOnly Property Left As String
            Get
                ' Example: an unshown edit dialog plus one stray message box gives "not shown:
                ' A1112增修印式Form; unexpected MessageBoxForm …"; with both lists empty String.Join
                ' returns "".
                Return String.Join("; ", m_Steps.Select(Function(s) "not shown: " & s.Item1).Concat(m_Unexpected))
            End Get
        End Property
        Private Shared Function IsMessage(f As Form) As Boolean
            ' The message box form is recognised by its type name alone, so no reference to its
            ' type is needed.
            Return f.GetType().Name = "MessageBoxForm"
        End Function
        Private Sub OnIdle(sender As Object, e As EventArgs)
            ' Only visible forms are considered; the form under test is among them but matches no
            ' predicate and is not closed.
            Dim shown = Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
            If m_Steps.Count > 0 Then
                ' Only the head of the queue is tried, so a later step waits until every earlier
                ' dialog has shown; a dialog matching a later step meanwhile is left open.
                Dim s = m_Steps.Peek()
                Dim f = shown.FirstOrDefault(Function(x) s.Item2.Invoke(x))
                If f IsNot Nothing Then
                    m_Steps.Dequeue()
                    s.Item3.Invoke(f)
                    ' One dialog is answered per idle pass; the next step is looked for on a later
                    ' pass.
                    Return
                End If
            End If
            ' A message box or error viewer that does not match the head step is closed and
            ' recorded; other unmatched forms are left open.
            For Each f In shown.Where(Function(x) IsMessage(x) OrElse TypeOf x Is A10系統21錯誤訊息Form)
                m_Unexpected.Add("unexpected " & f.GetType().Name & " " & f.Text)
                f.Close()
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Unhooking is needed because Application.Idle is shared; in a two-resource Using, VB
            ' disposes the Dialogs before the form.
            RemoveHandler Application.Idle, AddressOf OnIdle
        End Sub
    End Class

    ' J22: a print method added from the master list through its edit dialog is stored last in the order.
    <Fact>
    Public Sub J22_PrintMethods_AddFromMasterList()
        Vic.VFunction.ConnString = CS
        Dim name = NewKey("P")
        Using f As New A1111印刷方式Form(True, True, True), d As New Dialogs()
            f.Show()
            ' The step is queued before the click, because the click opens the edit dialog modally
            ' and returns only after OnIdle has answered it.
            d.Answer(Of A1112增修印式Form)(Sub(e)
                                              Ctl(e, "VicText印刷方式").Text = name
                                              ' SelectedIndex is set from the enum value, so this
                                              ' relies on the combo's item order following
                                              ' E0_印刷方式.
                                              Ctl(e, "VicCombo對應政策").SelectedIndex = Vic.E0_印刷方式.前後版
                                              Ctl(e, "VicNumeric後版數").Value = 2
                                              Ctl(e, "vBas儲存Button").PerformClick()
                                          End Sub)
            Try
                Member(f, "vbtn新增").PerformClick()
                Assert.Equal("", d.Left)
                Using dc As New DC11系統設定DataContext(CS)
                    Dim row = dc.印刷方式.Single(Function(r) r.印刷名稱 = name)
                    Assert.Equal(CByte(Vic.E0_印刷方式.前後版), row.印刷方式)
                    ' Only 後版數 was entered, yet 前版數 is expected to be 4.
                    Assert.Equal(4, row.前版數)
                    Assert.Equal(2, row.後版數)
                    ' Equal to the table's highest 順序, so the new method is stored last.
                    Assert.Equal(dc.印刷方式.Max(Function(r) r.順序), row.順序)
                End Using
                ' Closing the list is expected to report OK.
                f.Close()
                Assert.Equal(DialogResult.OK, f.DialogResult)
            Finally
                ' The dialog created the row and the test holds no entity for it, so it is removed
                ' by name with SQL.
                Cleanup("DELETE FROM [VPublic].[印刷方式] WHERE [印刷名稱] = {0}", name)
            End Try
        End Using
    End Sub

    ' J22: moving a print method up swaps its place in the order with the one above it.
    <Fact>
    Public Sub J22_PrintMethods_MoveUpSwapsOrder()
        Vic.VFunction.ConnString = CS
        Dim n1 = NewKey("U"), n2 = NewKey("U")
        Using dc As New DC11系統設定DataContext(CS)
            ' Max over a nullable column yields Nothing on an empty table, hence the 0; example:
            ' top 7 places a at 8 and b at 9, and after moving b up a holds 9 and b 8.
            Dim top = If(dc.印刷方式.Max(Function(r) r.順序), 0)
            Dim a As New DC11.印刷方式 With {.印刷名稱 = n1, .前版數 = 4, .後版數 = 4, .順序 = top + 1}
            Dim b As New DC11.印刷方式 With {.印刷名稱 = n2, .前版數 = 4, .後版數 = 4, .順序 = top + 2}
            dc.印刷方式.InsertAllOnSubmit({a, b})
            dc.SubmitChanges()
            Try
                Using f As New A1111印刷方式Form(True, True, True), d As New Dialogs()
                    f.Show()
                    PickRow(Of DC11.印刷方式)(Ctl(f, "vvDgvA"), Function(r) r.印刷名稱 = n2)
                    Member(f, "vbtn上移").PerformClick()
                    Assert.Equal("", d.Left)
                End Using
                ' The form changed the rows through its own context, so dc's cached a and b are
                ' reloaded from the database before their 順序 is checked.
                dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, {a, b})
                Assert.Equal(top + 2, a.順序)
                Assert.Equal(top + 1, b.順序)
            Finally
                dc.印刷方式.DeleteAllOnSubmit({a, b})
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J23: a delivery address saved through the address dialog (opened as the address list opens it to add one).
    <Fact>
    Public Sub J23_DeliveryAddress_AddThroughEditDialog()
        Vic.VFunction.ConnString = CS
        ' A new shared resident context per test makes the form read this database, not a context
        ' left by an earlier test.
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Dim cust = NewKey("C"), sn = NewKey("S")
        Using f As New A1122地址增修Form(cust, Vic.E0_操作模式.新增, 0), d As New Dialogs()
            f.Show()
            Ctl(f, "簡稱TextBox").Text = sn
            ' The typed name ends in a space; the stored 稱呼 checked below is expected without it.
            Ctl(f, "送貨稱呼TextBox").Text = "華山彩印 "
            Ctl(f, "送貨地址TextBox").Text = "中正路1號"
            Try
                Member(f, "vBas儲存Button").PerformClick()
                Assert.Equal("", d.Left)
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Using dc As New DC11系統設定DataContext(CS)
                    Dim row = dc.X12送貨地點.Single(Function(r) r.序 = f.Ret_X12序號)
                    Assert.Equal(cust, row.客戶代號)
                    Assert.Equal(sn, row.簡稱)
                    Assert.Equal("華山彩印", row.稱呼)
                    Assert.Equal("中正路1號", row.送貨地址)
                End Using
            Finally
                ' Every address row of the random customer is removed, whatever the dialog stored.
                Cleanup("DELETE FROM [dbo].[X12送貨地點] WHERE [客戶代號] = {0}", cust)
            End Try
        End Using
    End Sub

    ' J23: a customer's second address with the same short name is refused and the dialog stays open.
    <Fact>
    Public Sub J23_DeliveryAddress_DuplicateShortNameRefused()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Dim cust = NewKey("C"), sn = NewKey("S")
        Using dc As New DC11系統設定DataContext(CS)
            Dim first As New DC11.X12送貨地點 With {.客戶代號 = cust, .簡稱 = sn, .稱呼 = "甲"}
            dc.X12送貨地點.InsertOnSubmit(first)
            dc.SubmitChanges()
            Try
                Using f As New A1122地址增修Form(cust, Vic.E0_操作模式.新增, first.序), d As New Dialogs()
                    f.Show()
                    ' The refusal message is answered OK; if it never appears, Left reports the
                    ' unshown step.
                    d.MsgBox(DialogResult.OK)
                    Ctl(f, "簡稱TextBox").Text = sn
                    Ctl(f, "送貨稱呼TextBox").Text = "乙"
                    Member(f, "vBas儲存Button").PerformClick()
                    Assert.Equal("", d.Left)
                    ' None means the save was refused without closing the dialog.
                    Assert.Equal(DialogResult.None, f.DialogResult)
                End Using
                ' One row, the one inserted above, shows the duplicate was not stored.
                Assert.Equal(1, dc.X12送貨地點.Count(Function(r) r.客戶代號 = cust))
            Finally
                dc.X12送貨地點.DeleteOnSubmit(first)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J24: the postcode picker, opened from the address dialog with a 3-character code, selects that code's town
    ' and hands back the code and county + town.
    <Fact>
    Public Sub J24_PostcodePicker_SelectsTheTypedCode()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Dim county = NewKey("縣"), rnd As New Random()
        Using dc As New DC11系統設定DataContext(CS)
            Dim used = dc.X32郵遞區號鄉鎮.Select(Function(r) r.郵遞區號).ToList()
            ' Candidates are "Z00" to "ZFF", 256 codes, minus those stored; two are drawn at
            ' random and sorted, e.g. "Z3A","Z07" become "Z07","Z3A". Fewer than two free codes
            ' makes codes(1) throw.
            Dim codes = Enumerable.Range(0, 256).Select(Function(n) "Z" & n.ToString("X2")).Where(Function(c) Not used.Contains(c)).OrderBy(Function(c) rnd.Next()).Take(2).OrderBy(Function(c) c).ToArray()
            Dim rows = {New DC11.X32郵遞區號鄉鎮 With {.郵遞區號 = codes(0), .縣市 = county, .鄉鎮 = "甲鎮"},
                        New DC11.X32郵遞區號鄉鎮 With {.郵遞區號 = codes(1), .縣市 = county, .鄉鎮 = "乙鎮"}}
            dc.X32郵遞區號鄉鎮.InsertAllOnSubmit(rows)
            dc.SubmitChanges()
            Try
                Using f As New A1122地址增修Form(NewKey("C"), Vic.E0_操作模式.新增, 0), d As New Dialogs()
                    f.Show()
                    ' The later of the two sorted codes is typed, so a picker that merely kept its
                    ' first row would hand back the wrong code.
                    Ctl(f, "送貨郵遞區號TextBox").Text = codes(1)
                    ' The picker's step only clicks 確定, so the handed-back code is whatever row
                    ' the picker selected for the typed code.
                    d.Answer(Of A1143郵遞區號選單Form)(Sub(p) Ctl(p, "vBtn確定").PerformClick())
                    Ctl(f, "vvBtn郵區").PerformClick()
                    Assert.Equal("", d.Left)
                    Assert.Equal(codes(1), Ctl(f, "送貨郵遞區號TextBox").Text)
                    ' County and town are expected joined with nothing between them.
                    Assert.Equal(county & "乙鎮", Ctl(f, "縣市鄉鎮TextBox").Text)
                End Using
            Finally
                dc.X32郵遞區號鄉鎮.DeleteAllOnSubmit(rows)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J26: a postcode added from the postcode list through its edit dialog; its new county is added as well.
    <Fact>
    Public Sub J26_Postcodes_AddWithNewCounty()
        Vic.VFunction.ConnString = CS
        ' code is "Y" plus 5 hex digits, 6 characters; county is 縣 plus 6.
        Dim code = NewKey("Y", 5), county = NewKey("縣")
        Using f As New A1141郵遞區號Form(True, True, True, "20"), d As New Dialogs()
            f.Show()
            d.Answer(Of A1142增修郵區Form)(Sub(e)
                                              Ctl(e, "VicText郵遞區號").Text = code
                                              Ctl(e, "VicText省縣市").Text = county
                                              Ctl(e, "VicText市鄉鎮").Text = "甲鎮"
                                              Ctl(e, "vBas儲存Button").PerformClick()
                                          End Sub)
            Try
                Member(f, "vbtn新增").PerformClick()
                Assert.Equal("", d.Left)
                Using dc As New DC11系統設定DataContext(CS)
                    Dim row = dc.X32郵遞區號鄉鎮.Single(Function(r) r.郵遞區號 = code)
                    Assert.Equal(county, row.縣市)
                    Assert.Equal("甲鎮", row.鄉鎮)
                    ' Exactly one county row is expected for the new county.
                    Assert.Equal(1, dc.X31郵遞區號縣市.Count(Function(r) r.縣市 = county))
                End Using
            Finally
                Cleanup("DELETE FROM [dbo].[X32郵遞區號鄉鎮] WHERE [郵遞區號] = {0}", code)
                ' Postcode rows are removed before their county row.
                Cleanup("DELETE FROM [dbo].[X31郵遞區號縣市] WHERE [縣市] = {0}", county)
            End Try
        End Using
    End Sub

    ' J26: moving a postcode to a new county adds that county and drops the old one once no postcode uses it.
    <Fact>
    Public Sub J26_Postcodes_EditMovesTownToNewCounty()
        Vic.VFunction.ConnString = CS
        Dim code = NewKey("Y", 5), oldCounty = NewKey("縣"), newCounty = NewKey("市")
        Using dc As New DC11系統設定DataContext(CS)
            dc.X31郵遞區號縣市.InsertOnSubmit(New DC11.X31郵遞區號縣市 With {.縣市 = oldCounty})
            dc.X32郵遞區號鄉鎮.InsertOnSubmit(New DC11.X32郵遞區號鄉鎮 With {.郵遞區號 = code, .縣市 = oldCounty, .鄉鎮 = "甲鎮"})
            ' The seed rows are committed and their context disposed before the list opens, so the
            ' form loads them from the database.
            dc.SubmitChanges()
        End Using
        Try
            Using f As New A1141郵遞區號Form(True, True, True, "20"), d As New Dialogs()
                f.Show()
                ' The row is picked first; 修改 opens the edit dialog for the current row.
                PickRow(Of DC11.X32郵遞區號鄉鎮)(Ctl(f, "vvDgvA"), Function(r) r.郵遞區號 = code)
                d.Answer(Of A1142增修郵區Form)(Sub(e)
                                                  ' Only the county is changed; the postcode and town
                                                  ' keep their seeded values.
                                                  Ctl(e, "VicText省縣市").Text = newCounty
                                                  Ctl(e, "vBas儲存Button").PerformClick()
                                              End Sub)
                Member(f, "vbtn修改").PerformClick()
                Assert.Equal("", d.Left)
            End Using
            Using dc As New DC11系統設定DataContext(CS)
                Assert.Equal(newCounty, dc.X32郵遞區號鄉鎮.Single(Function(r) r.郵遞區號 = code).縣市)
                Assert.True(dc.X31郵遞區號縣市.Any(Function(r) r.縣市 = newCounty))
                ' The old county's random name is used by no other postcode, so it is expected to
                ' be gone.
                Assert.False(dc.X31郵遞區號縣市.Any(Function(r) r.縣市 = oldCounty))
            End Using
        Finally
            Cleanup("DELETE FROM [dbo].[X32郵遞區號鄉鎮] WHERE [郵遞區號] = {0}", code)
            Cleanup("DELETE FROM [dbo].[X31郵遞區號縣市] WHERE [縣市] = {0} OR [縣市] = {1}", oldCounty, newCounty)
        End Try
    End Sub

    ' J26: deleting a county's last postcode (after the user confirms) deletes the county too.
    <Fact>
    Public Sub J26_Postcodes_DeletingLastTownDeletesCounty()
        Vic.VFunction.ConnString = CS
        Dim code = NewKey("Y", 5), county = NewKey("縣")
        Using dc As New DC11系統設定DataContext(CS)
            dc.X31郵遞區號縣市.InsertOnSubmit(New DC11.X31郵遞區號縣市 With {.縣市 = county})
            dc.X32郵遞區號鄉鎮.InsertOnSubmit(New DC11.X32郵遞區號鄉鎮 With {.郵遞區號 = code, .縣市 = county, .鄉鎮 = "甲鎮"})
            dc.SubmitChanges()
        End Using
        Try
            Using f As New A1141郵遞區號Form(True, True, True, "20"), d As New Dialogs()
                f.Show()
                PickRow(Of DC11.X32郵遞區號鄉鎮)(Ctl(f, "vvDgvA"), Function(r) r.郵遞區號 = code)
                ' Yes answers the delete confirmation; without it nothing would be deleted and
                ' Left would report the unshown step.
                d.MsgBox(DialogResult.Yes)
                Member(f, "vbtn刪除").PerformClick()
                Assert.Equal("", d.Left)
            End Using
            Using dc As New DC11系統設定DataContext(CS)
                Assert.False(dc.X32郵遞區號鄉鎮.Any(Function(r) r.郵遞區號 = code))
                Assert.False(dc.X31郵遞區號縣市.Any(Function(r) r.縣市 = county))
            End Using
        Finally
            Cleanup("DELETE FROM [dbo].[X32郵遞區號鄉鎮] WHERE [郵遞區號] = {0}", code)
            Cleanup("DELETE FROM [dbo].[X31郵遞區號縣市] WHERE [縣市] = {0}", county)
        End Try
    End Sub

    ' J27: a preset item added through the item dialog; closing the list renews the shared resident DataContext.
    <Fact>
    Public Sub J27_PresetItems_AddRenewsSharedContext()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        ' The old reference is kept so the test can see that closing the list replaced the shared
        ' context with another instance.
        Dim before = Dim_Module.TOP_DC常駐
        Dim field = NewKey("F", 7)
        ' In_Arr選單標題 is set in the initializer, before Show, so the list opens on the random
        ' field.
        Using f As New A1151預設項目Form With {.In_Arr選單標題 = {field}}, d As New Dialogs()
            f.Show()
            d.Answer(Of A1152增修項目Form)(Sub(e)
                                              ' The trailing space is expected to be gone from the
                                              ' stored 欄位資料.
                                              Ctl(e, "VicTextA").Text = "甲項 "
                                              Member(e, "vBas儲存Button").PerformClick()
                                          End Sub)
            Try
                Member(f, "vbtn新增").PerformClick()
                Assert.Equal("", d.Left)
                f.Close()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.NotSame(before, Dim_Module.TOP_DC常駐)
                Using dc As New DC21常駐資料DataContext(CS)
                    Dim row = dc.預設項目.Single(Function(r) r.欄位名稱 = field)
                    Assert.Equal("甲項", row.欄位資料)
                    ' The first item of a new field is expected to get 順序 1.
                    Assert.Equal(1, row.順序)
                End Using
            Finally
                Cleanup("DELETE FROM [VPublic].[預設項目] WHERE [欄位名稱] = {0}", field)
            End Try
        End Using
    End Sub

    ' J27: renaming an item that records use asks first, then renames it in those records through the
    ' caller's SYS_項目異動 statements (quotes in the values escaped).
    <Fact>
    Public Sub J27_PresetItems_RenameCarriesIntoRecords()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        ' Both values contain an apostrophe; the templates below put the old value in {0} and the
        ' new in {1} inside N'…', so they only work with the quote doubled, e.g. O'ab12cd written
        ' as O''ab12cd.
        Dim field = NewKey("F", 7), old = "O'" & NewKey("a"), [new] = "N'" & NewKey("b"), cust = NewKey("C")
        Dim rename As New SYS_項目異動 With {.A1項目名稱 = field,
            .A3計算影響筆數SQL = "SELECT COUNT(*) FROM [dbo].[X12送貨地點] WHERE [稱呼] = N'{0}'",
            .A4異動後處理的SQL = "UPDATE [dbo].[X12送貨地點] SET [稱呼] = N'{1}' WHERE [稱呼] = N'{0}'"}
        Using dc As New DC21常駐資料DataContext(CS), dc11 As New DC11系統設定DataContext(CS)
            Dim item As New DC21.預設項目 With {.欄位名稱 = field, .欄位資料 = old, .順序 = 1}
            dc.預設項目.InsertOnSubmit(item)
            dc.SubmitChanges()
            Dim addr As New DC11.X12送貨地點 With {.客戶代號 = cust, .簡稱 = "甲", .稱呼 = old}
            dc11.X12送貨地點.InsertOnSubmit(addr)
            dc11.SubmitChanges()
            Try
                ' Steps below are queued in the order the form is expected to show them: a Yes to
                ' the prompt, the edit dialog, then an OK to a closing message.
                Using f As New A1151預設項目Form With {.In_Arr選單標題 = {field}, .In_Lst項目異動 = New List(Of SYS_項目異動) From {rename}}, d As New Dialogs()
                    f.Show()
                    d.MsgBox(DialogResult.Yes)
                    d.Answer(Of A1152增修項目Form)(Sub(e)
                                                      Ctl(e, "VicTextA").Text = [new]
                                                      Member(e, "vBas儲存Button").PerformClick()
                                                  End Sub)
                    d.MsgBox(DialogResult.OK)
                    Member(f, "vbtn修改").PerformClick()
                    Assert.Equal("", d.Left)
                End Using
                ' Both entities were changed by the form and by the rename statement, not through
                ' these contexts, so both are reloaded before checking.
                dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, item)
                dc11.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, addr)
                Assert.Equal([new], item.欄位資料)
                Assert.Equal([new], addr.稱呼)
            Finally
                dc.預設項目.DeleteOnSubmit(item)
                dc.SubmitChanges()
                dc11.X12送貨地點.DeleteOnSubmit(addr)
                dc11.SubmitChanges()
            End Try
        End Using
    End Sub

    Private Shared Function NewTier(dc As DC21常駐資料DataContext, price As Byte) As DC21.XL1客戶等級
        ' 順序 9999 puts the test level after the others; 等級代碼 is 4 random characters.
        Dim t As New DC21.XL1客戶等級 With {.價格序號 = price, .等級代碼 = NewKey("T", 3), .等級名稱 = "測試", .啟用等級 = True,
            .提醒文字 = "", .出貨備註 = "", .順序 = 9999}
        dc.XL1客戶等級.InsertOnSubmit(t)
        ' Submitted at once so t.序 can find the row in the form's grid.
        dc.SubmitChanges()
        Return t
    End Function

    ' J28: a customer level edited in place (修改, then 儲存) is saved.
    <Fact>
    Public Sub J28_CustomerLevels_EditInPlace()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Using dc As New DC21常駐資料DataContext(CS)
            Dim t = NewTier(dc, 200)
            Try
                Using f As New A1161客戶等級Form(), d As New Dialogs()
                    f.Show()
                    PickRow(Of DC21.XL1客戶等級)(Ctl(f, "vvDgvA"), Function(r) r.序 = t.序)
                    ' The first click switches the level into editing, the second after the name
                    ' change saves it; afterwards the button caption is expected back at 修改.
                    Ctl(f, "vvBtn儲存").PerformClick()
                    Ctl(f, "VicText等級名稱").Text = "金卡"
                    Ctl(f, "vvBtn儲存").PerformClick()
                    Assert.Equal("", d.Left)
                    Assert.Equal("修改", Ctl(f, "vvBtn儲存").Text)
                End Using
                dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, t)
                Assert.Equal("金卡", t.等級名稱)
            Finally
                dc.XL1客戶等級.DeleteOnSubmit(t)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J28: a level that customers still have cannot be switched off; the whole edit is refused.
    <Fact>
    Public Sub J28_CustomerLevels_LevelInUseCannotBeDisabled()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Dim_Module.TOP_ConnectionBuilder = New Vic.DataV.VConnStringBuilder With {.DataSource = "127.0.0.1", .InitialCatalog = "華山彩印", .Password = "x"}
        Dim cust = NewKey("C")
        Using dc As New DC21常駐資料DataContext(CS)
            Dim t = NewTier(dc, 16)
            ' The customer's 客戶等級 of 16 is the same number given to NewTier as 價格序號, so the level
            ' counts as in use; the values go in as parameters.
            dc.ExecuteCommand("INSERT INTO [dbo].[X11客戶資料] ([客戶代號], [客戶簡稱], [營業稅別], [帳款幣別], [營業稅率], [客戶等級]) VALUES ({0}, {1}, 0, 0, 5, 16)", cust, "測試")
            Try
                Using f As New A1161客戶等級Form(), d As New Dialogs()
                    f.Show()
                    PickRow(Of DC21.XL1客戶等級)(Ctl(f, "vvDgvA"), Function(r) r.序 = t.序)
                    Ctl(f, "vvBtn儲存").PerformClick()
                    Ctl(f, "vvChk啟用等級").Checked = False
                    Ctl(f, "VicText等級名稱").Text = "停用"
                    ' The refusal message is answered OK; afterwards both the flag and the name
                    ' are expected unchanged, showing the whole edit was dropped.
                    d.MsgBox(DialogResult.OK)
                    Ctl(f, "vvBtn儲存").PerformClick()
                    Assert.Equal("", d.Left)
                End Using
                dc.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, t)
                Assert.True(t.啟用等級)
                Assert.Equal("測試", t.等級名稱)
            Finally
                dc.ExecuteCommand("DELETE FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}", cust)
                dc.XL1客戶等級.DeleteOnSubmit(t)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J30: the subcategories checked for a material category replace its stored mapping.
    <Fact>
    Public Sub J30_MaterialCategories_SaveCheckedSubcategories()
        Vic.VFunction.ConnString = CS
        Dim_Module.TOP_DC常駐 = New DC21常駐資料DataContext(CS)
        Dim main = NewKey("M"), subA = NewKey("A"), subB = NewKey("B")
        Using dc As New DC21常駐資料DataContext(CS)
            Dim items = {New DC21.預設項目 With {.欄位名稱 = "系統_材料分類", .欄位資料 = main, .順序 = 1},
                         New DC21.預設項目 With {.欄位名稱 = "系統_材料分類2", .欄位資料 = subA, .順序 = 1},
                         New DC21.預設項目 With {.欄位名稱 = "系統_材料分類2", .欄位資料 = subB, .順序 = 2}}
            dc.預設項目.InsertAllOnSubmit(items)
            ' The stored mapping starts as main to subA only.
            dc.M9分類管理.InsertOnSubmit(New DC21.M9分類管理 With {.欄位資料1 = main, .欄位資料2 = subA, .順序 = 1})
            dc.SubmitChanges()
            Try
                Using f As New A1186材料分類管理Form(), d As New Dialogs()
                    f.Show()
                    ' Picking the main category fills the checked list with its subcategories and
                    ' their stored checks.
                    PickRow(Of DC21.預設項目)(Ctl(f, "vvDgvA"), Function(r) r.欄位資料 = main)
                    Dim list As CheckedListBox = Ctl(f, "vvCheckedListBoxA")
                    ' IndexOf returns -1 for a missing string, and GetItemChecked then throws.
                    Assert.True(list.GetItemChecked(list.Items.IndexOf(subA)))
                    list.SetItemChecked(list.Items.IndexOf(subA), False)
                    list.SetItemChecked(list.Items.IndexOf(subB), True)
                    d.MsgBox(DialogResult.OK)
                    Member(f, "vbtn儲存").PerformClick()
                    Assert.Equal("", d.Left)
                End Using
                Dim saved = dc.M9分類管理.Where(Function(r) r.欄位資料1 = main).ToList()
                ' Only subB remains, renumbered to 順序 1 although it was seeded as item 2.
                Assert.Equal({subB}, saved.Select(Function(r) r.欄位資料2).ToArray())
                Assert.Equal(1, saved(0).順序)
            Finally
                ' Rows are deleted by query, since the form may have written rows the test holds
                ' no entities for.
                dc.M9分類管理.DeleteAllOnSubmit(dc.M9分類管理.Where(Function(r) r.欄位資料1 = main))
                dc.預設項目.DeleteAllOnSubmit(items)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' J31: an edit lock deleted from the lock list, once the delete prompt is confirmed, is released.
    <Fact>
    Public Sub J31_EditLocks_DeleteReleasesLock()
        Vic.VFunction.ConnString = CS
        Dim key = NewKey("L", 8)
        Assert.True(Lib_異動_鎖定.Sub_編輯中_鎖定(E0_編輯中.未定義, key, "修改", "甲"))
        Using f As New A120查詢編輯中資料Form(), d As New Dialogs()
            f.Show()
            PickRow(Of DC11.X99編輯中)(Ctl(f, "vvDgvA"), Function(r) r.資料錄編號 = key)
            ' The deletion goes through the major-delete prompt, answered by clicking its 確定
            ' button.
            d.Answer(Of A10系統12提示重大刪除Form)(Sub(p) Btn(p, "vBas確定Button").PerformClick())
            Try
                Member(f, "vbtn刪除").PerformClick()
                Assert.Equal("", d.Left)
                Using dc As New DC11系統設定DataContext(CS)
                    Assert.False(dc.X99編輯中.Any(Function(r) r.資料錄編號 = key))
                End Using
            Finally
                ' Also runs after a failed delete, so no lock row is left behind for the key.
                Cleanup("DELETE FROM [dbo].[X99編輯中] WHERE [資料錄編號] = {0}", key)
            End Try
        End Using
    End Sub
End Class
