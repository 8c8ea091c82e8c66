' A LINQ to SQL DataContext maps the materials, warehouse, stock-movement, purchase and
' safety-stock tables, and wraps stored procedures and composable functions in the Stock schema.
' Helper methods look up M1商品材料 rows by serial for display fields. They write and delete outgoing
' stock movements (異動狀態 102), which are tied to a caller's record through 關聯序號, and assembled
' items are expanded into their components. They also add supplier price rows from purchases and
' keep MS2安全存量 rows per material and warehouse in step. Every write calls SubmitChanges at once,
' so each new row has its database-assigned 序號 before it is logged or returned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports Vic
Imports frm.A1.DC51

<DatabaseAttribute(Name:="seltetra")> _
Public Class DC51合版材料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared by all instances, so the attribute mapping is built once and reused by every
    ''' constructor that doesn't pass its own mapping source.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    Public Sub New()
        ' The parameterless constructor takes its connection string from the application settings.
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
    ''' Each table property returns GetTable for its entity type. Queries against it are translated
    ''' to SQL, and inserts and deletes wait for SubmitChanges.
    ''' </summary>
    Public ReadOnly Property X91公司資料() As System.Data.Linq.Table(Of X91公司資料)
        Get
            Return Me.GetTable(Of X91公司資料)()
        End Get
    End Property

    Public ReadOnly Property X92公司部門() As System.Data.Linq.Table(Of X92公司部門)
        Get
            Return Me.GetTable(Of X92公司部門)()
        End Get
    End Property

    Public ReadOnly Property X01人事資料() As System.Data.Linq.Table(Of X01人事資料)
        Get
            Return Me.GetTable(Of X01人事資料)()
        End Get
    End Property

    Public ReadOnly Property LM2廠商材料() As System.Data.Linq.Table(Of LM2廠商材料)
        Get
            Return Me.GetTable(Of LM2廠商材料)()
        End Get
    End Property

    Public ReadOnly Property LMOS3部門工資領料() As System.Data.Linq.Table(Of LMOS3部門工資領料)
        Get
            Return Me.GetTable(Of LMOS3部門工資領料)()
        End Get
    End Property

    Public ReadOnly Property LMS3材料異動() As System.Data.Linq.Table(Of LMS3材料異動)
        Get
            Return Me.GetTable(Of LMS3材料異動)()
        End Get
    End Property

    Public ReadOnly Property LMS3材料庫存() As System.Data.Linq.Table(Of LMS3材料庫存)
        Get
            Return Me.GetTable(Of LMS3材料庫存)()
        End Get
    End Property

    Public ReadOnly Property M3材料組件() As System.Data.Linq.Table(Of M3材料組件)
        Get
            Return Me.GetTable(Of M3材料組件)()
        End Get
    End Property

    Public ReadOnly Property MS3材料異動() As System.Data.Linq.Table(Of MS3材料異動)
        Get
            Return Me.GetTable(Of MS3材料異動)()
        End Get
    End Property

    Public ReadOnly Property MS2安全存量() As System.Data.Linq.Table(Of MS2安全存量)
        Get
            Return Me.GetTable(Of MS2安全存量)()
        End Get
    End Property

    Public ReadOnly Property MS1倉庫() As System.Data.Linq.Table(Of MS1倉庫)
        Get
            Return Me.GetTable(Of MS1倉庫)()
        End Get
    End Property

    Public ReadOnly Property M1商品材料() As System.Data.Linq.Table(Of M1商品材料)
        Get
            Return Me.GetTable(Of M1商品材料)()
        End Get
    End Property

    Public ReadOnly Property M2廠商材料() As System.Data.Linq.Table(Of M2廠商材料)
        Get
            Return Me.GetTable(Of M2廠商材料)()
        End Get
    End Property

    Public ReadOnly Property LMS3出庫明細() As System.Data.Linq.Table(Of LMS3出庫明細)
        Get
            Return Me.GetTable(Of LMS3出庫明細)()
        End Get
    End Property

    Public ReadOnly Property MO材料採購() As System.Data.Linq.Table(Of MO材料採購)
        Get
            Return Me.GetTable(Of MO材料採購)()
        End Get
    End Property

    Public ReadOnly Property LMO材料採購() As System.Data.Linq.Table(Of LMO材料採購)
        Get
            Return Me.GetTable(Of LMO材料採購)()
        End Get
    End Property

    Public ReadOnly Property LMS2安全存量() As System.Data.Linq.Table(Of LMS2安全存量)
        Get
            Return Me.GetTable(Of LMS2安全存量)()
        End Get
    End Property

    <FunctionAttribute(Name:="Stock.Lsp_M3材料配方")> _
    Public Function Lsp_M3材料配方(<ParameterAttribute(DbType:="Int")> ByVal 序號 As System.Nullable(Of Integer)) As ISingleResult(Of Lsp_M3材料配方結果)
        ' ExecuteMethodCall reads the Function and Parameter attributes of the current method to
        ' build the procedure call. That is why the argument order must match the method's
        ' parameter list.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 序號)
        Return CType(result.ReturnValue, ISingleResult(Of Lsp_M3材料配方結果))
    End Function

    ''' <summary>
    ''' IsComposable lets this function appear inside LINQ queries. A NULL result from the database
    ''' comes back as Nothing in the nullable Decimal.
    ''' </summary>
    <FunctionAttribute(Name:="Stock.Lvfn_材料料號結餘", IsComposable:=True)> _
    Public Function Lvfn_材料料號結餘(<ParameterAttribute(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer), <ParameterAttribute(Name:="MS1序號", DbType:="Int")> ByVal mS1序號 As System.Nullable(Of Integer), <ParameterAttribute(DbType:="VarChar(20)")> ByVal 截止日期 As String) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), m1序號, mS1序號, 截止日期).ReturnValue, System.Nullable(Of Decimal))
    End Function

    <FunctionAttribute(Name:="Stock.Lvfn_材料料號總結餘", IsComposable:=True)> _
    Public Function Lvfn_材料料號總結餘(<ParameterAttribute(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer)) As System.Nullable(Of Decimal)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), m1序號).ReturnValue, System.Nullable(Of Decimal))
    End Function

    ''' <summary>
    ''' Both period bounds go through unchanged as NVarChar(4). Values longer than four characters
    ''' don't fit that declared size.
    ''' </summary>
    <FunctionAttribute(Name:="Stock.Lsp_MS3出庫料號統計")> _
    Public Function Lsp_MS3出庫料號統計(<ParameterAttribute(DbType:="NVarChar(4)")> ByVal 年月S As String, <ParameterAttribute(DbType:="NVarChar(4)")> ByVal 年月E As String) As ISingleResult(Of Lsp_MS3出庫料號統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 年月S, 年月E)
        Return CType(result.ReturnValue, ISingleResult(Of Lsp_MS3出庫料號統計結果))
    End Function

    <FunctionAttribute(Name:="Stock.Lsp_MS3出庫部門統計")> _
    Public Function Lsp_MS3出庫部門統計(<ParameterAttribute(DbType:="NVarChar(4)")> ByVal 年月S As String, <ParameterAttribute(DbType:="NVarChar(4)")> ByVal 年月E As String) As ISingleResult(Of Lsp_MS3出庫部門統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 年月S, 年月E)
        Return CType(result.ReturnValue, ISingleResult(Of Lsp_MS3出庫部門統計結果))
    End Function

    <FunctionAttribute(Name:="Stock.Lsp_MS3材料庫存異動")> _
    Public Function Lsp_MS3材料庫存異動(<ParameterAttribute(Name:="MS1序號", DbType:="Int")> ByVal mS1序號 As System.Nullable(Of Integer), <ParameterAttribute(Name:="M1序號", DbType:="Int")> ByVal m1序號 As System.Nullable(Of Integer)) As ISingleResult(Of Lsp_MS3材料庫存異動結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), mS1序號, m1序號)
        Return CType(result.ReturnValue, ISingleResult(Of Lsp_MS3材料庫存異動結果))
    End Function

    <FunctionAttribute(Name:="Stock.Lsp_MS3材料庫存統計")> _
    Public Function Lsp_MS3材料庫存統計(<ParameterAttribute(DbType:="VarChar(20)")> ByVal 截止日期 As String) As ISingleResult(Of Lsp_MS3材料庫存統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 截止日期)
        Return CType(result.ReturnValue, ISingleResult(Of Lsp_MS3材料庫存統計結果))
    End Function


#Region "      LMS1倉庫存放()    倉庫存放資料，    依料號統抄 "
    Public Function Take_材料_料號(ByVal nnM1序號 As String) As String
        Dim ss As String = ""
        ' CDbl throws on a non-numeric string. Serials of zero or below skip the query and return
        ' an empty string. SingleOrDefault gives Nothing when no row matches and throws if more
        ' than one does.
        If CDbl(nnM1序號) > 0 Then
            Dim r1 As M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
            If r1 IsNot Nothing Then ss = r1.料號
        End If
        Return ss
    End Function
    Public Function Take_材料_品名規格(ByVal nnM1序號 As String) As String
        Dim ss As String = ""
        If CDbl(nnM1序號) > 0 Then
            Dim r1 As M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
            If r1 IsNot Nothing Then ss = r1.品名規格
        End If
        Return ss
    End Function
    Public Function Take_材料_單位(ByVal nnM1序號 As String) As String
        Dim ss As String = ""
        If CDbl(nnM1序號) > 0 Then
            Dim r1 As M1商品材料 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
            ' A null 單位 is passed to VFunction.IsNull with an empty string as the fallback.
            If r1 IsNot Nothing Then ss = VFunction.IsNull(r1.單位, "")
        End If
        Return ss
    End Function



    ''' <summary>
    ''' Returns Nothing when the serial is zero or negative, or when no material matches.
    ''' </summary>
    Public Function Take_材料_M1商品材料(ByVal nnM1序號 As String) As M1商品材料
        Dim r1 As M1商品材料 = Nothing
        If CDbl(nnM1序號) > 0 Then
            r1 = (From r In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
        End If
        Return r1
    End Function
#End Region

    ' 傳回新序號
    Public Function Fun_銷貨_Add_MS3(ByVal nnM1序號 As Integer?, ByVal nn數量 As Decimal, ByVal nn位置序號 As Integer, ByVal dd日期 As Date, ByVal nn關聯序號 As Integer, ByVal ss備註 As String) As Integer
        ' Returns the 序號 of the last movement row inserted. It stays 0 when the material is null
        ' or zero, or when nothing stockable is written. A location serial below 1 is forced to 1.
        Dim NewNo As Integer = 0
        If nnM1序號 Is Nothing Then nnM1序號 = 0
        If nn位置序號 < 1 Then nn位置序號 = 1
        Dim r1 As M1商品材料
        If nnM1序號 > 0 Then
            Try
                ' If the material is a parent in M3材料組件, only its components are booked. The
                ' parent itself gets no movement, and the method returns here even if no component
                ' was stockable.
                If (From dr In M3材料組件 Where dr.M1序號P = nnM1序號 Select dr.M1序號P).Count > 0 Then
                    r1 = (From r As M1商品材料 In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
                    If r1 Is Nothing Then Return NewNo
                    For Each R3 As M3材料組件 In r1.dbM3材料組件
                        If R3.v商品材料.可庫存 Then
                            Dim r2 As New MS3材料異動
                            With r2
                                .M1序號 = R3.M1序號C
                                .MS1序號 = nn位置序號
                                .日期 = dd日期
                                ' Outgoing quantity is negative and scaled by the component's
                                ' per-unit amount. For example, component 數量 2 with nn數量 3 gives
                                ' -6.
                                .數量 = R3.數量 * nn數量 * -1
                                .異動狀態 = 102
                                .關聯序號 = nn關聯序號
                                .備註 = ss備註
                            End With
                            MS3材料異動.InsertOnSubmit(r2)
                            ' Submitting per row fills r2.序號 before it is logged and kept as
                            ' NewNo. If a later component throws, the rows already submitted stay
                            ' saved, and the catch lets NewNo return the last successful serial.
                            SubmitChanges()
                            NewNo = r2.序號
                            Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.MS3材料異動, r2.序號, E_DataAction.新增, "")
                        End If
                    Next
                    Return NewNo
                End If

                ' Non-assembly path: one row for the material itself, written only when it is
                ' stockable. For example, nn數量 5 is stored as -5.
                r1 = (From r As M1商品材料 In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
                If r1 IsNot Nothing AndAlso r1.可庫存 Then
                    Dim r2 As New MS3材料異動
                    With r2
                        .M1序號 = CType(nnM1序號, Integer)
                        .MS1序號 = nn位置序號
                        .日期 = dd日期
                        .數量 = nn數量 * -1
                        .異動狀態 = 102
                        .關聯序號 = nn關聯序號
                        .備註 = ss備註
                    End With
                    MS3材料異動.InsertOnSubmit(r2)
                    SubmitChanges()
                    NewNo = r2.序號
                    Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.MS3材料異動, r2.序號, E_DataAction.新增, "")
                End If
            Catch ex As Exception
                ' Errors are logged and swallowed, so callers see only the returned serial.
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
        End If

        Return NewNo
    End Function

    ' 刪除時，多筆刪除
    Public Function Fun_銷貨_Del_MS3(ByVal nn關聯序號 As Integer) As Boolean
        ' Removes every status-102 movement linked to nn關聯序號 in a single SubmitChanges. Returns
        ' False when nothing matched or when an error was logged.
        Dim OK = False
        Try
            Dim qq = From dr In MS3材料異動 Where (dr.異動狀態 = 102) AndAlso (dr.關聯序號 = nn關聯序號) Select dr
            If qq.Count > 0 Then MS3材料異動.DeleteAllOnSubmit(qq) : SubmitChanges() : OK = True
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return OK
    End Function


    ' 傳回摘要
    Public Function Fun_銷貨_摘要(ByVal nnM1序號 As Integer, ByVal nn數量 As Decimal) As String
        ' Builds a text summary that follows the same branch as Fun_銷貨_Add_MS3. An assembly lists
        ' every component, stockable or not, after "配件:"; any other material gives name x
        ' quantity. The format shows up to eight decimals without trailing zeros, so 0.25 × 3
        ' prints "0.75" and 2 × 1.5 prints "3".
        Dim MsgStr As String = ""
        Try
            Dim mayb As M1商品材料
            If (From dr In M3材料組件 Where dr.M1序號P = nnM1序號 Select dr.M1序號P).Count > 0 Then
                mayb = (From r As M1商品材料 In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
                If mayb IsNot Nothing Then
                    MsgStr = "配件:"
                    For Each R3 As M3材料組件 In mayb.dbM3材料組件
                        MsgStr = MsgStr & "  " & R3.v商品材料.品名規格 & "x" & (R3.數量 * nn數量).ToString("#0.########")
                    Next
                End If
            Else
                mayb = (From r As M1商品材料 In M1商品材料 Where r.序號 = nnM1序號).SingleOrDefault()
                If mayb IsNot Nothing Then MsgStr = mayb.品名規格 & "x" & nn數量.ToString("#0.########")
            End If
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try
        Return MsgStr
    End Function

    ''' <summary>
    ''' Records the supplier's price for a material the first time a purchase pairs that supplier
    ''' with it. Later purchases leave the existing price untouched, and True means a row was
    ''' inserted.
    ''' </summary>
    Public Function Fun_材料_Add_M2廠商材料(ByVal MO As MO材料採購) As Boolean
        Dim mayb As M1商品材料
        Dim r As M2廠商材料
        Dim nn廠商代號 = VFunction.IsNull(MO.廠商代號, "")
        Dim nnM1序號 As Integer = MO.M1序號
        Dim OK = False
        mayb = (From r1 As M1商品材料 In M1商品材料 Where r1.序號 = nnM1序號).SingleOrDefault()
        ' A null supplier code is compared as an empty string, so purchases without a supplier all
        ' share one row per material. Nothing here catches exceptions, so database errors reach
        ' the caller.
        r = (From r1 As M2廠商材料 In M2廠商材料 Where r1.廠商代號 = nn廠商代號 AndAlso r1.M1序號 = nnM1序號).SingleOrDefault()
        If r Is Nothing Then
            r = New M2廠商材料
            r.廠商代號 = nn廠商代號
            r.M1序號 = nnM1序號
            r.單價 = MO.單價
            If mayb Is Nothing Then
                ' With no matching material, the name and code are stored as empty strings instead
                ' of null.
                r.品名規格 = "" : r.編號 = ""
            Else
                r.品名規格 = VFunction.IsNull(mayb.品名規格, "") : r.編號 = VFunction.IsNull(mayb.料號, "")
            End If
            M2廠商材料.InsertOnSubmit(r)
            SubmitChanges()
            OK = True
        End If
        Return OK
    End Function


    ''' <summary>
    ''' Refills the second-category combo with the distinct, sorted 分類2 values of the materials in
    ''' the chosen first category. A blank item is added first, and the previous text is restored if
    ''' it still exists. When the first category is empty or matches no rows, the combo is left as
    ''' it was.
    ''' </summary>
    Public Sub Take_材料_分類1找分類2(ByVal cbo分類1 As VicCombo, ByVal cbo分類2 As VicCombo)
        Dim nn分類 As String = cbo分類1.Text
        If String.IsNullOrEmpty(nn分類) Then Exit Sub
        Dim ss = (From r In M1商品材料 Where r.分類 = nn分類 Order By r.分類2 Select r.分類2 Distinct).ToArray()
        If ss.Count > 0 Then
            Dim cString As String = cbo分類2.Text
            With cbo分類2
                .Items.Clear()
                .Items.Add("")
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                .Items.AddRange(ss)
                If Not String.IsNullOrEmpty(cString) Then
                    .Text = cString
                End If
            End With
        End If

    End Sub

#Region "    平衡，增加多倉庫資料"


    ''' <summary>
    ''' Applies the same add or delete to the MS2安全存量 row of this material in every warehouse whose
    ''' 關閉 is null.
    ''' </summary>
    Public Sub Take_材料_平衡_安全存量_M1材料(ByVal nnM1序號 As Integer, ByVal ee異動 As E_DataAction)


        ' Warehouse serials are materialised with ToArray so the query runs once before the loop,
        ' which itself issues database calls.
        Dim ms1 = (From r In MS1倉庫 Where r.關閉 Is Nothing Select r.序號).ToArray
        Dim MS1序號 As Integer = 0

        If nnM1序號 > 0 Then
            For i As Integer = 0 To ms1.Count - 1
                MS1序號 = ms1(i)
                Take_材料_平衡_安全存量(nnM1序號, MS1序號, ee異動)
            Next
        End If

    End Sub

    Public Sub Take_材料_平衡_安全存量_MS1倉庫(ByVal nnMS1序號 As Integer, ByVal ee異動 As E_DataAction)
        ' Only materials that are neither assemblies nor discontinued get safety-stock rows.
        Dim ms1 = (From r In M1商品材料 Where Not r.組件 AndAlso Not r.停售 Select r.序號).ToArray
        Dim nnM1序號 As Integer = 0

        ' A warehouse serial of 0 means all open warehouses. In that branch ee異動 is ignored and
        ' each pair is deleted and then re-added, so existing rows are replaced by fresh ones.
        If nnMS1序號 = 0 Then
            Dim ms21 = (From r In MS1倉庫 Where r.關閉 Is Nothing Select r.序號).ToArray
            For s = 0 To ms21.Count - 1
                nnMS1序號 = ms21(s)
                For i As Integer = 0 To ms1.Count - 1
                    nnM1序號 = ms1(i)
                    Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, E_DataAction.刪除)
                    Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, E_DataAction.新增)
                Next
            Next
        Else
            For i As Integer = 0 To ms1.Count - 1
                nnM1序號 = ms1(i)
                Take_材料_平衡_安全存量(nnM1序號, nnMS1序號, ee異動)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Keeps at most one MS2安全存量 row per material and warehouse pair. Adding is skipped when the
    ''' row already exists, deleting is skipped when it is missing, and any other action does
    ''' nothing. SingleOrDefault throws if duplicates are already present.
    ''' </summary>
    Private Sub Take_材料_平衡_安全存量(ByVal nnM1序號 As Integer, ByVal nnMS1序號 As Integer, ByVal ee異動 As E_DataAction)
        Dim cc As MS2安全存量 = (From r In MS2安全存量 Where r.M1序號 = nnM1序號 AndAlso r.MS1序號 = nnMS1序號 Select r).SingleOrDefault

        If ee異動 = E_DataAction.新增 Then
            If cc Is Nothing Then
                cc = New MS2安全存量
                cc.M1序號 = nnM1序號
                cc.MS1序號 = nnMS1序號
                ' Each insert is submitted immediately, so the next pair's lookup sees it and the
                ' outer loops never queue a duplicate.
                MS2安全存量.InsertOnSubmit(cc) : SubmitChanges()
            End If
        End If
        If ee異動 = E_DataAction.刪除 Then
            If Not cc Is Nothing Then MS2安全存量.DeleteOnSubmit(cc) : SubmitChanges()
        End If
    End Sub

#End Region


End Class
