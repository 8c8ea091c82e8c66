' Wraps a LINQ to SQL context around a product classification tree, its flattened expansion views,
' and the pricing and purchasing tables attached to leaf nodes. Table properties expose each
' mapped entity through GetTable. Stored-procedure wrappers run tree edits on the server: insert,
' delete, subtree move and reorder. Helper methods use these to find a leaf's pricing row, pick
' the price tier for a date and quantity, fill VicCombo drop-downs level by level, and build names
' and file names from the category chain. Edits are written back with SubmitChanges, and the
' level-2 and level-3 fillers need the parent serial chosen at the level above.
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Data.Linq
Imports System.Reflection
Imports Vic

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="seltetra")>  _
Public Class DC17階層價目DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    ''' <summary>
    ''' Shared by every instance that does not pass its own mapping, so the attribute metadata on
    ''' the entity classes is read into one mapping model instead of one per context.
    ''' </summary>
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
    
    ''' <summary>
    ''' Takes its connection string from application settings; the other constructors accept a
    ''' string, an existing IDbConnection, or a different mapping source.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.建明美術ConnectionString1, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    ''' <summary>
    ''' Each table property returns a query source only; no rows are fetched until a query over it
    ''' is enumerated.
    ''' </summary>
    Public ReadOnly Property PP印品分類() As System.Data.Linq.Table(Of DC17.PP印品分類)
        Get
            Return Me.GetTable(Of DC17.PP印品分類)
        End Get
    End Property
    
    Public ReadOnly Property PA2合版產品() As System.Data.Linq.Table(Of DC17.PA2合版產品)
        Get
            Return Me.GetTable(Of DC17.PA2合版產品)
        End Get
    End Property
    
    Public ReadOnly Property PP展開() As System.Data.Linq.Table(Of DC17.PP展開)
        Get
            Return Me.GetTable(Of DC17.PP展開)
        End Get
    End Property
    
    Public ReadOnly Property PP印品1分類1() As System.Data.Linq.Table(Of DC17.PP印品1分類1)
        Get
            Return Me.GetTable(Of DC17.PP印品1分類1)
        End Get
    End Property
    
    Public ReadOnly Property PP印品2分類2() As System.Data.Linq.Table(Of DC17.PP印品2分類2)
        Get
            Return Me.GetTable(Of DC17.PP印品2分類2)
        End Get
    End Property
    
    Public ReadOnly Property PP印品3分類3() As System.Data.Linq.Table(Of DC17.PP印品3分類3)
        Get
            Return Me.GetTable(Of DC17.PP印品3分類3)
        End Get
    End Property
    
    Public ReadOnly Property PA3合版價格() As System.Data.Linq.Table(Of DC17.PA3合版價格)
        Get
            Return Me.GetTable(Of DC17.PA3合版價格)
        End Get
    End Property
    
    Public ReadOnly Property PA3轉換商品() As System.Data.Linq.Table(Of DC17.PA3轉換商品)
        Get
            Return Me.GetTable(Of DC17.PA3轉換商品)
        End Get
    End Property
    
    Public ReadOnly Property PA5廠商採購() As System.Data.Linq.Table(Of DC17.PA5廠商採購)
        Get
            Return Me.GetTable(Of DC17.PA5廠商採購)
        End Get
    End Property
    
    Public ReadOnly Property PP展開轉品() As System.Data.Linq.Table(Of DC17.PP展開轉品)
        Get
            Return Me.GetTable(Of DC17.PP展開轉品)
        End Get
    End Property
    
    Public ReadOnly Property PP展開PA5() As System.Data.Linq.Table(Of DC17.PP展開PA5)
        Get
            Return Me.GetTable(Of DC17.PP展開PA5)
        End Get
    End Property
    
    Public ReadOnly Property PP印品0全部() As System.Data.Linq.Table(Of DC17.PP印品0全部)
        Get
            Return Me.GetTable(Of DC17.PP印品0全部)
        End Get
    End Property
    
    Public ReadOnly Property PP展開PA2() As System.Data.Linq.Table(Of DC17.PP展開PA2)
        Get
            Return Me.GetTable(Of DC17.PP展開PA2)
        End Get
    End Property
    
    Public ReadOnly Property PP展開PA3() As System.Data.Linq.Table(Of DC17.PP展開PA3)
        Get
            Return Me.GetTable(Of DC17.PP展開PA3)
        End Get
    End Property
    
    Public ReadOnly Property PP展開全部() As System.Data.Linq.Table(Of DC17.PP展開全部)
        Get
            Return Me.GetTable(Of DC17.PP展開全部)
        End Get
    End Property
    
    ''' <summary>
    ''' ExecuteMethodCall reads this method's FunctionAttribute and ParameterAttribute metadata and
    ''' passes the arguments to the named procedure, so the VB parameter names and their order
    ''' decide the SQL parameters. Renaming a parameter changes what the procedure receives. The
    ''' Integer returned is the procedure's return code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.vsp_Delete印品階層")>  _
    Public Function vsp_Delete印品階層(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As Global.System.Nullable(Of Integer)) As Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序)
        Return CType(result.ReturnValue, Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.vsp_Update移動子樹")>  _
    Public Function vsp_Update移動子樹(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal old序號 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal new序號 As Global.System.Nullable(Of Integer)) As Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), old序號, new序號)
        Return CType(result.ReturnValue, Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.vsp_Update印品順序")>  _
    Public Function vsp_Update印品順序(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序前 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序後 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序現在 As Global.System.Nullable(Of Integer)) As Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序前, 序後, 序現在)
        Return CType(result.ReturnValue, Integer)
    End Function
    
    ''' <summary>
    ''' Returns the procedure's result rows; Take_階層_新增一筆 reads the new key from row 0. Like any
    ''' LINQ to SQL result, it can be enumerated only once.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.vsp_Insert印品分類")>  _
    Public Function vsp_Insert印品分類(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(100)")> ByVal 項目 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal 合圖雕 As Global.System.Nullable(Of Byte)) As Global.System.Data.Linq.ISingleResult(Of DC17.vsp_Insert印品分類結果)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序, 項目, 合圖雕)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of DC17.vsp_Insert印品分類結果))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Gra.vsp_Select印品下階")>  _
    Public Function vsp_Select印品下階(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal 序 As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of DC17.vsp_Select印品下階結果)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of DC17.vsp_Select印品下階結果))
    End Function
    
    ''' <summary> Form1b:第1欄目 傳入P3PP序號, 傳回膠衣計算價別 </summary>
    Public Function Take_階層_取得PP展開PA2_計算價別(ByVal nnP4PP序號 As Integer) As EH_合版價別
        ' Falls back to 總價 when no PA2 expansion row exists, including for a non-positive serial,
        ' because the lookup then returns Nothing.
        Dim HV_價別 As EH_合版價別 = EH_合版價別.總價
        Dim iPP展開PA2 As DC17.PP展開PA2 = Take_階層_取得_PP展開PA2(nnP4PP序號)
        If iPP展開PA2 IsNot Nothing Then
            HV_價別 = iPP展開PA2.計算價別
        End If
        Return HV_價別
    End Function
    Public Function Take_階層_取得PP展開PA2_免運費金額(ByVal nnP4PP序號 As Integer) As Integer
        Dim HV_免運費金額 As Integer = 0
        Dim iPP展開PA2 As DC17.PP展開PA2 = Take_階層_取得_PP展開PA2(nnP4PP序號)
        If iPP展開PA2 IsNot Nothing Then
            ' A missing row or a null column both yield 0.
            HV_免運費金額 = VFunction.IsNull(iPP展開PA2.免運費金額, 0)
        End If
        Return HV_免運費金額
    End Function
    ''' <summary>
    ''' Returns an empty array when no row exists. Split keeps a trailing empty element: "1;500;"
    ''' gives {"1","500",""}, and the default "1;" written by Take_階層_新增一筆_PA2PA3 gives {"1",""}, so
    ''' callers must skip empty entries.
    ''' </summary>
    Public Function Take_階層_取得PP展開PA2_數量Arr(ByVal nnP4PP序號 As Integer) As String()
        Dim HV_數量級距Arr() As String = New String() {}
        Dim iPP展開PA2 As DC17.PP展開PA2 = Take_階層_取得_PP展開PA2(nnP4PP序號)
        If iPP展開PA2 IsNot Nothing Then
            Dim HV_數量級距 As String = iPP展開PA2.數量級距
            HV_數量級距Arr = HV_數量級距.Split(";"c)
        End If
        Return HV_數量級距Arr
    End Function
    ''' <summary>
    ''' A non-positive serial returns Nothing without querying. SingleOrDefault throws if two rows
    ''' share the same P3PP, so the view must hold at most one row per leaf.
    ''' </summary>
    Public Function Take_階層_取得_PP展開PA2(ByVal nnP3PP序號 As Integer) As DC17.PP展開PA2
        Dim iP3PP As Integer = nnP3PP序號  '視窗的往上傳遞，這寫法,scope 才會找到
        Dim HV_回傳 As DC17.PP展開PA2 = Nothing
        If iP3PP > 0 Then
            HV_回傳 = (From r In PP展開PA2
                       Where r.P3PP = iP3PP).SingleOrDefault
        End If
        Return HV_回傳
    End Function
    
    ''' <summary>
    ''' True only when the level-3 row exists and 配方數 has a value above zero. A missing row, a null
    ''' count or zero all give False.
    ''' </summary>
    Public Function Take_階層_取得_是否配方(ByVal nnP3PP序號 As Integer) As Boolean
        Dim iP3PP As Integer = nnP3PP序號  '視窗的往上傳遞，這寫法,scope 才會找到
        Dim HV_回傳 As Boolean = False
        If iP3PP > 0 Then
            Dim iPP印品3分類3 As DC17.PP印品3分類3 = (From r In PP印品3分類3
                                                      Where r.PP序號 = iP3PP).SingleOrDefault
            If iPP印品3分類3 IsNot Nothing Then
                If iPP印品3分類3.配方數 IsNot Nothing AndAlso iPP印品3分類3.配方數.Value > 0 Then
                    HV_回傳 = True
                Else
                    HV_回傳 = False
                End If
            End If

        End If
        Return HV_回傳
    End Function
    
    ''' <summary>
    ''' Builds the list as a blank entry, then the default vendor's short name from the PA2 row when
    ''' requested, then the short names of the distinct PA5 vendor codes for this serial. The PA2
    ''' and PA5 lookups run before the combo is touched.
    ''' </summary>
    Public Sub Take_階層_取得_PP印刷廠(ByVal nnPP序號 As Integer, ByVal cbo As VicCombo, ByVal Iss包括預設廠商 As Boolean)
        Dim nnPP As Integer = nnPP序號
        Dim iPA2合版產品 = (From r In PA2合版產品 Where r.PP序號 = nnPP).SingleOrDefault
        Dim iArr廠商() As String = (From r In PA5廠商採購 Where r.PP序號 = nnPP Select r.廠商代號).Distinct.ToArray
        Dim i1stJump As String = ""
        Dim i2ndJump As String = ""
        With cbo
            .Items.Clear()
            .Items.Add("")
            If Iss包括預設廠商 AndAlso iPA2合版產品 IsNot Nothing Then
                i1stJump = TOP_DC常駐.Take_廠商_簡稱(VFunction.IsNull(iPA2合版產品.廠商代號, ""))
                If Not String.IsNullOrEmpty(i1stJump) Then
                    .Items.Add(i1stJump)
                End If
            End If
            For i = 0 To iArr廠商.Length - 1
                ' Checks the vendor code itself against the list entries. The default vendor's
                ' short name is kept from repeating by the i1stJump comparison below.
                If .Items.IndexOf(iArr廠商(i)) < 0 Then
                    i2ndJump = TOP_DC常駐.Take_廠商_簡稱(iArr廠商(i))
                    If Not String.IsNullOrEmpty(i2ndJump) Then
                        If String.IsNullOrEmpty(i1stJump) Then
                            .Items.Add(i2ndJump)
                        Else
                            If i1stJump <> i2ndJump Then
                                .Items.Add(i2ndJump)
                            End If
                        End If
                    End If
                End If
            Next
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
        End With

        ' With only the blank entry, index 0 is selected; otherwise index 1 is selected, which is
        ' the default vendor when it was included. Example: blank plus three vendors gives Count
        ' 4, SelectedIndex 1 and a note of "(3)".
        Dim ii As Integer = cbo.Items.Count
        If ii = 1 Then
            cbo.SelectedIndex = 0
        Else
            cbo.SelectedIndex = 1    '因為含最前面的空白
        End If
        cbo.vv注釋文字 = "(" & (ii - 1).ToString & ")"
    End Sub
    ''' <summary>
    ''' Lists every vendor appearing anywhere in PA5, not one product's vendors, and leaves the
    ''' blank entry selected.
    ''' </summary>
    Public Sub Take_階層_取得_PA5採購廠(ByVal cbo As VicCombo)
        Dim iArr廠商() As String = (From r In PA5廠商採購 Select r.廠商代號).Distinct.ToArray
        With cbo
            .Items.Clear()
            .Items.Add("")
            For i = 0 To iArr廠商.Length - 1
                If .Items.IndexOf(iArr廠商(i)) < 0 Then
                    .Items.Add(TOP_DC常駐.Take_廠商_簡稱(VFunction.IsNull(iArr廠商(i), "")))
                End If
            Next
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
        End With

        cbo.SelectedIndex = 0
        cbo.vv注釋文字 = "(" & (cbo.Items.Count - 1).ToString & ")"    '因為含最前面的空白
    End Sub

    ''' <summary> PA3合版展開，找尋小於數量成本PP展開，並從大於數量找啟用*時間 </summary>
    ''' <remarks>小於等於數量，取大於0數量 + 取大於0數量，啟用升冪，小於等數量，有兩筆以上，找出最高數量，有兩筆以上，取最新啟用 </remarks>
    Public Function Take_階層_取得_PP展開全部(ByVal nnP3PP序號 As Integer, ByVal nn數量 As Decimal) As DC17.PP展開全部
        Dim iP3PP As Integer = nnP3PP序號  '視窗的往上傳遞，這寫法,scope 才會找到
        Dim nn數量1 As Decimal = nn數量
        Dim HV_回傳 As DC17.PP展開全部 = Nothing
        Dim iPP展開全部 As DC17.PP展開全部() 'PA3數量
        If iP3PP > 0 Then
            ' Drops the time part so that rows starting today qualify.
            Dim iNow As Date = Mai_現在時間.Date
            iPP展開全部 = (From r In PP展開全部
                           Where r.P3PP = iP3PP _
                                               AndAlso r.啟用日期 <= iNow _
                                               AndAlso r.數量 <= nn數量1 _
                                                   Select r).ToArray
            If iPP展開全部.Length > 0 Then
                HV_回傳 = (From r In iPP展開全部 Order By r.啟用日期 Descending, r.數量 Descending Select r).FirstOrDefault(Function(r) r.數量 > 0)
            Else
                iPP展開全部 = (From r In PP展開全部
                               Where r.P3PP = iP3PP _
                                                  AndAlso r.啟用日期 <= iNow _
                                                  AndAlso r.數量 > 0 _
                                                     Select r).ToArray
                HV_回傳 = (From r In iPP展開全部 Order By r.數量 Select r).FirstOrDefault(Function(r) r.數量 > 0)
            End If
        End If
        Return HV_回傳
    End Function


    
    ''' <summary>
    ''' Lists level-1 item texts whose 停用 value is below 2 and whose 合圖雕 matches, in 順序 order, after
    ''' a leading blank.
    ''' </summary>
    Public Sub Take_階層分類1_ComBox(ByVal cbo As VicCombo, ByVal ee合圖雕 As EH_合圖雕)
        Dim k合圖雕 As EH_合圖雕 = ee合圖雕
        ' Read before Items.Clear, because clearing loses the current text.
        Dim i文字 As String = cbo.Text
        Dim iTable As DataTable = (From r In PP印品1分類1 Where r.停用.Value < 2 AndAlso r.合圖雕 = k合圖雕 Order By r.順序).ToDataTable
        With cbo
            .Items.Clear()
            .Items.Add("")    '空白
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            For Each Ri As DataRow In iTable.Rows
                .Items.Add(Ri.Item("項目"))
            Next
            ' An empty earlier text resets to the blank entry; otherwise the earlier text is
            ' passed to vvFindString, starting at 0.
            If String.IsNullOrEmpty(i文字) Then
                .SelectedIndex = 0
            Else
                .vvFindString(i文字, 0)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Lists level-2 children of the level-1 serial passed in, using the same 停用 filter and
    ''' ordering as level 1.
    ''' </summary>
    Public Sub Take_階層分類2_ComBox(ByVal cbo As VicCombo, ByVal nnP1PP As Integer)
        Dim k父PP序號 As Integer = nnP1PP
        Dim i文字 As String = cbo.Text
        Dim iTable As DataTable = (From r In PP印品2分類2 Where r.停用.Value < 2 AndAlso r.父PP序號 = k父PP序號 Order By r.順序).ToDataTable
        With cbo
            .Items.Clear()
            .Items.Add("")    '空白
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            For Each Ri As DataRow In iTable.Rows
                .Items.Add(Ri.Item("項目"))
            Next
            If String.IsNullOrEmpty(i文字) Then
                .SelectedIndex = 0
            Else
                .vvFindString(i文字, 0)
            End If
        End With
    End Sub
    Public Sub Take_階層分類3_ComBox(ByVal cbo As VicCombo, ByVal nnP2PP As Integer)
        Dim k父PP序號 As Integer = nnP2PP
        Dim i文字 As String = cbo.Text
        ' At level 3, 停用 is tested as a boolean flag rather than compared with 2.
        Dim iTable As DataTable = (From r In PP印品3分類3 Where Not r.停用 AndAlso r.父PP序號 = k父PP序號 Order By r.順序).ToDataTable
        With cbo
            .Items.Clear()
            .Items.Add("")    '空白
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            For Each Ri As DataRow In iTable.Rows
                .Items.Add(Ri.Item("項目"))
            Next
            If String.IsNullOrEmpty(i文字) Then
                .SelectedIndex = 0
            Else
                .vvFindString(i文字, 0)
            End If
        End With
    End Sub

    ''' <summary> 取得轄區，開始的PP的下一層，shift所有資料才對，傳回下層.PP轄區 </summary>
    Public Function Take_階層_取得轄區_ArrP2PP(ByVal ArrPP() As Integer, ByVal nn階層數 As Integer) As Integer()
        Dim k父PP序號 As Integer
        Dim ArrP2PP() As Integer = {}
        Dim HV_List As New List(Of Integer)
        k父PP序號 = 0
        For i As Integer = 0 To ArrPP.Count - 1
            k父PP序號 = ArrPP(i)
            If nn階層數 = 1 Then
                Dim xArr() As Integer = (From r In PP展開 Where r.P1PP = k父PP序號 Select r.P2PP).Distinct.ToArray
                HV_List.AddRange(xArr)
            Else '最後一層
                HV_List.Add(k父PP序號)

            End If
        Next
        ArrP2PP = HV_List.ToArray
        Return ArrP2PP
    End Function

    ''' <summary>
    ''' A level count of 0 means SYS.合版_串接品名階數 is used. 1 gives 分類3, 2 gives 分類2_分類3, and any other
    ''' value gives all three names joined. Example: categories A, B, C with 2 gives "B_C". A
    ''' missing leaf or a non-positive serial gives "".
    ''' </summary>
    Public Function Take_階層_串接品名(ByVal nnPP序號 As Integer, _
                                  Optional ByVal nn取階數 As Integer = 0) As String
        Dim iPP As Integer = nnPP序號
        Dim HV_品名 As String = ""
        If nn取階數 = 0 Then
            nn取階數 = SYS.合版_串接品名階數
        End If
        If iPP > 0 Then
            Dim iPP展開 = (From r In PP展開 Where r.P3PP = iPP).SingleOrDefault
            If iPP展開 IsNot Nothing Then
                Select Case nn取階數
                    Case 1 : HV_品名 = iPP展開.分類3
                    Case 2 : HV_品名 = iPP展開.分類2 & "_" & iPP展開.分類3
                    Case Else : HV_品名 = iPP展開.分類1 & "_" & iPP展開.分類2 & "_" & iPP展開.分類3
                End Select
            End If
        End If
        Return HV_品名
    End Function

    ''' <summary>
    ''' The 修改 methods find the row by 序號 in the base table and always return 0. SubmitChanges
    ''' writes every pending change tracked by this context, not only this field.
    ''' </summary>
    Public Function Take_階層_修改_項目(ByVal nnPP序號 As Integer, ByVal ss項目 As String) As Integer
        Dim iPP As Integer = nnPP序號
        Dim iRe As Integer = 0
        If iPP > 0 Then
            Dim iPP印品 = (From r In PP印品分類 Where r.序號 = iPP).SingleOrDefault
            iPP印品.項目 = ss項目
            Me.SubmitChanges()
        End If
        Return iRe
    End Function
    Public Function Take_階層_修改_類型(ByVal nnPP序號 As Integer, ByVal nn合圖雕 As Integer) As Integer
        Dim iPP As Integer = nnPP序號
        Dim iRe As Integer = 0
        If iPP > 0 Then
            Dim iPP印品 = (From r In PP印品分類 Where r.序號 = iPP).SingleOrDefault
            iPP印品.合圖雕 = CByte(nn合圖雕)
            Me.SubmitChanges()
        End If
        Return iRe
    End Function
    Public Function Take_階層_修改_停用(ByVal nnPP序號 As Integer, ByVal bo停用 As Boolean) As Integer
        Dim iPP序號 As Integer = nnPP序號
        Dim iRe As Integer = 0
        If iPP序號 > 0 Then
            Dim iPP印品 = (From r In PP印品分類 Where r.序號 = iPP序號).SingleOrDefault
            iPP印品.停用 = bo停用
            Me.SubmitChanges()
        End If
        Return iRe
    End Function
    ''' <summary>
    ''' Does nothing when the serial has no PA2 product row.
    ''' </summary>
    Public Function Take_階層_修改_雙面(ByVal nnPP序號 As Integer, ByVal bo雙面 As Boolean) As Integer
        Dim iPP序號 As Integer = nnPP序號
        Dim iRe As Integer = 0
        If iPP序號 > 0 Then
            Dim iPA2合版產品 = (From r In PA2合版產品 Where r.PP序號 = iPP序號).SingleOrDefault
            If iPA2合版產品 IsNot Nothing Then
                iPA2合版產品.雙面 = bo雙面
                Me.SubmitChanges()
            End If
        End If
        Return iRe
    End Function
    ''' <summary>
    ''' Both serials must be positive; otherwise 0 is returned and the procedure is not called.
    ''' Otherwise the procedure's return code is passed back.
    ''' </summary>
    Public Function Take_階層_寫入_移動子樹(ByVal nn現在PP序號 As Integer, ByVal nn父PP序號 As Integer) As Integer
        Dim iRe As Integer = 0
        If nn現在PP序號 > 0 AndAlso nn父PP序號 > 0 Then
            iRe = vsp_Update移動子樹(nn現在PP序號, nn父PP序號)
        End If
        Return iRe
    End Function
    ''' <summary>
    ''' Calls the procedure only when all three serials are positive; otherwise returns 0.
    ''' </summary>
    Public Function Take_階層_寫入_印品順序(ByVal nn前面PP序號 As Integer, ByVal nn後面PP序號 As Integer, _
                                     ByVal nn現在PP序號 As Integer) As Integer
        Dim iRe As Integer = 0
        If nn前面PP序號 > 0 AndAlso nn後面PP序號 > 0 AndAlso nn現在PP序號 > 0 Then
            iRe = vsp_Update印品順序(nn前面PP序號, nn後面PP序號, nn現在PP序號)
        End If
        Return iRe
    End Function

    ''' <summary>
    ''' When the all-nodes view is empty, two rows are seeded with raw SQL. The 階層 strings '/' and
    ''' '/1/' place the second row one level below the first. The serial of the first row named 分類名稱
    ''' is then returned, or 0 if there is none, whether or not seeding happened.
    ''' </summary>
    Public Function Take_階層_新增第1筆() As Integer
        Dim HV_第1筆序號 As Integer = 0
        Dim iPP分類0 As DC17.PP印品0全部
        Dim iPP1stCnt As Integer = (From r In PP印品0全部 Select r).Count
        Dim ss, ss2 As String
        If iPP1stCnt = 0 Then
            ss = "INSERT INTO Gra.PP印品分類 (項目, 階層) VALUES ('OK888'    ,'/')"
            ss2 = "INSERT INTO Gra.PP印品分類 (項目, 階層) VALUES ('分類名稱' ,'/1/')"
            Try
                Me.ExecuteCommand(ss)
                Me.ExecuteCommand(ss2)
            Catch ex As Exception
                Throw ex
            End Try
        End If
        iPP分類0 = (From r In PP印品0全部 Where r.項目 = "分類名稱").FirstOrDefault
        If iPP分類0 IsNot Nothing Then
            HV_第1筆序號 = iPP分類0.PP序號
        End If

        Return HV_第1筆序號
    End Function
    ''' <summary>
    ''' Inserts with 合圖雕 set to 0 and returns the new row's 序號 from the first result row. A
    ''' non-positive parent or empty text returns 0 without calling the procedure.
    ''' </summary>
    Public Function Take_階層_新增一筆(ByVal nn父PP序號 As Integer, ByVal ss項目 As String) As Integer
        Dim HV_回傳 As Integer = 0
        If nn父PP序號 > 0 AndAlso Not String.IsNullOrEmpty(ss項目) Then
            Dim iNewKey As ISingleResult(Of DC17.vsp_Insert印品分類結果) = vsp_Insert印品分類(nn父PP序號, ss項目, 0)
            HV_回傳 = iNewKey(0).序號
        End If
        Return HV_回傳
    End Function
    ''' <summary> PA3合版展開</summary>
    ''' <remarks>自動建立PA2，沒有數量級距，寫入數量1，有就寫入數量級距</remarks>
    Public Sub Take_階層_新增一筆_PA2PA3(ByVal nnPP序號 As Integer, ByVal dd啟用日期 As Date, _
                                        ByVal ss數量級距 As String)
        Dim i序號 As Integer = nnPP序號
        Dim iPA2合版產品 = (From r In PA2合版產品 Where r.PP序號 = i序號).SingleOrDefault
        Dim iPA3合版價格 As DC17.PA3合版價格
        If iPA2合版產品 Is Nothing Then
            iPA2合版產品 = New DC17.PA2合版產品
            iPA2合版產品.PP序號 = i序號
            If String.IsNullOrEmpty(ss數量級距) Then
                iPA2合版產品.數量級距 = "1;"
            Else
                iPA2合版產品.數量級距 = ss數量級距
            End If
            PA2合版產品.InsertOnSubmit(iPA2合版產品)
            Me.SubmitChanges()
        End If

        If String.IsNullOrEmpty(ss數量級距) Then
            ' Without tiers, a single quantity-1 row is added only when the serial has no PA3 row
            ' for any date. SingleOrDefault throws if the serial already has more than one.
            iPA3合版價格 = (From r In PA3合版價格 Where r.PP序號 = i序號).SingleOrDefault
            If iPA3合版價格 Is Nothing Then
                iPA3合版價格 = New DC17.PA3合版價格
                iPA3合版價格.PP序號 = i序號
                iPA3合版價格.啟用日期 = dd啟用日期
                iPA3合版價格.數量 = 1
                PA3合版價格.InsertOnSubmit(iPA3合版價格)
                Me.SubmitChanges()
            End If
        Else  '有數量級距
            Take_階層_新增多筆_PA3_數量級距(i序號, dd啟用日期, ss數量級距)
        End If
    End Sub
    ''' <summary> PA3合版展開</summary>
    ''' <remarks>傳來的數量級距要修整，同數量只能有一筆，原先PA3不能重複，多筆新增用的</remarks>
    Public Sub Take_階層_新增多筆_PA3_數量級距(ByVal nnPP序號 As Integer, ByVal dd啟用日期 As Date, _
                                       ByVal ss數量級距 As String)
        Dim k序號 As Integer = nnPP序號
        Dim k啟用日期 As Date = dd啟用日期
        Dim iArr() As String = ss數量級距.Trim.Split(";"c)
        Dim iPA3合版價格 As DC17.PA3合版價格
        Dim k數量 As Decimal
        For i As Integer = 0 To iArr.Length - 1
            k數量 = CDec(Val(iArr(i)))
            If k數量 > 0 Then
                iPA3合版價格 = (From r In PA3合版價格
                              Where r.PP序號 = k序號 _
                                AndAlso r.啟用日期 = k啟用日期 _
                                      AndAlso r.數量 = k數量).FirstOrDefault
                If iPA3合版價格 Is Nothing Then
                    iPA3合版價格 = New DC17.PA3合版價格
                    iPA3合版價格.PP序號 = k序號
                    iPA3合版價格.啟用日期 = k啟用日期
                    iPA3合版價格.數量 = k數量
                    PA3合版價格.InsertOnSubmit(iPA3合版價格)
                    Me.SubmitChanges()
                End If
            End If
        Next
    End Sub
    Public Function Take_階層_是否尾階PP序號(ByVal nnPP序號 As Integer) As Boolean
        Dim i序號 As Integer = nnPP序號

        Dim iPP最終分類3 As DC17.PP印品3分類3
        Dim HV_回傳 As Boolean = False
        If i序號 > 0 Then
            iPP最終分類3 = (From r In PP印品3分類3 Where r.PP序號 = i序號).SingleOrDefault
            ' True when a level-3 row exists for the serial, meaning the node is a final level; a
            ' non-positive serial gives False.
            HV_回傳 = iPP最終分類3 Is Nothing = False
        End If
        Return HV_回傳
    End Function

    ''' <summary>
    ''' Takes the first expansion row under the level-2 serial, joins 分類1_分類2, converts it with
    ''' GRA_料号轉檔名 and appends "." and the extension, so the extension is passed without a dot. Then
    ''' it prefixes ss檔左 with an underscore when given, and combines the result with ssPath.
    ''' Example: prefix X, extension xlsx gives ssPath\X_&lt;converted name&gt;.xlsx. With no
    ''' expansion row it returns "".
    ''' </summary>
    Public Function Take_階層_Excel完整檔名_分類2(ByVal ssPath As String, ByVal nnP2PP As Integer, _
                                         ByVal ss檔左 As String, ByVal ss副檔名 As String) As String
        Dim k2PP序號 As Integer = nnP2PP  '視窗的往上傳遞，這寫法,scope 才會找到
        Dim iPP展開 As DC17.PP展開
        Dim HV_檔名 As String = ""
        iPP展開 = (From r In PP展開 Where r.P2PP = k2PP序號).FirstOrDefault
        If iPP展開 IsNot Nothing Then
            HV_檔名 = iPP展開.分類1 & "_" & iPP展開.分類2
            HV_檔名 = GRA_料號轉檔名(HV_檔名) & "." & ss副檔名
            If Not String.IsNullOrEmpty(ss檔左) Then
                HV_檔名 = ss檔左 & "_" & HV_檔名
            End If
            HV_檔名 = My.Computer.FileSystem.CombinePath(ssPath, HV_檔名)
        End If
        Return HV_檔名
    End Function
End Class
