' Holds the rate lookups, the 印刷方式 lookups and the combo-box fillers that are added to
' DC21常駐資料DataContext. The two rate functions use the first four characters of a 工單 as the 月份 key
' and fall back to the "0000" row, picking 銷進 False or True. The 印刷方式 functions read
' [VPublic].[印刷方式] through ExecuteQuery and take the first row by 順序. The ComBox methods open a
' separate DC11 or DC22 context for each call and bind its rows to the given control.
' Take_隸屬公司_ComBox inserts a default company when none is active.
Imports Vic.VFunction
Imports Vic.VIDDef
Imports System.Linq.Expressions
Imports Vic

Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

#Region "   " 'TK0801_匯率設定_人民幣
    ''' <summary>
    ''' Returns 1 when CAN_Z1_幣別 is off, when no row is found, or when the currency is not one of
    ''' the seven listed cases.
    ''' </summary>
    Public Function Get匯率銷項(ByVal ee幣別 As E0_幣別, ByVal ss工單 As String) As Decimal
        Dim dr匯率 As DC21.XL3貨幣匯率
        Dim mm匯率 As Decimal = 1
        Dim str As String = ""
        If Not CAN_Z1_幣別 Then Return mm匯率
        ' A 工單 such as "2403A17" gives the key "2403". A null value or one shorter than four
        ' characters leaves the key empty, so only the "0000" fallback can match.
        If Not String.IsNullOrEmpty(ss工單) AndAlso ss工單.Length >= 4 Then
            str = ss工單.Substring(0, 4)
        End If

        ' SingleOrDefault throws if more than one row shares the same 月份 and 銷進 pair, so the table
        ' must hold at most one row for each pair.
        dr匯率 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = str _
                                          AndAlso r.銷進 = False)

        ' The "0000" row is the default used for any 月份 that has no row of its own.
        If dr匯率 Is Nothing Then
            dr匯率 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = "0000" _
                                          AndAlso r.銷進 = False)
        End If

        If dr匯率 IsNot Nothing Then
            Select Case ee幣別
                Case E0_幣別.人民幣 : mm匯率 = dr匯率.人民幣
                Case E0_幣別.日圓 : mm匯率 = dr匯率.日圓
                Case E0_幣別.台幣 : mm匯率 = dr匯率.台幣
                Case E0_幣別.美金 : mm匯率 = dr匯率.美金
                Case E0_幣別.英鎊 : mm匯率 = dr匯率.英鎊
                Case E0_幣別.港幣 : mm匯率 = dr匯率.港幣
                Case E0_幣別.歐元 : mm匯率 = dr匯率.歐元
            End Select
        End If

        Return mm匯率
    End Function

  
    ''' <summary>
    ''' Works the same way as Get匯率銷項, but it reads the rows with 銷進 = True.
    ''' </summary>
    Public Function Get匯率進項(ByVal ee幣別 As E0_幣別, ByVal ss工單 As String) As Decimal
        Dim dr匯率 As DC21.XL3貨幣匯率
        Dim mm匯率 As Decimal = 1
        Dim str As String = ""
        If Not CAN_Z1_幣別 Then Return mm匯率
        If Not String.IsNullOrEmpty(ss工單) AndAlso ss工單.Length >= 4 Then
            str = ss工單.Substring(0, 4)
        End If

        dr匯率 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = str _
                                          AndAlso r.銷進 = True)

        If dr匯率 Is Nothing Then
            dr匯率 = Me.XL3貨幣匯率.SingleOrDefault(Function(r) r.月份 = "0000" _
                                          AndAlso r.銷進 = True)
        End If

        If dr匯率 IsNot Nothing Then
            Select Case ee幣別
                Case E0_幣別.人民幣 : mm匯率 = dr匯率.人民幣
                Case E0_幣別.日圓 : mm匯率 = dr匯率.日圓
                Case E0_幣別.台幣 : mm匯率 = dr匯率.台幣
                Case E0_幣別.美金 : mm匯率 = dr匯率.美金
                Case E0_幣別.英鎊 : mm匯率 = dr匯率.英鎊
                Case E0_幣別.港幣 : mm匯率 = dr匯率.港幣
                Case E0_幣別.歐元 : mm匯率 = dr匯率.歐元
            End Select
        End If

        Return mm匯率
    End Function

#End Region


    ''' <summary>
    ''' Returns 0 when no 印刷方式 row has this 印刷名稱. If several rows match, only the one with the
    ''' lowest 順序 is used.
    ''' </summary>
    Public Function Take_印刷方式_前版數(ByVal ss印刷名稱 As String) As Integer

        Dim sqlcmd As String

        Dim li_印刷 As List(Of Integer)

        Dim ls前 As Integer = 0
        sqlcmd = "SELECT TOP (1) [前版數] " _
               & "FROM  [VPublic].[印刷方式] " _
               & "WHERE [印刷名稱] = {0} ORDER BY [順序]"

        Try

            ' The {0} placeholder is passed to ExecuteQuery as a query parameter, so ss印刷名稱 is not
            ' placed in the SQL text.
            li_印刷 = Me.ExecuteQuery(Of Integer)(sqlcmd, ss印刷名稱).ToList


            If li_印刷.Count = 1 Then
                ls前 = IsNull(li_印刷(0), 0)
            End If
        Catch ex As Exception
            ls前 = 0
            Throw ex
        End Try

        Return ls前
    End Function


    ''' <summary>
    ''' Loads every matching row but uses only the first by 順序. The result is that row's 後版數 for 單雙
    ''' = 雙, and 0 for any other value or when no row matches.
    ''' </summary>
    Public Function Take_印刷方式_後版數(ByVal ss印刷名稱 As String) As Integer

        Dim sqlcmd As String

        Dim dr印刷 As List(Of frm.A1.DC11.印刷方式)

        Dim ls後 As Integer = 0
        sqlcmd = "SELECT * " _
                  & "FROM  [VPublic].[印刷方式] " _
                  & "WHERE [印刷名稱] = {0} ORDER BY [順序]"
        Try

            dr印刷 = Me.ExecuteQuery(Of frm.A1.DC11.印刷方式)(sqlcmd, ss印刷名稱).ToList
            If dr印刷.Count > 0 Then
                If dr印刷(0).單雙 = E0_單雙.雙 Then
                    ls後 = dr印刷(0).後版數
                Else
                    ls後 = 0
                End If
            End If
        Catch ex As Exception
            ls後 = 0
            Throw ex
        End Try

        Return ls後
    End Function


    ''' <summary>
    ''' The three overloads bind the same 印刷方式 list, ordered by 順序, showing 印刷名稱 and storing 印刷方式.
    ''' They differ only in the control type and in the styling the control allows.
    ''' </summary>
    Public Sub Take_印刷方式_ComBox(ByVal cbo As ComboBox)
        Using dc2 As New DC11系統設定DataContext(ConnString)
            Dim dt As DataTable
            Dim odr = From r In dc2.印刷方式 Order By r.順序
            dt = ToDataTable(odr)
            With cbo
                .DropDownStyle = ComboBoxStyle.DropDownList
                .BackColor = Color.PowderBlue
                .MaxDropDownItems = 20
                .DisplayMember = "印刷名稱"
                .ValueMember = "印刷方式"
                .DataSource = dt
            End With
        End Using
    End Sub
    Public Sub Take_印刷方式_ComBox(ByVal cbo As VicCombo)
        Using dc2 As New DC11系統設定DataContext(ConnString)
            Dim dt As DataTable
            Dim odr = From r In dc2.印刷方式 Order By r.順序
            dt = ToDataTable(odr)
            With cbo
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                .DisplayMember = "印刷名稱"
                .ValueMember = "印刷方式"
                .DataSource = dt
            End With
        End Using
    End Sub
    ''' <summary>
    ''' A grid column has no DropDownStyle or BackColor, so only the list settings are applied here.
    ''' </summary>
    Public Sub Take_印刷方式_ComBox(ByVal cbo As DataGridViewComboBoxColumn)
        Using dc2 As New DC11系統設定DataContext(ConnString)
            Dim dt As DataTable
            Dim odr = From r In dc2.印刷方式 Order By r.順序
            dt = ToDataTable(odr)
            With cbo
                .MaxDropDownItems = 20
                .DisplayMember = "印刷名稱"
                .ValueMember = "印刷方式"
                .DataSource = dt
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Looks up a name from its 印刷方式 code. The result is "" when no row matches.
    ''' </summary>
    Public Function Take_印刷方式_印刷名稱(ByVal ptype As E0_印刷方式) As String

        Dim sqlcmd As String

        Dim li_印刷 As List(Of String)

        Dim ls前 As String = ""
        sqlcmd = "SELECT TOP (1) [印刷名稱] " _
               & "FROM  [VPublic].[印刷方式] " _
               & "WHERE ([印刷方式] = {0}) ORDER BY [順序]"

        ' The enum's integer value is placed straight into the SQL text. For example, a value of 2
        ' gives "WHERE ([印刷方式] = 2)", so ExecuteQuery is then called without parameters.
        sqlcmd = String.Format(sqlcmd, CInt(ptype))
        Try

            li_印刷 = Me.ExecuteQuery(Of String)(sqlcmd).ToList


            If li_印刷.Count = 1 Then
                ls前 = IsNull(li_印刷(0), "")
            End If
        Catch ex As Exception
            ls前 = ""
            Throw ex
        End Try

        Return ls前
    End Function


    ''' <summary>
    ''' Works in the reverse direction from Take_印刷方式_印刷名稱. The default here is 1 rather than 0 when
    ''' no row matches.
    ''' </summary>
    Public Function Take_印刷方式_印刷方式(ByVal ss印刷名稱 As String) As Integer

        Dim sqlcmd As String

        Dim li_印刷 As List(Of Integer)

        Dim ls前 As Integer = 1
        sqlcmd = "SELECT TOP (1) [印刷方式] " _
               & "FROM  [VPublic].[印刷方式] " _
               & "WHERE [印刷名稱] = {0} ORDER BY [順序]"

        Try

            li_印刷 = Me.ExecuteQuery(Of Integer)(sqlcmd, ss印刷名稱).ToList


            If li_印刷.Count = 1 Then
                ls前 = IsNull(li_印刷(0), 0)
            End If
        Catch ex As Exception
            ls前 = 0
            Throw ex
        End Try

        Return ls前
    End Function


#Region "   " 'TB0312_隸屬公司
    ''' <summary>
    ''' Binds the active X91公司 rows, ordered by 序號, to the combo box.
    ''' </summary>
    Public Sub Take_隸屬公司_ComBox(ByVal cbo As VicCombo)
        Using dc2 As New DC22使用權限DataContext(CS_Sys.ConnectionString)
            Dim xx2 = From dr In dc2.X91公司 _
                      Where dr.停用 = False _
                      Order By dr.序號 _
                      Select New kq(Of Integer, String)(dr.序號, dr.簡稱)
            ' Count runs the query. On an empty table, or one whose rows are all 停用, a 總公司 row is
            ' inserted and saved so that the list is never left empty.
            If xx2.Count = 0 Then
                Dim hmy As New frm.A1.DC22.X91公司
                With hmy
                    .名稱 = "總公司"
                    .簡稱 = "總公司"

                    dc2.X91公司.InsertOnSubmit(hmy)
                    dc2.SubmitChanges()
                    ' The query is built again after SubmitChanges so that it picks up the new
                    ' row.
                    xx2 = From dr In dc2.X91公司 _
                               Where dr.停用 = False _
                               Order By dr.序號 _
                               Select New kq(Of Integer, String)(dr.序號, dr.簡稱)
                End With

            End If


            With cbo
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .DisplayMember = "簡稱"
                .ValueMember = "序號"
                ' xx2 is bound while dc2 is still open inside the Using block.
                .DataSource = xx2
            End With
        End Using

    End Sub
#End Region


End Class
