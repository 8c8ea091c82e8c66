' Serves as the LINQ to SQL data context for customer data: master records, delivery points,
' monthly accounts, bank accounts, shipping notes, label settings and per-customer extra settings,
' with helper methods that read or write rows keyed by 客戶代號. Most readers fetch one row with
' SingleOrDefault or FirstOrDefault and return a fixed default when no row exists. Writers insert
' the row if it is missing and call SubmitChanges at once, so each call is saved on its own.
' Several helpers show message boxes or set the wait cursor, so they are meant for the UI thread.
' Others depend on shared module values such as Mai_軟體識別, TOP_In資料庫名稱, SYS and TOP_DC常駐.
Imports System.Data.Linq.Mapping
Imports Vic
Imports frm.A1.DC12

''' <summary>
''' Maps this context to the named database; tables and columns come from the attributes on the
''' entity classes.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")> _
Public Class DC12客戶資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared by every instance built through the first three constructors, so the attribute
    ''' metadata is read once per process rather than once per context.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Uses the connection string stored in application settings.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' These overloads take the caller's mapping source instead of the shared one.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each table property returns a queryable Table; queries built on it are turned into SQL and
    ''' run only when enumerated or when First, Single or ToArray is called.
    ''' </summary>
    Public ReadOnly Property X11客戶資料() As System.Data.Linq.Table(Of X11客戶資料)
        Get
            Return Me.GetTable(Of X11客戶資料)()
        End Get
    End Property

    Public ReadOnly Property X15客戶紙箱() As System.Data.Linq.Table(Of X15客戶紙箱)
        Get
            Return Me.GetTable(Of X15客戶紙箱)()
        End Get
    End Property

    Public ReadOnly Property X12送貨地點() As System.Data.Linq.Table(Of X12送貨地點)
        Get
            Return Me.GetTable(Of X12送貨地點)()
        End Get
    End Property

    Public ReadOnly Property X13客戶帳務() As System.Data.Linq.Table(Of X13客戶帳務)
        Get
            Return Me.GetTable(Of X13客戶帳務)()
        End Get
    End Property

    Public ReadOnly Property X18潛在客戶() As System.Data.Linq.Table(Of X18潛在客戶)
        Get
            Return Me.GetTable(Of X18潛在客戶)()
        End Get
    End Property

    Public ReadOnly Property LS收貨人() As System.Data.Linq.Table(Of LS收貨人)
        Get
            Return Me.GetTable(Of LS收貨人)()
        End Get
    End Property

    Public ReadOnly Property X11客戶資料B() As System.Data.Linq.Table(Of X11客戶資料B)
        Get
            Return Me.GetTable(Of X11客戶資料B)()
        End Get
    End Property

    Public ReadOnly Property X16發送簡訊() As System.Data.Linq.Table(Of X16發送簡訊)
        Get
            Return Me.GetTable(Of X16發送簡訊)()
        End Get
    End Property

    Public ReadOnly Property X15客戶銀行() As System.Data.Linq.Table(Of X15客戶銀行)
        Get
            Return Me.GetTable(Of X15客戶銀行)()
        End Get
    End Property

    Public ReadOnly Property X17出貨備註() As System.Data.Linq.Table(Of X17出貨備註)
        Get
            Return Me.GetTable(Of X17出貨備註)()
        End Get
    End Property

    Public ReadOnly Property X15客戶合版() As System.Data.Linq.Table(Of X15客戶合版)
        Get
            Return Me.GetTable(Of X15客戶合版)()
        End Get
    End Property

    Public ReadOnly Property LSX15網站帳密() As System.Data.Linq.Table(Of LSX15網站帳密)
        Get
            Return Me.GetTable(Of LSX15網站帳密)()
        End Get
    End Property

    Public ReadOnly Property X19已印帳單() As System.Data.Linq.Table(Of X19已印帳單)
        Get
            Return Me.GetTable(Of X19已印帳單)()
        End Get
    End Property

    Public ReadOnly Property X15其他資料() As System.Data.Linq.Table(Of X15其他資料)
        Get
            Return Me.GetTable(Of X15其他資料)()
        End Get
    End Property

    Public ReadOnly Property X15東莞其他() As System.Data.Linq.Table(Of X15東莞其他)
        Get
            Return Me.GetTable(Of X15東莞其他)()
        End Get
    End Property

    Public ReadOnly Property X12公里數() As System.Data.Linq.Table(Of X12公里數)
        Get
            Return Me.GetTable(Of X12公里數)()
        End Get
    End Property

    Public ReadOnly Property X121東莞標籤() As System.Data.Linq.Table(Of X121東莞標籤)
        Get
            Return Me.GetTable(Of X121東莞標籤)()
        End Get
    End Property

    Public ReadOnly Property X12送貨地點標簽V() As System.Data.Linq.Table(Of X12送貨地點標簽V)
        Get
            Return Me.GetTable(Of X12送貨地點標簽V)()
        End Get
    End Property

    Public ReadOnly Property X13客戶帳務I() As System.Data.Linq.Table(Of X13客戶帳務I)
        Get
            Return Me.GetTable(Of X13客戶帳務I)()
        End Get
    End Property

    Public ReadOnly Property X11東莞標簽V() As System.Data.Linq.Table(Of X11東莞標簽V)
        Get
            Return Me.GetTable(Of X11東莞標簽V)()
        End Get
    End Property

    '2011/08/24
    Public Function GetNew客戶代號(ByVal ssGroup As String) As String
        ' With no prefix, the lexically highest code in the whole table is the seed. The order is
        ' string order done by the database, so codes must be fixed width: "A99" sorts above
        ' "A100". An empty table or a Nothing top code gives String.Empty.
        If String.IsNullOrEmpty(ssGroup) Then
            Dim Q = From r In Me.X11客戶資料 Order By r.客戶代號 Descending Select r
            Dim R12 = Q.FirstOrDefault
            If R12 Is Nothing Then Return String.Empty
            Dim ssCode As String = R12.客戶代號
            If ssCode Is Nothing Then Return String.Empty
            ' The increment of the seed code is done by Data_字首代號累加1號, which is given the prefix
            ' as well.
            Return Mai_Module.Data_字首代號累加1號(ssGroup, ssCode)
        Else
            ' With a prefix, only codes starting with it are considered. For prefix "A", the
            ' highest such code, say "A0123", is the seed passed on.
            Dim Q = From r In Me.X11客戶資料 Where r.客戶代號.StartsWith(ssGroup) Order By r.客戶代號 Descending Select r
            Dim R12 = Q.FirstOrDefault
            If R12 Is Nothing Then Return String.Empty
            Dim ssCode As String = R12.客戶代號
            If ssCode Is Nothing Then Return String.Empty
            Return Mai_Module.Data_字首代號累加1號(ssGroup, ssCode)
        End If
    End Function
    Public Function GetNew傳檔帳號(ByVal ssGroup As String) As String
        ' Takes the highest transfer account that starts with the prefix, again by string order,
        ' as the seed for the next number.
        Dim Q = From r In Me.X11客戶資料 Where r.傳檔帳號.StartsWith(ssGroup) Order By r.傳檔帳號 Descending Select r
        Dim R12 = Q.FirstOrDefault
        If R12 Is Nothing Then Return String.Empty
        Dim sCode As String = R12.傳檔帳號

        ' Replace removes every occurrence of the prefix, not only the leading one, before the
        ' rest is tested as a number.
        If Not String.IsNullOrEmpty(ssGroup) Then sCode = sCode.Replace(ssGroup, "")
        ' A remainder that is not numeric gives String.Empty, so only prefix-plus-digits accounts
        ' can be advanced.
        If IsNumeric(sCode) = False Then Return String.Empty
        Dim iLengh As Integer = sCode.Length
        Dim iCode As Double = Val(sCode) + 1
        ' Keeps the original digit width. For example, "T0099" becomes "0099", then 99 + 1 = 100,
        ' padded to "0100", giving "T0100". A full width such as "999" grows to "1000".
        sCode = iCode.ToString.PadLeft(iLengh, "0")
        Return String.Concat(ssGroup, sCode)

    End Function
    Public Function Take_訂單筆數(ByVal ss代號 As String, ByVal Iss刪除審核 As Boolean) As Integer
        ' Counts the rows in other modules that reference the customer, using the tables chosen by
        ' Mai_軟體識别. An empty code or an unlisted software letter gives 0.
        Take_訂單筆數 = 0
        If String.IsNullOrEmpty(ss代號) Then Return Take_訂單筆數
        ' ExecuteQuery fills {0} as a SQL parameter from ss代號, so the code is never pasted into
        ' the SQL text.
        Dim ssSql工單 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B0C工單編號 WHERE [客戶代號] = {0}"
        Dim ssSql估價 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.B0B估價編號 WHERE [客戶代號] = {0}"
        Dim ssSql訂單 As String = "SELECT COUNT(*) AS 筆數 FROM  POrder.O1訂單   WHERE [客戶代號] = {0}"
        Dim ssSql產品 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.X42產品資料 WHERE [客戶代號] = {0}"
        Dim ssSql案件 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.D1案件總簿 WHERE [客戶代號] = {0}"
        Dim ssSql加工 As String = "SELECT COUNT(*) AS 筆數 FROM  Box.T31訂單資料 WHERE [客戶代號] = {0}"
        Dim ssSql紙箱 As String = "SELECT COUNT(*) AS 筆數 FROM  Box.T16紙箱料號 WHERE [客戶代號] = {0}"
        Dim ss利羽訂單 As String = "SELECT COUNT(*) AS 筆數 FROM  Gra.D11訂單 WHERE [客戶代號] = {0}"
        Dim ss東羽訂單 As String = "SELECT COUNT(*) AS 筆數 FROM  East.D11訂單    WHERE [客戶代號] = {0}"
        Dim ss東羽產品 As String = "SELECT COUNT(*) AS 筆數 FROM  dbo.X42產品配件 WHERE [客戶代號] = {0}"
        Dim iValue As Integer = 0

        Select Case Mai_軟體識別
            Case "B" 'velderen
                iValue = Take_客戶訂單筆數(ssSql工單, ss代號)     '//velderen
                Take_訂單筆數 += iValue
                ' In delete-check mode, the first table with rows shows a blocking message and
                ' returns that table's count alone. A nonzero result therefore means "do not
                ' delete". Without the check, the counts of all listed tables are added up.
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 工單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
                iValue = Take_客戶訂單筆數(ssSql估價, ss代號)     '//velderen
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 估價單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
            Case "C" 'garronor
                iValue = Take_客戶訂單筆數(ssSql訂單, ss代號)     '//garronor
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 訂單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
                iValue = Take_客戶訂單筆數(ssSql產品, ss代號)     '//garronor
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 產品資料: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
            Case "D" '案件
                iValue = Take_客戶訂單筆數(ssSql案件, ss代號)     '//案件
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 案件總簿: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
            Case "E" '加工
                iValue = Take_客戶訂單筆數(ssSql加工, ss代號)     '//加工
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 訂單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
                iValue = Take_客戶訂單筆數(ssSql紙箱, ss代號)     '//加工
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 紙箱料號: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
            Case "H" 'garronor
                iValue = Take_客戶訂單筆數(ss利羽訂單, ss代號)     '//garronor
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 訂單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
            Case "I" 'velderen
                iValue = Take_客戶訂單筆數(ss東羽訂單, ss代號)     '//velderen
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 訂單: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
                iValue = Take_客戶訂單筆數(ss東羽產品, ss代號)     '//velderen
                Take_訂單筆數 += iValue
                If Iss刪除審核 AndAlso iValue > 0 Then
                    MsgBox("< " & ss代號 & " >  已有 產品BOM: " & iValue.ToString & " 筆 , 請勿刪除!!", MsgBoxStyle.Critical, "禁止操作:") : Return iValue
                End If
        End Select

    End Function
    ''' <summary>
    ''' Runs one COUNT query with the customer code as its only parameter. A single positive value
    ''' is returned; anything else gives 0.
    ''' </summary>
    Private Function Take_客戶訂單筆數(ByVal ssSQL As String, ByVal ss代號 As String) As Integer
        Take_客戶訂單筆數 = 0
        If String.IsNullOrEmpty(ssSQL) Then Return 0
        Try
            Dim qy = Me.ExecuteQuery(Of Integer)(ssSQL, ss代號)
            Dim list = qy.ToList
            If list.Count = 1 AndAlso list(0) > 0 Then
                Take_客戶訂單筆數 = list(0)
            End If
        Catch ex As Exception
            Take_客戶訂單筆數 = 0
            ' Resets the result and passes the database error on, so the caller sees query
            ' failures.
            Throw ex
        End Try
    End Function
    '2012/04/20
    Public Function Take_統一修改_收貨人(ByVal mX12 As X12送貨地點) As Integer()
        ' Copies the address, postcode, fax, phone, area and short-name fields from the edited
        ' delivery point to every other delivery point with the same 稱呼, after the user says yes.
        ' Contact person and remarks are not copied. Returns the 序 of each row updated.
        Dim ss_序 As Integer
        Dim ss_稱呼 As String
        Dim R120 As X12送貨地點()
        Dim List As New List(Of Integer)

        ' For the two listed database names, nothing is propagated and an empty array is returned.
        If TOP_In資料庫名稱 = "旭利印刷" OrElse TOP_In資料庫名稱 = "旭利紙器" Then Return List.ToArray

        ss_序 = mX12.序
        ss_稱呼 = mX12.稱呼.IsNull("")

        ' Matching is on 稱呼 only, across all customers, and excludes the edited row by 序. A
        ' Nothing 稱呼 becomes "", which matches only empty-string rows.
        R120 = (From r In Me.X12送貨地點 Where r.序 <> ss_序 AndAlso r.稱呼 = ss_稱呼 Select r).ToArray
        If R120.Length > 0 Then
            If MsgBox("< " & ss_稱呼 & " > 尚有 " & R120.Length & " 筆 , 是否一併修改 ? (接洽人與備註 除外)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "提示:") = MsgBoxResult.Yes Then
                Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                For i As Integer = 0 To R120.Length - 1
                    ss_序 = R120(i).序
                    ' Reads each row again by its 序 and updates it only if it still exists.
                    Dim xr = Me.X12送貨地點.SingleOrDefault(Function(r) r.序 = ss_序)
                    If xr IsNot Nothing Then
                        With mX12
                            xr.送貨地址 = .送貨地址
                            xr.郵遞區號 = .郵遞區號
                            xr.傳真 = .傳真
                            xr.電話 = .電話
                            xr.縣市鄉鎮 = .縣市鄉鎮
                            xr.簡稱 = .簡稱
                        End With
                        ' Saves after each row, so rows already saved stay changed if a later save
                        ' fails.
                        Me.SubmitChanges()
                        List.Add(ss_序)
                    End If
                Next
            End If
        End If
        Return List.ToArray
    End Function
    ''' <summary>
    ''' Same propagation, but the source entity comes from the DC11 context's delivery-point type.
    ''' Only this context's table is updated.
    ''' </summary>
    Public Function Take_統一修改_收貨人(ByVal mX12 As DC11.X12送貨地點) As Integer()
        Dim ss_序 As Integer
        Dim ss_稱呼 As String
        Dim R120 As X12送貨地點()
        Dim List As New List(Of Integer)

        If TOP_In資料庫名稱 = "旭利印刷" OrElse TOP_In資料庫名稱 = "旭利紙器" Then Return List.ToArray

        ss_序 = mX12.序
        ss_稱呼 = mX12.稱呼.IsNull("")
        R120 = (From r In Me.X12送貨地點 Where r.序 <> ss_序 AndAlso r.稱呼 = ss_稱呼 Select r).ToArray
        If R120.Length > 0 Then
            If MsgBox("< " & ss_稱呼 & " > 尚有 " & R120.Length & " 筆 , 是否一併修改 ? (接洽人與備註 除外)", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "提示:") = MsgBoxResult.Yes Then
                Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                For i As Integer = 0 To R120.Length - 1
                    ss_序 = R120(i).序
                    Dim xr = Me.X12送貨地點.SingleOrDefault(Function(r) r.序 = ss_序)
                    If xr IsNot Nothing Then
                        With mX12
                            xr.送貨地址 = .送貨地址
                            xr.郵遞區號 = .郵遞區號
                            xr.傳真 = .傳真
                            xr.電話 = .電話
                            xr.縣市鄉鎮 = .縣市鄉鎮
                            xr.簡稱 = .簡稱
                        End With
                        Me.SubmitChanges()
                        List.Add(ss_序)
                    End If
                Next
            End If
        End If
        Return List.ToArray
    End Function


    '2011/10/19
    Public Function Take_收貨人_簡稱(ByVal ss客號 As String, ByVal ss收件人 As String) As String
        Dim iLengh As Integer
        Dim R12 As X12送貨地點
        Dim ss簡稱 As String

        ' ss收件人 must not be Nothing, because its Length is read first. Names of 6 characters or
        ' fewer are returned unchanged.
        iLengh = ss收件人.Length
        If iLengh <= 6 Then Return ss收件人
        ss簡稱 = ss收件人

        R12 = Me.X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = ss客號 AndAlso r.稱呼 = ss收件人)
        If R12 Is Nothing Then Return ss簡稱
        ' A longer name is replaced by the stored 簡稱 only when that exists for this customer and
        ' name, is not empty and is strictly shorter. For example, an 8-character name with a
        ' 4-character 簡稱 gives the 簡稱, while an 8-character 簡稱 keeps the name.
        If R12.簡稱.IsNull("").Length = 0 OrElse R12.簡稱.Length >= iLengh Then Return ss簡稱
        Return R12.簡稱

    End Function

    '2012/11/01
    Public Function Take_客戶關帳_客戶月份(ByVal ss代號 As String, ByVal ssYYMM As String, ByVal ee結帳方式 As E0_結帳方式, ByVal IsShow As Boolean) As Boolean
        Dim ss_result As String
        Dim ss_客戶 As String

        Take_客戶關帳_客戶月份 = False
        ' Returns True when that customer's account row for the month and settlement mode is
        ' written off (沖銷) or closed (關帳). No row gives False. SingleOrDefault throws if more than
        ' one row matches.
        Dim R13 = (From r In Me.X13客戶帳務 Where r.客戶代號 = ss代號 AndAlso r.月份 = ssYYMM AndAlso r.結帳方式 = ee結帳方式).SingleOrDefault
        If R13 Is Nothing Then Return False

        ' 沖銷 is checked before 關帳, so a row with both flags shows the write-off message.
        If R13.沖銷 Then
            ss_result = "月結客戶 < {0}  {1} 月份 >  帳款 已沖銷 " & System.Environment.NewLine & System.Environment.NewLine & "            請勿異動 ..."
        ElseIf R13.關帳 Then
            ss_result = "月結客戶 < {0}  {1} 月份 >  帳款 已關帳 " & System.Environment.NewLine & System.Environment.NewLine & "            請勿異動 ..."
        End If

        If Not String.IsNullOrEmpty(ss_result) Then
            ' The message is filled with the code plus the short name from TOP_DC常駐, and the
            ' month; it is shown only when IsShow is set. True is returned either way.
            If IsShow Then
                ss_客戶 = TOP_DC常駐.Take_客戶_簡稱(ss代號)
                ss_result = String.Format(ss_result, ss代號 & Space(1) & ss_客戶, ssYYMM)
                MsgBox(ss_result, MsgBoxStyle.Critical, "禁止操作:")
            End If
            Return True
        End If
    End Function

    '2011/11/18
    Public Function Take_備註_出貨備註(ByVal ss客號 As String) As String
        Dim R17 As X17出貨備註()
        Dim R17_1 As X17出貨備註()

        Dim ss_結 As String = ""
        ' Only notes whose start date is on or before today count, and the newest one wins.
        Dim day1 As Date = Mai_現在時間().Date
        R17 = (From r In Me.X17出貨備註 Where r.客戶代號 = ss客號 AndAlso day1 >= r.起始日期 Order By r.起始日期 Descending).ToArray
        ' Rows under code "00000000" act as the fallback note for any customer without a current
        ' note of its own.
        R17_1 = (From r In Me.X17出貨備註 Where r.客戶代號 = "00000000" AndAlso day1 >= r.起始日期 Order By r.起始日期 Descending).ToArray
        If R17.Length > 0 Then
            ss_結 = R17(0).出貨備註.IsNull("")
        ElseIf R17_1.Length > 0 Then '2014/07/10
            ss_結 = R17_1(0).出貨備註.IsNull("")
        Else
            ss_結 = ""
        End If
        Return ss_結
    End Function

    '2014/04/17
    Public Function Take_備註_月結備註(ByVal ss客號 As String) As String
        Take_備註_月結備註 = ""
        ' A customer that is not found gets the system default bill note. A customer that is found
        ' gets its own note, which may be an empty string, not the default.
        Dim R11 = Me.X11客戶資料.SingleOrDefault(Function(r) r.客戶代號 = ss客號)
        If R11 Is Nothing Then
            Return SYS.參數_B7帳單備註.IsNull("")
        Else
            Return R11.帳單備註.IsNull("")
        End If
    End Function

    '2013/05/21
    Public Sub Take_客戶_修改組別(ByVal ss客號 As String, ByVal ss服務姓名 As String)
        Try
            Dim R22 As DC22.X03業務分組
            Dim ss組別 As String = ""
            ' The sales group is looked up by the service person's name in the permissions context
            ' on ConnString, which is disposed before this context is written.
            Using dc As New DC22使用權限DataContext(ConnString)
                R22 = dc.X03業務分組.FirstOrDefault(Function(r) r.名稱 = ss服務姓名)
                If R22 IsNot Nothing Then
                    ss組別 = R22.組別
                End If
            End Using
            ' The customer's 業務組別 is changed only when a group was found. Any exception in the
            ' lookup or the save is caught and dropped, so the caller sees no failure.
            If String.IsNullOrEmpty(ss組別) = False Then
                Dim R12 = Me.X11客戶資料.FirstOrDefault(Function(r) r.客戶代號 = ss客號)
                If R12 IsNot Nothing Then
                    R12.業務組別 = ss組別
                    Me.SubmitChanges()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    '2013/01/22
    Public Sub Take_已印帳單_寫入(ByVal ssYYMM As String, ByVal Arr客號() As String)
        Dim ss客號 As String = ""
        ' Records each customer code in turn through the single-code overload, which saves each
        ' one on its own.
        For i As Integer = 0 To Arr客號.Count - 1
            ss客號 = Arr客號(i)
            Take_已印帳單_寫入(ssYYMM, ss客號)
        Next
    End Sub
    Public Sub Take_已印帳單_寫入(ByVal ssYYMM As String, ByVal ss客號 As String)
        ' Empty month or code is ignored. A row is inserted only if the customer and month pair is
        ' absent, so repeat calls add nothing.
        If String.IsNullOrEmpty(ssYYMM) OrElse String.IsNullOrEmpty(ss客號) Then Return
        Dim R1_ = Me.X19已印帳單.FirstOrDefault(Function(r) r.客戶代號 = ss客號 AndAlso r.月份 = ssYYMM)
        If R1_ Is Nothing Then
            R1_ = New X19已印帳單
            R1_.客戶代號 = ss客號
            R1_.月份 = ssYYMM
            Me.X19已印帳單.InsertOnSubmit(R1_)
            Me.SubmitChanges()
        End If
    End Sub
    Public Function Take_已印帳單_取出(ByVal ssYYMM As String) As String()
        Dim RR() As String
        Dim R1_() As String = New String() {}
        ' Returns the customer codes recorded for the month, or an empty array, never Nothing.
        RR = Me.X19已印帳單.Where(Function(r) r.月份 = ssYYMM).Select(Function(r) r.客戶代號).ToArray
        If RR.Count > 0 Then R1_ = RR
        Return R1_
    End Function

    '2011/05/05
    Public Function Take_客戶紙箱_單價小數位數(ByVal ss代號 As String) As Integer
        Dim R15 As X15客戶紙箱
        ' Defaults to 2 decimal places for the unit price when the customer has no carton row.
        Take_客戶紙箱_單價小數位數 = 2
        R15 = (From r In Me.X15客戶紙箱 Where r.客戶代號 = ss代號).SingleOrDefault
        If R15 IsNot Nothing Then Return R15.單張單價小數
    End Function

    '2011/10/31
    Public Function Take_客戶紙箱_金額小數位數(ByVal ss代號 As String) As Integer
        ' Defaults to 0 decimal places for line amounts when no carton row exists.
        Take_客戶紙箱_金額小數位數 = 0
        Dim R15 = (From r In Me.X15客戶紙箱 Where r.客戶代號 = ss代號).SingleOrDefault
        If R15 IsNot Nothing Then Return R15.單筆金額小數
    End Function

    '2013/04/07
    Public Function Take_客戶紙箱_尺寸單位(ByVal ss代號 As String) As E0_紙箱尺寸單位
        ' Defaults to the 台分 size unit when no carton row exists.
        Take_客戶紙箱_尺寸單位 = E0_紙箱尺寸單位.台分

        Dim R15 As X15客戶紙箱
        R15 = (From r In Me.X15客戶紙箱 Where r.客戶代號 = ss代號).SingleOrDefault
        If R15 IsNot Nothing Then Return R15.尺寸單位
    End Function

    '2013/04/11
    Public Sub Take_客戶銀行_ComBox(ByVal ss客號 As String, ByVal cbo As VicCombo)
        Dim dt1 As DataTable
        Dim rr As DataRow

        ' Loads the customer's bank accounts in 順序 order, keeping only the bank and account
        ' columns.
        Dim R1_ = (From r In Me.X15客戶銀行 Where r.客戶代號 = ss客號 Order By r.順序 Select New With {r.付款行, r.帳號}).ToArray
        dt1 = Vic.VFunction.ToDataTable(R1_)
        ' Adds the two columns when the converted table has none, so the binding members below
        ' always exist.
        If dt1.Columns.Count = 0 Then
            dt1.Columns.Add("付款行")
            dt1.Columns.Add("帳號")
        End If

        rr = dt1.NewRow
        rr("付款行") = "" : rr("帳號") = ""
        ' A blank row at index 0 lets the user pick no account.
        dt1.Rows.InsertAt(rr, 0)
        With cbo
            .DataSource = dt1
            .DisplayMember = "付款行"
            .ValueMember = "帳號"
            .DropDownStyle = ComboBoxStyle.DropDown
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
        End With

        ' Selects the first real account when there is one, otherwise the blank row.
        If cbo.Items.Count > 1 Then
            cbo.SelectedIndex = 1
        Else
            cbo.SelectedIndex = 0
        End If

    End Sub
    Public Sub Take_客戶銀行_寫入(ByVal ss客號 As String, ByVal ss付款行 As String, ByVal ss帳號 As String)
        ' Inserts the bank and account pair only if that exact combination is not yet stored for
        ' the customer.
        Dim R15 As X15客戶銀行 = Me.X15客戶銀行.FirstOrDefault(Function(r) r.客戶代號 = ss客號 AndAlso r.付款行 = ss付款行 AndAlso r.帳號 = ss帳號)
        If R15 Is Nothing Then
            R15 = New X15客戶銀行
            R15.客戶代號 = ss客號
            R15.付款行 = ss付款行
            R15.帳號 = ss帳號
            '----------------
            Dim List As List(Of X15客戶銀行) _
                = (From r In Me.X15客戶銀行 Where r.客戶代號 = ss客號 Order By r.順序 Descending Select r).Take(1).ToList
            ' New rows are placed after the current highest 順序. If 1, 2 and 3 exist the new one
            ' gets 4; the first row gets 1.
            Dim ii As Integer = 1
            If List.Count > 0 Then
                ii = List(0).順序 + 1
            End If
            R15.順序 = ii
            '----------------
            Me.X15客戶銀行.InsertOnSubmit(R15)
            Me.SubmitChanges()
        End If
    End Sub

    '2013/01/18
    Public Function Take_客戶合版_早班車(ByVal ss代號 As String) As Boolean
        ' Defaults to False when the customer has no 合版 row.
        Take_客戶合版_早班車 = False
        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.早班車
    End Function

    Public Function Take_客戶合版_訂單控制(ByVal ss代號 As String) As EH_訂單控制
        ' Defaults to 正常訂單 when no 合版 row exists.
        Take_客戶合版_訂單控制 = EH_訂單控制.正常訂單

        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.訂單控制
    End Function

    '2013/04/29
    Public Function Take_客戶合版_貨運公司(ByVal ss代號 As String) As Integer
        ' Defaults to 0 when no 合版 row exists.
        Take_客戶合版_貨運公司 = 0

        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.貨運公司
    End Function

    '2013/01/22
    '2012/10/02
    Public Function Take_客戶合版_網站登入名稱(ByVal ss代號 As String) As String
        ' Returns String.Empty when there is no row; a row's own value is returned as stored.
        Take_客戶合版_網站登入名稱 = String.Empty
        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.網站登入名稱
    End Function

    '2012/09/25
    Public Function Take_客戶合版_地區(ByVal ss代號 As String) As String
        ' Returns String.Empty when there is no row; otherwise the stored region as it is.
        Take_客戶合版_地區 = String.Empty

        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.地區
    End Function

    '2013/07/09
    Public Function Take_客戶合版_出貨方式(ByVal ss代號 As String) As String
        ' Returns "" for no row or a Nothing shipping method.
        Take_客戶合版_出貨方式 = ""

        Dim R15 = Me.X15客戶合版.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.出貨方式.IsNull("")
    End Function
    Public Function Take_客戶合版_預設收貨_nnX12(ByVal ss代號 As String) As Integer
        Dim R11 As X11客戶資料
        Dim ss出貨方式 As String
        Dim ss送貨方式 As Integer = 0

        ' Returns the customer's default delivery-point number (送貨方式) only when Data_建明_是否_選地址
        ' accepts the shipping method, otherwise 0.
        ss出貨方式 = Take_客戶合版_出貨方式(ss代號)
        R11 = Me.X11客戶資料.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R11 IsNot Nothing AndAlso Data_建明_是否_選地址(ss出貨方式) Then
            ss送貨方式 = R11.送貨方式
        End If
        Return ss送貨方式
    End Function
    Public Function Take_客戶合版_預設收貨_簡稱(ByVal ss代號 As String) As String
        Dim ss_收貨 As String = "" : Dim i送貨地點 As Integer
        ' Only a positive delivery-point number is turned into a short name through TOP_DC常駐; 0
        ' gives "".
        i送貨地點 = Take_客戶合版_預設收貨_nnX12(ss代號)
        If i送貨地點 > 0 Then ss_收貨 = TOP_DC常駐.Take_送貨_簡稱(i送貨地點)
        Return ss_收貨
    End Function

    '2013/08/08
    Public Function Take_客戶其他_第二名稱(ByVal ss代號 As String) As Boolean
        ' Defaults to False when no extra-data row exists.
        Take_客戶其他_第二名稱 = False
        Dim R15 = Me.X15其他資料.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.第二名稱
    End Function

    '2012/02/21
    Public Function Take_東莞其他_結帳政策(ByVal ss代號 As String) As EI_結帳政策
        ' Defaults to 月結 when no extra-settings row exists.
        Take_東莞其他_結帳政策 = EI_結帳政策.月結

        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.結帳政策
    End Function

    '2012/08/06
    Public Function Take_東莞其他_簽核人員(ByVal ss代號 As String) As Integer
        ' Defaults to 0 when no row exists.
        Take_東莞其他_簽核人員 = 0

        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 IsNot Nothing Then Return R15.簽核人員
    End Function
    Public Function Take_東莞其他_簽核人員S(ByVal ss代號 As String) As String
        Take_東莞其他_簽核人員S = ""

        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        ' The stored signer number, even 0, is passed to TOP_DC常駐 for the employee name.
        If R15 IsNot Nothing Then Return TOP_DC常駐.Take_員工_姓名(R15.簽核人員)
    End Function
    Public Function Take_東莞其他_簽核日期(ByVal ss代號 As String) As String
        Take_東莞其他_簽核日期 = ""

        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        ' Formats the sign-off time as year/month/day hour:minute; no row or no date gives "".
        If R15 IsNot Nothing AndAlso R15.簽核日期 IsNot Nothing Then Return R15.簽核日期.Value.ToString("yyyy/MM/dd HH:mm")
    End Function
    Public Function Take_東莞其他_是否簽核(ByVal ss代號 As String) As Boolean
        Take_東莞其他_是否簽核 = False

        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        ' A customer counts as signed off exactly when a sign-off date is stored.
        If R15 IsNot Nothing Then Return R15.簽核日期 IsNot Nothing
    End Function

    '2013/05/20
    Public Function Take_東莞其他_圖檔_寫入(ByVal ss代號 As String) As Boolean
        Take_東莞其他_圖檔_寫入 = False
        ' Inserts the settings row if it is missing, then stores whether Gra_東莞 finds a customer
        ' picture, and saves.
        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 Is Nothing Then
            R15 = New X15東莞其他
            R15.客戶代號 = ss代號
            Me.X15東莞其他.InsertOnSubmit(R15)
        End If
        R15.圖檔 = Gra_東莞.Gra_東莞2_客戶圖_是否(ss代號)
        Me.SubmitChanges()
    End Function
    Public Function Take_東莞其他_圖檔_取出(ByVal ss代號 As String) As Boolean
        Take_東莞其他_圖檔_取出 = False
        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        ' Returns the stored picture flag, or False with no row.
        If R15 IsNot Nothing Then Return R15.圖檔
    End Function

    '2013/08/15
    Public Function Take_東莞其他_簡稱合_寫入(ByVal ss代號 As String, ByVal ss簡稱合 As String) As Boolean
        Take_東莞其他_簡稱合_寫入 = False
        ' An empty value is replaced by the customer's 客戶簡稱 from TOP_DC常駐 before it is stored in a
        ' new or existing row.
        If String.IsNullOrEmpty(ss簡稱合) Then
            ss簡稱合 = TOP_DC常駐.Take_客戶_String(ss代號, "客戶簡稱")
        End If
        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If R15 Is Nothing Then
            R15 = New X15東莞其他
            R15.客戶代號 = ss代號
            Me.X15東莞其他.InsertOnSubmit(R15)
        End If
        R15.簡稱合 = ss簡稱合
        Me.SubmitChanges()
    End Function
    Public Function Take_東莞其他_簡稱合_取出(ByVal ss代號 As String) As String
        Take_東莞其他_簡稱合_取出 = ""
        Dim R15 = Me.X15東莞其他.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        ' Returns "" with no row; otherwise the stored combined short name.
        If R15 IsNot Nothing Then Return R15.簡稱合
    End Function

    'X121
    Public Function Take_東莞標籤_出貨標籤_標示文字(ByVal ss代號 As String, ByVal ss出貨簡稱 As String) As String
        Take_東莞標籤_出貨標籤_標示文字 = ""

        ' Returns the raw stored label value for the customer and short name, or "" if there is
        ' none.
        Dim R15 = Me.X121東莞標籤.FirstOrDefault(Function(r) r.客戶代號 = ss代號 AndAlso r.出貨簡稱 = ss出貨簡稱)
        If R15 IsNot Nothing Then Return R15.出貨標籤.IsNull("")
    End Function
    Public Function Take_東莞標籤_出貨標籤(ByVal ss代號 As String, ByVal ss出貨簡稱 As String) As String
        Take_東莞標籤_出貨標籤 = ""

        Dim R15 = Me.X121東莞標籤.FirstOrDefault(Function(r) r.客戶代號 = ss代號 AndAlso r.出貨簡稱 = ss出貨簡稱)
        If R15 Is Nothing Then Return Take_東莞標籤_出貨標籤

        Take_東莞標籤_出貨標籤 = R15.出貨標籤.IsNull("")

        ' Two-character codes 01 to 05 are shown as 格式1 to 格式5. Any other length is shown as "专用".
        ' Two-character values outside that set are returned as stored.
        If String.IsNullOrEmpty(Take_東莞標籤_出貨標籤) = False Then
            If Take_東莞標籤_出貨標籤.Length = 2 Then
                Select Case Take_東莞標籤_出貨標籤
                    Case "01" : Return "格式1"
                    Case "02" : Return "格式2"
                    Case "03" : Return "格式3"
                    Case "04" : Return "格式4"
                    Case "05" : Return "格式5"
                End Select
            Else
                Take_東莞標籤_出貨標籤 = "专用"
            End If
        End If
        Return Take_東莞標籤_出貨標籤
    End Function
    Public Function Take_東莞標籤_出貨標籤_取出參數(ByVal ss代號 As String, ByVal ss出貨簡稱 As String) As String

        Take_東莞標籤_出貨標籤_取出參數 = ""

        Dim R15 = Me.X121東莞標籤.FirstOrDefault(Function(r) r.客戶代號 = ss代號 AndAlso r.出貨簡稱 = ss出貨簡稱)
        If R15 Is Nothing Then Return Take_東莞標籤_出貨標籤_取出參數

        Take_東莞標籤_出貨標籤_取出參數 = R15.出貨標籤.IsNull("")

        ' Codes 01 to 05 are turned into the matching SYS label-format parameter. Any other stored
        ' value, including free text, is returned unchanged; no row gives "".
        If String.IsNullOrEmpty(Take_東莞標籤_出貨標籤_取出參數) = False AndAlso Take_東莞標籤_出貨標籤_取出參數.Length = 2 Then
            Select Case Take_東莞標籤_出貨標籤_取出參數
                Case "01" : Return SYS.東莞_出貨標籤_格式1
                Case "02" : Return SYS.東莞_出貨標籤_格式2
                Case "03" : Return SYS.東莞_出貨標籤_格式3
                Case "04" : Return SYS.東莞_出貨標籤_格式4
                Case "05" : Return SYS.東莞_出貨標籤_格式5
            End Select
        End If
    End Function
    Public Function Take_東莞標籤_出貨標籤_寫入參數(ByVal ss代號 As String, ByVal ss出貨簡稱 As String, ByVal ss參數 As String) As String
        Take_東莞標籤_出貨標籤_寫入參數 = ""
        ' Inserts the label row keyed by customer and short name if it is missing, then stores the
        ' parameter and saves.
        Dim R15 = Me.X121東莞標籤.FirstOrDefault(Function(r) r.客戶代號 = ss代號 AndAlso r.出貨簡稱 = ss出貨簡稱)
        If R15 Is Nothing Then
            R15 = New X121東莞標籤
            R15.客戶代號 = ss代號
            R15.出貨簡稱 = ss出貨簡稱
            Me.X121東莞標籤.InsertOnSubmit(R15)
        End If
        R15.出貨標籤 = ss參數
        Me.SubmitChanges()
    End Function

End Class
