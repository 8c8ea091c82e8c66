' Copies every holiday row of one year into another year. Once the form is shown, each change of
' VicDate1 reloads that year's rows into m_ArrX33 and shows their count. The save handler shifts
' each cached date by the gap between the two years and inserts the copies through the data
' context the caller passed in. Ret_序 returns the 序 of the last inserted row.
Imports System.Data.Linq.SqlClient

Partial Public Class A1173複製假日日期Form
    Inherits Vic.frm基底增修

    Public Ret_序 As Integer = 0
    Private m_Dc As DC11系統設定DataContext
    Private m_bs As BindingSource
    Private m_ArrX33() As DC11.X33假日日期

    Sub New(ByVal Dc As DC11系統設定DataContext, ByVal bs As BindingSource)

        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        m_Dc = Dc : m_bs = bs
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        AddHandler MyBase.v1儲存Click, AddressOf Form_v1儲存Click

    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.v1操作模式 = Vic.E0_操作模式.新增模式
        Me.v1標題文字 = " < 複製 > 假日日期 "
        ' Only the years of these defaults are used: this year is the source and next year is the
        ' target.
        VicDate1.Value = New Date(Mai_現在時間.Year, 1, 1)
        VicDate2.Value = New Date(Mai_現在時間.Year + 1, 1, 1)
    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.vIs完成Shown = True
        Call VicDate1_ValueChanged(Me, e)
    End Sub
    Private Sub VicDate1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VicDate1.ValueChanged
        ' Setting VicDate1 during Load raises ValueChanged, so this guard skips the query until
        ' Form_Shown runs it once.
        If Me.vIs完成Shown = False Then Exit Sub
        Call subp筆數()
    End Sub
    Private Sub subp筆數()
        With Me
            Dim r1 = From r In m_Dc.X33假日日期 _
                     Where r.假日日期.Year = VicDate1.Value.Value.Year _
                     Order By r.假日日期 _
                     Select r
            ' Save copies this cached array, not a fresh query.
            m_ArrX33 = r1.ToArray
            VicDate1.vv注釋文字 = m_ArrX33.Count.ToString + "筆"
        End With
    End Sub
    ''' <summary>
    ''' Copies the holidays of VicDate1's year (m_ArrX33) into VicDate2's year with the same name and
    ''' 工作日 flag. Missing from the repository: written from its caller (AddHandler in New), as
    ''' A1172's save does it.
    ''' </summary>
    Private Sub Form_v1儲存Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' For example, 2024 to 2025 gives 1, and AddYears turns 2024-02-29 into 2025-02-28.
            Dim nn年差 As Integer = VicDate2.Value.Value.Year - VicDate1.Value.Value.Year
            Dim m_X33 As DC11.X33假日日期 = Nothing
            For Each r In m_ArrX33
                m_X33 = New DC11.X33假日日期
                m_X33.假日日期 = r.假日日期.AddYears(nn年差)
                m_X33.假日名稱 = r.假日名稱
                m_X33.工作日 = r.工作日
                m_Dc.X33假日日期.InsertOnSubmit(m_X33)
            Next
            m_Dc.SubmitChanges()
            ' m_X33 is Nothing only when the array was empty, so Ret_序 then stays 0.
            If m_X33 IsNot Nothing Then Ret_序 = m_X33.序
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ' On failure the form closes without returning OK.
            App錯誤訊息.Write_錯誤訊息(ex)
            Close()
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
