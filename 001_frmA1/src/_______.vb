' Adds employee lookups to a LINQ to SQL data context, querying the LSX01員工 table by 序, 代號 or 姓名
' and returning a row, one field or a flag. Lookups that take a code or a name try 代號 first and
' fall back to 姓名. The row-returning overloads beep when no row is found, and show a blocking
' message box and return Nothing when the row has a 離職日期. Field getters return "" or 0 on empty,
' non-positive or unmatched input. Most lookups use SingleOrDefault, so two matching rows throw
' rather than picking one.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Partial Public Class DC21常駐資料DataContext
    Inherits DataContext

#Region "X01員工相關"
    Public Function Take_員工_Row(ByVal ss代號或姓名 As String) As DC21.LSX01員工
        Dim JJ As DC21.LSX01員工 = Nothing
        If String.IsNullOrEmpty(ss代號或姓名) = False Then
            ' The 代號 match wins, so a name that equals another employee's code resolves to that
            ' code's row.
            JJ = (From m In Me.LSX01員工 Where m.代號 = ss代號或姓名 Select m).SingleOrDefault
            If JJ Is Nothing Then
                JJ = (From m In Me.LSX01員工 Where m.姓名 = ss代號或姓名 Select m).SingleOrDefault
            End If
        End If
        If JJ Is Nothing Then
            ' The beep is the only feedback for empty or unmatched input, and the caller just
            ' receives Nothing.
            Console.Beep()
        Else
            ' A resigned employee is rejected here, so from the return value alone a caller cannot
            ' tell "not found" apart from "resigned".
            If JJ.離職日期 IsNot Nothing Then
                MsgBox("員工代號: < " & JJ.代號 & "> 已 離職 ...   ", MsgBoxStyle.Critical, "禁止操作:")
                JJ = Nothing
            End If
        End If
        Return JJ
    End Function
    Public Function Take_員工_Row(ByVal nn序 As Integer) As DC21.LSX01員工
        Dim JJ As DC21.LSX01員工 = Nothing
        ' A zero or negative 序 skips the query and falls through to the beep.
        If nn序 > 0 Then
            JJ = (From m In Me.LSX01員工 Where m.序 = nn序 Select m).SingleOrDefault
        End If
        If JJ Is Nothing Then
            Console.Beep()
        Else
            If JJ.離職日期 IsNot Nothing Then
                MsgBox("員工代號: < " & JJ.代號 & "> 已 離職 ...   ", MsgBoxStyle.Critical, "禁止操作:")
                JJ = Nothing
            End If
        End If
        Return JJ
    End Function

    Public Function Take_員工_姓名(ByVal ss代號 As String) As String
        If String.IsNullOrEmpty(ss代號) = True Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.代號 = ss代號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.姓名
        Else
            Return ""
        End If
    End Function
    Public Function Take_員工_姓名(ByVal nn序號 As Integer) As String
        If nn序號 <= 0 Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.姓名
        Else
            Return ""
        End If
    End Function
    Public Function Take_員工_代號(ByVal nn序號 As Integer) As String
        If nn序號 <= 0 Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.代號
        Else
            Return ""
        End If
    End Function
    Public Function Take_員工_代號(ByVal ss姓名 As String) As String
        If String.IsNullOrEmpty(ss姓名) = True Then Return ""
        ' FirstOrDefault is used here instead of SingleOrDefault, so when several employees share
        ' a name, the 代號 of whichever row the query returns first is used instead of throwing.
        Dim JJ = (From m In Me.LSX01員工 Where m.姓名 = ss姓名).FirstOrDefault
        If JJ IsNot Nothing Then
            Return JJ.代號
        Else
            Return ""
        End If
    End Function
    Public Function Take_員工_部門S(ByVal nn序號 As Integer) As String
        If nn序號 <= 0 Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.部門S
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Returns 0 for empty or unmatched input, with the same code-then-name order as Take_員工_Row.
    ''' </summary>
    Public Function Take_員工_序(ByVal ss代號或姓名 As String) As Integer
        If String.IsNullOrEmpty(ss代號或姓名) = True Then Return 0
        Dim JJ As DC21.LSX01員工
        JJ = (From m In Me.LSX01員工 Where m.代號 = ss代號或姓名).SingleOrDefault
        If JJ Is Nothing Then
            JJ = (From m In Me.LSX01員工 Where m.姓名 = ss代號或姓名).SingleOrDefault
        End If
        If JJ IsNot Nothing Then
            Return JJ.序
        Else
            Return 0
        End If
    End Function

    Public Function Take_員工_帳號(ByVal nn序號 As Integer) As String
        If nn序號 <= 0 Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.帳號
        Else
            Return ""
        End If
    End Function
    Public Function Take_員工_Chk帳密(ByVal ss帳號 As String, ByVal ss密碼 As String) As Boolean
        Dim F As Boolean = False
        If String.IsNullOrEmpty(ss帳號) = True OrElse String.IsNullOrEmpty(ss密碼) = True Then
            Return F
        End If
        ' The account is upper-cased on both sides, so account matching ignores case, while 密碼
        ' must equal the stored value as given.
        ss帳號 = ss帳號.ToUpper
        Dim JJ = (From m In Me.LSX01員工
                  Where m.帳號.ToUpper = ss帳號 AndAlso m.密碼 = ss密碼).SingleOrDefault
        If JJ IsNot Nothing Then
            F = True
            Return F
        Else
            Return False
        End If
    End Function
    Public Function Take_員工_審稿代碼(ByVal nn序號 As Integer) As String
        If nn序號 <= 0 Then Return ""
        Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
        If JJ IsNot Nothing Then
            Return JJ.檔名前導
        Else
            Return ""
        End If
    End Function

    Public Function Take_員工_是否離職(ByVal nn序號 As Integer) As Boolean
        Dim T As Boolean = False
        If nn序號 > 0 Then
            Dim JJ = (From m In Me.LSX01員工 Where m.序 = nn序號).SingleOrDefault
            If JJ IsNot Nothing Then
                ' True whenever 離職日期 holds any value; a missing row or a non-positive 序 gives
                ' False.
                T = JJ.離職日期.HasValue
            End If
        End If
        Return T
    End Function

    Public Function Take_員工_String(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As String
        Dim s字串 As String = String.Empty

        If String.IsNullOrEmpty(ss代號) = True Then Return s字串

        Dim s1 As String
        Dim l1 As List(Of String)

        ' The column name is bracket-quoted with each "]" doubled so it cannot close the
        ' identifier early, e.g. a]b becomes [a]]b]. ss代號 goes in as the {0} parameter of
        ' ExecuteQuery, and the query reads X01人事資料 rather than the mapped LSX01員工.
        s1 = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] " &
            "FROM [dbo].[X01人事資料] WHERE [代號] = {0}"
        Try
            l1 = Me.ExecuteQuery(Of String)(s1, ss代號).ToList
            ' TOP (1) allows at most one result. One row supplies the value, and zero rows leave
            ' the empty string.
            If l1.Count = 1 Then s字串 = Vic.VFunction.IsNull(l1(0), "")
        Catch ex As Exception
            s字串 = String.Empty
            Throw ex
        End Try

        Return s字串
    End Function
#End Region


End Class
