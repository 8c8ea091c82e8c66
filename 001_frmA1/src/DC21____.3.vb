' Builds the option lists for specification combo boxes from this data context's tables, and looks
' up exchange-rate rows by month. Each combo filler saves the box's current text, rebuilds the
' items with a leading blank entry, and sets an editable or list-only style from SYS.工單_啟用成本寬鬆政策.
' It then puts the saved text back. The rate lookups fall back to the row for month "0000" when
' the requested month has none.
Partial Public Class DC21常駐資料DataContext
    Inherits Global.System.Data.Linq.DataContext

#Region "for B4A印刷牌價"
    Public Sub Set付印規格(cbo As Vic.VicCombo, ss廠商代號 As String)
        Dim bm = cbo.Text
        Dim sty = If(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)

        '如果有廠商編號,除了製程單升單外,都需要按廠商編號給值
        '所以B4A印刷牌價 join BXC成本級數
        Dim items As String()
        ' With no vendor code, specs come from every price row that has a matching cost-level row.
        ' Otherwise only the rows tied to that vendor are used.
        If String.IsNullOrEmpty(ss廠商代號) Then
            items =
                (From B4A In B4A印刷牌價
                 Join BXC In BXC成本級數 On B4A.印刷序號 Equals BXC.價目序號
                 Order By B4A.付印規格
                 Select B4A.付印規格).Distinct.ToArray
        Else
            items =
                (From B4A In B4A印刷牌價
                 Join BXC In BXC成本級數 On B4A.印刷序號 Equals BXC.價目序號
                 Where BXC.廠商代號 = ss廠商代號
                 Order By B4A.付印規格
                 Select B4A.付印規格).Distinct.ToArray
        End If
        '如果資料太少,就增加所有記錄
        If items.Length < 6 Then
            Dim s = items.FirstOrDefault(Function(x) x = "小75 #05")
            If s Is Nothing Then
                Array.Resize(items, 0)
            End If
        End If
        '空白時,則放入全部
        If items.Length = 0 Then
            items =
                (From r In L12付印規格
                 Order By r.付印規格
                 Select r.付印規格).Distinct.ToArray
        End If

        With cbo
            .Items.Clear()
            .Items.Add("")
            .Items.AddRange(items)
            .DropDownStyle = sty
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            ' The text was read before Items.Clear, so it is reapplied here. An empty saved text
            ' leaves the box as the rebuilt items set it.
            If Not String.IsNullOrEmpty(bm) Then
                .Text = bm
            End If
        End With
    End Sub

    Public Sub Set成品規格(cbo As ComboBox)
        Dim bm = cbo.Text
        Dim sty = If(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim items =
            (From r In L13成品規格
             Order By r.成品規格
             Select r.成品規格).Distinct.ToArray

        With cbo
            .Items.Clear()
            .Items.Add("")
            .DropDownStyle = sty
            .BackColor = Color.Gold
            .MaxDropDownItems = 20
            .Items.AddRange(items)
            If Not String.IsNullOrEmpty(bm) Then
                .Text = bm
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same as the ComboBox overload, except that it colours the box through vvBackColor.
    ''' </summary>
    Public Sub Set成品規格(cbo As Vic.VicCombo)
        Dim bm = cbo.Text
        Dim sty = If(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim items =
            (From r In L13成品規格
             Order By r.成品規格
             Select r.成品規格).Distinct.ToArray

        With cbo
            .Items.Clear()
            .Items.Add("")
            .DropDownStyle = sty
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            .Items.AddRange(items)
            If Not String.IsNullOrEmpty(bm) Then
                .Text = bm
            End If
        End With
    End Sub

#End Region

#Region "for XL3貨幣匯率"

    Function FillBy匯率Row銷項(ss月份 As String) As DC21.XL3貨幣匯率

        Dim bm = ss月份
        Dim row As DC21.XL3貨幣匯率 = Nothing

        ' An empty or Nothing month returns Nothing without querying.
        If Not String.IsNullOrEmpty(bm) Then
            ' SingleOrDefault throws if more than one row has this month with 銷進 False.
            row = (From r In XL3貨幣匯率 Where r.月份 = bm AndAlso r.銷進 = False).SingleOrDefault
            If row Is Nothing Then
                row = (From r In XL3貨幣匯率 Where r.月份 = "0000" AndAlso r.銷進 = False).SingleOrDefault
            End If
        End If

        Return row
    End Function

    Function FillBy匯率Row進項(ss月份 As String) As DC21.XL3貨幣匯率

        Dim bm = ss月份
        Dim row As DC21.XL3貨幣匯率 = Nothing

        If Not String.IsNullOrEmpty(bm) Then
            ' Mirrors the 銷項 lookup but selects rows with 銷進 True.
            row = (From r In XL3貨幣匯率 Where r.月份 = bm AndAlso r.銷進 = True).SingleOrDefault
            If row Is Nothing Then
                row = (From r In XL3貨幣匯率 Where r.月份 = "0000" AndAlso r.銷進 = True).SingleOrDefault
            End If
        End If

        Return row
    End Function

#End Region


End Class
