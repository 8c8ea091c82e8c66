' Binds a LINQ to SQL context to the "seltetra" database and exposes typed tables for reference
' data, plus one stored-procedure wrapper. It also has helpers that fill WinForms combo boxes,
' either from an enum type picked by an E0_系統列舉 selector or from 預設項目 rows filtered by field name.
' The thickness helpers convert between stored values and combo indexes, and change their mapping
' when Mai_軟體識別 is "I". Each combo filler loads its items first and then sets style, colour and
' selection, because an index can only be selected once the list holds that item.
Imports frm.A1.DC21
Imports Vic
Imports Vic.VFunction
Imports Vic.Func
Imports System.Xml.Serialization
Imports frm.A1.D10基本資料
Imports system.Data.Linq
Imports System.Data

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="seltetra")> _
Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' AttributeMappingSource reads the mapping attributes on the entity classes. Keeping it Shared
    ''' lets every instance built through the constructors without a mappingSource argument reuse
    ''' one mapping model.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

    ''' <summary>
    ''' Takes its connection string from the application settings, so pointing at another database
    ''' needs no code change.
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

    ''' <summary>
    ''' Here the mappingSource parameter hides the shared field, so the caller's mapping is used
    ''' instead of the attribute-based one.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Every table property works the same way: GetTable returns a queryable table that runs no SQL
    ''' until a query on it is enumerated.
    ''' </summary>
    Public ReadOnly Property 預設項目() As System.Data.Linq.Table(Of Global.frm.A1.DC21.預設項目)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.預設項目)()
        End Get
    End Property

    Public ReadOnly Property XL3貨幣匯率() As System.Data.Linq.Table(Of Global.frm.A1.DC21.XL3貨幣匯率)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.XL3貨幣匯率)()
        End Get
    End Property

    Public ReadOnly Property LSX01員工() As System.Data.Linq.Table(Of Global.frm.A1.DC21.LSX01員工)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.LSX01員工)()
        End Get
    End Property

    Public ReadOnly Property X03組別() As System.Data.Linq.Table(Of Global.frm.A1.DC21.X03組別)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.X03組別)()
        End Get
    End Property

    Public ReadOnly Property XL1客戶等級() As System.Data.Linq.Table(Of Global.frm.A1.DC21.XL1客戶等級)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.XL1客戶等級)()
        End Get
    End Property

    Public ReadOnly Property L11來紙規格() As System.Data.Linq.Table(Of Global.frm.A1.DC21.L11來紙規格)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.L11來紙規格)()
        End Get
    End Property

    Public ReadOnly Property L12付印規格() As System.Data.Linq.Table(Of Global.frm.A1.DC21.L12付印規格)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.L12付印規格)()
        End Get
    End Property

    Public ReadOnly Property L13成品規格() As System.Data.Linq.Table(Of Global.frm.A1.DC21.L13成品規格)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.L13成品規格)()
        End Get
    End Property

    Public ReadOnly Property T24會員價格() As System.Data.Linq.Table(Of Global.frm.A1.DC21.T24會員價格)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.T24會員價格)()
        End Get
    End Property

    Public ReadOnly Property X91公司資料() As System.Data.Linq.Table(Of Global.frm.A1.DC21.X91公司資料)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.X91公司資料)()
        End Get
    End Property

    Public ReadOnly Property SS送貨方式() As System.Data.Linq.Table(Of Global.frm.A1.DC21.SS送貨方式)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.SS送貨方式)()
        End Get
    End Property

    Public ReadOnly Property BXC成本級數() As System.Data.Linq.Table(Of Global.frm.A1.DC21.BXC成本級數)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.BXC成本級數)()
        End Get
    End Property

    Public ReadOnly Property B4A印刷牌價() As System.Data.Linq.Table(Of Global.frm.A1.DC21.B4A印刷牌價)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.B4A印刷牌價)()
        End Get
    End Property

    Public ReadOnly Property LSX21廠商() As System.Data.Linq.Table(Of Global.frm.A1.DC21.LSX21廠商)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.LSX21廠商)()
        End Get
    End Property

    Public ReadOnly Property LSX11客戶() As System.Data.Linq.Table(Of Global.frm.A1.DC21.LSX11客戶)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.LSX11客戶)()
        End Get
    End Property

    Public ReadOnly Property X12送貨地點() As System.Data.Linq.Table(Of Global.frm.A1.DC21.X12送貨地點)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.X12送貨地點)()
        End Get
    End Property

    Public ReadOnly Property M9分類管理() As System.Data.Linq.Table(Of Global.frm.A1.DC21.M9分類管理)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.M9分類管理)()
        End Get
    End Property

    Public ReadOnly Property XL2貨運公司() As System.Data.Linq.Table(Of Global.frm.A1.DC21.XL2貨運公司)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.XL2貨運公司)()
        End Get
    End Property

    Public ReadOnly Property LSX12送貨() As System.Data.Linq.Table(Of Global.frm.A1.DC21.LSX12送貨)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.LSX12送貨)()
        End Get
    End Property

    Public ReadOnly Property LSX21廠商H() As System.Data.Linq.Table(Of Global.frm.A1.DC21.LSX21廠商H)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.LSX21廠商H)()
        End Get
    End Property

    Public ReadOnly Property D09送貨方式() As System.Data.Linq.Table(Of Global.frm.A1.DC21.D09送貨方式)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC21.D09送貨方式)()
        End Get
    End Property

    ''' <summary>
    ''' Maps to the stored procedure dbo.vsp_Delete專用牌價. 代號 is sent as NVarChar(8), so the
    ''' attributes, not the VB signature, fix the database types.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.vsp_Delete專用牌價")> _
    Public Function vsp_Delete專用牌價(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(8)")> ByVal 代號 As String) As Integer
        ' ExecuteMethodCall reflects on this method's own MethodInfo to read its Function and
        ' Parameter attributes, so they must stay on this method. The procedure's integer return
        ' value comes back through ReturnValue.
        Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, System.Reflection.MethodInfo), 代號)
        Return CInt(result.ReturnValue)
    End Function

    ''' <summary>
    ''' Fills a standard ComboBox with the members of the enum chosen by item. A selector with no
    ''' matching Case adds nothing. nnDefaPoint must be a valid index into the resulting list, since
    ''' ComboBox rejects out-of-range indexes other than -1.
    ''' </summary>
    Sub Take_系統列舉_ComBox(ByVal cbo As ComboBox, ByVal item As E0_系統列舉, Optional ByVal nnDefaPoint As Integer = 0)
        Select Case item
            Case E0_系統列舉.E0幣別
                AddEnumToItem(cbo, GetType(E0_幣別))
            Case E0_系統列舉.E0營業稅別
                AddEnumToItem(cbo, GetType(E0_營業稅別))
            Case E0_系統列舉.E0發票方式
                AddEnumToItem(cbo, GetType(E0_發票方式))
            Case E0_系統列舉.E0印刷方式
                AddEnumToItem(cbo, GetType(E0_印刷方式))
            Case E0_系統列舉.E0發包方式
                AddEnumToItem(cbo, GetType(E0_發包方式))
            Case E0_系統列舉.E0結帳方式
                AddEnumToItem(cbo, GetType(E0_結帳方式))
            Case E0_系統列舉.E0學歷
                AddEnumToItem(cbo, GetType(E0_學歷))
            Case E0_系統列舉.E0紙張單位
                AddEnumToItem(cbo, GetType(E0_紙張單位))
            Case E0_系統列舉.E0尺寸單位
                ' The size-unit choice lists MathV.LengthUnitType rather than an E0_ enum from
                ' this project.
                AddEnumToItem(cbo, GetType(MathV.LengthUnitType))
            Case E0_系統列舉.E0紙箱尺寸單位
                AddEnumToItem(cbo, GetType(E0_紙箱尺寸單位))
            Case E0_系統列舉.E2折數依據
                AddEnumToItem(cbo, GetType(E2_折數依據))
            Case E0_系統列舉.E2計價公式
                AddEnumToItem(cbo, GetType(E2_計價公式))
            Case E0_系統列舉.E2面積價別
                AddEnumToItem(cbo, GetType(E2_面積價別))
            Case E0_系統列舉.E2紙張厚薄
                ' When Mai_軟體識別 is "I", thickness uses E2_東莞厚薄 instead of E2_紙張厚薄. The
                ' Take_厚薄Combox_* functions below convert between this list and stored values.
                If Mai_軟體識別 = "I" Then
                    AddEnumToItem(cbo, GetType(E2_東莞厚薄))
                Else
                    AddEnumToItem(cbo, GetType(E2_紙張厚薄))
                End If
            Case E0_系統列舉.E2紙張價別
                AddEnumToItem(cbo, GetType(E2_紙張價別))
            Case E0_系統列舉.E2單價依據
                AddEnumToItem(cbo, GetType(E2_單價依據))
            Case E0_系統列舉.E2裝訂紙類
                AddEnumToItem(cbo, GetType(E2_裝訂紙類))
            Case E0_系統列舉.E2製程大綱
                AddEnumToItem(cbo, GetType(E2_製程大綱))
            Case E0_系統列舉.EB報價種類
                AddEnumToItem(cbo, GetType(EB_報價種類))
            Case E0_系統列舉.EB收付方式
                AddEnumToItem(cbo, GetType(EB_收付方式))
            Case E0_系統列舉.EH合版價別
                AddEnumToItem(cbo, GetType(EH_合版價別))
            Case E0_系統列舉.EH計價控制
                AddEnumToItem(cbo, GetType(EH_計價控制))
            Case E0_系統列舉.EH訂單控制
                AddEnumToItem(cbo, GetType(EH_訂單控制))
            Case E0_系統列舉.EI訂單分帳
                AddEnumToItem(cbo, GetType(EI_訂單分帳))
            Case E0_系統列舉.EI結帳政策
                AddEnumToItem(cbo, GetType(EI_結帳政策))
            Case E0_系統列舉.EI配件型別
                AddEnumToItem(cbo, GetType(EI_配件型別))
            Case E0_系統列舉.EI中心幣別
                AddEnumToItem(cbo, GetType(EI_中心幣別))
            Case E0_系統列舉.EI付款政策
                AddEnumToItem(cbo, GetType(EI_付款政策))
        End Select
        ' DropDownList limits input to the loaded items. The pink background marks enum-backed
        ' combos, while table-backed ones below turn gold.
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
        cbo.BackColor = Color.Pink
        cbo.SelectedIndex = nnDefaPoint
    End Sub


    ''' <summary>
    ''' Overload for VicCombo with the same selector-to-enum mapping. A new selector value must be
    ''' added to both Select blocks, or the two control types will disagree.
    ''' </summary>
    Sub Take_系統列舉_ComBox(ByVal cbo As VicCombo, ByVal item As E0_系統列舉, Optional ByVal nnDefaPoint As Integer = 0)
        Select Case item
            Case E0_系統列舉.E0幣別
                AddEnumToItem(cbo, GetType(E0_幣別))
            Case E0_系統列舉.E0營業稅別
                AddEnumToItem(cbo, GetType(E0_營業稅別))
            Case E0_系統列舉.E0發票方式
                AddEnumToItem(cbo, GetType(E0_發票方式))
            Case E0_系統列舉.E0印刷方式
                AddEnumToItem(cbo, GetType(E0_印刷方式))
            Case E0_系統列舉.E0發包方式
                AddEnumToItem(cbo, GetType(E0_發包方式))
            Case E0_系統列舉.E0結帳方式
                AddEnumToItem(cbo, GetType(E0_結帳方式))
            Case E0_系統列舉.E0學歷
                AddEnumToItem(cbo, GetType(E0_學歷))
            Case E0_系統列舉.E0紙張單位
                AddEnumToItem(cbo, GetType(E0_紙張單位))
            Case E0_系統列舉.E0尺寸單位
                AddEnumToItem(cbo, GetType(MathV.LengthUnitType))
            Case E0_系統列舉.E0紙箱尺寸單位
                AddEnumToItem(cbo, GetType(E0_紙箱尺寸單位))
            Case E0_系統列舉.E2折數依據
                AddEnumToItem(cbo, GetType(E2_折數依據))
            Case E0_系統列舉.E2計價公式
                AddEnumToItem(cbo, GetType(E2_計價公式))
            Case E0_系統列舉.E2面積價別
                AddEnumToItem(cbo, GetType(E2_面積價別))
            Case E0_系統列舉.E2紙張厚薄
                If Mai_軟體識別 = "I" Then
                    AddEnumToItem(cbo, GetType(E2_東莞厚薄))
                Else
                    AddEnumToItem(cbo, GetType(E2_紙張厚薄))
                End If
            Case E0_系統列舉.E2紙張價別
                AddEnumToItem(cbo, GetType(E2_紙張價別))
            Case E0_系統列舉.E2單價依據
                AddEnumToItem(cbo, GetType(E2_單價依據))
            Case E0_系統列舉.E2裝訂紙類
                AddEnumToItem(cbo, GetType(E2_裝訂紙類))
            Case E0_系統列舉.E2製程大綱
                AddEnumToItem(cbo, GetType(E2_製程大綱))
            Case E0_系統列舉.EB報價種類
                AddEnumToItem(cbo, GetType(EB_報價種類))
            Case E0_系統列舉.EB收付方式
                AddEnumToItem(cbo, GetType(EB_收付方式))
            Case E0_系統列舉.EH合版價別
                AddEnumToItem(cbo, GetType(EH_合版價別))
            Case E0_系統列舉.EH計價控制
                AddEnumToItem(cbo, GetType(EH_計價控制))
            Case E0_系統列舉.EH訂單控制
                AddEnumToItem(cbo, GetType(EH_訂單控制))
            Case E0_系統列舉.EI訂單分帳
                AddEnumToItem(cbo, GetType(EI_訂單分帳))
            Case E0_系統列舉.EI結帳政策
                AddEnumToItem(cbo, GetType(EI_結帳政策))
            Case E0_系統列舉.EI配件型別
                AddEnumToItem(cbo, GetType(EI_配件型別))
            Case E0_系統列舉.EI中心幣別
                AddEnumToItem(cbo, GetType(EI_中心幣別))
            Case E0_系統列舉.EI付款政策
                AddEnumToItem(cbo, GetType(EI_付款政策))
        End Select
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
        ' VicCombo takes its colour through vvBackColor rather than BackColor.
        cbo.vvBackColor = Color.Pink
        cbo.SelectedIndex = nnDefaPoint
    End Sub

    ''' <summary>
    ''' Converts a stored thickness value to a combo index. Under "I", 薄 gives 1, 厚 gives 2, and
    ''' anything else, 普 included, gives 0. In other builds the stored value is used as the index
    ''' unchanged.
    ''' </summary>
    Function Take_厚薄Combox_From_Row(ByVal ee紙張厚薄 As Integer) As Integer
        If Mai_軟體識別 = "I" Then
            Select Case ee紙張厚薄
                Case E2_東莞厚薄.薄 : Return 1
                Case E2_東莞厚薄.厚 : Return 2
                Case Else : Return 0
            End Select
        Else
            Return ee紙張厚薄
        End If
    End Function
    ''' <summary>
    ''' Inverse of Take_厚薄Combox_From_Row. Under "I", index 1 gives 薄, 2 gives 厚, and every other
    ''' index gives 普. A stored value that From_Row does not recognise becomes index 0, then 普 on
    ''' the way back.
    ''' </summary>
    Function Take_厚薄Combox_To_Row(ByVal nnSeletedIndex As Integer) As Integer
        If Mai_軟體識別 = "I" Then
            Select Case nnSeletedIndex
                Case 1 : Return E2_東莞厚薄.薄
                Case 2 : Return E2_東莞厚薄.厚
                Case Else : Return E2_東莞厚薄.普
            End Select
        Else
            Return nnSeletedIndex
        End If
    End Function

    ''' <summary>
    ''' Returns a display name. Under "I" the input is switched on the integers 1 and 2, and any
    ''' other value gives 普's name. Otherwise the value is cast to E2_紙張厚薄; a number that is not a
    ''' defined member prints as its digits, as Enum.ToString does.
    ''' </summary>
    Function Take_厚薄Combox_ToString(ByVal ee紙張厚薄 As Integer) As String
        If Mai_軟體識別 = "I" Then
            Select Case ee紙張厚薄
                Case 1 : Return E2_東莞厚薄.薄.ToString
                Case 2 : Return E2_東莞厚薄.厚.ToString
                Case Else : Return E2_東莞厚薄.普.ToString
            End Select
        Else
            Return CType(ee紙張厚薄, E2_紙張厚薄).ToString
        End If
    End Function


    ''' <summary>
    ''' Loads the choices for one field from 預設項目, sorted by 順序, with a blank first entry. When
    ''' ss包含字串 is given, only rows whose 欄位資料 contains it are kept. The text already in the combo is
    ''' kept where mode allows.
    ''' </summary>
    Sub Take_預設項目_ComBox(ByVal cbo As ComboBox,
                             ByVal oo欄位名稱 As Object,
                             Optional ByVal mode As ComboBoxStyle = ComboBoxStyle.DropDown,
                             Optional ByVal ss包含字串 As String = "")
        Dim o項目資料 As DataTable
        ' The current text is saved before Items.Clear so it can be restored once the list is
        ' rebuilt.
        Dim m現有資料 = cbo.Text       '90630
        ' ToString lets callers pass either a string or an enum member; an enum member gives its
        ' name as the field name.
        Dim 查詢欄位名稱 = oo欄位名稱.ToString
        Dim s包含字串 = ss包含字串       '90626(1)
        ' An empty filter lists every row for the field. Both queries run against TOP_DC常駐, not
        ' against this instance.
        If s包含字串.Length = 0 Then
            Dim qry = From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = 查詢欄位名稱 Order By r.順序
            o項目資料 = qry.ToDataTable
        Else
            Dim qry = From r In TOP_DC常駐.預設項目 Where r.欄位名稱 = 查詢欄位名稱 AndAlso r.欄位資料.Contains(s包含字串) _
                  Order By r.順序
            o項目資料 = qry.ToDataTable
        End If

        With cbo
            .Items.Clear()
            ' The blank first entry lets index 0 mean "nothing chosen", and every fallback below
            ' selects it.
            .Items.Add("")                '----90803.2
            ' The mode is applied after Items.Clear and the blank item. DropDownList turns the
            ' combo into a closed list for the restore test below.
            .DropDownStyle = mode         '2015/07/23 90722.1 加入限定選擇項目
            .BackColor = Color.Gold       '2015/05/18 90517.1 上色算出顏色
            .MaxDropDownItems = 20        '2016/02/17 90217.1 增加展示筆數
            ' Reads the 欄位資料 column by name from the DataTable, so the query's projection must
            ' keep that column name.
            For Each dw As DataRow In o項目資料.Rows
                .Items.Add(dw.Item("欄位資料"))
            Next
            ' Restore order: empty text selects the blank entry; DropDown puts the old text back
            ' even if it is not in the list; DropDownList puts it back only when FindString finds
            ' an item beginning with it; otherwise the blank entry is selected.
            If String.IsNullOrEmpty(m現有資料) Then                   '----90803.4
                .SelectedIndex = 0
            ElseIf mode = ComboBoxStyle.DropDown Then                  '90803.4
                .Text = m現有資料                                    '90803.4
            ElseIf .FindString(m現有資料) > -1 Then                           '90803.4
                .Text = m現有資料                                    '90803.4
            Else
                .SelectedIndex = 0
            End If
        End With

    End Sub
End Class
