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
End Class
