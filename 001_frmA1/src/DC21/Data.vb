' Defines three LINQ to SQL entity classes mapped to the tables dbo.LSX21廠商, dbo.LSX11客戶 and
' dbo.X12送貨地點. Each class pairs private storage fields with Column-mapped properties. Every mapped
' setter follows the same sequence: compare the old and new value, raise PropertyChanging, store
' the value, then raise PropertyChanged with the property's name, so a DataContext or a data
' binding can follow edits. The vendor and customer classes also carry an unmapped 選 flag and
' read-only display properties. These are recomputed on every read from the stored fields, the
' global settings Dim_Module.SYS.東莞_運行_啟用安全模式 and Mai_軟體識別, and helper functions, while the
' delivery-location class adds one computed address string.
Imports PridaniaControl
Imports PridaniaComponent
Imports PridaniaTextBox
Imports PridaniaLabel
Imports PridaniaDateTime
Imports PridaniaCheckBox
Imports PridaniaButton
Imports PridaniaComboBox
Imports PridaniaLinkLabel
Imports PridaniaNumericUpDown
Imports DataGridViewPridania
Imports DataGridViewDateTimePickerColumn
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports EastAsiaNumericFormatter
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo
Imports Pridania
Imports frm.A1.DC21


Namespace DC21
    ''' <summary>
    ''' Vendor entity. Only members with a Column attribute are read from or written to the table;
    ''' 選, 代號, 廠商 and 發包方式S exist only on the object and are rebuilt each time they are read.
    ''' </summary>
    <Table(Name:="dbo.LSX21廠商")>
    Public Class LSX21廠商
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' raise on every vendor object, so no allocation happens per change, but handlers cannot
        ''' tell which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs =
            New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing fields for the mapped columns. LINQ to SQL fills them directly through each
        ''' Column's Storage name when it loads a row, so loading does not run the setters and
        ''' raises no change events.
        ''' </summary>
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _廠商分類 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _結帳日 As Byte
        Private _發包方式 As Byte
        Private _暫停交易 As Nullable(Of DateTime)
        Private _帳款幣別 As Byte
        Private _異動日期 As Nullable(Of DateTime)
        Private _稅列成本 As Boolean
        Private _統一編號 As String


        ''' <summary>
        ''' Primary key: VarChar(8), required and not Unicode. LINQ to SQL uses it as the identity
        ''' of a tracked entity, so it is meant to be set on a new object rather than edited on a
        ''' loaded one.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side and compares ordinally.
                ' So "a" replacing "A" counts as a change, while Nothing replacing Nothing does
                ' not, and only a real change raises the two events.
                If ((String.Equals(Me._廠商代號, value) = False)) Then
                    ' The changing event has to fire before the field is overwritten, because a
                    ' change tracker listening to it must still see the old value; the changed
                    ' event comes only after the store.
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required column of up to 12 Unicode characters; the setter does not check the length, so
        ''' an over-long value is only met when the database is written.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._廠商簡稱, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No NOT NULL in the DbType and CanBeNull left at its default, so Nothing is a valid value
        ''' for this column.
        ''' </summary>
        <Column(Storage:="_廠商分類", DbType:="NVarChar(200)")>
        Public Property 廠商分類() As String
            Get
                Return Me._廠商分類
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._廠商分類, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._廠商分類 = value
                    Me.SendPropertyChanged("廠商分類")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so only 0 to 255 can be held; the setter stores the code as given
        ''' and enforces no narrower range.
        ''' </summary>
        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) in the database allows at most three integer digits and two decimals, e.g.
        ''' 999.99; the Decimal field itself has no such limit.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Equals compares numeric value, not scale. Replacing 5.0 with 5.00
                ' therefore raises no events and keeps the stored 5.0.
                If ((Decimal.Equals(Me._營業稅率, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raw code read by 發包方式S. Under identifier "I" it is treated as zero or non-zero;
        ''' otherwise it is cast to E0_發包方式.
        ''' </summary>
        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發包方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Date column; an empty Nullable(Of DateTime) stands for a missing value.
        ''' </summary>
        <Column(Storage:="_暫停交易", DbType:="Date")>
        Public Property 暫停交易() As Nullable(Of DateTime)
            Get
                Return Me._暫停交易
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                ' Nullable(Of DateTime).Equals returns True when both sides are empty. Clearing an
                ' already empty date therefore raises nothing, while going from empty to any date,
                ' or back, raises both events.
                If ((Me._暫停交易.Equals(value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Column(Storage:="_異動日期", DbType:="Date")>
        Public Property 異動日期() As Nullable(Of DateTime)
            Get
                Return Me._異動日期
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                If ((Me._異動日期.Equals(value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._異動日期 = value
                    Me.SendPropertyChanged("異動日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Flag that 代號 and 廠商 pass to Data_東莞_廠商分帳_X when safe mode is off, so toggling it changes
        ''' both display strings on their next read.
        ''' </summary>
        <Column(Storage:="_稅列成本", DbType:="Bit NOT NULL")>
        Public Property 稅列成本() As Boolean
            Get
                Return Me._稅列成本
            End Get
            Set(ByVal value As Boolean)
                If ((Me._稅列成本 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅列成本 = value
                    Me.SendPropertyChanged("稅列成本")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional, up to 20 non-Unicode characters.
        ''' </summary>
        <Column(Storage:="_統一編號", DbType:="VarChar(20)")>
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._統一編號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Events required by the two interfaces. The setters raise them only through
        ''' SendPropertyChanging and SendPropertyChanged.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a derived class can observe every mapped change in one place; it always
        ''' passes the shared empty-name args.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the backing delegate Visual Basic creates for the event. It
            ' stays Nothing until some handler is attached, and the check skips the raise in that
            ' case.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Builds fresh args carrying the property name, so bound controls can refresh just the
        ''' member that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Bindable selection flag with no Column attribute. It is never saved or loaded, and every
        ''' instance, new or loaded, starts as False.
        ''' </summary>
        Private m_check As Boolean = False
        <Bindable(True)> <RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(value As Boolean)
                ' Stores the value without raising PropertyChanged, so bound controls see a change
                ' only when they read the property again.
                m_check = value
            End Set
        End Property
        ''' <summary>
        ''' Display code; read-only, unmapped and recomputed on each read, so it follows the current
        ''' safe-mode setting.
        ''' </summary>
        <Bindable(True)> <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' With the global safe-mode flag set, the bare vendor code is returned with no
                ' suffix.
                If Dim_Module.SYS.東莞_運行_啟用安全模式 Then
                    Return _廠商代號
                Else
                    ' Otherwise a dash and the helper's result for 稅列成本 are appended. For example,
                    ' code "V0001" and a helper result "T" give "V0001-T".
                    Return _廠商代號 & "-" & Data_東莞_廠商分帳_X(Me._稅列成本)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Display name built from the same two parts as 代號, but with the suffix placed in front of
        ''' the name.
        ''' </summary>
        <Bindable(True)> <RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 廠商() As String
            Get
                If Dim_Module.SYS.東莞_運行_啟用安全模式 Then
                    Return _廠商簡稱
                Else
                    ' The helper result comes first here: "T" and the abbreviation 甲廠 give "T-甲廠",
                    ' while safe mode returns 甲廠 alone.
                    Return Data_東莞_廠商分帳_X(Me._稅列成本) & "-" & _廠商簡稱
                End If
            End Get
        End Property

        ''' <summary>
        ''' Text form of 發包方式 for display.
        ''' </summary>
        Public ReadOnly Property 發包方式S() As String
            Get
                ' Under software identifier "I" there are only two outcomes: 0 gives 发內, and every
                ' other value, e.g. 3, gives 发外.
                If Mai_軟體識別 = "I" Then
                    If Me._發包方式 = 0 Then
                        Return "发內"
                    Else
                        Return "发外"
                    End If
                Else
                    ' For any other identifier the byte is cast to E0_發包方式. ToString returns the
                    ' member name, or the number as text, e.g. "7", when no member has that value.
                    Return CType(Me._發包方式, E0_發包方式).ToString
                End If

            End Get
        End Property
    End Class

    ''' <summary>
    ''' Customer entity. It uses the same change-notification pattern as the vendor class and adds
    ''' read-only properties that turn stored byte and integer codes into enum values and display
    ''' text.
    ''' </summary>
    <Table(Name:="dbo.LSX11客戶")>
    Public Class LSX11客戶
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared empty-name args reused for every PropertyChanging raise of every customer object.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs =
            New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing fields written directly by LINQ to SQL through each Column's Storage name,
        ''' bypassing the setters when rows are loaded.
        ''' </summary>
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _客戶寶號 As String
        Private _客戶分類 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _客戶等級 As Byte
        Private _等級名稱 As String
        Private _帳款幣別 As Byte
        Private _結帳方式 As Byte
        Private _交易控制 As Byte
        Private _結帳日 As Byte
        Private _牌價等級 As String
        Private _業務歸屬 As Int32
        Private _開發業務 As Int32
        Private _服務業務 As Int32
        Private _助理業務 As Int32
        ''' <summary>
        ''' Maps to NChar(1), so exactly one character is stored. A new object holds Chr(0) here
        ''' until it is set.
        ''' </summary>
        Private _業務組別 As Char
        Private _暫停交易 As Nullable(Of DateTime)
        Private _稅列金額 As Boolean
        Private _統一編號 As String


        ''' <summary>
        ''' Primary key, VarChar(8) and required; it is the customer's identity for tracking, and 代號
        ''' builds its display text from it.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._客戶代號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._客戶簡稱, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶寶號", DbType:="NVarChar(40)")>
        Public Property 客戶寶號() As String
            Get
                Return Me._客戶寶號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._客戶寶號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._客戶寶號 = value
                    Me.SendPropertyChanged("客戶寶號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶分類", DbType:="NVarChar(8)")>
        Public Property 客戶分類() As String
            Get
                Return Me._客戶分類
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._客戶分類, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._客戶分類 = value
                    Me.SendPropertyChanged("客戶分類")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Decimal.Equals(Me._營業稅率, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")>
        Public Property 客戶等級() As Byte
            Get
                Return Me._客戶等級
            End Get
            Set(ByVal value As Byte)
                If ((Me._客戶等級 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶等級 = value
                    Me.SendPropertyChanged("客戶等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required, like the key and 客戶簡稱. The other text columns here, except 客戶簡稱, accept
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_等級名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)>
        Public Property 等級名稱() As String
            Get
                Return Me._等級名稱
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._等級名稱, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._等級名稱 = value
                    Me.SendPropertyChanged("等級名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        <Column(Storage:="_交易控制", DbType:="TinyInt NOT NULL")>
        Public Property 交易控制() As Byte
            Get
                Return Me._交易控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._交易控制 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._交易控制 = value
                    Me.SendPropertyChanged("交易控制")
                End If
            End Set
        End Property

        <Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        <Column(Storage:="_牌價等級", DbType:="NVarChar(8)")>
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._牌價等級, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This integer is a stored column, but 代號 also casts it to EI_訂單分帳 every time, and 分帳E
        ''' does so under identifier "I". Changing it therefore changes those results too.
        ''' </summary>
        <Column(Storage:="_業務歸屬", DbType:="Int NOT NULL")>
        Public Property 業務歸屬() As Int32
            Get
                Return Me._業務歸屬
            End Get
            Set(ByVal value As Int32)
                If ((Me._業務歸屬 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務歸屬 = value
                    Me.SendPropertyChanged("業務歸屬")
                End If
            End Set
        End Property

        <Column(Storage:="_開發業務", DbType:="Int NOT NULL")>
        Public Property 開發業務() As Int32
            Get
                Return Me._開發業務
            End Get
            Set(ByVal value As Int32)
                If ((Me._開發業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._開發業務 = value
                    Me.SendPropertyChanged("開發業務")
                End If
            End Set
        End Property

        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")>
        Public Property 服務業務() As Int32
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Int32)
                If ((Me._服務業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")>
        Public Property 助理業務() As Int32
            Get
                Return Me._助理業務
            End Get
            Set(ByVal value As Int32)
                If ((Me._助理業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._助理業務 = value
                    Me.SendPropertyChanged("助理業務")
                End If
            End Set
        End Property

        <Column(Storage:="_業務組別", DbType:="NChar(1) NOT NULL")>
        Public Property 業務組別() As Char
            Get
                Return Me._業務組別
            End Get
            Set(ByVal value As Char)
                If ((Me._業務組別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務組別 = value
                    Me.SendPropertyChanged("業務組別")
                End If
            End Set
        End Property

        <Column(Storage:="_暫停交易", DbType:="Date")>
        Public Property 暫停交易() As Nullable(Of DateTime)
            Get
                Return Me._暫停交易
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                ' An empty value compared with an empty value counts as equal, so only a real
                ' change of date, or of presence, raises the events.
                If ((Me._暫停交易.Equals(value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Mapped flag. Unlike the vendor's 稅列成本, none of this class's display properties read it.
        ''' </summary>
        <Column(Storage:="_稅列金額", DbType:="Bit NOT NULL")>
        Public Property 稅列金額() As Boolean
            Get
                Return Me._稅列金額
            End Get
            Set(ByVal value As Boolean)
                If ((Me._稅列金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅列金額 = value
                    Me.SendPropertyChanged("稅列金額")
                End If
            End Set
        End Property

        <Column(Storage:="_統一編號", DbType:="VarChar(20)")>
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._統一編號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Interface events, raised only through the two Send methods below.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises with the shared empty-name args and only when a handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' New args per raise, carrying the name of the property that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Same unmapped, unsaved selection flag as in the vendor class; it defaults to False and
        ''' raises no notification when set.
        ''' </summary>
        Private m_check As Boolean = False
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(value As Boolean)
                m_check = value
            End Set
        End Property

        ''' <summary>
        ''' Casts the stored byte to E0_幣別 with no range check. A value with no matching member
        ''' still casts and keeps its number.
        ''' </summary>
        Public ReadOnly Property 幣別E() As E0_幣別
            Get
                Return CType(_帳款幣別, E0_幣別)
            End Get
        End Property

        ''' <summary>
        ''' Recasts the byte itself rather than reading 幣別E. ToString gives the member name, or the
        ''' number as text when the value is undefined.
        ''' </summary>
        Public ReadOnly Property 幣別S() As String
            Get
                Return CType(_帳款幣別, E0_幣別).ToString
            End Get
        End Property
        ''' <summary>
        ''' Account-split value: it defaults to EI_訂單分帳.X稅票 and comes from 業務歸屬 only under
        ''' identifier "I".
        ''' </summary>
        Public ReadOnly Property 分帳E() As EI_訂單分帳
            Get
                Dim 分帳 As EI_訂單分帳 = EI_訂單分帳.X稅票
                ' Example: with identifier "I" and 業務歸屬 = 2 the result is the EI_訂單分帳 value 2;
                ' with any other identifier it stays X稅票, whatever 業務歸屬 holds.
                If Mai_軟體識別 = "I" Then
                    分帳 = CType(Me._業務歸屬, EI_訂單分帳)
                End If
                Return 分帳
            End Get
        End Property

        Public ReadOnly Property 分帳S() As String
            Get
                Dim 分帳 As EI_訂單分帳 = EI_訂單分帳.X稅票
                If Mai_軟體識別 = "I" _
                    Then 分帳 = CType(Me._業務歸屬, EI_訂單分帳)
                ' The text is taken from 分帳E's ToString, so it follows the same identifier rule
                ' and default as that property.
                Return 分帳E.ToString
            End Get
        End Property

        ''' <summary>
        ''' Display code for the customer, recomputed on each read.
        ''' </summary>
        <Bindable(True)>
        <RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 代號() As String
            Get
                If Dim_Module.SYS.東莞_運行_啟用安全模式 Then
                    Return _客戶代號
                Else
                    ' Unlike 分帳E, this cast of 業務歸屬 happens whatever Mai_軟體識別 holds, and only safe
                    ' mode removes it. Code "C0001" with a helper result "S" gives "C0001-S".
                    Return _客戶代號 & "-" & Data_東莞_客戶分帳_X(CType(Me._業務歸屬, EI_訂單分帳))
                End If
            End Get
        End Property

        ''' <summary>
        ''' Always the bare abbreviation; unlike the vendor's 廠商, no safe-mode branch adds a prefix.
        ''' </summary>
        <Bindable(True)> <RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 客戶() As String
            Get
                Return _客戶簡稱
            End Get
        End Property

        ''' <summary>
        ''' Reads the same 帳款幣別 byte as 幣別E but as EI_中心幣別. A stored 1 becomes whichever member of
        ''' each enum has the value 1.
        ''' </summary>
        Public ReadOnly Property 幣別E_I() As EI_中心幣別
            Get
                Return CType(_帳款幣別, EI_中心幣別)
            End Get
        End Property

        ''' <summary>
        ''' ToString on the EI_中心幣別 cast gives the member name, or the digits when no member
        ''' matches.
        ''' </summary>
        Public ReadOnly Property 幣別S_I() As String
            Get
                Return CType(_帳款幣別, EI_中心幣別).ToString
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Delivery-location entity. Its key 序 is generated by the database, and it refers to a
    ''' customer only by the plain value in 客戶代號, with no Association declared.
    ''' </summary>
    <Table(Name:="dbo.X12送貨地點")>
    Public Class X12送貨地點
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Holds 0 on a new object until an insert is submitted and the generated identity is
        ''' copied back.
        ''' </summary>
        Private _序 As Int32
        Private _客戶代號 As String
        Private _稱呼 As String
        Private _簡稱 As String
        Private _電話 As String
        Private _傳真 As String
        Private _接洽人 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _送貨地址 As String
        Private _備註 As String
        Private _順序 As Nullable(Of Int32)

        ''' <summary>
        ''' IDENTITY column. IsDbGenerated leaves it out of the INSERT, and AutoSync.OnInsert reads
        ''' the new value back into _序 after the insert, so a value set beforehand is not what the
        ''' database stores.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Int32
            Get
                Return Me._序
            End Get
            Set(ByVal value As Int32)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required customer code, not declared as a key here. The link to LSX11客戶 exists only as
        ''' matching values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._客戶代號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")> _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._稱呼, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._稱呼 = value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only required text column besides 客戶代號; all the other text columns of this class
        ''' accept Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._簡稱, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._電話, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._傳真, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")> _
        Public Property 接洽人() As String
            Get
                Return Me._接洽人
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._接洽人, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._接洽人 = value
                    Me.SendPropertyChanged("接洽人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._郵遞區號, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._縣市鄉鎮, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._送貨地址, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If ((String.Equals(Me._備註, value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable integer; Nothing is a valid stored value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Nullable(Of Int32)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Int32))
                ' Nullable.Equals treats empty against empty as equal but empty against 0 as
                ' different, so replacing an empty value with 0 raises both events.
                If ((Me._順序.Equals(value) = False)) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same guarded raise with the shared empty-name args as in the other two classes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Raises with new args naming the property that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Bindable, unmapped combined address, rebuilt on each read from 縣市鄉鎮 followed by 送貨地址.
        ''' </summary>
        <Bindable(True)> _
        Public ReadOnly Property 市鎮地址() As String
            Get
                ' Each part goes through VFunction.IsNull with "" as the second argument, and the
                ' two results are joined directly with no separator. Any spacing between town and
                ' address has to come from the data itself.
                Return VFunction.IsNull(縣市鄉鎮, "") _
                    & VFunction.IsNull(送貨地址, "")
            End Get
        End Property
    End Class
End Namespace
