' Adds lookups keyed by process name to the process-pricing data context. Each lookup takes the
' first matching B0A製程科目 row and falls back to an empty string or 0 when nothing matches. The
' paper and printing helpers scan all processes in 製程順序 order for the first one with a given
' 計價公式E. The two price lookups first turn a process name into its 製程序號, then return the first
' price row for that number and a 工作類別.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Partial Public Class DC24製程價目DataContext
    Inherits System.Data.Linq.DataContext
    

#Region "B0A製程科目"
    
    ''' <summary>
    ''' Returns Nothing when no process has this name; if names repeat, the row the query yields
    ''' first wins.
    ''' </summary>
    Public Function Take_B0A製程科目(ByVal ss製程名稱 As String) As DC24.B0A製程科目
        Return (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns an empty string when the name matches no row.
    ''' </summary>
    Public Function Take_製程_廠商分類(ByVal ss製程名稱 As String) As String
        Dim r As New DC24.B0A製程科目
        r = (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
        Take_製程_廠商分類 = ""
        If r IsNot Nothing Then
            Take_製程_廠商分類 = Vic.VFunction.IsNull(r.廠商分類, "")
        End If
    End Function
    ''' <summary>
    ''' Gives 0 when the name matches no row, as does the 製程順序 lookup below.
    ''' </summary>
    Public Function Take_製程_製程序號(ByVal ss製程名稱 As String) As Integer
        Dim r As New DC24.B0A製程科目
        r = (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
        Take_製程_製程序號 = 0
        If r IsNot Nothing Then
            Take_製程_製程序號 = r.製程序號
        End If
    End Function
    Public Function Take_製程_製程順序(ByVal ss製程名稱 As String) As Integer
        Dim r As New DC24.B0A製程科目
        r = (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
        Take_製程_製程順序 = 0
        If r IsNot Nothing Then
            Take_製程_製程順序 = r.製程順序
        End If
    End Function
    ''' <summary>
    ''' Feeds the first paper-priced process name into the vendor-category lookup.
    ''' </summary>
    Public Function Take_製程_第1個製程紙張_廠商分類() As String
        Dim ss_製程名稱 As String, ss_廠商分類 As String = ""
        ss_製程名稱 = Take_製程_第1個製程名稱_紙張()
        ss_廠商分類 = Take_製程_廠商分類(ss_製程名稱)
        Take_製程_第1個製程紙張_廠商分類 = ss_廠商分類
    End Function
    Public Function Take_製程_第1個製程名稱_紙張() As String
        Dim ss製程名稱 As String = "", rs() As DC24.B0A製程科目
        ' Sorting by 製程順序 makes "first" mean earliest in process order; the loop stops at the
        ' first paper-priced row and leaves the empty string if there is none.
        Dim r = From e In Me.B0A製程科目 Order By e.製程順序
        rs = (From e In r).ToArray
        For i As Integer = 0 To rs.Count - 1
            If rs(i).計價公式E = Vic.E2_計價公式.看紙張計價 Then
                ss製程名稱 = Vic.VFunction.IsNull(rs(i).製程名稱, "")
                Exit For
            End If
        Next
        Take_製程_第1個製程名稱_紙張 = ss製程名稱
    End Function
    ''' <summary>
    ''' Same scan as above, but yields the 製程序號, or 0 when no process is priced by paper.
    ''' </summary>
    Public Function Take_製程_第1個製程序號_紙張() As Integer
        Dim ss序號 As Integer = 0, rs() As DC24.B0A製程科目
        Dim r = From e In Me.B0A製程科目 Order By e.製程順序
        rs = (From e In r).ToArray
        For i As Integer = 0 To rs.Count - 1
            If rs(i).計價公式E = Vic.E2_計價公式.看紙張計價 Then
                ss序號 = rs(i).製程序號
                Exit For
            End If
        Next
        Take_製程_第1個製程序號_紙張 = ss序號
    End Function
    ''' <summary>
    ''' Same scan, matching 看印刷面數 instead of 看紙張計價.
    ''' </summary>
    Public Function Take_製程_第1個製程名稱_印刷() As String
        Dim ss製程名稱 As String = "", rs() As DC24.B0A製程科目
        Dim r = From e In Me.B0A製程科目 Order By e.製程順序
        rs = (From e In r).ToArray
        For i As Integer = 0 To rs.Count - 1
            If rs(i).計價公式E = Vic.E2_計價公式.看印刷面數 Then
                ss製程名稱 = Vic.VFunction.IsNull(rs(i).製程名稱, "")
                Exit For
            End If
        Next
        Take_製程_第1個製程名稱_印刷 = ss製程名稱
    End Function

#End Region
#Region "B1A一般牌價"
    Public Function Take_B1A一般牌價(ByVal ss製程名稱 As String, ByVal ss工作類別 As String) As DC24.B1A一般牌價
        Dim sn製程序號 As Integer
        Take_B1A一般牌價 = Nothing
        Dim rr3 = (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
        ' For an unknown name, sn製程序號 keeps its default of 0, so the query below looks for 製程序號 0
        ' rather than returning Nothing at once.
        If rr3 IsNot Nothing Then sn製程序號 = rr3.製程序號

        Return (From e In Me.B1A一般牌價 Where e.製程序號 = sn製程序號 _
                                              And e.工作類別 = ss工作類別 _
                                              ).FirstOrDefault
    End Function
#End Region
#Region "B2A面積牌價"
    Public Function Take_B2A面積牌價(ByVal ss製程名稱 As String, ByVal ss工作類別 As String) As DC24.B2A面積牌價
        Dim sn製程序號 As Integer
        Take_B2A面積牌價 = Nothing
        Dim rr3 = (From e In Me.B0A製程科目 Where e.製程名稱 = ss製程名稱).FirstOrDefault
        ' As in Take_B1A一般牌價, an unknown name leaves the number at 0 before the area-price query.
        If rr3 IsNot Nothing Then sn製程序號 = rr3.製程序號

        Return (From e In Me.B2A面積牌價 Where e.製程序號 = sn製程序號 _
                                                And e.工作類別 = ss工作類別 _
                                                ).FirstOrDefault

    End Function

#End Region

End Class
