' Adds price-table lookups and combo-box fillers to the LINQ to SQL data context. The existence
' checks look for one matching row in the print or binding price table, keyed by process number
' and other fields. The overloads that take a process name first turn it into a number with
' Take_製程_製程序號. The Set procedures rebuild a VicCombo's items from the process, cost-level and
' price tables, and keep the text the user had typed whenever it was not empty.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient
Imports System.Linq.Expressions
Imports System.Collections.Generic

Partial Public Class DC24製程價目DataContext
   Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' When the process name resolves to zero or less, the query is skipped and False is returned.
    ''' </summary>
    Public Function Take_是否存在_B4A印刷牌價(ByVal ss製程名稱 As String, ByVal nn紙張厚薄 As Integer, ByVal ss付印規格 As String) As Boolean
        Dim m_傳回值 As Boolean = False
        Dim nn製程序號 = Take_製程_製程序號(ss製程名稱)
        If nn製程序號 > 0 Then
            ' FirstOrDefault gives Nothing when no row matches all three keys. Only whether a row
            ' exists matters, not what it holds.
            Dim r = (From c In B4A印刷牌價 _
                    Where c.製程序號 = nn製程序號 AndAlso _
                    c.紙張厚薄 = nn紙張厚薄 AndAlso _
                    c.付印規格 = ss付印規格 _
                    Select c).FirstOrDefault
            If Not r Is Nothing Then
                m_傳回值 = True
            End If
        End If
        Return m_傳回值
    End Function

    ''' <summary>
    ''' The number is used as given, so zero or a negative number is still queried and simply finds
    ''' no row.
    ''' </summary>
    Public Function Take_是否存在_B4A印刷牌價(ByVal nn製程序號 As Integer, ByVal nn紙張厚薄 As Integer, ByVal ss付印規格 As String) As Boolean
        Dim m_傳回值 As Boolean = False
        Dim r = (From c In B4A印刷牌價 _
                Where c.製程序號 = nn製程序號 AndAlso _
                c.紙張厚薄 = nn紙張厚薄 AndAlso _
                c.付印規格 = ss付印規格 _
                Select c).FirstOrDefault
        If Not r Is Nothing Then
            m_傳回值 = True
        End If
        Return m_傳回值
    End Function

    ''' <summary>
    ''' This follows the same pattern as the print check, but the binding table is keyed only by
    ''' process number and 裝訂方式.
    ''' </summary>
    Public Function Take_是否存在_B5A裝訂牌價(ByVal ss製程名稱 As String, ByVal ss裝訂方式 As String) As Boolean
        Dim m_傳回值 As Boolean = False
        Dim nn製程序號 = Take_製程_製程序號(ss製程名稱)
        If nn製程序號 > 0 Then
            Dim r = (From c In B5A裝訂牌價 _
                    Where c.製程序號 = nn製程序號 AndAlso _
                    c.裝訂方式 = ss裝訂方式 _
                    Select c).FirstOrDefault
            If Not r Is Nothing Then
                m_傳回值 = True
            End If
        End If
        Return m_傳回值
    End Function

    Public Function Take_是否存在_B5A裝訂牌價(ByVal nn製程序號 As Integer, ByVal ss裝訂方式 As String) As Boolean
        Dim m_傳回值 As Boolean = False
        Dim r = (From c In B5A裝訂牌價 _
                Where c.製程序號 = nn製程序號 AndAlso _
                c.裝訂方式 = ss裝訂方式 _
                Select c).FirstOrDefault
        If Not r Is Nothing Then
            m_傳回值 = True
        End If
        Return m_傳回值
    End Function


    ''' <summary>
    ''' A non-empty cno limits the list to cost-level rows whose 廠商代號 equals it. An empty cno lists
    ''' binding methods across every row.
    ''' </summary>
    Public Sub Set裝訂(ByVal cbo As Vic.VicCombo, ByVal cno As String, Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDownList)
        ' The text is saved before Items.Clear so it can be put back after the list is refilled.
        Dim oText = cbo.Text
        Dim oItems() As String
        If cno.Length > 0 Then
            ' Distinct is needed because several cost-level rows can lead to the same 裝訂方式, and
            ' the list should show it only once.
            oItems = (From r In BXC成本級數 Where r.廠商代號 = cno
                    Select r.vB5A裝訂牌價.裝訂方式
                    Distinct).ToArray
        Else
            oItems = (From r In BXC成本級數
                    Select r.vB5A裝訂牌價.裝訂方式
                    Distinct).ToArray
        End If
        With cbo
            .Items.Clear()
            ' The blank first item lets the user choose no binding method.
            .Items.Add("")
            .Items.AddRange(oItems)
            .DropDownStyle = mode
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            If Not String.IsNullOrEmpty(oText) Then
                .Text = oText
            End If
        End With
    End Sub

    Public Sub Set製程名稱(ByVal cbo As Vic.VicCombo)
        ' The list follows 製程順序 and has no blank entry, so when the list is not empty the first
        ' process is selected.
        Dim oItems = (From r In B0A製程科目 _
                      Order By r.製程順序 _
                      Select r.製程名稱).ToArray
        With cbo
            .Items.Clear()
            .Items.AddRange(oItems)
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
        End With
        ' The count is checked first because setting SelectedIndex to 0 on an empty list throws.
        If cbo.Items.Count > 0 Then
            cbo.SelectedIndex = 0
        End If
    End Sub

    Public Sub Set製程_工作類別(ByVal ss製程名稱 As String, ByVal cbo As Vic.VicCombo)
        Dim tText = cbo.Text
        Dim tList As New List(Of String)
        Dim r = (From c In B0A製程科目 _
                    Where c.製程名稱 = ss製程名稱 _
                    Select c).FirstOrDefault
        If Not r Is Nothing Then
            ' The pricing formula decides the source: 印刷製程 reads B1A 工作類別, 單價加減 reads B2A, and
            ' 裝訂製程 reads B5A 裝訂方式. An unknown process or any other formula leaves only the blank
            ' item.
            Select Case r.計價公式E
                Case Vic.E2_計價公式.印刷製程
                    Dim oItems = (From c In B1A一般牌價 _
                                Where c.製程序號 = r.製程序號 _
                                Order By c.順序.Value _
                                Select c.工作類別).ToArray
                    tList.AddRange(oItems)
                Case Vic.E2_計價公式.單價加減
                    Dim oItems = (From c In B2A面積牌價 _
                                Where c.製程序號 = r.製程序號 _
                                Order By c.順序.Value _
                                Select c.工作類別).ToArray
                    tList.AddRange(oItems)
                Case Vic.E2_計價公式.裝訂製程
                    Dim oItems = (From c In B5A裝訂牌價 _
                                Where c.製程序號 = r.製程序號 _
                                Order By c.順序.Value _
                                Select c.裝訂方式).ToArray
                    tList.AddRange(oItems)
            End Select
        End If
        With cbo
            .Items.Clear()
            .Items.Add("")
            .Items.AddRange(tList.ToArray)
            ' DropDown style allows free text, so the saved text can be restored even when no list
            ' item matches it.
            .DropDownStyle = ComboBoxStyle.DropDown
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            If Not String.IsNullOrEmpty(tText) Then
                .Text = tText
            End If
        End With
    End Sub

End Class
