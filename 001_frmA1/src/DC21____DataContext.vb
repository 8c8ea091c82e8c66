' Extends the LINQ to SQL data context with lookups for customer levels, delivery methods and
' delivery locations, and fills VicCombo drop-downs with them. Customer-level helpers read XL1客戶等級
' directly or go through the customer row in LSX11客戶 to reach it. The delivery-method combo adds a
' suffix to short names, and Take_送貨方式_ComBox_Text strips that suffix from the displayed text
' again. Failed lookups return "", 0 or Nothing rather than raising.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports Vic
Imports Vic.VFunction.Public
Imports Vic.VFunction.Printer
Imports Vic.VFunction.FileFolder
Imports System.Data.SqlClient

Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

#Region "客戶等級 XL1客戶等級"
    ''' <summary>
    ''' When isAll is False, only enabled levels whose 價格序號 is between 1 and 16 are listed. In both
    ''' cases the combo shows 等級名稱 and yields 價格序號 as its value.
    ''' </summary>
    Public Sub Take_客戶等級_ComBox_H訂單(ByVal cbo As VicCombo, ByVal isAll As Boolean)
        Dim dt As DataTable = Nothing
        If isAll Then
            Dim s = XL1客戶等級.Where(Function(r) r.啟用等級).OrderBy(Function(r) r.順序).Select(Function(r) r)
            dt = s.ToDataTable
        Else
            Dim d0 = XL1客戶等級.Where(Function(r) r.啟用等級 AndAlso CInt(r.價格序號) > 0 AndAlso CInt(r.價格序號) < 17).OrderBy(Function(r) r.順序).Select(Function(r) r)
            dt = d0.ToDataTable
        End If
        If dt IsNot Nothing Then
            With cbo
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 10
                .DisplayMember = "等級名稱"
                .ValueMember = "價格序號"
                .DataSource = dt
            End With
        End If
    End Sub
    Public Function Take_客戶等級_是否會員(ByVal nn價格序號 As Integer) As Boolean
        Dim bb As Boolean = False
        ' A level counts as member only when its 等級代碼 is exactly "AA". An unknown price index
        ' gives "" and therefore False.
        bb = Me.Take_客戶等級_等級代碼(nn價格序號) = "AA"
        Return bb
    End Function
    Public Function Take_客戶等級_是否會員(ByVal ss客戶代號 As String) As Boolean
        Dim bb As Boolean = False
        bb = Me.Take_客戶等級_等級代碼(ss客戶代號) = "AA"
        Return bb
    End Function
    Public Function Take_客戶等級_等級代碼(ByVal ss客戶代號 As String) As String
        Dim ss As String = ""
        ' SingleOrDefault throws if more than one row matches. A missing customer or a missing
        ' level both end in "".
        Dim row客戶 = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss客戶代號)
        If row客戶 IsNot Nothing Then
            Dim row = XL1客戶等級.SingleOrDefault(Function(r) CInt(r.價格序號) = CInt(row客戶.客戶等級))
            If row IsNot Nothing Then ss = row.等級代碼
        End If
        Return ss
    End Function
    Public Function Take_客戶等級_等級代碼(ByVal nn價格序號 As Integer) As String
        Dim ss As String = ""
        Dim row = XL1客戶等級.SingleOrDefault(Function(r) CInt(r.價格序號) = nn價格序號)
        If row IsNot Nothing Then ss = row.等級代碼
        Return ss
    End Function
    Public Function Take_客戶等級_等級名稱(ByVal ss客戶代號 As String) As String
        Dim ss As String = ""
        Dim row客戶 = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss客戶代號)
        If row客戶 IsNot Nothing Then
            ' Reads the name stored on the customer row itself, not the one in XL1客戶等級.
            ss = row客戶.等級名稱
        End If
        Return ss
    End Function
    Public Function Take_客戶等級_等級名稱(ByVal nn價格序號 As Integer) As String
        Dim ss As String = ""
        Dim row = XL1客戶等級.SingleOrDefault(Function(r) CInt(r.價格序號) = nn價格序號)
        If row IsNot Nothing Then ss = row.等級名稱
        Return ss
    End Function

    Public Function Take_客戶等級_價格序號(ByVal nn客戶等級 As Integer) As String
        ' Looks up by 序, not by 價格序號. If nothing matches, the input comes back unchanged and is
        ' converted to the String return type, so 5 with no row gives "5".
        Dim nn As Integer = nn客戶等級
        Dim row = XL1客戶等級.SingleOrDefault(Function(r) r.序 = nn客戶等級)
        If row IsNot Nothing Then nn = CInt(row.價格序號)
        Return nn
    End Function

    Public Function Take_客戶等級_價格序號(ByVal ss等級名稱或客戶代號 As String) As Integer
        Dim nn As Integer = 0
        ' The argument is first tried as part of a level name. Only if no level name contains it
        ' is it treated as a customer code, and that customer's level name is matched the same
        ' way. A null customer level name becomes "", which any name contains.
        Dim row = XL1客戶等級.FirstOrDefault(Function(r) r.等級名稱.Contains(ss等級名稱或客戶代號))
        If row IsNot Nothing Then
            nn = row.價格序號
        Else
            Dim row客戶 = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss等級名稱或客戶代號)
            If row客戶 IsNot Nothing Then
                Dim ss等級名稱 As String = VFunction.IsNull(row客戶.等級名稱, "")
                Dim row2 = XL1客戶等級.FirstOrDefault(Function(r) r.等級名稱.Contains(ss等級名稱))
                If row2 IsNot Nothing Then
                    nn = row2.價格序號
                End If
            End If
        End If

        Return nn
    End Function
#End Region

#Region "送貨方式"
    Public Sub Take_送貨方式_ComBox(ByVal cbo As VicCombo)
        Dim s = SS送貨方式.Where(Function(r) Not r.停用).OrderBy(Function(r) r.順序).Select(Function(r) r)
        Dim l As List(Of DC21.SS送貨方式) = s.ToList
        ' The placeholder sits at index 0 and keeps the default 序號, so "未指定" selects that default
        ' value.
        l.Insert(0, New DC21.SS送貨方式 With {.名稱 = "未指定"})
        Dim i As Integer
        Dim v As DC21.SS送貨方式
        If l.Count > 1 Then
            For i = 1 To l.Count - 1
                ' A name under 6 characters gets "－(" plus 送貨地點E appended, so "宅配" becomes
                ' "宅配－(…)". This edits the loaded row objects themselves.
                If VFunction.IsNull(l(i).名稱, "").Length < 6 Then
                    v = l(i)
                    v.名稱 &= "－(" & l(i).送貨地點E.ToString & ")"
                End If
            Next
        End If
        With cbo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .DisplayMember = "名稱"
            .ValueMember = "序號"
            .DataSource = l
        End With

    End Sub
    Public Function Take_送貨方式_ComBox_Text(ByVal ssText As String) As String
        Dim ss As String = ssText
        If String.IsNullOrEmpty(ssText) = False Then
            If ssText <> "未指定" Then
                ' Splitting on the full-width dash and keeping the part before it reverses the
                ' suffix added when the combo was filled.
                Dim a() As String = ssText.Split("－"c)
                If a.Length > 0 Then ss = a(0)
            End If
        End If
        Return ss
    End Function
#End Region

#Region "送貨地點 X12送貨地點"
    Public Function Take_送貨_簡稱(ByVal nnX12序號 As Integer) As String
        Dim ss As String = ""
        If nnX12序號 > 0 Then
            Dim row送貨地點 = X12送貨地點.SingleOrDefault(Function(r) r.序 = nnX12序號)
            If row送貨地點 IsNot Nothing Then
                ' OverwriteCurrentValues reloads the row from the database, so 簡稱 reflects current
                ' data even if the context had already cached this row.
                Refresh(RefreshMode.OverwriteCurrentValues, row送貨地點)
                ss = row送貨地點.簡稱
            End If
        End If
        Return ss
    End Function
    Public Function Take_送貨_Row(ByVal nnX12序號 As Integer) As DC21.X12送貨地點
        Dim row送貨地點 As DC21.X12送貨地點 = Nothing
        If nnX12序號 > 0 Then
            ' Not refreshed, so a row this context has already loaded keeps its cached values.
            row送貨地點 = X12送貨地點.SingleOrDefault(Function(r) r.序 = nnX12序號)
        End If
        Return row送貨地點
    End Function
#End Region


End Class
