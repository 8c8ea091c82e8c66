' Loads and edits a multi-level price catalogue. Category rows (PP印品) sit in a dataset and are
' shown through five chained BindingSources. Main-level (PA1) and tail-level (PA2) settings are
' read and saved through a LINQ DataContext, and quantity price rows (PA3) are held in the
' dataset. Fill methods clear the dataset, reload PA1 and the category tree, and can prune empty
' categories, with m_isFill set so the position handlers stay quiet. Moving bs0 or bs1 reloads PA2
' and raises 主階CurrentItemChanged, and moving a deeper source clears PA3 and raises
' 尾階CurrentItemChanged. The forwarding-price methods put PA8 factors, PA7 vendor costs and PA3
' rows into shared fields, and UpdatePA3 reads them to write level prices back.
Imports System.Text
Imports System.Data.Linq
Imports System.Windows.Forms
Imports Vic
Imports Vic.VFunction
Imports Vic.DataTierBase
Imports V
Imports frm.A1

Namespace A22價目
Partial Public Class 合版DataTier
    Inherits DataTierBase
    ''' <summary>
    ''' Holds every table this tier fills. It is created in Initialize and cleared by each Fill
    ''' method before reloading.
    ''' </summary>
    Friend WithEvents ds合版 As Ds合版價目
    ''' <summary>
    ''' Adapters for main level, tail level, category tree and prices; ChangeConnString keeps their
    ''' connection strings in step with ConnectionBuilder.
    ''' </summary>
    Friend WithEvents ta主階 As Ds合版價目TableAdapters.ta主階
    Friend WithEvents ta尾階 As Ds合版價目TableAdapters.ta尾階
    Friend WithEvents ta印品 As Ds合版價目TableAdapters.ta印品
    Friend WithEvents ta價格 As Ds合版價目TableAdapters.ta價格
    ''' <summary>
    ''' Lists the PA3 price rows of the loaded tail, ordered by quantity.
    ''' </summary>
    Friend WithEvents bs價格 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' 價目表連結DataContext
    ''' </summary>
    Private m_dc As DC價目DataContext
    ''' <summary>
    ''' True while a fill or delete rebuilds category rows, so the PositionChanged handlers return
    ''' early instead of reloading PA2 and PA3 for every intermediate position.
    ''' </summary>
    Private m_isFill As Boolean
    ''' <summary>
    ''' 序號 of the group row current in bs0. AddNew主階 uses it as the parent of a new category.
    ''' </summary>
    Private m_pa1No As Integer
    ''' <summary>
    ''' 0:主階主分類 1:主階次分類 2:尾階主分類 3:尾階次分類 4:尾階項目
    ''' </summary>
    Friend WithEvents bs0, bs1, bs2, bs3, bs4 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Holds bs0 to bs4 in that order, so an E_分類 level value indexes straight into it.
    ''' </summary>
    Friend WithEvents bsPP As List(Of System.Windows.Forms.BindingSource)
    ''' <summary>控制是否曾啟Detail欄位</summary>
    Public EmptyItemVisible As Boolean = False
    ''' <summary>
    ''' Sort column shared by all category sources and by the row reorder helpers.
    ''' </summary>
    Private Const C_Order As String = "Order"
    ''' <summary>
    ''' Selects the 序號 of each parent category P1 that has a child category P2 with a PA1主分類 row
    ''' meeting the {0} condition. The callers load each result as a subtree with FillBy階層.
    ''' </summary>
    Private C_SQLPP As String = "SELECT P1.序號 FROM  PP印品分類 AS P1 INNER JOIN PP印品分類 AS P2 ON P1.階層 = P2.父階層 INNER JOIN PA1主分類 AS PA ON P2.序號 = PA.PP序號 WHERE {0} ORDER BY P1.階層"
    ''' <summary>
    ''' Conditions placed into C_SQLPP, with {0} set to 1 or 0 from a Boolean. For example,
    ''' FillBy大圖(True) yields "PA.大圖 = 1".
    ''' </summary>
    Private C_WHERE公版 As String = "PA.公版 = {0}"
    Private C_WHERE大圖 As String = "PA.大圖 = {0}"

    ''' <summary>
    ''' This constructor does not create m_dc, so methods that query m_dc need the other
    ''' constructor.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' m_dc is built from the same connection string and kept for the tier's lifetime. PA1 and PA2
    ''' lookups, refreshes and stored procedures go through it.
    ''' </summary>
    Public Sub New(ByVal connb As Vic.DataV.VConnStringBuilder)
        ConnectionBuilder = connb
        m_dc = New DC價目DataContext(connb.ConnectionString)
    End Sub
#Region " Initialize "
    ''' <summary>
    ''' 初始化合版DataSet及所有資料關連，必須於設定ConnectionString後
    ''' </summary>
    Protected Overrides Function Initialize() As DataSet
        ds合版 = New Ds合版價目
        ds合版.DataSetName = "Ds合版"
        ta價格 = New Ds合版價目TableAdapters.ta價格
        ta主階 = New Ds合版價目TableAdapters.ta主階
        ta尾階 = New Ds合版價目TableAdapters.ta尾階
        ta印品 = New Ds合版價目TableAdapters.ta印品

        ' With ClearBeforeFill off, several FillBy階層 calls can add subtrees into one PP印品 table,
        ' and FillBy序 can add a single row without wiping the rest.
        ta印品.ClearBeforeFill = False
        ta主階.ClearBeforeFill = False
        ta尾階.ClearBeforeFill = False

        ' Each source after bs0 follows the PP_PP relation from the current row of the one before,
        ' so bs1 to bs4 list the children of the row selected one level up.
        bs0 = New BindingSource(ds合版, ds合版.PP印品.TableName)
        bs1 = New BindingSource(bs0, "PP_PP")
        bs2 = New BindingSource(bs1, "PP_PP")
        bs3 = New BindingSource(bs2, "PP_PP")
        bs4 = New BindingSource(bs3, "PP_PP")

        ' Only first-level rows act as roots. Deeper rows appear only through the relation chain.
        bs0.Filter = "階層數 = 1"
        bs0.Sort = C_Order
        bs1.Sort = C_Order
        bs2.Sort = C_Order
        bs3.Sort = C_Order
        bs4.Sort = C_Order

        bs價格 = New BindingSource(ds合版, ds合版.PA3價格.TableName)
        bs價格.Sort = "數量"

        ' Order of the Add calls defines the level index used by the BindingSource分類 property,
        ' Current分類Row and the other level-based methods.
        bsPP = New List(Of System.Windows.Forms.BindingSource)
        With bsPP
            .Add(bs0)
            .Add(bs1)
            .Add(bs2)
            .Add(bs3)
            .Add(bs4)
            .TrimExcess()
        End With
        Return ds合版
    End Function
    ''' <summary>
    ''' Copies the builder's current string into each adapter connection. m_dc keeps the string it
    ''' was created with.
    ''' </summary>
    Protected Overrides Sub ChangeConnString()
        ta印品.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta主階.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta尾階.Connection.ConnectionString = ConnectionBuilder.ConnectionString
        ta價格.Connection.ConnectionString = ConnectionBuilder.ConnectionString
    End Sub
#End Region
    ''' <summary>
    ''' Finds the catalogue root (the PP階層 row with 階層數 0), then loads all PA1 rows and the root's
    ''' whole subtree. Returns the row count reported by the adapter.
    ''' </summary>
    Public Overrides Function FillAll() As Integer
        Try
            '使用同一個DC，反應會慢好多
            Using dc As New DC價目DataContext(ConnString)
                Dim pp0 = (From r In m_dc.PP階層 Where r.階層數 = 0).FirstOrDefault
                ' Without a root row there is nothing to load, so the fill stops before the
                ' dataset is cleared.
                If pp0 Is Nothing Then Throw New ApplicationException("找不到價目表!")
                Dim noHead As Integer = pp0.序號

                m_isFill = True
                Me.ds合版.Clear()
                Me.ta主階.Fill(Me.ds合版.PA1主階)
                ' Suspending every chained source stops them from chasing currency while rows are
                ' loaded and pruned. The second loop resumes them once the table is settled.
                For Each bs As BindingSource In bsPP
                    bs.SuspendBinding()
                Next
                Dim c = Me.ta印品.FillBy階層(Me.ds合版.PP印品, noHead, False)
                If EmptyItemVisible = False Then
                    FilterEmptyPP()
                End If
                For Each bs As BindingSource In bsPP
                    bs.ResumeBinding()
                Next
                m_isFill = False
                Return c
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Removes category rows that have no entries (筆數 0 and no 檔名代號) or whose 檔名代號 starts with "+".
    ''' AcceptChanges drops the deleted rows from the table. The method then calls itself again and
    ''' stops on the first pass that finds no matching row.
    ''' </summary>
    Private Sub FilterEmptyPP()
        If EmptyItemVisible = True Then Return
        Dim opp品項列填筆數 = From r In ds合版.PP印品 _
                             Where (r.筆數 = 0 AndAlso r.Is檔名代號Null()) _
                             OrElse (Not r.Is檔名代號Null AndAlso r.檔名代號.StartsWith("+"))
        If opp品項列填筆數.Count > 0 Then
            ' Deletes from the last match back to the first.
            For i As Integer = opp品項列填筆數.Count - 1 To 0 Step -1
                opp品項列填筆數(i).Delete()
            Next
            ds合版.PP印品.AcceptChanges()
            FilterEmptyPP()
        End If
    End Sub
    ''' <summary>
    ''' 取得此階層的所有分類根目錄
    ''' </summary>
    Public Function FillBy大圖(ByVal is大圖 As Boolean) As Integer
        ' Builds the WHERE clause from C_WHERE大圖 and runs C_SQLPP on m_dc. Each distinct parent's
        ' subtree is loaded into PP印品, and the adapter counts are added up. Unlike FillAll,
        ' binding is not suspended here.
        Dim sqlPP As String = String.Format(C_SQLPP, String.Format(C_WHERE大圖, IIf(is大圖, 1, 0)))
        ' A parent with several qualifying children comes back once per child, so Distinct stops
        ' its subtree from loading twice.
        Dim pps = (From r In Me.m_dc.ExecuteQuery(Of Integer)(sqlPP)).Distinct()
        Dim c As Integer
        m_isFill = True
        Me.ds合版.Clear()
        Me.ta主階.Fill(Me.ds合版.PA1主階)
        For Each k In pps
            c += Me.ta印品.FillBy階層(Me.ds合版.PP印品, k, False)
        Next
        If EmptyItemVisible = False Then
            FilterEmptyPP()
        End If
        m_isFill = False
        Return c
    End Function
    ''' <summary>
    ''' Same flow as FillBy大圖, filtered on 公版 instead.
    ''' </summary>
    Public Function FillBy公版(ByVal is公版 As Boolean) As Integer
        Dim sqlPP As String = String.Format(C_SQLPP, String.Format(C_WHERE公版, IIf(is公版, 1, 0)))
        Dim pps = (From r In Me.m_dc.ExecuteQuery(Of Integer)(sqlPP)).Distinct()
        Dim c As Integer
        m_isFill = True
        Me.ds合版.Clear()
        Me.ta主階.Fill(Me.ds合版.PA1主階)
        For Each k In pps
            c += Me.ta印品.FillBy階層(Me.ds合版.PP印品, k, False)
        Next
        If EmptyItemVisible = False Then
            FilterEmptyPP()
        End If
        m_isFill = False
        Return c
    End Function
    ''' <summary>
    ''' Same as FillBy公版, but each subtree is loaded with FillBy階層發佈L.
    ''' </summary>
    Public Function FillBy公版發佈L(ByVal is公版 As Boolean) As Integer
        Dim sqlPP As String = String.Format(C_SQLPP, String.Format(C_WHERE公版, IIf(is公版, 1, 0)))
        Dim pps = (From r In Me.m_dc.ExecuteQuery(Of Integer)(sqlPP)).Distinct()
        Dim c As Integer
        m_isFill = True
        Me.ds合版.Clear()
        Me.ta主階.Fill(Me.ds合版.PA1主階)
        For Each k In pps
            c += ta印品.FillBy階層發佈L(Me.ds合版.PP印品, k)
        Next
        If EmptyItemVisible = False Then
            FilterEmptyPP()
        End If
        m_isFill = False
        Return c
    End Function
    ''' <summary>
    ''' Same as FillBy大圖, but each subtree is loaded with FillBy階層發佈L.
    ''' </summary>
    Public Function FillBy大圖發佈L(ByVal is大圖 As Boolean) As Integer
        Dim sqlPP As String = String.Format(C_SQLPP, String.Format(C_WHERE大圖, IIf(is大圖, 1, 0)))
        Dim pps = (From r In Me.m_dc.ExecuteQuery(Of Integer)(sqlPP)).Distinct()
        Dim c As Integer
        m_isFill = True
        Me.ds合版.Clear()
        Me.ta主階.Fill(Me.ds合版.PA1主階)
        For Each k In pps
            c += Me.ta印品.FillBy階層發佈L(Me.ds合版.PP印品, k)
        Next
        If EmptyItemVisible = False Then
            FilterEmptyPP()
        End If
        m_isFill = False
        Return c
    End Function
#Region " PA2 尾階項目 "
    ''' <summary>
    ''' 取得設定的規格項目
    ''' </summary>
    Public Function Fill尾階(ByVal no As Integer) As Integer
        Try
            ' Clears the tail table first, so it holds only the rows of the given main level.
            Me.ds合版.PA2尾階.Clear()
            Dim c = Me.ta尾階.Fill(Me.ds合版.PA2尾階, no, False)
            Return c
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region " PA3 數量價格 "
    Public Function Fill價格(ByVal no As Integer) As Integer
        Try
            ' Rows are added to PA3 without clearing it. If a ConstraintException occurs, it is
            ' swallowed and the function returns 0, the Integer default.
            Return Me.ta價格.Fill(Me.ds合版.PA3價格, no)
        Catch eqty As System.Data.ConstraintException
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region " 群 "
    ''' <summary>
    ''' 更新尾階後，需同時更新與印品的關連
    ''' </summary>
    Public Sub RefreshPP尾階(ByVal no As Integer)
        Try
            ' PP印品 is not cleared first, so only the subtree under no is reloaded into the
            ' existing table.
            Me.ta印品.FillBy階層(Me.ds合版.PP印品, no, False)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public ReadOnly Property PP印品() As Ds合版價目.PP印品DataTable
        Get
            Return Me.ds合版.PP印品
        End Get
    End Property
    ''' <summary>
    ''' 0:大分類, 1:次分類, 2-4:尾階
    ''' </summary>
    Default Public ReadOnly Property BindingSource分類(ByVal level As E_分類) As BindingSource
        Get
            ' The level value is used directly as a list index, so it must be between 0 and 4.
            Return Me.bsPP(level)
        End Get
    End Property
    Public ReadOnly Property BindingSource價格() As BindingSource
        Get
            Return Me.bs價格
        End Get
    End Property
    ''' <summary>
    ''' Builds a separate chain of five sources over the same table, set up like bs0 to bs4 (root
    ''' filter 階層數 = 1, every level sorted by Order). Another view can move through the tree with it
    ''' without shifting this tier's currency or firing its handlers.
    ''' </summary>
    Public Function CreateBindingSource分類() As List(Of BindingSource)
        Dim listBS As New List(Of BindingSource)
        With listBS
            .Add(New BindingSource(Me.ds合版, Me.ds合版.PP印品.TableName))
            .Item(0).Sort = C_Order
            .Item(0).Filter = "階層數 = 1"
            For i As Integer = 0 To 3
                .Add(New BindingSource(.Item(i), "PP_PP"))
                .Item(i + 1).Sort = C_Order
            Next
            .TrimExcess()
        End With
        Return listBS
    End Function
    ''' <summary>
    ''' 取得bsPP[level].Current的Rows
    ''' </summary>
    Public Function Current分類Row(ByVal level As E_分類) As PP分類Row
        ' No current row at the level gives Nothing. Otherwise the DataRowView is wrapped by
        ' PP分類Row.GetRow.
        Dim obj = bsPP(level).Current
        If obj Is Nothing Then Return Nothing
        Return PP分類Row.GetRow(obj)
    End Function
    ''' <summary>
    ''' 轉換bindingSource的多階層分類目錄
    ''' </summary>
    ''' <param name="isGroup">是否使用群為起始目錄</param>
    Public Function Get分類名稱(ByVal level As E_分類, ByVal isGroup As Boolean) As String
        ' Joins, with underscores, the 項目 of the current row at each level from the start level to
        ' level, skipping empty levels. With current items A, B and C at levels 0 to 2 and level
        ' 2: isGroup False gives "B_C", and isGroup True gives "A_B_C".
        Dim sb As New StringBuilder
        ' i is an Object so the Object result of IIf can serve as the loop start.
        Dim i As Object = IIf(isGroup, 0, 1)
        For i = i To level
            If bsPP(i).Count > 0 Then
                sb.Append("_").Append(PP分類Row.GetRow(bsPP(i).Current).項目)
            End If
        Next
        ' Remove(0, 1) drops the leading underscore. It needs at least one non-empty level in the
        ' range.
        Return sb.Remove(0, 1).ToString
    End Function
    ''' <summary>
    ''' 新增群
    ''' </summary>
    Public Function AddNew群組(ByVal item As String) As Boolean
        Try
            ' An empty name returns False before anything touches the database.
            If item = "" Then Return False
            ' Insert分類 adds the group in the database and returns its new 序號.
            Dim no As Integer = CType(Me.ta印品.Insert分類(1, item, 0), Integer)
            ' Order values of the existing groups are renumbered before the new row arrives.
            ResetRowOrder(Me.bs0, C_Order)
            ta印品.FillBy序(Me.ds合版.PP印品, no)
            ' The freshly loaded row is read as position 0 of bs0, and its Order is set to the
            ' count to move it last. For example, with four existing groups it gets 5. This is
            ' saved only when Update群組 runs.
            GetRow(bs0(0))(C_Order) = Me.bs0.Count
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub Update群組()
        Try
            ' Pending grid edits on bs0 are committed first so the adapter sees them.
            vEndEdit(Me.bs0)
            Me.ta印品.Update(Me.ds合版.PP印品)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' 未設定轉發前ta印品有Connection存在，否則使用vsp達到transaction
    ''' </summary>
    Public Function UpdatePA1轉發價格(ByVal ppNo As Integer, ByVal lno As Integer) As String
        ' lno is a 0-based level index that becomes columns lno + 1 and lno + 17 in UpdatePA3. The
        ' check accepts 0 to 16.
        If lno < 0 OrElse lno > 16 Then Throw New ApplicationException("價格等級序號錯誤(1~16):" & lno)
        Dim dc As New DC價目DataContext(ConnString)
        Dim sbMsg As New StringBuilder
        ' The main level is read through m_dc. Only a PA1 with 價格表 0 can be priced here.
        Dim pa1 = (From r In Me.m_dc.PA1主階 Where r.PP序號 = ppNo).SingleOrDefault
        If pa1 Is Nothing Then Throw New ApplicationException(ppNo & " 大分類序號不存在")
        If pa1.價格表 > 0 Then Throw New ApplicationException("主階價格表設定非[總價]，無法計算價格")

        ' Each product is checked in turn. Every reason to skip is added as a line to the report
        ' and the loop continues, and only products passing all checks reach UpdatePA3.
        For Each rs In dc.Select印品紙重磅數(ppNo)
            ' Values are put into an anonymous object so the LINQ filters below can capture them.
            Dim t = New With {.NNS = rs.PP序號, .DEFNO = IsNull(rs.預設廠商, "")}
            ' Val turns the 磅數 text into a number, and text with no leading digits becomes 0,
            ' which skips the product further down.
            Dim pq As Decimal = Val(rs.磅數)
            Dim pz As Decimal = 0
            If rs.紙重 IsNot Nothing Then pz = rs.紙重
            ' m_PA8 and m_PA7s are shared fields because UpdatePA3 reads them. A missing PA8 is
            ' reported here, and the pricing step below is skipped for it.
            Me.m_PA8 = (From r In dc.PA8轉發係數 Where r.PP序號 = t.NNS).SingleOrDefault
            If Me.m_PA8 Is Nothing Then
                sbMsg.Append(rs.品名 & " 尚未設定轉發係數，無法計算價格").AppendLine()
            End If
            ' The query is deferred: Count below and the loop in UpdatePA3 each run it against dc.
            Me.m_PA7s = From r In dc.PA7廠商成本 Where r.PP序號 = t.NNS AndAlso r.廠商代號 = t.DEFNO
            If t.DEFNO = "" Then
                sbMsg.Append(rs.品名 & " 未設定轉發預設廠商，忽略不計").AppendLine()
                Continue For
            End If
            If rs.計價參考 > 0 Then
                sbMsg.Append(rs.品名 & " 價格已參考其他價目表，不須設定").AppendLine()
                Continue For
            End If
            If Me.m_PA7s.Count = 0 Then
                sbMsg.Append(rs.品名 & " 未設定轉發廠商成本表，無法計算價格").AppendLine()
                Continue For
            End If

            ' Fresh PA3 rows for this product; UpdatePA3 edits and saves this table.
            Me.m_PA3dt = Me.ta價格.GetData(t.NNS)
            If Me.m_PA3dt.Rows.Count = 0 Then
                sbMsg.Append(rs.品名 & " 尚未設定尾階相關數量價目表，無法設定價格").AppendLine()
                Continue For
            End If
            If pq = 0 Then
                sbMsg.Append(rs.品名 & " 分類項目資料類型查無磅數，無法設定價格").AppendLine()
                Continue For
            End If
            If pz = 0 Then
                sbMsg.Append(rs.品名 & " 分類項目資料類型查無規格尺寸，無法設定價格").AppendLine()
                Continue For
            End If
            Try
                If Me.m_PA8 IsNot Nothing Then
                    ' wkg is 磅數 × 磅數係數 × 紙重 × 規格係數. For example, 磅數 100, 紙重 0.5 and both factors 1
                    ' give 50.
                    Dim wkg = pq * Me.m_PA8.磅數係數 * pz * Me.m_PA8.規格係數
                    Dim msg = UpdatePA3(lno, wkg, pa1.價格位數, pa1.價格取捨, t.NNS)
                    If msg <> "" Then
                        sbMsg.Append(rs.品名 & ":" & msg).AppendLine()
                    End If
                End If
            Catch ex As Exception
                Throw ex
            End Try
        Next

        ' An empty result means every product was priced without notes.
        Return sbMsg.ToString
    End Function
    ''' <summary>
    ''' Prices a single tail category the same way, but each missing prerequisite throws instead of
    ''' being reported. The paper weight comes from the area through Compute紙重.
    ''' </summary>
    Public Function UpdatePA2轉發價格(ByVal ppNo As Integer, ByVal lno As Integer) As String
        Dim dc As New DC價目DataContext(ConnString)
        If lno < 0 OrElse lno > 16 Then Throw New ApplicationException("價格等級序號錯誤(1~16):" & lno)
        Dim vpp = (From r In dc.VPP明細 Where r.PP序號 = ppNo).SingleOrDefault
        If vpp Is Nothing Then Throw New ApplicationException(ppNo & " 尾階序號不存在或停用")
        If vpp.價格表 > 0 Then Throw New ApplicationException("主階價格表設定非[總價]，無法計算價格")
        If IsNull(vpp.預設廠商, "") = "" Then Throw New ApplicationException("未設定轉發預設廠商，無法計算價格")
        If vpp.計價參考 > 0 Then Throw New ApplicationException("此尾階價格已參考其他價目表，不須設定")
        Dim defNo As String = vpp.預設廠商
        Me.m_PA7s = From r In dc.PA7廠商成本 Where r.PP序號 = ppNo AndAlso r.廠商代號 = defNo
        If Me.m_PA7s.Count = 0 Then Throw New ApplicationException("未設定轉發廠商成本表，無法計算價格")
        Me.m_PA8 = (From r In dc.PA8轉發係數 Where r.PP序號 = ppNo).SingleOrDefault
        If Me.m_PA8 Is Nothing Then Throw New ApplicationException("尚未設定轉發係數")
        ' The PA8 also needs at least one 轉發製程 row.
        If Me.m_PA8.db轉發製程.Count = 0 Then Throw New ApplicationException("尚未設定轉發製程")
        Me.m_PA3dt = Me.ta價格.GetData(ppNo)
        If Me.m_PA3dt.Rows.Count = 0 Then Throw New ApplicationException("尚未設定尾階相關數量價目表")
        Dim pq As Decimal = Val(dc.GetPP磅數(ppNo))
        If pq = 0 Then Throw New ApplicationException("分類項目資料類型查無磅數")
        ' A zero area stops the calculation here.
        Dim mm2 As Integer? = dc.GetPP規格面積(ppNo)
        If mm2 = 0 Then Throw New ApplicationException("分類項目資料類型查無規格尺寸")
        Dim msg As String
        Try
            ' wkg is Compute紙重(area) × 磅數 × 磅數係數 × 規格係數, then UpdatePA3 turns it into prices.
            Dim wkg As Decimal = Compute紙重(mm2.Value) * pq * Me.m_PA8.磅數係數 * Me.m_PA8.規格係數
            msg = UpdatePA3(lno, wkg, vpp.價格位數, vpp.價格取捨, ppNo)
        Catch ex As Exception
            Throw ex
        End Try
        Return msg
    End Function
    ''' <summary>
    ''' 複製Sample資料
    ''' </summary>
    Friend Function CopyFrom分類(ByVal level As E_分類) As DataView
        ' Copies every row visible at the level except the current one into a new PP印品 table and
        ' returns its view. For example, siblings 5, 7 and 9 with 7 current give rows 5 and 9.
        ' LoadDataRow with True leaves the copies unchanged.
        Dim no As Integer = Current分類Row(level).序號
        Dim dt As New Ds合版價目.PP印品DataTable
        Dim r As Ds合版價目.PP印品Row
        With Me.bsPP(level)
            For i As Integer = 0 To .Count - 1
                r = PP分類Row.GetRow(.Item(i)).PPRow
                If r.序號 <> no Then
                    dt.LoadDataRow(r.ItemArray, True)
                End If
            Next
        End With
        Return dt.AsDataView
    End Function
    ''' <summary>
    ''' Copies one price level to another across every loaded PA3 row, scaled by value and rounded.
    ''' Level n sits in column n + 1, with two more blocks 16 and 32 columns later. For example, nos
    ''' 0 and nod 3 copy columns 1, 17 and 33 into 4, 20 and 36. Null source cells leave the target
    ''' as it was.
    ''' </summary>
    Public Function Copy等級價格(ByVal nos As Integer, ByVal nod As Integer, ByVal value As Decimal, ByVal dec As E0_截取位數, ByVal round As E0_進位取捨) As Boolean
        ' Copying a level onto itself, or any index above 16, returns False and changes nothing.
        If nos = nod Then Return False
        If nos > 16 OrElse nod > 16 Then Return False

        Dim s, d As Integer
        s = nos + 1
        d = nod + 1
        For Each pa3 As Ds合版價目.PA3價格Row In ds合版.PA3價格
            If Not pa3.IsNull(s) Then pa3(d) = RoundTo(CDec(pa3(s)) * value, dec, round)
            If Not pa3.IsNull(s + 16) Then pa3(d + 16) = RoundTo(CDec(pa3(s + 16)) * value, dec, round)
            If Not pa3.IsNull(s + 32) Then pa3(d + 32) = RoundTo(CDec(pa3(s + 32)) * value, dec, round)
            pa3.EndEdit()
        Next
        '不更新DB，要呼叫端及時執行Update
        Return True
    End Function
    ''' <summary>
    ''' 複製一階的價格資料後，到不同的二階尾階
    ''' </summary>
    Public Function Copy等級價格(ByVal nos As Integer, ByVal nod As Dictionary(Of Integer, Decimal), _
                                 ByVal dec As E0_截取位數, ByVal round As E0_進位取捨, _
                                 ByVal pa1 As PA1主階) As Boolean
        ' Targets equal to the source or above 16 are removed from the caller's dictionary itself.
        ' ToList takes a snapshot of the keys so removal during the loop is allowed.
        For Each nn In nod.Keys.ToList()
            If nn = nos OrElse nn > 16 Then nod.Remove(nn)
        Next
        ' No valid target levels left, so nothing is copied.
        If nos > 16 OrElse nod.Count = 0 Then Return False

        Dim nn主階序號 As Integer = pa1.PP序號
        Dim pp価 = pa1.價格表
        Dim prg = pa1.價格區分
        Dim s As Integer = nos + 1
        Try
            ' PA3 rows are read fresh from the database for the main level's 序號, not taken from
            ' the dataset.
            Dim pap As Ds合版價目.PA3價格DataTable = ta價格.GetData(CInt(nn主階序號))
            ' A main level without price rows counts as success.
            If pap.Rows.Count = 0 Then Return True
            For Each pa3 As Ds合版價目.PA3價格Row In pap.Rows
                ' Each target level k receives the source value × nod(k), written at k + 1 and the
                ' same offsets 16 and 32 further on.
                For Each k In nod.Keys
                    Dim v As Decimal = nod(k)
                    Dim d As Integer = k
                    d = k + 1
                    If Not pa3.IsNull(s) Then pa3(d) = RoundTo(CDec(pa3(s)) * v, dec, round)
                    If Not pa3.IsNull(s + 16) Then pa3(d + 16) = RoundTo(CDec(pa3(s + 16)) * v, dec, round)
                    If Not pa3.IsNull(s + 32) Then pa3(d + 32) = RoundTo(CDec(pa3(s + 32)) * v, dec, round)
                Next
                ' Only changed rows get their text price columns rebuilt before saving.
                If pa3.RowState = DataRowState.Modified Then
                    ToVPrice(pa3, pp価, prg)
                    pa3.EndEdit()
                End If
            Next
            ' 等級2 and 等級2V tables are saved through ta價格1, which shares ta價格's connection. Other
            ' tables are saved through ta價格.
            If pp価 = E3_價格表.等級2 OrElse pp価 = E3_價格表.等級2V Then
                Dim ta價格1 As New Ds合版價目TableAdapters.ta價格1
                ta價格1.Connection = Me.ta價格.Connection
                UpdateByAdapter(ta價格1, pap)
            Else
                Me.ta價格.Update(pap)
            End If

            '同一個ta個所以呼叫端更新後自動影響第二階
            Dim pa2 As PA2尾階 = Current尾階
            ' The current tail's prices are reloaded so the bound grid shows the copied values.
            If pa2 IsNot Nothing Then Fill價格(pa2.PP序號)
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Fills null price cells in columns 2 to 49 with 0, then packs each group of eight Decimals
    ''' into a VPrice. The text goes to P1, P2, P1A and P2A, plus P3 and P3A for 等級2 tables.
    ''' </summary>
    Private Sub ToVPrice(ByVal dr As Ds合版價目.PA3價格Row, ByVal pt As E3_價格表, ByVal pg As E3_價格區分)
        Dim vp1, vp2, vpa1, vpa2 As New VPrice
        With dr
            For i1 As Integer = 2 To 49
                If .IsNull(i1) Then .Item(i1) = 0
            Next
            vp1.Set價格(CDec(.Pa1), CDec(.Pa2), CDec(.Pa3), CDec(.Pa4), CDec(.Pa5), CDec(.Pa6), CDec(.Pa7), CDec(.Pa8))
            vp2.Set價格(CDec(.Pb1), CDec(.Pb2), CDec(.Pb3), CDec(.Pb4), CDec(.Pb5), CDec(.Pb6), CDec(.Pb7), CDec(.Pb8))
            vpa1.Set價格(CDec(.Pa9), CDec(.Pa10), CDec(.Pa11), CDec(.Pa12), CDec(.Pa13), CDec(.Pa14), CDec(.Pa15), CDec(.Pa16))
            vpa2.Set價格(CDec(.Pb9), CDec(.Pb10), CDec(.Pb11), CDec(.Pb12), CDec(.Pb13), CDec(.Pb14), CDec(.Pb15), CDec(.Pb16))
            .P1 = vp1.ToString
            .P2 = vp2.ToString
            .P1A = vpa1.ToString
            .P2A = vpa2.ToString

            ' Commas are removed before Val. For example, "0,0" becomes "00", gives 0, and the
            ' column is set to Nothing.
            If Val(.P1.Replace(",", "")) = 0 Then .P1 = Nothing
            If Val(.P2.Replace(",", "")) = 0 Then .P2 = Nothing
            If Val(.P1A.Replace(",", "")) = 0 Then .P1A = Nothing
            If Val(.P2A.Replace(",", "")) = 0 Then .P2A = Nothing

            If pt = E3_價格表.等級2 OrElse pt = E3_價格表.等級2V Then
                Dim vp3a, vp3b As New VPrice
                vp3a.Set價格(CDec(.Pc1), CDec(.Pc2), CDec(.Pc3), CDec(.Pc4), CDec(.Pc5), CDec(.Pc6), CDec(.Pc7), CDec(.Pc8))
                vp3b.Set價格(CDec(.Pc9), CDec(.Pc10), CDec(.Pc11), CDec(.Pc12), CDec(.Pc13), CDec(.Pc14), CDec(.Pc15), CDec(.Pc16))
                .P3 = vp3a.ToString
                .P3A = vp3b.ToString
                If Val(.P3.Replace(",", "")) = 0 Then .P3 = Nothing
                If Val(.P3A.Replace(",", "")) = 0 Then .P3A = Nothing
            End If
        End With
    End Sub
    ''' <summary>
    ''' 複製價目資料，需要指定到PA3的nn數量，才不會亂掉
    ''' </summary>
    Public Function CopyFrom數量(ByVal nn主階序號 As Integer) As DataTable
        ' Returns Nothing when no price row is current.
        If Me.bs價格.Current Is Nothing Then Return Nothing
        ' Column 0 of the current price row is the PP序號 to exclude from the list.
        Dim ps價格序號 As Integer = GetRow(Me.bs價格.Current)(0)
        ' Tail rows of the main level are added to PA2 without clearing it.
        Me.ta尾階.FillBy品名(ds合版.PA2尾階, nn主階序號, False)

        ' Keeps tails other than the excluded one that price from their own table (計價參考 = 0).
        ' ToTable then returns distinct PP序號 and 品名 pairs, and AddColumn選 adds a selection column.
        Dim sqlFilter As String = String.Format("PP序號 <> {0} And 計價參考 = 0", ps價格序號)
        Dim dv As New DataView(Me.ds合版.PA2尾階, sqlFilter, "", DataViewRowState.CurrentRows)
        Dim dt As DataTable = dv.ToTable(True, PA2欄位.PP序號.ToString, PA2欄位.品名.ToString)
        AddColumn選(dt)
        Return dt
    End Function
    Public Sub 順序MoveUp(ByVal level As E_分類)
        ' Swaps Order with the neighbour in the view; Update順序 writes the new position to the
        ' database.
        RowMoveUp(bsPP(level), C_Order)
    End Sub
    Public Sub 順序MoveDown(ByVal level As E_分類)
        RowMoveDown(bsPP(level), C_Order)
    End Sub
    Public Sub Update順序(ByVal level As E_分類)
        ' No current row means nothing to reorder.
        Dim pos As Integer = Me.bsPP(level).Position
        If pos < 0 Then Return
        ' Neighbours' 序號 in the sorted view, left Nothing at either end. For example, the first
        ' row passes preNo as Nothing.
        Dim preNo, nextNo As Integer?
        If pos > 0 Then
            preNo = PP分類Row.GetRow(Me.bsPP(level)(pos - 1)).序號
        End If
        If pos < Me.bsPP(level).Count - 1 Then
            nextNo = PP分類Row.GetRow(Me.bsPP(level)(pos + 1)).序號
        End If
        Dim r = Current分類Row(level)
        Dim no As Integer = r.序號
        ' The in-memory Order is saved so the reload below cannot move the row in the view.
        ' AcceptChanges then leaves nothing pending.
        Dim order As Integer = r.PPRow.Order
        '只更新資料庫，不必更新DS及翻新Currnet
        Me.ta印品.Update印品順序(preNo, nextNo, no)
        ta印品.FillBy階層(ds合版.PP印品, no, False)
        r.PPRow.Order = order
        ds合版.AcceptChanges()
    End Sub
#End Region
#Region " Save "
    ''' <summary>
    ''' Update ds合版及Current-255單位後，直接更新ListPrice及關連記錄
    ''' </summary>
    Public Function Update價格(ByVal no As Integer) As Boolean
        ' Reads the current main level's 價格表 to choose the adapter and text columns.
        Dim pa1 As PA1主階, pp価 As E3_價格表, prg As E3_價格區分
        pa1 = Current主階
        pp価 = pa1.價格表
        prg = pa1.價格區分

        With Me.ds合版.PA3價格
            For Each dr As Ds合版價目.PA3價格Row In .Rows
                ' Added and modified rows are stamped with the tail's PP序號 before their text
                ' columns are rebuilt.
                If dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Modified Then
                    dr.PP序號 = no
                    ToVPrice(dr, pp価, prg)
                End If
            Next
        End With
        Try
            If pp価 = E3_價格表.等級2 OrElse pp価 = E3_價格表.等級2V Then
                ' One adapter instance is kept across calls, and its connection is reassigned on
                ' each call.
                Static ta價格1 As New Ds合版價目TableAdapters.ta價格1
                ta價格1.Connection = Me.ta價格.Connection
                UpdateByAdapter(ta價格1, Me.ds合版.PA3價格)
            Else
                UpdateByAdapter(ta價格, Me.ds合版.PA3價格)
            End If
        Catch ex As Exception
            Throw ex
        End Try

        ' Rows are marked unchanged after saving so the next call processes only new edits.
        Me.ds合版.PA3價格.AcceptChanges()
        Return True
    End Function
#End Region
#Region " Delete "
    Public Sub Delete階層(ByVal level As E_分類, ByVal no As Integer)
        Try
            ' Returns early when the level has no current row.
            If bsPP(level).Current Is Nothing Then Return
            m_isFill = True
            'RemoveRow 只是flag檔案還未更新資料庫，所以實際資料庫的row連動正常
            'By Adapter.Update後才會null處理
            Dim s, e As Integer
            ' Empties the child sources from depth 4 back to level + 1 before removing the current
            ' row. For example, level 1 clears bs4, bs3 and bs2. m_isFill keeps the position
            ' handlers quiet meanwhile.
            s = 4
            e = level + 1
            For j As Integer = s To e Step -1
                Do While bsPP(j).Count > 0
                    bsPP(j).RemoveAt(0)
                Loop
            Next
            m_isFill = False
            ' The row is removed and accepted locally, then Delete印品階層 removes it in the database
            ' by the no passed in.
            bsPP(level).RemoveCurrent()
            ds合版.AcceptChanges()
            ta印品.Delete印品階層(no)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Function Compute價格表(ByVal no As Integer, _
                                ByVal p2 As Decimal, ByVal p3 As Decimal, ByVal p4 As Decimal, ByVal p5 As Decimal, ByVal p6 As Decimal, ByVal p7 As Decimal, ByVal p8 As Decimal, _
                                ByVal p9 As Decimal, ByVal p10 As Decimal, ByVal p11 As Decimal, ByVal p12 As Decimal, ByVal p13 As Decimal, ByVal p14 As Decimal, ByVal p15 As Decimal, ByVal p16 As Decimal) As Integer
        ' Chooses the stored procedure from the current main level's 價格表: ComputePA4價格 for 等級2 and
        ' 等級2V, ComputePA3價格 otherwise. The function returns 0, the Integer default, because it
        ' assigns no value.
        Select Case Current主階.價格表
            Case E3_價格表.等級2, E3_價格表.等級2V
                Me.m_dc.ComputePA4價格(no, p2, p3, p4, p5, p6, p7, p8, _
                       p9, p10, p11, p12, p13, p14, p15, p16)
            Case Else
                Me.m_dc.ComputePA3價格(no, p2, p3, p4, p5, p6, p7, p8, _
             p9, p10, p11, p12, p13, p14, p15, p16)
        End Select
    End Function
#End Region
#Region " Current Event "
    ''' <summary>
    ''' Raised when the main level behind bs1 changes and after Update主階. 尾階CurrentItemChanged
    ''' carries the new tail row.
    ''' </summary>
    Public Event 主階CurrentItemChanged As EventHandler
    Public Event 尾階CurrentItemChanged As PA2尾階EventHandler

    ''' <summary>
    ''' 觸動主階及連累的項目
    ''' </summary>
    Private Sub bs0_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs0.PositionChanged
        ' Fills and deletes set m_isFill, so intermediate positions are ignored.
        If m_isFill Then Return
        ' Position is -1 when bs0 is empty.
        If bs0.Position < 0 Then Return
        ' Remembers the group's 序號 as the parent for AddNew主階.
        m_pa1No = CType(bs0.Current, DataRowView)("序號")
        vRefreshPA2()
    End Sub
    Private Sub bs1_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs1.PositionChanged
        If m_isFill Then Return
        ' A new bs1 row may mean a different main level, so PA2 is checked.
        vRefreshPA2()
    End Sub
    Private Sub bs234_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs2.PositionChanged, bs3.PositionChanged, bs4.PositionChanged
        If m_isFill Then Return
        ' Deeper levels only change the tail, and Nothing makes On尾階Changed use Current尾階.
        On尾階Changed(Nothing)
    End Sub
    Private Sub vRefreshPA2()
        ' The static m_pa1 keeps the last main level across calls. The comparison is by reference,
        ' and m_dc hands back the same entity object for the same key.
        Static m_pa1 As PA1主階
        Dim newPa1 As PA1主階 = Current主階
        If m_pa1 IsNot newPa1 Then
            m_pa1 = newPa1
            Me.ds合版.PA2尾階.Clear()
            Try
                If newPa1 IsNot Nothing Then
                    ' m_fillno records the loaded main level so Check品名 can tell whether PA2
                    ' already holds it.
                    m_fillno = newPa1.PP序號
                    Fill尾階(m_fillno)
                End If
                RaiseEvent 主階CurrentItemChanged(Me, New EventArgs)
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub
    Private Sub On尾階Changed(ByVal pa2 As PA2尾階)
        ' The static m_pa2 holds the last tail announced. PA3 is cleared and the event raised only
        ' when a different object arrives.
        Static m_pa2 As PA2尾階 = Nothing
        If pa2 Is Nothing Then pa2 = Current尾階
        If m_pa2 IsNot pa2 Then
            Me.ds合版.PA3價格.Clear()
            m_pa2 = pa2
            RaiseEvent 尾階CurrentItemChanged(New PA2尾階EventArgs(pa2))
        End If
    End Sub
#End Region
#Region " PA1 主階 "
    ''' <summary>
    ''' bs1.current
    ''' </summary>
    Public ReadOnly Property Current主階() As PA1主階
        Get
            ' Returns Nothing when bs1 has no current row, or when Find主階 finds no PA1 for it.
            If bs1.Current IsNot Nothing Then
                Dim sns As Integer = PP分類Row.GetRow(bs1.Current).序號
                Return Find主階(sns)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Insert Default PA1主階，並找出序號
    ''' </summary>
    Public Function AddNew主階(ByVal item As String, ByVal pa1 As PA1主階) As Boolean
        ' An empty name returns False before anything is inserted.
        If item = "" Then Return False
        Try
            ' Renumbers bs1's Order values, inserts the category under m_pa1No, loads it, then
            ' moves it last. After that the PA1 entity is submitted and its row reloaded into the
            ' dataset.
            ResetRowOrder(Me.bs1, C_Order)
            pa1.PP序號 = Me.ta印品.Insert分類(m_pa1No, item, 0)
            Me.ta印品.FillBy序(Me.ds合版.PP印品, pa1.PP序號)
            GetRow(Me.bs1(0))(C_Order) = Me.bs1.Count
            m_dc.PA1主階.InsertOnSubmit(pa1)
            m_dc.SubmitChanges()
            '取得實際
            ta主階.FillBy序(ds合版.PA1主階, pa1.PP序號)
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' 更新Current主階和更新次階到Node
    ''' </summary>
    Public Sub Update主階(ByVal pa1 As PA1主階)
        Try
            vEndEdit(Me.bs1)
            ta印品.Update(ds合版.PP印品)
            ' KeepChanges reloads database values into pa1 but keeps the caller's edits, so
            ' SubmitChanges writes those edits.
            m_dc.Refresh(RefreshMode.KeepChanges, pa1)
            m_dc.SubmitChanges()
            RaiseEvent 主階CurrentItemChanged(Me, Nothing)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' 取得批價的來源主階
    ''' </summary>
    Public Function Find主階(ByVal sno As Integer) As PA1主階
        Try
            Dim pa1 = (From r In m_dc.PA1主階 Where r.PP序號 = sno).SingleOrDefault
            If pa1 IsNot Nothing Then
                ' OverwriteCurrentValues throws away unsaved edits on the cached entity, so the
                ' caller gets the database state.
                m_dc.Refresh(RefreshMode.OverwriteCurrentValues, pa1)
            End If
            Return pa1
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#Region " PA2 尾階 "
    Public Sub Update次階(ByVal level As E_分類, ByVal pa2n As PA2尾階)
        Try
            ' Category edits are saved before the PA2 entity is inserted, deleted or updated.
            vEndEdit(Me.bsPP(level))
            '解決Inherits PP_PP的Cascade
            Me.ta印品.Update(Me.ds合版.PP印品)

            If pa2n Is Nothing Then Return
            Dim isDeleted As Boolean = False
            Dim ns As Integer = Current分類Row(level).序號
            ' A PP序號 of zero or less marks a new tail, keyed to the current category's 序號.
            If pa2n.PP序號 <= 0 Then
                pa2n.PP序號 = ns
                m_dc.PA2尾階.InsertOnSubmit(pa2n)
            Else
                ' 檔名代號 "Delete" marks removal from both the database and the dataset.
                If pa2n.檔名代號 = "Delete" Then
                    m_dc.PA2尾階.DeleteOnSubmit(pa2n)
                    ds合版.PA2尾階.FindByPP序號(pa2n.PP序號).Delete()
                    ds合版.PA2尾階.AcceptChanges()
                    isDeleted = True
                Else
                    m_dc.Refresh(RefreshMode.KeepChanges, pa2n)
                End If
            End If
            m_dc.SubmitChanges()
            If isDeleted = False Then
                '更新後再更新.A2 ::再填入全部會影響橫向style主階資料
                ns = pa2n.PP序號
                ' Only this tail row is reloaded, then its 品名 is rebuilt.
                ta尾階.FillBy序(ds合版.PA2尾階, ns)
                Dim msg As String = ""
                Dim r = pa2n.PP階層
                ' Walks up v上一階, putting each 項目 in front, and stops on reaching level 1, which is
                ' not included. For example, tail C at level 3 under B at level 2 under A at level
                ' 1 gives "B_C".
                Do
                    msg = "_" & r.項目 & msg
                    r = r.v上一階
                Loop Until r.階層數 = 1
                ds合版.PA2尾階.Single(Function(dr) dr.PP序號 = ns).品名 = msg.Remove(0, 1)
                ds合版.PA2尾階.AcceptChanges()
            End If
            ' Passes pa2n directly so the change event fires for this entity.
            On尾階Changed(pa2n)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' 在bindingSource中，由左而右取得最後非Nothing，不是Level0，的Current.分類PPRow
    ''' 除非bsPP(tier).Current仍在聯關，否則Current會為Nothing
    ''' 未提供AddNew的Current.PP序號必須是&lt;=0值，在Update時，insert新增
    ''' </summary>
    Public ReadOnly Property Current尾階() As PA2尾階
        Get
            ' Scans from bs4 down to bs1 and uses the deepest source with a current row; bs0 is
            ' never used. The result is Nothing if no source has a current row, or if that
            ' category has no PA2 row.
            For i As Integer = bsPP.Count - 1 To 1 Step -1
                If bsPP(i).Current IsNot Nothing Then
                    Dim psno As Integer = PP分類Row.GetRow(bsPP(i).Current).序號
                    Return Get尾階(psno)
                End If
            Next
        End Get
    End Property
    Public Function Get尾階(ByVal sno As Integer) As PA2尾階
        Try
            Dim pa2 = (From r In m_dc.PA2尾階 Where r.PP序號 = sno).SingleOrDefault
            If pa2 IsNot Nothing Then
                'result會自動refresh.Clone，除非noRefresh.contains
                m_dc.Refresh(RefreshMode.OverwriteCurrentValues, pa2)
            End If
            Return pa2
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Get尾階(ByVal level As E_分類) As PA2尾階
        Try
            ' The top level has no tail row.
            If level = E_分類.大分類 Then Return Nothing
            Dim ns As Integer = Current分類Row(level).序號
            Dim pa2 = (From r In m_dc.PA2尾階 Where r.PP序號 = ns).SingleOrDefault
            If pa2 IsNot Nothing Then
                'result會自動refresh.Clone，除非noRefresh.contains
                m_dc.Refresh(RefreshMode.OverwriteCurrentValues, pa2)
            End If
            Return pa2
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' 是否可以檢視計價項目種類，Level&lt;=1都回傳False
    ''' </summary>
    Public Function Is尾階(ByVal level As E_分類) As Boolean
        ' An empty level returns True before the level check.
        If bsPP(level).Count = 0 Then Return True
        If level <= 1 Then Return False
        Dim t = New With {.NNS = Current分類Row(level).序號}
        Dim v As Boolean
        ' A short-lived context checks whether a PA2 row exists for the current category.
        Using dc As New DC價目DataContext(ConnString)
            v = (From r In dc.PA2尾階 Where r.PP序號 = t.NNS).Any
        End Using
        Return v
    End Function
#End Region
#Region " 設定等級價格-同業 "
    Public Function Get參考價格(ByVal no As Integer) As IList
        ' Makes sure PA2 holds every tail of the last loaded main level. It then returns those
        ' that price from their own table, excluding no.
        Check品名()
        Dim rows = From r In Me.ds合版.PA2尾階 Where r.計價參考 = 0 AndAlso r.PP序號 <> no
        Return rows.ToList
    End Function
    Private Sub Check品名()
        ' The static m_品名 remembers which main level was loaded by 品名. The reload is skipped while
        ' m_fillno is unchanged.
        Static m_品名 As Integer = -1
        If m_fillno <> m_品名 Then
            m_品名 = m_fillno
            ta尾階.FillBy品名(Me.ds合版.PA2尾階, m_品名, False)
        End If
    End Sub
#End Region
#Region " 計算 "
    ''' <summary>
    ''' Each price lookup opens its own short-lived DataContext and hands the call to it.
    ''' </summary>
    Public Function Get價格表(ByVal no As Integer, ByVal pno As Byte, ByVal side As E3_價格區分) As List(Of PricePA3)
        Using dc As New DC價目DataContext(ConnString)
            Return dc.Get價格表(no, pno, side)
        End Using
    End Function
    Public Function Get價格(ByVal no As Integer, ByVal pno As Byte, ByVal side As E3_價格區分, ByVal qty As Integer, ByVal isAny As Boolean, ByVal ePrice As E3_價格表) As Integer
        Using dc As New DC價目DataContext(ConnString)
            Return dc.Get價格(no, pno, side, qty, isAny, ePrice)
        End Using
    End Function
    ''' <summary>
    ''' 取得面積資料
    ''' </summary>
    Public Function Get面積價格表(ByVal no As Integer, ByVal pno As Byte) As List(Of PricePA4)
        Using dc As New DC價目DataContext(ConnString)
            Return dc.Get面積價格表(no, pno)
        End Using
    End Function
    Public Function Get面積價格(ByVal no As Integer, ByVal pno As Byte, ByVal qty As Integer, ByVal isAny As Boolean) As PricePA4
        Using dc As New DC價目DataContext(ConnString)
            Return dc.Get面積價格(no, pno, qty, isAny)
        End Using
    End Function
    Public Function Get客戶折扣(ByVal cno As String, ByVal pno As Integer) As Decimal
        Return ta印品.GetPP客戶折扣(cno, pno)
    End Function
    Public Function IsExist項目(ByVal level As E_分類, ByVal name As String) As Boolean
        ' Searches only the rows visible at that level, the siblings under the current parent. An
        ' index above -1 means the name exists.
        Return Vic.DataTierBase.Find(Me.bsPP(level), "項目", name) > -1
    End Function
#End Region
#Region " 設定轉發價格--轉發 "
#End Region
#Region " 設定轉發價格-- 單頁 "
#End Region
#Region " 設定尾階數量 "
#End Region
End Class
Partial Public Class 合版DataTier
#Region " 轉發 "

    ''' <summary>
    ''' Working state set by the two 轉發價格 methods before each UpdatePA3 call and read inside it.
    ''' </summary>
    Private m_PA8 As PA8轉發係數
    Private m_PA7s As IQueryable(Of PA7廠商成本)
    ''' <summary>
    ''' Main level 序號 last loaded by vRefreshPA2, read by Check品名.
    ''' </summary>
    Private m_fillno As Integer
    Private m_PA3dt As Ds合版價目.PA3價格DataTable

    ''' <summary>
    ''' Scales an area by fixed constants. For example, an area of 1,000,000 gives about 0.001002.
    ''' </summary>
    Private Function Compute紙重(ByVal mm2 As Decimal) As Decimal
        Return mm2 * 0.00071117 / 709676
    End Function
    ''' <summary>
    ''' Matches each vendor cost row to the PA3 row with the same PP序號 and quantity, then writes
    ''' level lno prices from 價格1 and 價格2. After that it rebuilds the text columns of changed rows,
    ''' saves m_PA3dt, and returns notes on quantities without a price row.
    ''' </summary>
    Private Function UpdatePA3(ByVal lno As Integer, ByVal wkg As Decimal, ByVal pq As E0_截取位數, ByVal pr As E0_進位取捨, ByVal nn尾階序號 As Integer) As String
        Dim sbMsg As New StringBuilder
        For Each pa7 As PA7廠商成本 In m_PA7s
            Dim qty As Integer = pa7.數量
            Dim rate As Decimal = pa7.毛利率
            Dim plos As Integer = pa7.放損量
            Dim pa3 As Ds合版價目.PA3價格Row = m_PA3dt.FindByPP序號數量(pa7.PP序號, qty)
            If pa3 Is Nothing Then
                sbMsg.Append("    產品價目表無此數量:" & qty).AppendLine()
                Continue For
            End If
            ' tkg is (wkg + 配件公斤) × qty × 數量係數, and tpc is the piece count rounded up. For
            ' example, wkg 0.4, 配件公斤 0.1, qty 1000 and 數量係數 1 give 500 kg, which is 24 pieces at
            ' 21 kg each.
            Dim tkg = (wkg + Me.m_PA8.配件公斤) * qty * Me.m_PA8.數量係數
            Dim tpc = Math.Ceiling(tkg / Me.m_PA8.每件公斤)
            Dim ps轉發成本 As Decimal = subpPA9轉發成本(nn尾階序號, qty, tpc, plos)
            If pa7.價格1 IsNot Nothing Then
                ' Price is (轉發成本 × 製程毛利率 + 價格1 × PA8 毛利率) × the vendor 毛利率, rounded by pq and pr.
                ' For example, (100 × 1.2 + 50 × 1.5) × 1.1 gives 214.5.
                pa3(lno + 1) = RoundTo(((ps轉發成本 * Me.m_PA8.製程毛利率) + (CDec(pa7.價格1.Value) * Me.m_PA8.毛利率)) * rate, pq, pr)
            End If
            If pa7.價格2 IsNot Nothing Then
                pa3(lno + 17) = RoundTo(((ps轉發成本 * Me.m_PA8.製程毛利率) + (CDec(pa7.價格2.Value) * Me.m_PA8.毛利率)) * rate, pq, pr)
            End If
            pa3.EndEdit()
        Next

        ' Same packing as ToVPrice, but only nulls in columns 2 to 33 are filled and only P1, P2,
        ' P1A and P2A are built.
        For Each dr As Ds合版價目.PA3價格Row In m_PA3dt.Rows
            Dim vp1, vp2, vpa1, vpa2 As New VPrice
            With dr
                If .RowState = DataRowState.Modified Then
                    For i1 As Integer = 2 To 33
                        If .IsNull(i1) Then .Item(i1) = 0
                    Next
                    vp1.Set價格(CDec(.Pa1), CDec(.Pa2), CDec(.Pa3), CDec(.Pa4), CDec(.Pa5), CDec(.Pa6), CDec(.Pa7), CDec(.Pa8))
                    vp2.Set價格(CDec(.Pb1), CDec(.Pb2), CDec(.Pb3), CDec(.Pb4), CDec(.Pb5), CDec(.Pb6), CDec(.Pb7), CDec(.Pb8))
                    vpa1.Set價格(CDec(.Pa9), CDec(.Pa10), CDec(.Pa11), CDec(.Pa12), CDec(.Pa13), CDec(.Pa14), CDec(.Pa15), CDec(.Pa16))
                    vpa2.Set價格(CDec(.Pb9), CDec(.Pb10), CDec(.Pb11), CDec(.Pb12), CDec(.Pb13), CDec(.Pb14), CDec(.Pb15), CDec(.Pb16))
                    .P1 = vp1.ToString
                    .P2 = vp2.ToString
                    .P1A = vpa1.ToString
                    .P2A = vpa2.ToString

                    If Val(.P1.Replace(",", "")) = 0 Then .P1 = Nothing
                    If Val(.P2.Replace(",", "")) = 0 Then .P2 = Nothing
                    If Val(.P1A.Replace(",", "")) = 0 Then .P1A = Nothing
                    If Val(.P2A.Replace(",", "")) = 0 Then .P2A = Nothing
                End If
            End With
        Next

        UpdateByAdapter(Me.ta價格, Me.m_PA3dt)
        Return sbMsg.ToString
    End Function
    ''' <summary>
    ''' Adds up 成本金額 over the rows the stored procedure returns; an empty result gives 0.
    ''' </summary>
    Private Function subpPA9轉發成本(ByVal nn尾階序號 As Integer, ByVal nn數量 As Decimal, ByVal nn件數 As Integer, ByVal nn放損 As Integer) As Decimal
        Dim p9 As List(Of Lsp_SelectPA9轉發成本結果), t9 As Decimal = 0
        p9 = m_dc.Lsp_SelectPA9轉發成本(nn尾階序號, nn數量, nn件數, nn放損).ToList
        For i As Integer = 0 To p9.Count - 1
            t9 = t9 + p9(i).成本金額
        Next
        Return t9
    End Function
#End Region
End Class
End Namespace
