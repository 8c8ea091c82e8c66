Imports frm.A1

''' <summary>Jobs of frm.A1 (shared/survey/jobs-frmA1-forms.md) that run without a database.</summary>
Public Class FrmA1Tests

    Private Shared Function Btn(f As Form, name As String) As Button
        Return CType(f.Controls.Find(name, True)(0), Button)
    End Function

    ' J02: the major-delete prompt answers OK when confirmed and raises v1確定Click.
    <Fact>
    Public Sub J02_DeletePrompt_ConfirmAnswersOK()
        Using f As New A10系統12提示重大刪除Form(EE_刪除的Form面積.小)
            Dim raised As Boolean = False
            AddHandler f.v1確定Click, Sub() raised = True
            f.Show()
            Btn(f, "vBas確定Button").PerformClick()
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
            Assert.False(Btn(f, "vBas確定Button").Visible)
            Dim b = Btn(f, "vBas取消Button")
            Assert.Equal("確 定", b.Text)
            b.PerformClick()
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
    End Sub

    ' J45: a work type that already carries a modulus gets the new one in its place.
    <Fact>
    Public Sub J45_WorkTypeModulus_ReplacesExisting()
        Assert.Equal("ABC x 3", Lib_VB.Sub_工作類別x模數_串起來("ABC x 2", "3"))
        Assert.Equal({"ABC", "2"}, Lib_VB.Sub_工作類別x模數_拆開("ABC x 2"))
    End Sub

    ' J45: the multiplier counts only when the work type before " x " does not end in a digit.
    <Fact>
    Public Sub J45_WorkTypeMultiplier_OnlyAfterNonDigit()
        Assert.Equal(3D, Lib_VB.Sub_工作類別_x倍數("Board x 3"))
        Assert.Equal(1D, Lib_VB.Sub_工作類別_x倍數("Part2 x 3"))
    End Sub

    ' J45: a NULL field gives the caller's default.
    <Fact>
    Public Sub J45_FieldValue_NullGivesDefault()
        Dim t As New DataTable()
        t.Columns.Add("a", GetType(Integer))
        Dim r = t.Rows.Add(DBNull.Value)
        Assert.Equal(7, Lib_VB.Tak1_欄位值(r, "a", 7))
    End Sub

    ' J10: a logged error is appended to the error-log file (then the viewer opens; closed here).
    <Fact>
    Public Sub J10_ErrorLog_WritesRecord()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "ErrMessage-" & Guid.NewGuid().ToString("N") & ".xml")
        App錯誤訊息.ERR_錯誤訊息檔名 = file
        Dim closeViewer As EventHandler = Sub()
                                              For Each f In Application.OpenForms.OfType(Of A10系統21錯誤訊息Form)().ToList()
                                                  f.Close()
                                              Next
                                          End Sub
        AddHandler Application.Idle, closeViewer
        Try
            Try
                Throw New InvalidOperationException("J10 測試訊息")
            Catch ex As Exception
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        Finally
            RemoveHandler Application.Idle, closeViewer
        End Try
        Dim ds As New App錯誤訊息DataSet
        ds.ReadXml(file)
        Assert.Equal(1, ds.App錯誤訊息.Rows.Count)
        Assert.Contains("J10 測試訊息", ds.GetXml())
        IO.File.Delete(file)
    End Sub

    ' J46: Taiwan VAT-ID check digit (weights 1,2,1,2,1,2,4,1; digit sums add up to a multiple of 10).
    <Fact>
    Public Sub J46_VatId_CheckDigit()
        Assert.True(Data_Module.Data_驗證_台灣8碼統編("22099131"))
        Assert.False(Data_Module.Data_驗證_台灣8碼統編("22099132"))
    End Sub

    ' J46: with a 7 in the seventh place a remainder of 9 is also accepted.
    <Fact>
    Public Sub J46_VatId_SeventhDigitSevenRule()
        Assert.True(Data_Module.Data_驗證_台灣8碼統編("10000078"))
    End Sub

    ' J46: printing hours leave out the lunch break.
    <Fact>
    Public Sub J46_PrintMinutes_LeaveOutLunch()
        Dim d = New Date(2020, 3, 2)
        Assert.Equal(480, Data_Module.Data_計算_印刷工時(d.AddHours(8), d.AddHours(17), d.AddHours(12), d.AddHours(13)))
    End Sub

    ' J46: ROC (Minguo) dates keep the month and day of the original date.
    <Fact>
    Public Sub J46_RocDate()
        Assert.Equal("89/02/29", Data_Module.Data_西元轉民國(New Date(2000, 2, 29)))
    End Sub

    Private Const CS As String = "Data Source=127.0.0.1;Initial Catalog=華山彩印;User ID=sa;Password=sa"

    Private Shared Function Ctl(f As Form, name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    ' J29: adding a holiday through the edit dialog; a working day always gets the name 工作日.
    <Fact>
    Public Sub J29_HolidayDialog_WorkingDayGetsFixedName()
        Dim d = New Date(2300 + New Random().Next(600), 5, 4)
        Using dc As New DC11系統設定DataContext(CS)
            Using f As New A1172增修假日日期Form(Vic.E0_操作模式.新增, dc, New BindingSource())
                f.Show()
                Ctl(f, "VicDate假日日期").Value = d
                Ctl(f, "VicText假日名稱").Text = "補班"
                Ctl(f, "vvChk工作日").Checked = True
                Ctl(f, "vBas儲存Button").PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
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
        Vic.VFunction.ConnString = CS
        Dim key = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Assert.True(Lib_異動_鎖定.Sub_編輯中_鎖定(E0_編輯中.未定義, key, "修改", "甲"))
        Assert.True(Lib_異動_鎖定.Sub_編輯中_鎖定(E0_編輯中.未定義, key, "修改", "乙"))
        Using dc As New DC11系統設定DataContext(CS)
            Assert.Equal(1, dc.X99編輯中.Count(Function(r) r.資料錄編號 = key))
        End Using
        Assert.True(Lib_異動_鎖定.Sub_編輯中_解除(E0_編輯中.未定義, key))
        Assert.False(Lib_異動_鎖定.Sub_編輯中_解除(E0_編輯中.未定義, key))
    End Sub

    ' J25: a new machine-stop reason is saved with its code and summary through the edit dialog.
    <Fact>
    Public Sub J25_StopReasonDialog_AddsReason()
        Using dc As New DC11系統設定DataContext(CS)
            Dim used = dc.P06停機原因.Select(Function(r) r.停機原因).ToList()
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
End Class
