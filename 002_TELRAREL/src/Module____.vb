' Prices processing and printing for a product tier and supports an order-upload screen: it fills
' pricing controls, stores delivery addresses, builds upload file names, starts FTP uploads and
' moves files once uploaded. Sub_傳檔_加工費_金額 wraps Sub_傳檔_加工費_資料, which relies on the two extractors
' Sub_傳檔_擷取_規格 and Sub_傳檔_擷取_磅數 to read hierarchy values. Sub_傳檔_尾階Changed calls Fill價格 and then
' walks BindingSource價格, calling subp單價大約元, which wraps Sub_傳檔_印刷費_金額, for each row. Both
' tier-change methods read Current主階 and Current尾階 from the shared 合版DataTier. The pricing methods
' return positional Object arrays, so callers depend on their index layout.
Imports A1VB.Rep_A1VB
Imports OK.A22價目
Imports Vic.VFunction
Imports A1VB

''' <summary>
''' HideModuleName lets callers use these functions without putting the module name in front.
''' </summary>
<HideModuleName()>
Module Module合版更名

    ''' <summary>
    ''' 給出 計價數量,才算出金額
    ''' </summary>
    Public Function Sub_傳檔_加工費_資料(mDc價目 As OK.DC價目DataContext, _
                                       ByVal nn尾階序號 As Integer, _
                                       ByVal nn計價數量 As Integer, _
                                       ByVal ss對應名稱 As String, _
                                       ByVal nnPB序號 As Integer, _
                                       Is對應PB2 As Boolean) As Object()


        ' Positional result: 0 extra-charge text, 1 extra charge, 2 processing name, 3 unit price,
        ' 4 base price, 5 pricing base, 6 amount, 7 pricing quantity as passed in, 8 unit.
        ' Sub_傳檔_加工費_金額 reads slots 1 and 6.
        Dim mObj(8) As Object
        mObj(0) = "" : mObj(1) = 0 : mObj(2) = "" : mObj(3) = 0 : mObj(4) = 0 : mObj(5) = 0 : mObj(6) = 0 : mObj(7) = 0 : mObj(8) = ""

        ' Tier row for nn尾階序號. It is only passed to the spec and weight extractors, in the
        ' branches that match on those values. SingleOrDefault throws if more than one row
        ' matches.
        Dim mPPMD與PA2 As PA2尾階
        Dim m計價方式 As frm.A1.E3_計價方式

        Dim s附加說明 As String = ""
        Dim n附加金額 As Integer = 0
        ' Starts as the caller's name. The spec and weight branches add "_" plus the matched
        ' value, so "Coat" with spec "S1" is returned as "Coat_S1".
        Dim s加工名稱 As String = ss對應名稱
        Dim n單價金額 As Decimal = 0
        Dim n基本價 As Decimal = 0
        Dim m計價基數 As Integer = 0
        Dim m金額 As Integer = 0
        Dim n計價數量 As Integer = nn計價數量
        Dim m單位 As String = ""

        '1.先取得 PP序號,對應的 計價 PB3.計價方式 
        mPPMD與PA2 = (From r As OK.A22價目.PA2尾階 In mDc價目.PA2尾階
                      Where r.PP序號 = nn尾階序號 _
                      Select r).SingleOrDefault

        ' Detail row that supplies the unit. When it is missing, nothing is priced and the
        ' defaults are returned with the name unchanged.
        Dim mPPMD = (From r In mDc價目.VPP明細
                     Where r.PP序號 = nn尾階序號).SingleOrDefault


        '將每種可能的計價方式,加入
        m計價方式 = frm.A1.E3_計價方式.X0_常數1位
        ' Decimal, so quantity divided by base keeps its fraction. The product with the unit price
        ' is then stored in the Integer m金額, and VB rounds on that conversion: 2.5 units at price
        ' 3 gives 7.5, stored as 8.
        Dim n計數數量 As Decimal = 0 '該計價的 數量

        If mPPMD IsNot Nothing Then

            ' The unit is returned even when no price applies, for example when Is對應PB2 is False.
            m單位 = mPPMD.單位.Trim


            ' When the caller does not ask for a PB2 mapping, only the name and the unit are
            ' filled in and every amount stays 0.
            If Is對應PB2 Then
                ' The PB2項目 row chosen by nnPB序號 holds the price fields for constant and flat
                ' pricing, and its PB1加工 decides which branch below runs.
                Dim mGr2 = (From r In mDc價目.PB2項目 Where r.序號 = nnPB序號).SingleOrDefault
                If mGr2 IsNot Nothing Then
                    ' A pricing method that no Case below handles leaves all amounts at 0.
                    m計價方式 = mGr2.PB1加工.計價方式

                    Dim m計價 As PB3計價
                    Select Case m計價方式
                        ' Constant pricing reads the PB2 item directly. For quantity 30, base 50,
                        ' price 40 and base price 60: 30/50 = 0.6 is raised to 1, giving amount
                        ' 40, which the base-price floor lifts to 60.
                        Case frm.A1.E3_計價方式.X0_常數1位
                            With mGr2
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                n單價金額 = .單價
                                n基本價 = .基本價
                                ' A zero pricing base is treated as 1, so the division on the next
                                ' line stays finite.
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                ' Charges at least one full pricing unit, however small the
                                ' quantity.
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Flat pricing: the amount is the item's unit price whatever the quantity,
                        ' with no base price and a base of 1.
                        Case frm.A1.E3_計價方式.X6_才數
                            With mGr2
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                n單價金額 = .單價
                                n基本價 = 0
                                m計價基數 = 1
                                m金額 = .單價
                            End With
                        ' Quantity tiers: takes the PB3 row with the largest 數量o that does not
                        ' exceed the quantity. With tiers 1, 100 and 500, a quantity of 250 uses
                        ' the 100 row.
                        Case frm.A1.E3_計價方式.X2_單樣 '只比 數量
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.數量o <= nn計價數量
                                     Order By r.數量o Descending).ToList.FirstOrDefault
                            ' A quantity below every tier finds no row, so the amounts stay 0 and
                            ' the name is left unchanged.
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Exact match on the spec text taken from the tier hierarchy. The matched
                        ' spec is also added to the returned name.
                        Case frm.A1.E3_計價方式.X1_規格
                            Dim s規格 As String = Sub_傳檔_擷取_規格(mPPMD與PA2)
                            ' When the hierarchy holds no spec, the lookup is skipped and the
                            ' result is 0.
                            If String.IsNullOrEmpty(s規格) Then Exit Select
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.規格 = s規格).FirstOrDefault
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                s加工名稱 &= "_" & s規格
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Exact match on the weight text from Sub_傳檔_擷取_磅數, which is added to the
                        ' name.
                        Case frm.A1.E3_計價方式.X3_磅數
                            Dim s磅數 As String = Sub_傳檔_擷取_磅數(mPPMD與PA2)
                            If String.IsNullOrEmpty(s磅數) Then Exit Select
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.磅數 = s磅數).FirstOrDefault
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                s加工名稱 &= "_" & s磅數
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Both spec and weight must be present and both must match the same PB3
                        ' row. The name gets "_spec_weight".
                        Case frm.A1.E3_計價方式.X4_規格磅數
                            Dim s規格 As String = Sub_傳檔_擷取_規格(mPPMD與PA2)
                            Dim s磅數 As String = Sub_傳檔_擷取_磅數(mPPMD與PA2)
                            If String.IsNullOrEmpty(s規格) OrElse String.IsNullOrEmpty(s磅數) Then Exit Select
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.規格 = s規格 _
                                        AndAlso r.磅數 = s磅數).FirstOrDefault
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                s加工名稱 &= "_" & s規格 & "_" & s磅數
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Spec match combined with the quantity-tier rule: among rows with this
                        ' spec, the one with the largest 數量o not above the quantity.
                        Case frm.A1.E3_計價方式.X5_規格數量
                            Dim s規格 As String = Sub_傳檔_擷取_規格(mPPMD與PA2)
                            If String.IsNullOrEmpty(s規格) Then Exit Select
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.規格 = s規格 _
                                        AndAlso r.數量o <= nn計價數量
                                     Order By r.數量o Descending).ToList.FirstOrDefault
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                s加工名稱 &= "_" & s規格
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                        ' Matches on the weight from Sub_傳檔_擷取_磅數 together with the quantity-tier
                        ' rule, and adds the weight to the name.
                        Case frm.A1.E3_計價方式.X7_規格才數
                            Dim s磅數 As String = Sub_傳檔_擷取_磅數(mPPMD與PA2)
                            If String.IsNullOrEmpty(s磅數) Then Exit Select
                            m計價 = (From r In mDc價目.PB3計價
                                     Where r.PB2序號 = nnPB序號 _
                                        AndAlso r.磅數 = s磅數 _
                                        AndAlso r.數量o <= nn計價數量
                                     Order By r.數量o Descending).ToList.FirstOrDefault
                            If m計價 Is Nothing Then Exit Select
                            With m計價
                                s附加說明 = IsNull(.附加名稱, "")
                                n附加金額 = .附加費用
                                s加工名稱 &= "_" & s磅數
                                n單價金額 = .單價
                                n基本價 = .基本價
                                m計價基數 = IIf(.計價基數 = 0, 1, .計價基數)
                                n計數數量 = nn計價數量 / m計價基數
                                n計數數量 = IIf(n計數數量 < 1, 1, n計數數量)
                                m金額 = n計數數量 * .單價
                                If m金額 < n基本價 Then
                                    m金額 = n基本價
                                End If
                            End With
                    End Select
                End If
            End If
        End If


        ' Slots are filled in the fixed order given at the array declaration. Slot 7 is the
        ' caller's quantity, not the divided count.
        mObj(0) = s附加說明
        mObj(1) = n附加金額
        mObj(2) = s加工名稱
        mObj(3) = n單價金額
        mObj(4) = n基本價
        mObj(5) = m計價基數
        mObj(6) = m金額
        mObj(7) = n計價數量
        mObj(8) = m單位
        Return mObj

    End Function


    ''' <summary>
    ''' Checks the tier's PP階層, then its v上一階, then that one's v上一階, and returns the 項目 of the first
    ''' level whose 資料型態 is X1_規格. Returns "" when none of the three levels qualifies.
    ''' </summary>
    Public Function Sub_傳檔_擷取_規格(ByVal ooPA2 As PA2尾階) As String
        Sub_傳檔_擷取_規格 = ""
        If ooPA2.PP階層.資料型態 = frm.A1.E3_資料型態.X1_規格 Then
            Sub_傳檔_擷取_規格 = ooPA2.PP階層.項目
        ElseIf ooPA2.PP階層.v上一階.資料型態 = frm.A1.E3_資料型態.X1_規格 Then
            Sub_傳檔_擷取_規格 = ooPA2.PP階層.v上一階.項目
        ElseIf ooPA2.PP階層.v上一階.v上一階.資料型態 = frm.A1.E3_資料型態.X1_規格 Then
            Sub_傳檔_擷取_規格 = ooPA2.PP階層.v上一階.v上一階.項目
        End If
        ' Keeps the second "_" segment: "P_Q" gives "Q", and "P_Q_R" also gives "Q". The weight
        ' extractor keeps the first segment, so one combined item "P_Q" yields weight P and spec
        ' Q.
        If Sub_傳檔_擷取_規格.Contains("_") Then
            Sub_傳檔_擷取_規格 = Sub_傳檔_擷取_規格.Split("_"c)(1)
        End If
    End Function
    ''' <summary>
    ''' Walks the same three hierarchy levels as the spec extractor, but looks for the X2_磅數 data
    ''' type.
    ''' </summary>
    Public Function Sub_傳檔_擷取_磅數(ByVal ooPA2 As PA2尾階) As String
        Sub_傳檔_擷取_磅數 = ""
        If ooPA2.PP階層.資料型態 = frm.A1.E3_資料型態.X2_磅數 Then
            Sub_傳檔_擷取_磅數 = ooPA2.PP階層.項目
        ElseIf ooPA2.PP階層.v上一階.資料型態 = frm.A1.E3_資料型態.X2_磅數 Then
            Sub_傳檔_擷取_磅數 = ooPA2.PP階層.v上一階.項目
        ElseIf ooPA2.PP階層.v上一階.v上一階.資料型態 = frm.A1.E3_資料型態.X2_磅數 Then
            Sub_傳檔_擷取_磅數 = ooPA2.PP階層.v上一階.v上一階.項目
        End If
        ' Keeps the part before the first "_": "P_Q" gives "P".
        If Sub_傳檔_擷取_磅數.Contains("_") Then
            Sub_傳檔_擷取_磅數 = Sub_傳檔_擷取_磅數.Split("_"c)(0)
        End If
    End Function


    ''' <summary>
    ''' Returns the computed amount (slot 6) plus the extra charge (slot 1). An amount of 60 with an
    ''' extra charge of 15 returns 75, and 0 when nothing could be priced.
    ''' </summary>
    Public Function Sub_傳檔_加工費_金額(ByVal mDc價目 As OK.DC價目DataContext, _
                                       ByVal nn尾階序號 As Integer, _
                                       ByVal nn計價數量 As Integer, _
                                       ByVal ss對應名稱 As String, _
                                       ByVal nnPB序號 As Integer, _
                                       Is對應PB2 As Boolean) As Integer

        Dim mObj() As Object
        Dim m金額 As Integer = 0

        mObj = Sub_傳檔_加工費_資料(mDc價目, nn尾階序號, nn計價數量, ss對應名稱, nnPB序號, Is對應PB2)
        Dim n附加費 As Integer = mObj(1)
        Dim n計價金額 As Integer = mObj(6)

        m金額 = n計價金額 + n附加費

        Return m金額
    End Function

    ''' <summary>
    ''' 由計價金額 大約.元 : 只看總額,只抓到整數
    ''' </summary>
    Public Function Sub_傳檔_印刷費_金額(ByVal mDs合版 As 合版DataTier, _
                                       mDc訂單 As OK.DC訂單DataContext, _
                                       ByVal ee價格區分 As frm.A1.E3_價格區分, _
                                       ByVal ss客戶代號 As String, _
                                       ByVal nn價格序號 As Integer, _
                                       ByVal nn尾階序號 As Integer, _
                                       ByVal nn數量 As Integer, _
                                       ByVal nn種數 As Integer, _
                                       ByVal nn模數 As Integer, _
                                       ByVal VicSize尺寸 As Vic.VicSize) As Object()


        ' Positional result: 0 pricing amount, 1 total, 2 size text, 3 才 count. Slots 0 and 1 can
        ' differ; the comment at the end of the function gives examples.
        Dim mObj(3) As Object
        mObj(0) = 0 : mObj(1) = 0 : mObj(2) = "" : mObj(3) = 0

        '計價總額
        Dim 計價金額 As Decimal = 0
        ' Integer, so each Decimal product assigned to it is rounded on conversion.
        Dim 計價元 As Integer = 0
        Dim m報價方式 As frm.A1.E3_價格表
        Dim s尺寸 As String = ""
        Dim n計價才 As Integer = 0

        '只做 - PP -  才數計價,不含加工計價
        If VicSize尺寸.Enabled AndAlso VicSize尺寸.Visible Then
            s尺寸 = VicSize尺寸.Text
            n計價才 = OK.EFunction.v才數(VicSize尺寸, Vic.E0_進位取捨.X1_四捨五入)
        End If

        ' Zero counts are treated as 1 so the multiplications below do not wipe out the total. The
        ' parameters are ByVal, so the caller's values are not changed.
        nn種數 = IIf(nn種數 = 0, 1, nn種數)
        nn模數 = IIf(nn模數 = 0, 1, nn模數)

        ' Customer discount factor for this customer and tier. It is applied only in the branches
        ' that read tier rows or area prices directly, not to the value that Get價格 returns.
        Dim n客戶折扣 As Decimal = mDs合版.Get客戶折扣(ss客戶代號, nn尾階序號)

        ' SingleOrDefault throws on duplicate rows, and the fields below are read from the row
        ' found.
        Dim mPPMD = (From r In mDc訂單.VPP合版明細
                     Where r.PP序號 = nn尾階序號).SingleOrDefault

        '----------------------------------------------------------------------------------------------
        m報價方式 = mPPMD.價格表
        ' Digit count and rounding mode from the detail row. RoundTo uses them after the discount
        ' is applied.
        Dim HH_截取位數 As Vic.E0_截取位數 = mPPMD.價格位數
        Dim HH_進位取捨 As Vic.E0_進位取捨 = mPPMD.價格取捨
        ' Free-quantity flag from the detail row, passed through to Get價格 and Get面積價格.
        Dim IsPP_任意數量 As Boolean = mPPMD.任意數量
        Dim m單位 As String = mPPMD.單位.Trim
        ' A missing 基本才 counts as 0. It is only used for the "字" unit in the 才 branch.
        Dim BB_基本才 As Integer = IsNull(mPPMD.基本才, 0)


        Select Case m報價方式

            ' Unit pricing. For quantity-based pricing the tier rows are scanned from last to
            ' first and the first row whose 數量 is not above nn數量 is used. Example: price 2.00 at
            ' discount 0.9 gives 1.80; times 模數 2 gives 3.6, stored as 4; the base price 5 lifts
            ' it to 5; times 3 種數 gives 15. Any other price split takes Get價格's price, rounds it
            ' and multiplies it by 種數 and 模數.
            Case frm.A1.E3_價格表.XA_單價
                If ee價格區分 = frm.A1.E3_價格區分.X3_數量 Then
                    Dim mgr = mDs合版.Get價格表(nn尾階序號, nn價格序號, ee價格區分)
                    If mgr IsNot Nothing AndAlso mgr.Count > 0 Then
                        For ii = mgr.Count - 1 To 0 Step -1
                            With mgr(ii)
                                If nn數量 >= .數量 Then
                                    '足足有大於單位的 數量
                                    If .價格 Is Nothing Then
                                        ' A matching tier with no price ends the scan at 0, and
                                        ' smaller tiers are not tried.
                                        Exit For
                                    Else
                                        計價金額 = (.價格 * n客戶折扣)
                                        計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                                        計價元 = 計價金額 * nn模數
                                        If .基本價 IsNot Nothing Then
                                            If 計價元 < .基本價 Then
                                                計價元 = .基本價
                                            End If
                                        End If
                                        計價元 = 計價元 * nn種數
                                        計價金額 = 計價元
                                        ' Only the first matching tier counts.
                                        Exit For
                                    End If
                                End If
                            End With
                        Next
                    End If
                Else
                    計價金額 = mDs合版.Get價格(nn尾階序號, nn價格序號, ee價格區分, nn數量, IsPP_任意數量, m報價方式)
                    計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                    計價元 = 計價金額 * nn種數 * nn模數
                End If
            ' Per-piece pricing: same as unit pricing, except the quantity is multiplied in before
            ' the base-price floor. Example: price 0.5, discount 1, 模數 1, quantity 200 gives 100;
            ' base price 120 lifts it to 120; times 2 種數 gives 240.
            Case frm.A1.E3_價格表.XB_隻價
                If ee價格區分 = frm.A1.E3_價格區分.X3_數量 Then
                    Dim mgr = mDs合版.Get價格表(nn尾階序號, nn價格序號, ee價格區分)
                    If mgr IsNot Nothing AndAlso mgr.Count > 0 Then
                        For ii = mgr.Count - 1 To 0 Step -1
                            With mgr(ii)
                                If nn數量 >= .數量 Then
                                    '足足有大於單位的 數量
                                    If .價格 Is Nothing Then
                                        Exit For
                                    Else
                                        計價金額 = (.價格 * n客戶折扣)
                                        計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                                        計價元 = 計價金額 * nn模數 * nn數量
                                        If .基本價 IsNot Nothing Then
                                            If 計價元 < .基本價 Then
                                                計價元 = .基本價
                                            End If
                                        End If
                                        計價元 = 計價元 * nn種數
                                        計價金額 = 計價元
                                        Exit For
                                    End If
                                End If
                            End With
                        Next
                    End If
                Else
                    計價金額 = mDs合版.Get價格(nn尾階序號, nn價格序號, ee價格區分, nn數量, IsPP_任意數量, m報價方式)
                    計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                    計價元 = 計價金額 * nn種數 * nn模數
                End If
            ' Area pricing: square metres times 10000 gives square centimetres, cut to an Integer.
            ' Example: 0.3 m² is 3000 cm²; at 0.02 that is 60; 基本價 80 lifts it to 80; times 2 種數
            ' and 1 模數 gives 160; 總基本價 200 lifts the total to 200. Slot 0 keeps the per-piece 80.
            Case frm.A1.E3_價格表.XC_面積
                Dim 總平方公分 As Integer = VicSize尺寸.vArea平方米 * 10000
                Dim mgr = mDs合版.Get面積價格(nn尾階序號, nn價格序號, nn數量, IsPP_任意數量)
                ' Without a unit price for this quantity, both amounts stay 0.
                If mgr.單價 IsNot Nothing Then
                    計價金額 = (總平方公分 * mgr.單價 * n客戶折扣)
                    計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                    If mgr.基本價 IsNot Nothing Then
                        If 計價金額 < mgr.基本價 Then
                            計價金額 = mgr.基本價
                        End If
                    End If
                    計價元 = 計價金額 * nn種數 * nn模數
                    If mgr.總基本價 IsNot Nothing Then
                        If 計價元 < mgr.總基本價 Then
                            計價元 = mgr.總基本價
                        End If
                    End If
                End If

            ' 才 pricing looks the price up by the computed 才 count instead of the order quantity.
            Case frm.A1.E3_價格表.XD_才數
                Dim mgr = mDs合版.Get面積價格(nn尾階序號, nn價格序號, n計價才, IsPP_任意數量)
                If mgr.單價 IsNot Nothing Then
                    ' The "字" unit bills max(quantity, 基本才) pieces and multiplies by 種數 only, with
                    ' no 模數 and no base-price floors. Example: 2 才 at price 10 is 20; quantity 3
                    ' with 基本才 5 bills 5 pieces, giving 100; times 2 種數 gives 200.
                    If m單位 = "字" Then
                        Dim m計價數 As Integer = Math.Max(nn數量, BB_基本才)
                        計價金額 = (n計價才 * mgr.單價 * n客戶折扣)
                        計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                        計價元 = 計價金額 * m計價數
                        計價元 = 計價元 * nn種數 '印幾種設計檔案
                        計價金額 = 計價元 '取消計價的件數
                    Else
                        計價金額 = (n計價才 * mgr.單價 * n客戶折扣)
                        計價金額 = RoundTo(計價金額, HH_截取位數, HH_進位取捨)
                        ' Other units follow the area rule: the per-piece floor, then times 種數 and
                        ' 模數, then the total floor. Slot 0 is set to the total.
                        If mgr.基本價 IsNot Nothing Then
                            If 計價金額 < mgr.基本價 Then
                                計價金額 = mgr.基本價
                            End If
                        End If
                        計價元 = 計價金額 * nn種數 * nn模數
                        If mgr.總基本價 IsNot Nothing Then
                            If 計價元 < mgr.總基本價 Then
                                計價元 = mgr.總基本價
                            End If
                        End If
                        計價金額 = 計價元 '取消計價的件數
                    End If
                End If
            ' Formula pricing computes nothing here, so both amounts are returned as 0.
            Case frm.A1.E3_價格表.XE_公式_價比 : '沒有才,....適用於 計算尺寸型

        End Select

        ' In the Get價格 paths slot 0 holds the rounded price and slot 1 the total, and in the area
        ' path slot 0 holds the floored per-piece amount.
        mObj(0) = 計價金額
        mObj(1) = 計價元
        mObj(2) = s尺寸
        mObj(3) = n計價才

        Return mObj

    End Function

    ''' <summary>
    ''' Joins a base path, a file name and an extension, adding a "/" after the base and a "."
    ''' before the extension when they are missing: "pub", "a", "jpg" gives "pub/a.jpg". Any empty
    ''' input gives "".
    ''' </summary>
    Public Function Sub_傳檔_公版圖完整檔名(ss公版URL As String, _
                                            ss檔名 As String, _
                                            ss附檔名 As String) As String
        Sub_傳檔_公版圖完整檔名 = ""
        If String.IsNullOrEmpty(ss公版URL) Then Return ""
        If String.IsNullOrEmpty(ss檔名) Then Return ""
        If String.IsNullOrEmpty(ss附檔名) Then Return ""

        If Right(ss公版URL, 1) <> "/" Then
            ss公版URL = ss公版URL & "/"
        End If

        If Left(ss附檔名, 1) <> "." Then
            ss附檔名 = "." & ss附檔名
        End If

        Sub_傳檔_公版圖完整檔名 = ss公版URL & ss檔名 & ss附檔名 '不含圖本公版
    End Function

    ''' <summary>
    ''' Resets the controls for the current master tier. Without one, both radio buttons are hidden,
    ''' the quantity list is cleared and the size box is disabled. Returns the master tier, or
    ''' Nothing.
    ''' </summary>
    Public Function Sub_傳檔_主階Changed(ByVal mDs合版 As 合版DataTier, _
                                   ByVal vvRdio1單面 As RadioButton, _
                                  ByVal vvRdio2雙面 As RadioButton, _
                                  ByVal vvListBox數量 As ListBox, _
                                   ByVal VicSize尺寸 As Vic.VicSize _
                                 ) As OK.A22價目.PA1主階


        Dim mPA1 = mDs合版.Current主階
        If mPA1 Is Nothing Then
            vvRdio1單面.Visible = False
            vvRdio2雙面.Visible = False
            vvListBox數量.Items.Clear()
            VicSize尺寸.Enabled = False : VicSize尺寸.Text = ""
        Else
            ' Size input only makes sense for 才 and area price tables.
            VicSize尺寸.Enabled = (mPA1.價格表 = frm.A1.E3_價格表.XD_才數 OrElse mPA1.價格表 = frm.A1.E3_價格表.XC_面積)
            ' The price split decides which face options appear. Single-and-double shows both and
            ' checks single. Quantity-based hides both and leaves their checked state as it was.
            Select Case mPA1.價格區分
                Case frm.A1.E3_價格區分.X0_單面
                    vvRdio1單面.Visible = True : vvRdio1單面.Checked = True
                    vvRdio2雙面.Visible = False
                Case frm.A1.E3_價格區分.X1_雙面
                    vvRdio2雙面.Visible = True : vvRdio2雙面.Checked = True
                    vvRdio1單面.Visible = False
                Case frm.A1.E3_價格區分.X2_單雙面
                    vvRdio1單面.Visible = True : vvRdio1單面.Checked = True
                    vvRdio2雙面.Visible = True
                Case frm.A1.E3_價格區分.X3_數量
                    vvRdio1單面.Visible = False
                    vvRdio2雙面.Visible = False
            End Select
        End If

        Return mPA1
    End Function

    ''' <summary>
    ''' Reloads prices for the current tail tier and rebuilds the quantity list. Fill價格 must run
    ''' before BindingSource價格 is read below, or the list would show the previous tier's rows.
    ''' </summary>
    Public Function Sub_傳檔_尾階Changed(ByVal mDs合版 As 合版DataTier, _
                                  ByVal vvRdio1單面 As RadioButton, _
                                 ByVal vvRdio2雙面 As RadioButton, _
                                 ByVal vvListBox數量 As ListBox, _
                                  ByVal VicSize尺寸 As Vic.VicSize, _
                                 ByVal vvLabel訊息說明 As Label, _
                                 ByVal vvKeyPanel數量 As Panel, _
    ByVal vvKeyLabel數量單位 As Label _
                                ) As OK.A22價目.PA2尾階

        Dim mPA1 = mDs合版.Current主階
        Dim mPA2 = mDs合版.Current尾階

        ' A missing master or tail tier hides and clears everything, including the free-quantity
        ' panel.
        If mPA1 Is Nothing OrElse mPA2 Is Nothing Then
            vvRdio1單面.Visible = False
            vvRdio2雙面.Visible = False
            vvListBox數量.Items.Clear()
            VicSize尺寸.Visible = False : VicSize尺寸.Text = ""
            vvLabel訊息說明.Text = ""
            vvKeyPanel數量.Visible = False
        Else
            ' Shows the master and tail descriptions joined by Data_文字折行串接.
            vvLabel訊息說明.Text = Data_文字折行串接(mPA1.說明, mPA2.說明)
            ' The free-quantity entry panel is shown exactly when the master tier allows any
            ' quantity.
            vvKeyPanel數量.Visible = mPA1.任意數量
            '主階說明改變時,要重新 FILL價格
            Select Case mPA2.計價參考
                ' Own pricing loads prices by this tier's PP序號. Both reference modes load them by
                ' 參考序號, and any other value keeps the rows already loaded.
                Case frm.A1.E3_計價參考.X0_本身
                    mDs合版.Fill價格(mPA2.PP序號)
                Case frm.A1.E3_計價參考.X1_Refer1
                    mDs合版.Fill價格(mPA2.參考序號)
                Case frm.A1.E3_計價參考.X2_Refer2
                    mDs合版.Fill價格(mPA2.參考序號)
            End Select

            '-----------------------------------------------------------------------------------
            With vvListBox數量
                .Items.Clear()
                ' With free quantity only the unit label is set, and the list stays empty.
                If mPA1.任意數量 Then
                    vvKeyLabel數量單位.Text = mPA1.單位.Trim
                Else
                    ' One data context serves the estimate for every price row and is disposed
                    ' when the loop ends.
                    Using mDc訂單 As New OK.DC訂單DataContext(ConnString)

                        Dim n數量 As Integer = 0
                        Dim s單價數量 As String = ""
                        For ii = 0 To mDs合版.BindingSource價格.Count - 1
                            ' Quantity column of each loaded price row, with 0 as the default. A
                            ' quantity of 0 gets an empty estimate.
                            n數量 = Tak1_欄位值(mDs合版.BindingSource價格, ii, PA3欄位.數量.ToString, 0)
                            ' The estimate uses 1 種數 and 1 模數 and the customer and price set held
                            ' in T_Module, so it shows the price of a single design and mold.
                            s單價數量 = subp單價大約元(mDs合版, mDc訂單, _
                                mPA1.價格區分, _
                             T_Module.T_客戶代號, _
                             T_Module.T_價格序號, _
                             mPA2.PP序號, _
                             n數量, _
                             1, _
                             1, _
                             VicSize尺寸)

                            ' Item text is the quantity padded to 7 characters, then the unit,
                            ' then the estimate: 500, unit "U" and " 單價約 0.12" give "    500U 單價約
                            ' 0.12".
                            .Items.Add(n數量.ToString.PadLeft(7) & mPA1.單位.Trim & s單價數量)
                        Next
                    End Using
                    ' Selects the first quantity when there is one, otherwise clears the
                    ' selection.
                    If .Items.Count > 0 Then
                        .SelectedIndex = 0
                    Else
                        .SelectedIndex = -1
                    End If
                End If
            End With
        End If

        Return mPA2

    End Function

    ''' <summary>
    ''' Builds the short price hint shown after each quantity. A quantity of 0 or less returns "",
    ''' which also keeps the per-unit division below from dividing by zero.
    ''' </summary>
    Private Function subp單價大約元(ByVal mDs合版 As 合版DataTier, _
                                       mDc訂單 As OK.DC訂單DataContext, _
                                       ByVal ee價格區分 As frm.A1.E3_價格區分, _
                                       ByVal ss客戶代號 As String, _
                                       ByVal nn價格序號 As Integer, _
                                       ByVal nn尾階序號 As Integer, _
                                       ByVal nn數量 As Integer, _
                                       ByVal nn種數 As Integer, _
                                       ByVal nn模數 As Integer, _
                                       ByVal VicSize尺寸 As Vic.VicSize) As String

        subp單價大約元 = ""
        If nn數量 <= 0 Then Return ""

        Dim mObj() As Object
        ' The format follows the master tier's price table, while the amount comes from the tail
        ' tier's detail row.
        Dim m報價方式 As frm.A1.E3_價格表 = mDs合版.Current主階.價格表

        ' The call passes T_客戶代號 and T_價格序號 instead of the ss客戶代號 and nn價格序號 parameters. Only slot
        ' 0 of the result is used.
        mObj = Sub_傳檔_印刷費_金額(mDs合版, mDc訂單, _
                                       ee價格區分, _
                                     T_客戶代號, _
                                    T_價格序號, _
                                    nn尾階序號, _
                                    nn數量, _
                                    nn種數, _
                                    nn模數, _
                                    VicSize尺寸)

        '尺寸, "大約.元"
        Dim 計價金額, tMP As Decimal
        計價金額 = mObj(0)

        ' Price table types without a Case here return "".
        tMP = 計價金額 : Dim s大約元 = ""
        Select Case m報價方式

            ' Unit pricing shows amount divided by quantity to two places with fixed decimals: 60
            ' over 500 shows "0.12". T_是否_開啟簡体字 picks the simplified or traditional label.
            Case frm.A1.E3_價格表.XA_單價

                s大約元 = IIf(T_是否_開啟簡体字, " 单价约 {0}", " 單價約 {0}")
                tMP = RoundTo(計價金額 / nn數量, Vic.E0_截取位數.Z3_小數點2, Vic.E0_進位取捨.X1_四捨五入)
                s大約元 = String.Format(s大約元, tMP.ToString("#0.00"))

            ' Same division, but "#0.##" drops trailing zeros, so 0.10 shows as "0.1".
            Case frm.A1.E3_價格表.XB_隻價

                s大約元 = IIf(T_是否_開啟簡体字, " 单价 {0}", " 單價 {0}")
                tMP = RoundTo(計價金額 / nn數量, Vic.E0_截取位數.Z3_小數點2, Vic.E0_進位取捨.X1_四捨五入)
                s大約元 = String.Format(s大約元, tMP.ToString("#0.##"))

            ' For 才 pricing the hint shows slot 0 itself, which in that path is the total for the
            ' quantity.
            Case frm.A1.E3_價格表.XD_才數
                s大約元 = IIf(T_是否_開啟簡体字, " 才价 {0}", " 才價 {0}")
                tMP = 計價金額 : tMP = RoundTo(tMP, Vic.E0_截取位數.Z3_小數點2, Vic.E0_進位取捨.X1_四捨五入)
                s大約元 = String.Format(s大約元, tMP.ToString("#0.##"))

            ' For area pricing slot 0 is the per-piece amount after its floor, before 種數 and 模數.
            Case frm.A1.E3_價格表.XC_面積
                s大約元 = IIf(T_是否_開啟簡体字, " cm2价 {0}", " cm2價 {0}")
                tMP = 計價金額 : tMP = RoundTo(tMP, Vic.E0_截取位數.Z3_小數點2, Vic.E0_進位取捨.X1_四捨五入)
                s大約元 = String.Format(s大約元, tMP.ToString("#0.##"))
        End Select

        Return s大約元
    End Function

    ''' <summary>
    ''' Returns -1 when no delivery method is chosen or when an exception is logged. Returns 0 when
    ''' every field is blank, the method is not found, or it is neither the specified nor the
    ''' customer-pickup kind. Otherwise it returns the 序 of a matching or newly inserted address.
    ''' </summary>
    Public Function Sub_傳檔_寫入收貨地址(ByVal m_客戶代號 As String, _
                                        ByVal VicCombo送貨方式 As Vic.VicCombo, _
                                        ByVal VicText收件人 As Vic.VicText, _
                                        ByVal VicText連絡電話 As Vic.VicText, _
                                        ByVal VicText郵遞區號 As Vic.VicText, _
                                        ByVal VicText縣市鄉鎮 As Vic.VicText, _
                                        ByVal VicText送貨地址2 As Vic.VicText _
                                        ) As Integer

        Sub_傳檔_寫入收貨地址 = -1
        Dim my客戶代號 As String = m_客戶代號
        Dim myText收件人 As Vic.VicText = VicText收件人
        Dim myText連絡電話 As Vic.VicText = VicText連絡電話
        Dim myText縣市鄉鎮 As Vic.VicText = VicText縣市鄉鎮
        Dim myText送貨地址2 As Vic.VicText = VicText送貨地址2

        ' Index 0 counts as no choice, so a real method starts at index 1.
        If VicCombo送貨方式.SelectedIndex < 1 Then
            MsgBox("尚未指定: 送貨方式... ", MsgBoxStyle.OkOnly, "提示:")
            Return Sub_傳檔_寫入收貨地址
        End If

        ' A non-empty concatenation means at least one address field has text.
        Dim s文字 As String = myText收件人.Text & myText連絡電話.Text & myText縣市鄉鎮.Text & myText送貨地址2.Text
        If s文字.Length > 0 Then

            Try
                ' The wait cursor is set back to the default in Finally, including on every Exit
                ' Function path.
                Cursor.Current = Cursors.WaitCursor
                Dim mDC_訂單 As New OK.DC訂單DataContext(ConnString)
                Dim nn送貨方式Value As Integer = VicCombo送貨方式.SelectedValue
                Dim ooSS送貨方式 As OK.A3訂單.SS送貨方式 = mDC_訂單.Get送貨方式(nn送貨方式Value)
                If ooSS送貨方式 IsNot Nothing Then
                    If ooSS送貨方式.送貨地點E = frm.A1.E1_送貨地點.X2_指定 _
                    OrElse ooSS送貨方式.送貨地點E = frm.A1.E1_送貨地點.X1_顧客自取 Then
                        ' An existing row must match customer, short name, phone, district and
                        ' street exactly. The postal code is not compared.
                        Dim mgr = (From r In mDC_訂單.X12送貨地點
                             Where r.客戶代號 = my客戶代號 _
                                 AndAlso r.簡稱 = myText收件人.Text _
                                    AndAlso r.電話 = myText連絡電話.Text _
                                    AndAlso r.縣市鄉鎮 = myText縣市鄉鎮.Text _
                                    AndAlso r.送貨地址 = myText送貨地址2.Text
                            ).FirstOrDefault
                        If mgr Is Nothing Then
                            Dim Xdr As New OK.A3訂單.X12送貨地點
                            With Xdr
                                .客戶代號 = my客戶代號
                                ' Contact and short name are cut to 12 characters, while the 稱呼
                                ' field keeps the full text.
                                .接洽人 = Left(myText收件人.Text, 12)
                                .稱呼 = myText收件人.Text
                                .簡稱 = Left(myText收件人.Text, 12)
                                .送貨地址 = myText送貨地址2.Text
                                .縣市鄉鎮 = myText縣市鄉鎮.Text
                                .郵遞區號 = VicText郵遞區號.Text
                                .電話 = myText連絡電話.Text
                            End With
                            mDC_訂單.X12送貨地點.InsertOnSubmit(Xdr)
                            mDC_訂單.SubmitChanges()
                            ' The new row's 序 is read after SubmitChanges has written it.
                            Sub_傳檔_寫入收貨地址 = Xdr.序
                            Exit Function
                        Else
                            Sub_傳檔_寫入收貨地址 = mgr.序
                            Exit Function
                        End If
                    Else
                        Sub_傳檔_寫入收貨地址 = 0
                        Exit Function
                    End If
                Else
                    Sub_傳檔_寫入收貨地址 = 0
                    Exit Function
                End If

            Catch ex As Exception
                App錯誤訊息.Write_錯誤訊息(ex)
                Exit Function
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End If

        Sub_傳檔_寫入收貨地址 = 0
    End Function
    ''' <summary>分解出檔名,抓第一個 -符號,之後所有的片段</summary>
    Public Function Sub_傳檔_OT檔名(ByVal ss檔案全名 As String) As String
        ' Takes the file name, keeps everything from the first "-", then drops the last extension:
        ' "ab-cd-ef.pdf" gives "-cd-ef". A name without "-" gives "".
        Dim ss檔名 As String
        Sub_傳檔_OT檔名 = ""
        ss檔名 = My.Computer.FileSystem.GetName(ss檔案全名)
        If Not String.IsNullOrEmpty(ss檔名) Then
            Dim nn減號 As Integer = ss檔名.IndexOf("-")
            If nn減號 > -1 Then
                Sub_傳檔_OT檔名 = ss檔名.Substring(nn減號)
                Dim nn點 As Integer = Sub_傳檔_OT檔名.LastIndexOf(".")
                If nn點 > -1 Then
                    Sub_傳檔_OT檔名 = Sub_傳檔_OT檔名.Substring(0, nn點)
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True unless no OT傳檔 row has this customer, the same calendar day and this file name.
    ''' Times of day are ignored because both sides compare .Date.
    ''' </summary>
    Public Function Sub_傳檔_OT檔名是否重複(ss客號 As String, dd日期 As Date, ss檔名 As String) As Boolean
        Sub_傳檔_OT檔名是否重複 = True
        Using mDC_訂單 As New OK.DC訂單DataContext(ConnString)
            Dim mgr = From dr In mDC_訂單.OT傳檔 Where dr.客戶代號 = ss客號 _
                                                            AndAlso dr.日期.Date = dd日期.Date _
                                                            AndAlso dr.檔名 = ss檔名 _
                                                 Select dr
            If mgr.Count = 0 Then Sub_傳檔_OT檔名是否重複 = False '不存在資料庫中
        End Using
    End Function

    ''' <summary>
    ''' Replaces every "-" with "_", so "-cd-ef" becomes "_cd_ef". Text without a dash is returned
    ''' as is.
    ''' </summary>
    Public Function Sub_傳檔_減號to底線(ByVal ssTxt As String) As String
        If ssTxt.Contains("-") Then
            ssTxt = ssTxt.Replace("-", "_")
        End If
        Return ssTxt
    End Function
    ''' <summary>
    ''' Checks the inputs, builds an ftp URL that carries the account and password, and starts an
    ''' asynchronous upload. True only means the upload started; completion and errors come through
    ''' the WebClient's own events. An exception is logged and returns the initial False.
    ''' </summary>
    Public Function Sub_傳檔_啟動上傳FTP(ByVal vvWebClientUP As Net.WebClient, _
    ByVal vvLabel本地檔名 As Label, _
 ByVal mA1_本地全名 As String, _
 ByVal mA2_遠端檔名 As String, _
 ByVal mB1_帳號 As String, _
 ByVal mB2_密碼 As String, _
 ByVal mC1_FTP As String, _
 ByVal mC2_PORT As String, _
 ByVal mC3_資料夾 As String _
 ) As Boolean
        Sub_傳檔_啟動上傳FTP = False
        Dim ss訊息 As String = String.Empty

        Dim ss帳號 As String = mB1_帳號
        Dim ss密碼 As String = mB2_密碼
        Dim ss遠端檔名 As String = mA2_遠端檔名
        Dim ss本地檔名 As String = mA1_本地全名

        Dim ssFTP As String = mC1_FTP.Trim.ToLower.Replace("ftp://", "")
        If ssFTP.EndsWith("/") Then
            ssFTP = ssFTP.Substring(0, ssFTP.Length - 1)
        End If
        If String.IsNullOrEmpty(ssFTP) Then
            ss訊息 = " < ftp 網址 > 請勿空白..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If
        If String.IsNullOrEmpty(ss本地檔名) Then
            ss訊息 = " < 本地檔名 > 請勿空白 ..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If
        If Not My.Computer.FileSystem.FileExists(ss本地檔名) Then
            ss訊息 = " < 本地檔名 > 不存在 ..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If
        If String.IsNullOrEmpty(ss遠端檔名) Then
            ss訊息 = " < 遠端檔名 > 請勿空白 ..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If
        If String.IsNullOrEmpty(ss帳號) Then
            ss訊息 = " < 帳號 > 請勿空白..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If
        If String.IsNullOrEmpty(ss密碼) Then
            ss訊息 = " < 密碼 > 請勿空白..."
            MsgBox(ss訊息, MsgBoxStyle.OkOnly, "禁止操作:")
            Return False
        End If

        Dim ss網址 As String = ""
        If String.IsNullOrEmpty(mC2_PORT) AndAlso String.IsNullOrEmpty(mC3_資料夾) Then
            ss網址 = String.Format("ftp://{0}:{1}@{2}/{3}", ss帳號, ss密碼, ssFTP, ss遠端檔名)
        ElseIf (Not String.IsNullOrEmpty(mC2_PORT)) AndAlso (Not String.IsNullOrEmpty(mC3_資料夾)) Then
            ss網址 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}/{5}", ss帳號, ss密碼, ssFTP, mC2_PORT, mC3_資料夾, ss遠端檔名)
        ElseIf (Not String.IsNullOrEmpty(mC2_PORT)) AndAlso (String.IsNullOrEmpty(mC3_資料夾)) Then
            ss網址 = String.Format("ftp://{0}:{1}@{2}:{3}/{4}", ss帳號, ss密碼, ssFTP, mC2_PORT, ss遠端檔名)
        ElseIf String.IsNullOrEmpty(mC2_PORT) AndAlso (Not String.IsNullOrEmpty(mC3_資料夾)) Then
            ss網址 = String.Format("ftp://{0}:{1}@{2}/{3}/{4}", ss帳號, ss密碼, ssFTP, mC3_資料夾, ss遠端檔名)
        End If

        Try
            ' The label's Tag keeps the bare local file name, and its text shows a progress
            ' message.
            vvLabel本地檔名.Tag = New IO.FileInfo(ss本地檔名).Name
            vvLabel本地檔名.Text = "驗證帳號與密碼,處理中..."

            Dim filename = New Uri(ss網址)
            vvWebClientUP.UploadFileAsync(filename, ss本地檔名)
            Return True

        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try

    End Function

    ''' <summary>
    ''' Moves the uploaded file after upload. Action 0 does nothing, action 2 targets the given
    ''' folder, and any other action targets the file's own folder. The destination is that folder
    ''' plus a "yyyyMMdd-OK" subfolder, and an existing file there is overwritten.
    ''' </summary>
    Public Sub Sub_傳檔_傳後搬移檔案(ByVal ss本地全名 As String, _
                             ByVal nn傳後動作 As Integer, _
                             ByVal nn傳後位置 As String _
                             )
        '不搬移
        If nn傳後動作 = 0 Then Return
        Dim ss傳後檔案位置 As String = ""

        '若 從本機檔案搬移 => 本機資料夾 不見了
        If nn傳後動作 = 2 Then
            ss傳後檔案位置 = nn傳後位置
        End If

        Dim mFileInfo As New IO.FileInfo(ss本地全名)

        ' The dated subfolder comes from Mai_現在時間.
        Dim dd日期 As Date = Mai_現在時間()

        Dim ss資料夾 = dd日期.ToString("yyyyMMdd") & "-OK"
        Dim ss新檔名 As String = ""
        If ss傳後檔案位置.Length > 0 Then
            ss新檔名 = ss傳後檔案位置 & "\" & ss資料夾 & "\" & mFileInfo.Name
        Else
            ss新檔名 = mFileInfo.DirectoryName & "\" & ss資料夾 & "\" & mFileInfo.Name '自動在原資料下建立 年月日資料夾
        End If

        Try
            ' A failed move is logged and not rethrown, so callers get no signal that the file
            ' stayed in place.
            My.Computer.FileSystem.MoveFile(ss本地全名, ss新檔名, True)
        Catch ex As Exception
            App錯誤訊息.Write_錯誤訊息(ex)
        End Try

    End Sub
End Module
