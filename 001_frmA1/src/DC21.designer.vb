Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Vic

Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' 每台頁數
    ''' </summary>
    Public Function Get每台頁數(ByVal ss成品規格 As String, ByVal ss付印規格 As String) As Integer
        Dim n As Integer = 0
        If Not String.IsNullOrEmpty(ss成品規格) AndAlso Not String.IsNullOrEmpty(ss付印規格) Then
            Dim sel = (From r In L13成品規格
                       Where r.成品規格 = ss成品規格 AndAlso r.付印規格 = ss付印規格).FirstOrDefault
            If sel IsNot Nothing Then
                '取每台頁數 是為了抓扉頁折數
                n = sel.每台頁數.IsNull(0)
            End If
        End If
        Return n
    End Function
    ''' <summary>
    ''' 傳回:扉頁張數
    ''' </summary>
    Public Function Get扉頁張數(ByVal ss成品規格 As String, ByVal ss付印規格 As String, ByVal nn數量 As Integer) As Decimal
        Dim n As Decimal = 0
        If Not String.IsNullOrEmpty(ss成品規格) AndAlso Not String.IsNullOrEmpty(ss付印規格) Then
            Dim sel = (From r In L13成品規格
                       Where r.成品規格 = ss成品規格 AndAlso r.付印規格 = ss付印規格).FirstOrDefault
            If sel IsNot Nothing Then
                If sel.每台頁數 <> 0 Then
                    '取每台頁數 是為了抓扉頁折數
                    n = (nn數量 * 8) / (sel.每台頁數 * Me.Get裁切開數(sel.付印規格))
                End If
            End If
        End If
        Return n
    End Function


#Region "來紙規格-----------------------------------------------------------------------------------"

    Public Sub Set來紙規格(ByVal cbo As ComboBox)
        Dim s As String = cbo.Text
        Dim revg As ComboBoxStyle = IIf(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim sel = (From r In L11來紙規格 Order By r.來紙規格).Select(Function(r) New With {.來紙規格 = r.來紙規格, .順序 = r.順序})
        Dim dt As DataTable = sel.ToDataTable
        With cbo
            .Items.Clear() : .Items.Add("") : .DropDownStyle = revg : .BackColor = Color.Gold : .MaxDropDownItems = 20
            For Each dr As DataRow In dt.Rows
                If dr("來紙規格").ToString > " " Then
                    .Items.Add(dr("來紙規格"))
                End If
            Next
            If Not String.IsNullOrEmpty(s) Then
                .Text = s
            End If
        End With
    End Sub
    Public Sub Set來紙規格(ByVal cbo As Vic.VicCombo)
        Dim s As String = cbo.Text
        Dim revg As ComboBoxStyle = IIf(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim sel = (From r In L11來紙規格 Order By r.來紙規格).Select(Function(r) New With {.來紙規格 = r.來紙規格, .順序 = r.順序})
        Dim dt As DataTable = sel.ToDataTable
        With cbo
            .Items.Clear() : .Items.Add("") : .DropDownStyle = revg : .vvBackColor = Color.Gold : .MaxDropDownItems = 20
            For Each dr As DataRow In dt.Rows
                If dr("來紙規格").ToString > " " Then
                    .Items.Add(dr("來紙規格"))
                End If
            Next
            If Not String.IsNullOrEmpty(s) Then
                .Text = s
            End If
        End With
    End Sub
    Public Sub Set來紙標準規格(ByVal cbo As Vic.VicCombo)
        Dim s As String = cbo.Text
        Dim ary = (From r In L11來紙規格 Order By r.來紙規格).ToArray
        Dim n As Decimal = 0
        Dim size As Vic.MathV.VSize
        With cbo
            .Items.Clear() : .Items.Add(SYS.參數_B3標準規格) : .DropDownStyle = ComboBoxStyle.DropDownList : .vvBackColor = Color.Gold : .MaxDropDownItems = 20
            For i As Integer = 0 To ary.Count - 1
                Dim r = ary(i)
                size = Vic.MathV.VSize.Parse(r.來紙尺寸.IsNull(""))
                n = size.Area平方台尺
                If n > 5.6 Then
                    If Not .vvFindString(r.來紙規格.IsNull(""), 0) Then
                        .Items.Add(r.來紙規格.IsNull(""))
                    End If
                End If
            Next
            If String.IsNullOrEmpty(s) Then
                .SelectedIndex = 0
            Else
                .Text = s
            End If
        End With

    End Sub

    Public Sub Set付印規格(ByVal cbo As ComboBox)
        Dim s As String = cbo.Text
        Dim revg As ComboBoxStyle = IIf(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim sel = (From r In L12付印規格 Order By r.付印規格).Select(Function(r) New With {.付印規格 = r.付印規格, .順序 = r.順序})
        Dim dt As DataTable = sel.ToDataTable
        With cbo
            .Items.Clear() : .Items.Add("") : .DropDownStyle = revg : .BackColor = Color.Gold : .MaxDropDownItems = 20
            For Each dr As DataRow In dt.Rows
                If dr("付印規格").ToString > " " Then
                    .Items.Add(dr("付印規格"))
                End If
            Next
            If Not String.IsNullOrEmpty(s) Then
                .Text = s
            End If
        End With
    End Sub
    Public Sub Set付印規格(ByVal cbo As Vic.VicCombo)
        Dim s As String = cbo.Text
        Dim revg As ComboBoxStyle = IIf(SYS.工單_啟用成本寬鬆政策, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        Dim sel = (From r In L12付印規格 Order By r.付印規格).Select(Function(r) New With {.付印規格 = r.付印規格, .順序 = r.順序})
        Dim dt As DataTable = sel.ToDataTable
        With cbo
            .Items.Clear() : .Items.Add("") : .DropDownStyle = revg : .vvBackColor = Color.Gold : .MaxDropDownItems = 20
            For Each dr As DataRow In dt.Rows
                If dr("付印規格").ToString > " " Then
                    .Items.Add(dr("付印規格"))
                End If
            Next
            If Not String.IsNullOrEmpty(s) Then
                .Text = s
            End If
        End With
    End Sub

    Public Sub Set付印規格(ByVal cbo As System.Windows.Forms.DataGridViewComboBoxColumn)
        Dim sel = (From r In L12付印規格 Order By r.付印規格).Select(Function(r) New With {.付印規格 = r.付印規格, .順序 = r.順序})
        Dim dt As DataTable = sel.ToDataTable
        With cbo
            .Items.Clear() : .Items.Add("") : .MaxDropDownItems = 12
            For Each dr As DataRow In dt.Rows
                If dr("付印規格").ToString > " " Then
                    .Items.Add(dr("付印規格"))
                End If
            Next
        End With
    End Sub

#End Region '-----------------------------------------------------------------------------------------------------
End Class
