' Looks up work orders and their detail rows for the work order data context, and records or reads
' a "purchase order printed" flag kept as bit 2 of a detail row's status. Get上下製程 scans one
' order's detail rows in sequence order to find the neighbouring process step, then calls subp廠商地址
' to add that vendor's address.
Imports System.Data.Linq
Imports System.Windows.Forms
Imports Vic

Partial Public Class DC工單DataContext

#Region "擴展動作"

    ''' <summary> 依輸入資料庫用功能抓出工單的 表單  </summary>
    Public Function GetVC1(ByVal no As String) As OK.A4工單.VC1工單狀態
        ' SingleOrDefault returns Nothing when no row matches and throws when more than one does.
        Return VC1工單狀態.SingleOrDefault(Function(r) r.工單編號 = no)
    End Function

    ' 將工單 找不到入庫的對應Item的輸入方式 (每份入庫給予Item , X42的一份)
    Public Function Add工單入庫(ByVal x42no As Integer, ByVal qty As Integer, ByVal o2no As Integer, ByVal cno As String) As Integer
        Dim T As Integer
        ' T is passed by reference to the stored procedure, so the value returned is whatever the
        ' procedure writes back.
        vsp_Insert工單Item入庫(x42no, qty, o2no, cno, T)
        Return T
    End Function

    Public Sub Set已印採購單(ByVal b9cNo As Integer)
        ' The bitwise OR sets bit value 2 and keeps the other status bits, e.g. 5 becomes 7.
        Dim sql = "UPDATE dbo.B9C工單明細 SET 狀態 = 狀態 | 2 WHERE (序號 = {0}) "
        Me.ExecuteCommand(sql, b9cNo)
    End Sub

    Public Function Get已印採購單(ByVal b9cNo As Integer) As Boolean
        Dim sql = "SELECT CAST(狀態 & 0x2 AS bit) AS 已印採購單 FROM dbo.B9C工單明細  WHERE (序號 = {0}) "
        ' An unmatched 序號 yields no row, so the result is Nothing and the method returns False.
        Dim q As Boolean? = Me.ExecuteQuery(Of Boolean?)(sql, b9cNo).FirstOrDefault()
        Return q.GetValueOrDefault()
    End Function

    Public Function Get是否材料(ByVal nnB9C As Integer, ByVal ee計價公式 As Vic.E2_計價公式) As Boolean
        ' 判斷是不是材料 

        Dim flg As Boolean = False
        ' A detail row counts as material when its M1序號 is positive; any other pricing formula, or
        ' a missing row, gives False.
        Select Case ee計價公式
            Case Vic.E2_計價公式.一般
                Dim B = Me.B1C工單一般明細.SingleOrDefault(Function(r) r.B9C序號 = nnB9C)
                If B IsNot Nothing Then
                    flg = B.M1序號 > 0
                End If
            Case Vic.E2_計價公式.面積
                Dim B2C = Me.B2C工單面積明細.SingleOrDefault(Function(r) r.B9C序號 = nnB9C)
                If B2C IsNot Nothing Then
                    flg = B2C.M1序號 > 0
                End If
        End Select



        Return flg
    End Function

    Public Function Get上下製程(ByVal ss工單 As String, ByVal b9cNo As Integer, ByVal Iss上製程 As Boolean) As String()
        ' 下製程 方向 是+1
        Dim aryB9s As OK.A4工單.V9C工單明細() = Me.V9C工單明細.Where(Function(r) r.工單編號 = ss工單).OrderBy(Function(r) r.項目順序.Value).ToArray
        ' Indexes 0–4 hold vendor code, short name, phone, address and process name; all stay
        ' empty when the order has fewer than two rows, 序號 isn't found, or no neighbour qualifies.
        Dim rtn(4) As String
        Dim b9c As OK.A4工單.V9C工單明細 = Nothing
        Dim proName As String = ""
        rtn(0) = ""
        rtn(1) = ""
        rtn(2) = ""
        rtn(3) = ""
        rtn(4) = ""
        If aryB9s.Count > 1 Then
            For flag = 0 To aryB9s.Count - 1
                If b9cNo = aryB9s(flag).序號 Then
                    '起始的上下製程
                    proName = aryB9s(flag).製程名稱
                    If Iss上製程 Then
                        For aa = flag To 0 Step -1
                            ' Takes the nearest row whose process name differs and isn't a 計價
                            ' step, e.g. order cut(A), cut(B), paint(C) with B going forward gives
                            ' C.
                            If proName <> aryB9s(aa).製程名稱 AndAlso aryB9s(aa).製程E <> E2_製程大綱.計價 Then
                                b9c = aryB9s(aa)
                                Exit For
                            End If
                        Next
                    Else
                        For aa = flag To aryB9s.Count - 1
                            If proName <> aryB9s(aa).製程名稱 AndAlso aryB9s(aa).製程E <> E2_製程大綱.計價 Then
                                b9c = aryB9s(aa)
                                Exit For
                            End If
                        Next
                    End If

                    If b9c Is Nothing Then Exit For
                    rtn(0) = b9c.廠商代號
                    rtn(1) = b9c.廠商簡稱
                    rtn(2) = b9c.電話
                    rtn(3) = subp廠商地址(rtn(0))
                    rtn(4) = b9c.製程名稱
                    Exit For
                End If
            Next
        End If

        Return rtn
    End Function
    Private Function subp廠商地址(ByVal ssNo As String) As String
        Dim sql1 = "SELECT 縣市鄉鎮 FROM  dbo.X21廠商資料 WHERE (廠商代號 = {0})"
        Dim sql2 = "SELECT 公司地址 FROM  dbo.X21廠商資料 WHERE (廠商代號 = {0})"

        Dim q1 As List(Of String) = Me.ExecuteQuery(Of String)(sql1, ssNo).ToList
        Dim q2 As List(Of String) = Me.ExecuteQuery(Of String)(sql2, ssNo).ToList

        Dim SS4 As String = String.Empty
        ' Joins county/town and street address, falling back to whichever part exists.
        If q1.Count > 0 AndAlso q2.Count > 0 Then
            SS4 = VFunction.IsNull(q1.Item(0), "") & VFunction.IsNull(q2.Item(0), "")
        ElseIf (q1.Count > 0) Then
            SS4 = VFunction.IsNull(q1.Item(0), "")
        ElseIf (q2.Count > 0) Then
            SS4 = VFunction.IsNull(q2.Item(0), "")
        Else
            SS4 = String.Empty
        End If
        Return SS4
    End Function

#End Region

End Class
