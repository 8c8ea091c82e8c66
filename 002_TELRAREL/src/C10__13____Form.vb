' A modal picker that lets the user choose one row of M1商品材料. On load it builds a LINQ to SQL
' query restricted by the item's flag columns and binds the two price columns to the price number
' given to the constructor. When shown, it applies the name filter, moves to the row whose 料號 was
' passed in, and then sets vIs完成Shown so that later key presses re-filter. Confirming stores the
' current row in Ret_M1商品材料 and returns OK.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient

Imports Vic
Imports Vic.Func
Imports OK_Public

Public Class C10傳檔13指定材料Form

#Region "-------- 變數宣告區 ---------"
    Public Ret_M1商品材料 As M1商品材料 = Nothing

    Private m_ConnString As String = ""

    Private m_價格序號 As Integer = 0        '- 0(基本價) , 1-16(1號價~16號價) , 17(最末價)
    Private m_料號 As String = ""
    Private m_Dc As DC材料DataContext
    Private m_Query As IQueryable(Of M1商品材料)

    Private m_是否簡字 As Boolean = False
#End Region

#Region "-------- 初始化值 ----------"
    Public Sub New(ByVal ssConnString As String, _
                   ByVal nn價格序號 As Integer, _
                   ByVal ss料號 As String, _
                   ByVal Iss是否簡字 As Boolean)

        InitializeComponent()

        m_ConnString = ssConnString

        m_價格序號 = nn價格序號
        m_料號 = ss料號
        m_是否簡字 = Iss是否簡字
    End Sub
#End Region

#Region "-------- Form 相關事件 ------"
    ' ---------------------------------- 初始Form
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.subp轉簡字Form()
        m_Dc = New DC材料DataContext(m_ConnString)
        vSetFormat(vv單價Column, E_FormatString.Price0_數字)
        vSetFormat(vv基本價Column, E_FormatString.Price0_數字)

        ' Only 1 to 16 choose a numbered field. Every other value, including 0, binds to the "17"
        ' fields. For example, 5 binds 單價5 and 基本價5, while 0 binds 單價17.
        If m_價格序號 > 0 AndAlso m_價格序號 < 17 Then
            vv單價Column.DataPropertyName = "單價" & m_價格序號.ToString
            vv基本價Column.DataPropertyName = "基本價" & m_價格序號.ToString
        Else
            vv單價Column.DataPropertyName = "單價17"
            vv基本價Column.DataPropertyName = "基本價17"
        End If

        ' The query is deferred, so it only reaches the database when subp資料Filter binds it. m_Dc
        ' must therefore stay open for the life of the form.
        m_Query = From r In m_Dc.M1商品材料
                  Where r.停售 = False AndAlso _
                      r.禁止單買 = False AndAlso _
                      r.組件 = False AndAlso _
                      r.大圖 = False AndAlso _
                       r.上架 = True AndAlso _
                       r.計價方法 = 0 AndAlso _
                       (r.出庫類別 = 0 OrElse r.出庫類別 = 1)
                  Select r

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.subp資料Filter()
        ' This is a linear scan of the bound rows, and the first 料號 match becomes current. If
        ' nothing matches, the position stays where binding left it.
        If String.IsNullOrEmpty(m_料號) = False Then
            For ii As Integer = 0 To m_Bs材料.Count - 1
                If CType(m_Bs材料(ii), M1商品材料).料號 = m_料號 Then
                    m_Bs材料.Position = ii
                    Exit For
                End If
            Next
        End If
        vBtn取消.Focus()

        ' The flag is set last, so KeyDown events that arrive before the initial filter and
        ' positioning have finished are ignored.
        Me.vIs完成Shown = True
    End Sub

    Private Sub vBtn取消_Click(sender As Object, e As EventArgs) Handles vBtn取消.Click
        Me.Close()
    End Sub

#End Region


#Region "-------- 功能 Sub 副程式 ----"
    Private Sub subp資料Filter()
        Me.Cursor = Cursors.WaitCursor
        ' Each call starts again from m_Query, so name filters replace each other rather than
        ' stacking.
        Dim Ls項目 = From r In m_Query
        ' An empty box adds no name condition and lists every row of the base query.
        If VicText品名規格.Text.Length > 0 Then Ls項目 = From r In Ls項目 Where r.品名規格.Contains(VicText品名規格.Text)

        m_Bs材料.DataSource = Ls項目
        If m_Bs材料.Count = 0 Then
            MsgBox("查 無 資 料 ...", MsgBoxStyle.Information, "提示:")
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "-------- Vic Control 相關事件"
    Private Sub VicText品名規格_KeyDown(sender As Object, e As KeyEventArgs) Handles VicText品名規格.KeyDown
        If Me.vIs完成Shown = False Then Exit Sub
        ' This runs on every key press, not only Enter, and each press re-queries the database.
        Call Me.subp資料Filter()
    End Sub

    Private Sub vBtn確定_Click(sender As Object, e As EventArgs) Handles vBtn確定.Click
        ' If the list is empty, Current is Nothing, so the result returned is Nothing. Setting
        ' DialogResult closes the modal form.
        Me.Ret_M1商品材料 = CType(m_Bs材料.Current, M1商品材料)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub vvDgvA_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles vvDgvA.CellFormatting
        If e.RowIndex < 0 Then Exit Sub

    End Sub

    Private Sub vvDgvA_DoubleClick(sender As Object, e As EventArgs) Handles vvDgvA.DoubleClick
        ' A double-click anywhere on the grid goes through the same path as the OK button.
        Me.vBtn確定.PerformClick()
    End Sub

#End Region

#Region "-------- 轉簡字 Sub 副程式 ---------"
    Private Sub subp轉簡字Form()
        ' When the flag is false, the texts set in the designer are left unchanged.
        If m_是否簡字 = False Then
            Exit Sub
        End If
        Me.vBtn取消.Text = "取消"
        Me.vBtn確定.Text = "确定"
        Me.VicText品名規格.vv標題文字 = "搜寻品名:"
        Me.VicText品名規格.vv注釋文字 = "(含有)  请按[Enter]"
        Me.vvLabel備註.Text = "注意的事项"
        Me.vvLabel1.Text = "备注:"
        Me.料號DataGridViewTextBoxColumn.HeaderText = "商品编号"
        Me.品名規格DataGridViewTextBoxColumn.HeaderText = "品名规格"

        Me.vv單價Column.HeaderText = "单价"
        Me.vv單位Column.HeaderText = "单位"


        Me.vv基本價Column.HeaderText = "基本价"
        Me.Text = "请指定一项商品"

        Exit Sub
    End Sub

#End Region


End Class
