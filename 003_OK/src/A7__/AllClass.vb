' Maps three accounting row shapes for LINQ to SQL and derives tax and balance figures from the
' mapped fields. VSA出貨帳款 maps shipment receivable lines and computes untaxed, tax and taxed
' amounts from 金額, 稅率, 結帳方式 and 稅別; S2含稅 is the sum of the other two, so the three stay
' consistent. VA6應付帳款統計 maps payable totals keyed by 廠商代號 and 應付月份, and it raises PropertyChanging
' and PropertyChanged around each column write so a DataContext can track edits.
' vsp_Select應付月份統計結果 repeats most of those columns without key marks or change events. The 選 flag
' on the first two types is in-memory state and is not a mapped column.
Imports System.Data.Linq.Mapping
Namespace A7帳款
    ''' <summary>
    ''' Maps each row of Account.VSA出貨帳款 to one instance. No column carries IsPrimaryKey, and LINQ
    ''' to SQL needs a key before it will insert, update or delete rows of a mapped type, so changes
    ''' made here are not written back. Its setters also raise no change events.
    ''' </summary>
    <Table(Name:="Account.VSA出貨帳款")> _
    Public Class VSA出貨帳款
        Public Sub New()
        End Sub
        Private _客戶代號 As String
        ''' <summary>
        ''' This is the only string column in this class declared non-nullable, both in DbType and
        ''' through CanBeNull:=False. The other string columns may hold Nothing.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return _客戶代號
            End Get
            Set(ByVal value As String)
                ' Each setter in this class skips the write when the value is unchanged. Nothing
                ' is notified, so the check only avoids a redundant assignment. The shared
                ' String.Equals overload is used, so either side may be Nothing.
                If (String.Equals(_客戶代號, value) = False) Then
                    _客戶代號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable because the column allows NULL. The tax properties test it with = 0. A Nothing
        ''' value makes that test Nothing, which If treats as False, so a row without 結帳方式 goes
        ''' through the unrounded branch.
        ''' </summary>
        Private _結帳方式 As Byte?

        <Column(Storage:="_結帳方式", DbType:="TinyInt")> _
        Public Property 結帳方式() As Byte?
            Get
                Return _結帳方式
            End Get
            Set(ByVal value As Byte?)
                ' Nullable Equals returns True when both sides are Nothing and False when only one
                ' is, so assigning Nothing over a stored value still replaces it.
                If (_結帳方式.Equals(value) = False) Then
                    _結帳方式 = value
                End If
            End Set
        End Property

        Private _出貨日期 As System.DateTime

        <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")> _
        Public Property 出貨日期() As System.DateTime
            Get
                Return _出貨日期
            End Get
            Set(ByVal value As System.DateTime)
                If (_出貨日期 <> value) Then
                    _出貨日期 = value
                End If
            End Set
        End Property

        Private _O2序號 As System.Nullable(Of Integer)

        <Column(Storage:="_O2序號", DbType:="Int")> _
        Public Property O2序號() As System.Nullable(Of Integer)
            Get
                Return _O2序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_O2序號.Equals(value) = False) Then
                    _O2序號 = value
                End If
            End Set
        End Property

        Private _品名 As String

        <Column(Storage:="_品名", DbType:="NVarChar(100)")> _
        Public Property 品名() As String
            Get
                Return _品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(_品名, value) = False) Then
                    _品名 = value
                End If
            End Set
        End Property

        Private _訂單號碼 As String

        <Column(Storage:="_訂單號碼", DbType:="VarChar(20)")> _
        Public Property 訂單號碼() As String
            Get
                Return _訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(_訂單號碼, value) = False) Then
                    _訂單號碼 = value
                End If
            End Set
        End Property

        Private _產品編號 As String

        <Column(Storage:="_產品編號", DbType:="NVarChar(50)")> _
        Public Property 產品編號() As String
            Get
                Return _產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_產品編號, value) = False) Then
                    _產品編號 = value
                End If
            End Set
        End Property

        Private _訂單量 As System.Nullable(Of Integer)

        <Column(Storage:="_訂單量", DbType:="Int")> _
        Public Property 訂單量() As System.Nullable(Of Integer)
            Get
                Return _訂單量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_訂單量.Equals(value) = False) Then
                    _訂單量 = value
                End If
            End Set
        End Property

        Private _單價 As System.Nullable(Of Decimal)

        <Column(Storage:="_單價", DbType:="SmallMoney")> _
        Public Property 單價() As System.Nullable(Of Decimal)
            Get
                Return _單價
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (_單價.Equals(value) = False) Then
                    _單價 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) keeps four decimal places. Unlike 金額, this value takes no part in the tax
        ''' properties below.
        ''' </summary>
        Private _出貨量 As Decimal

        <Column(Storage:="_出貨量", DbType:="Decimal(14,4) NOT NULL")> _
        Public Property 出貨量() As Decimal
            Get
                Return _出貨量
            End Get
            Set(ByVal value As Decimal)
                If (_出貨量 <> value) Then
                    _出貨量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 金額 is the amount every tax figure below starts from. Whether it already includes tax
        ''' depends on 稅別.
        ''' </summary>
        Private _金額 As Decimal

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return _金額
            End Get
            Set(ByVal value As Decimal)
                If (_金額 <> value) Then
                    _金額 = value
                End If
            End Set
        End Property

        Private _出貨單號 As System.Nullable(Of Integer)

        <Column(Storage:="_出貨單號", DbType:="Int")> _
        Public Property 出貨單號() As System.Nullable(Of Integer)
            Get
                Return _出貨單號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_出貨單號.Equals(value) = False) Then
                    _出貨單號 = value
                End If
            End Set
        End Property

        Private _摘要 As String

        <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return _摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(_摘要, value) = False) Then
                    _摘要 = value
                End If
            End Set
        End Property

        Private _發票號碼 As String

        <Column(Storage:="_發票號碼", DbType:="VarChar(20)")> _
        Public Property 發票號碼() As String
            Get
                Return _發票號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(_發票號碼, value) = False) Then
                    _發票號碼 = value
                End If
            End Set
        End Property

        Private _順序 As System.Nullable(Of Integer)

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return _順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_順序.Equals(value) = False) Then
                    _順序 = value
                End If
            End Set
        End Property

        Private _出貨進度 As Byte

        <Column(Storage:="_出貨進度", DbType:="TinyInt NOT NULL")> _
        Public Property 出貨進度() As Byte
            Get
                Return _出貨進度
            End Get
            Set(ByVal value As Byte)
                If (_出貨進度 <> value) Then
                    _出貨進度 = value
                End If
            End Set
        End Property

        Private _S1備註 As String

        <Column(Storage:="_S1備註", DbType:="NVarChar(MAX)")> _
        Public Property S1備註() As String
            Get
                Return _S1備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(_S1備註, value) = False) Then
                    _S1備註 = value
                End If
            End Set
        End Property

        Private _S2備註 As String

        <Column(Storage:="_S2備註", DbType:="NVarChar(60)")> _
        Public Property S2備註() As String
            Get
                Return _S2備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(_S2備註, value) = False) Then
                    _S2備註 = value
                End If
            End Set
        End Property

        Private _計價數量 As Decimal

        <Column(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")> _
        Public Property 計價數量() As Decimal
            Get
                Return _計價數量
            End Get
            Set(ByVal value As Decimal)
                If (_計價數量 <> value) Then
                    _計價數量 = value
                End If
            End Set
        End Property

        Private _O1序號 As System.Nullable(Of Integer)

        <Column(Storage:="_O1序號", DbType:="Int")> _
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return _O1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_O1序號.Equals(value) = False) Then
                    _O1序號 = value
                End If
            End Set
        End Property

        Private _工單編號 As String

        <Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return _工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_工單編號, value) = False) Then
                    _工單編號 = value
                End If
            End Set
        End Property

        Private _收件人 As String

        <Column(Storage:="_收件人", DbType:="NVarChar(40)")> _
        Public Property 收件人() As String
            Get
                Return _收件人
            End Get
            Set(ByVal value As String)
                If (String.Equals(_收件人, value) = False) Then
                    _收件人 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 稅別 selects the tax formula. A value of 1 means 金額 already includes tax, and 0 means tax
        ''' is added on top. Any other value, including Nothing, yields zero tax, with 金額 taken as
        ''' the untaxed amount.
        ''' </summary>
        Private _稅別 As Byte?

        <Column(Storage:="_稅別", DbType:="TinyInt")> _
        Public Property 稅別() As Byte?
            Get
                Return _稅別
            End Get
            Set(ByVal value As Byte?)
                If (_稅別.Equals(value) = False) Then
                    _稅別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The formulas treat this as a fraction of 金額, for example 0.05. It is used both as 金額 *
        ''' 稅率 and in the divisor 1 + 稅率.
        ''' </summary>
        Private _稅率 As Decimal

        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return _稅率
            End Get
            Set(ByVal value As Decimal)
                If (_稅率 <> value) Then
                    _稅率 = value
                End If
            End Set
        End Property

        Private _S2序號 As Integer

        <Column(Storage:="_S2序號", DbType:="Int NOT NULL")> _
        Public Property S2序號() As Integer
            Get
                Return _S2序號
            End Get
            Set(ByVal value As Integer)
                If (_S2序號 <> value) Then
                    _S2序號 = value
                End If
            End Set
        End Property

        Private _計價單價 As Decimal

        <Column(Storage:="_計價單價", DbType:="Money NOT NULL")> _
        Public Property 計價單價() As Decimal
            Get
                Return _計價單價
            End Get
            Set(ByVal value As Decimal)
                If (_計價單價 <> value) Then
                    _計價單價 = value
                End If
            End Set
        End Property

        Private _應收月份 As String

        <Column(Storage:="_應收月份", DbType:="Char(4)")> _
        Public Property 應收月份() As String
            Get
                Return _應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(_應收月份, value) = False) Then
                    _應收月份 = value
                End If
            End Set
        End Property

        Private _出貨編號 As Integer

        <Column(Storage:="_出貨編號", DbType:="Int NOT NULL")> _
        Public Property 出貨編號() As Integer
            Get
                Return _出貨編號
            End Get
            Set(ByVal value As Integer)
                If (_出貨編號 <> value) Then
                    _出貨編號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Backs 選, a selection flag held only in memory. It has no Column attribute, so it is
        ''' never read from or written to the table, and its setter assigns without comparing.
        ''' </summary>
        Private m_select As Boolean
        <ComponentModel.Bindable(True), _
        ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public Property 選() As Boolean
            Get
                Return m_select
            End Get
            Set(ByVal value As Boolean)
                m_select = value
            End Set
        End Property
        '未稅金額
        <ComponentModel.Bindable(True), _
       ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public ReadOnly Property S2未稅() As Decimal
            Get
                ' When 結帳方式 = 0, results are whole numbers: amounts are rounded to 0 decimals with
                ' MidpointRounding.AwayFromZero, so 2.5 becomes 3 rather than the banker's 2. Any
                ' other value, or Nothing, keeps full decimal precision. Example with 金額 = 100, 稅率
                ' = 0.05 and 稅別 = 1: 100 / 1.05 = 95.238…, which rounds to 95 here but stays
                ' 95.238… in the other branch.
                If _結帳方式 = 0 Then
                    '統一發票
                    If 稅別 = 1 Then
                        '單頭未稅單身內含
                        Return Decimal.Round(_金額 / (1 + _稅率), 0, MidpointRounding.AwayFromZero)
                    Else
                        ' When tax is added on top, or there is no tax, 金額 itself is the untaxed
                        ' amount and is only rounded.
                        Return Decimal.Round(_金額, 0, MidpointRounding.AwayFromZero)
                    End If
                Else
                    '非統一發票
                    If 稅別 = 1 Then
                        '單頭未稅單身內含
                        Return _金額 / (1 + _稅率)
                    Else
                        ' This is the same case without rounding: 金額 is returned at full
                        ' precision.
                        Return _金額
                    End If
                End If
            End Get
        End Property
        '含稅金額
        <ComponentModel.Bindable(True), _
        ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public ReadOnly Property S2含稅() As Decimal
            Get
                ' Built from the two other properties rather than from 金額, so any rounding in
                ' either carries through. For 稅別 = 1 and 結帳方式 = 0 it gives back the rounded 金額: 95
                ' + 5 = 100. For 稅別 = 0 with 金額 = 1000 and 稅率 = 0.05, it gives 1000 + 50 = 1050.
                Return S2未稅 + S2稅額
            End Get
        End Property
        '稅金
        <ComponentModel.Bindable(True), _
        ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public ReadOnly Property S2稅額() As Decimal
            Get
                ' Mirrors the branches of S2未稅. For included tax, the tax is the remainder left
                ' after S2未稅 rather than 金額 × 稅率, so the two parts add back to 金額. With 金額 = 100
                ' and 稅率 = 0.05 this is 100 − 95 = 5. For added tax the product is rounded on its
                ' own: 1000 × 0.05 = 50.
                If _結帳方式 = 0 Then
                    '統一發票
                    If 稅別 = 1 Then
                        '單頭未稅單身內含
                        Return Decimal.Round(_金額, 0, MidpointRounding.AwayFromZero) - S2未稅
                    ElseIf 稅別 = 0 Then
                        '單頭未稅單身外加
                        Return Decimal.Round(_金額 * _稅率, 0, MidpointRounding.AwayFromZero)
                    Else
                        ' Tax codes other than 0 and 1, and Nothing, carry no tax.
                        Return 0
                    End If
                Else
                    '非統一發票
                    If 稅別 = 1 Then
                        '單頭未稅單身內含
                        Return _金額 - S2未稅
                    ElseIf 稅別 = 0 Then
                        '單頭未稅單身外加
                        Return _金額 * _稅率
                    Else
                        ' This is the same zero-tax case for the unrounded branch.
                        Return 0
                    End If
                End If
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Maps Account.VA6應付帳款統計, one row per pair of 廠商代號 and 應付月份, the two columns marked
    ''' IsPrimaryKey. Unlike VSA出貨帳款, its column setters raise PropertyChanging before and
    ''' PropertyChanged after each actual change. LINQ to SQL relies on this pattern to track edits
    ''' for SubmitChanges.
    ''' </summary>
    <Table(Name:="Account.VA6應付帳款統計")> _
    Public Class VA6應付帳款統計
        Implements ComponentModel.INotifyPropertyChanging, ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared args instance with an empty property name serves every PropertyChanging
        ''' event, so nothing is allocated per change. Listeners cannot tell from it which property
        ''' is changing.
        ''' </summary>
        Private Shared emptyChangingEventArgs As ComponentModel.PropertyChangingEventArgs = New ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
        End Sub

        Private _廠商代號 As String

        ''' <summary>
        ''' With 應付月份, this forms the composite key the DataContext uses to identify a row.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)", IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return _廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_廠商代號, value) = False) Then
                    ' Changing is raised before the field is written, so a listener can still read
                    ' the old value. Changed follows with the property name. Every column setter
                    ' in this class keeps that order and raises neither event when the value is
                    ' equal.
                    Me.SendPropertyChanging()
                    _廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        Private _廠商簡稱 As String

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return _廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(_廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    _廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        Private _應付月份 As String

        ''' <summary>
        ''' Char(4), and the second half of the composite key.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)", IsPrimaryKey:=True)> _
        Public Property 應付月份() As String
            Get
                Return _應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(_應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    _應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as Int. 含稅總額 and 未付款 read it through .Value, which throws
        ''' InvalidOperationException while it is Nothing.
        ''' </summary>
        Private _未稅應付 As System.Nullable(Of Integer)

        <Column(Storage:="_未稅應付", DbType:="Int")> _
        Public Property 未稅應付() As System.Nullable(Of Integer)
            Get
                Return _未稅應付
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_未稅應付.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    _未稅應付 = value
                    Me.SendPropertyChanged("未稅應付")
                End If
            End Set
        End Property

        Private _稅額 As System.Nullable(Of Integer)

        <Column(Storage:="_稅額", DbType:="Int")> _
        Public Property 稅額() As System.Nullable(Of Integer)
            Get
                Return _稅額
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_稅額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    _稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Money. 未付款 subtracts it, and a Nothing here turns that difference into Nothing
        ''' before conversion.
        ''' </summary>
        Private _折讓金額 As System.Nullable(Of Decimal)

        <Column(Storage:="_折讓金額", DbType:="Money")> _
        Public Property 折讓金額() As System.Nullable(Of Decimal)
            Get
                Return _折讓金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (_折讓金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    _折讓金額 = value
                    Me.SendPropertyChanged("折讓金額")
                End If
            End Set
        End Property

        Private _已付款 As System.Nullable(Of Decimal)

        <Column(Storage:="_已付款", DbType:="Money")> _
        Public Property 已付款() As System.Nullable(Of Decimal)
            Get
                Return _已付款
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (_已付款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    _已付款 = value
                    Me.SendPropertyChanged("已付款")
                End If
            End Set
        End Property

        Private _備註 As String

        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> _
        Public Property 備註() As String
            Get
                Return _備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(_備註, value) = False) Then
                    Me.SendPropertyChanging()
                    _備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        Private _關帳 As Boolean

        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return _關帳
            End Get
            Set(ByVal value As Boolean)
                If (_關帳 <> value) Then
                    Me.SendPropertyChanging()
                    _關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        Private _沖銷 As Boolean

        <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return _沖銷
            End Get
            Set(ByVal value As Boolean)
                If (_沖銷 <> value) Then
                    Me.SendPropertyChanging()
                    _沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as a raw byte. 幣別E converts it through EnumParse on each read.
        ''' </summary>
        Private _帳款幣別 As Byte

        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return _帳款幣別
            End Get
            Set(ByVal value As Byte)
                If (_帳款幣別 <> value) Then
                    Me.SendPropertyChanging()
                    _帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Both events satisfy the interfaces declared on the class. LINQ to SQL subscribes to them
        ''' on entities it tracks.
        ''' </summary>
        Public Event PropertyChanging As ComponentModel.PropertyChangingEventHandler Implements ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event with the shared empty args rather than a per-property one.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Creates new args on each call carrying the name the setter passes. The string literal in
        ''' each setter must therefore match its property name for bindings to refresh.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' 選 is UI state only. It is not mapped and not announced through PropertyChanged, so
        ''' changing it neither marks the entity as changed nor notifies bindings through that
        ''' event.
        ''' </summary>
        Private m_select As Boolean
        <ComponentModel.Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_select
            End Get
            Set(ByVal value As Boolean)
                m_select = value
            End Set
        End Property

        Public ReadOnly Property 幣別E() As frm.A1.E0_幣別
            Get
                ' The 帳款幣別 byte is passed to Vic.Func.EnumParse with frm.A1.E0_幣別 as the target
                ' type. The result is computed on every read and is not cached.
                Return Vic.Func.EnumParse(Of frm.A1.E0_幣別)(_帳款幣別)
            End Get
        End Property

        ''' <summary>
        ''' RefreshProperties.All tells a property grid or designer to re-read every property after
        ''' this one changes. The setter body is empty, so the getter keeps computing its value from
        ''' the fields.
        ''' </summary>
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public Property 含稅總額() As Decimal
            Get
                ' Both nullable Integer fields are read with .Value, so a row with either 未稅應付 or
                ' 稅額 NULL throws InvalidOperationException here. The Integer sum widens to Decimal
                ' on return; for example, 1000 + 50 gives 1050.
                Return _未稅應付.Value + _稅額.Value
            End Get
            Set(ByVal value As Decimal)
            End Set
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public Property 未付款() As Decimal
            Get
                ' This is the same total as 含稅總額, with the same requirement that both parts have
                ' values.
                Dim m總額 As Decimal = _未稅應付.Value + _稅額.Value
                ' 折讓金額 and 已付款 are nullable, so the subtraction is lifted and yields Nothing if
                ' either is NULL, and CDec then throws on that Nothing. Example: a total of 1050
                ' with 折讓金額 50 and 已付款 600 gives 400.
                Return CDec(m總額 - _折讓金額 - _已付款)
            End Get
            Set(ByVal value As Decimal)
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Has Column attributes but no Table attribute and no primary key. Its columns match VA6應付帳款統計
    ''' without 應付月份 and 帳款幣別, and its setters raise no events. Its 折讓金額 and 已付款 are non-nullable
    ''' Decimals.
    ''' </summary>
    Public Class vsp_Select應付月份統計結果
        Public Sub New()
        End Sub

        Private _廠商代號 As String

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return _廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_廠商代號, value) = False) Then
                    _廠商代號 = value
                End If
            End Set
        End Property

        Private _廠商簡稱 As String

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return _廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(_廠商簡稱, value) = False) Then
                    _廠商簡稱 = value
                End If
            End Set
        End Property

        Private _未稅應付 As System.Nullable(Of Integer)

        <Column(Storage:="_未稅應付", DbType:="Int")> _
        Public Property 未稅應付() As System.Nullable(Of Integer)
            Get
                Return _未稅應付
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_未稅應付.Equals(value) = False) Then
                    _未稅應付 = value
                End If
            End Set
        End Property

        Private _稅額 As System.Nullable(Of Integer)

        <Column(Storage:="_稅額", DbType:="Int")> _
        Public Property 稅額() As System.Nullable(Of Integer)
            Get
                Return _稅額
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (_稅額.Equals(value) = False) Then
                    _稅額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable, so 未付款 below needs neither lifted arithmetic nor CDec.
        ''' </summary>
        Private _折讓金額 As Decimal

        <Column(Storage:="_折讓金額", DbType:="Money NOT NULL")> _
        Public Property 折讓金額() As Decimal
            Get
                Return _折讓金額
            End Get
            Set(ByVal value As Decimal)
                If (_折讓金額 <> value) Then
                    _折讓金額 = value
                End If
            End Set
        End Property

        Private _已付款 As Decimal

        <Column(Storage:="_已付款", DbType:="Money NOT NULL")> _
        Public Property 已付款() As Decimal
            Get
                Return _已付款
            End Get
            Set(ByVal value As Decimal)
                If (_已付款 <> value) Then
                    _已付款 = value
                End If
            End Set
        End Property

        Private _備註 As String

        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> _
        Public Property 備註() As String
            Get
                Return _備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(_備註, value) = False) Then
                    _備註 = value
                End If
            End Set
        End Property

        Private _關帳 As Boolean

        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return _關帳
            End Get
            Set(ByVal value As Boolean)
                If (_關帳 <> value) Then
                    _關帳 = value
                End If
            End Set
        End Property

        Private _沖銷 As Boolean

        <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return _沖銷
            End Get
            Set(ByVal value As Boolean)
                If (_沖銷 <> value) Then
                    _沖銷 = value
                End If
            End Set
        End Property
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public Property 含稅總額() As Decimal
            Get
                ' Uses the same .Value reads as in VA6應付帳款統計: a NULL 未稅應付 or 稅額 throws
                ' InvalidOperationException.
                Return _未稅應付.Value + _稅額.Value
            End Get
            Set(ByVal value As Decimal)
            End Set
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.All)> _
        Public Property 未付款() As Decimal
            Get
                Dim m總額 As Decimal = _未稅應付.Value + _稅額.Value
                ' Plain Decimal subtraction, because both deductions are non-nullable. For
                ' example, 1050 − 0 − 1050 = 0 when the total has been paid in full.
                Return m總額 - _折讓金額 - _已付款
            End Get
            Set(ByVal value As Decimal)
            End Set
        End Property
    End Class
End Namespace
