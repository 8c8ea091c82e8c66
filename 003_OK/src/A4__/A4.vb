' Maps one row of dbo.V9C工單明細 to a LINQ to SQL entity. Each column sits in a private field behind
' a property whose setter compares the new value with the old one and, only when they differ,
' raises PropertyChanging, stores the value and raises PropertyChanged, so a DataContext can track
' edits. Five EntityRef fields link the row one-to-one through 序號 to detail rows, and 計價公式 decides
' which of them the derived properties read. One more EntityRef ties the row by 工單編號 to a VC1工單狀態
' parent, and its setter keeps the parent's db工單明細 collection in step. The read-only properties at
' the end are not mapped: they build display values from stored fields and linked rows, while the
' check flag 選 lives only in memory.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Vic

Namespace A4工單
    ''' <summary>
    ''' Only members that carry a Column or Association attribute take part in queries and
    ''' SubmitChanges for this table; the helper properties at the end carry neither.
    ''' </summary>
    <Table(Name:="dbo.V9C工單明細")> _
    Public Class V9C工單明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Identity key, filled in by the database on insert; each of the five one-to-one
        ''' associations uses it as ThisKey.
        ''' </summary>
        Private _序號 As Integer
        ''' <summary>
        ''' Key shared with the parent VC1工單狀態; the v工單 setter overwrites it with the parent's own
        ''' 工單編號.
        ''' </summary>
        Private _工單編號 As String
        Private _開立時間 As Date
        Private _製程順序 As Integer
        Private _製程大綱 As Byte
        Private _製程名稱 As String
        Private _發包方式 As Byte
        Private _折數依據 As Byte
        Private _進度管理 As Boolean
        Private _項目順序 As Integer?
        Private _項目 As String
        Private _摘要 As String
        ''' <summary>
        ''' Quantity kept as text of up to 20 characters; 數量S returns it when no positive 訂料數量
        ''' applies.
        ''' </summary>
        Private _數量 As String
        Private _廠商代號 As String
        Private _營業稅別 As Byte
        Private _營業稅率 As Decimal
        Private _完成日期 As Date?
        Private _應付月份 As String
        Private _成本單價1 As Decimal
        Private _成本金額1 As Decimal
        Private _成本單價2 As Decimal
        Private _成本金額2 As Decimal
        Private _成本單價3 As Decimal
        Private _成本金額3 As Decimal
        Private _參考單價 As Decimal
        Private _參考金額 As Decimal
        Private _實際單價 As Decimal
        Private _實際金額 As Decimal
        Private _請款備註 As String
        Private _付款備註 As String
        Private _工作說明 As String
        Private _進度 As Byte
        ''' <summary>
        ''' Bit-flag value; 印採購單 reads and writes the B1_工單狀態.採購 bit inside it.
        ''' </summary>
        Private _狀態 As Integer
        Private _記帳 As Boolean?
        Private _廠商簡稱 As String
        ''' <summary>
        ''' Picks the linked detail row for the derived properties: 0 reads db一般明細, 1 reads db面積明細,
        ''' and 0 through 2 get the combined 工作說明S text.
        ''' </summary>
        Private _計價公式 As Byte
        Private _電話 As String
        Private _成本金額 As Decimal
        Private _匯率 As Decimal?
        Private _成本單價 As Decimal
        ''' <summary>
        ''' Nullable currency code; 幣別 turns it into an enum name and shows TWD when it is Nothing.
        ''' </summary>
        Private _帳款幣別 As Byte?
        Private _完成數量 As Integer
        Private _簽核人員 As Integer
        Private _簽核時間 As Date?
        Private _報價姓名 As String
        Private _採購人員 As Integer
        Private _工單類別 As Byte
        Private _工單名稱 As String
        Private _組別 As Char
        Private _傳真 As String
        Private _已對 As Boolean
        Private _指送 As String
        Private _採購日期 As Date?
        Private _付印時間 As Date?
        ''' <summary>
        ''' One-to-one links keyed by 序號; an empty EntityRef reports HasLoadedOrAssignedValue as
        ''' False until something is loaded or assigned.
        ''' </summary>
        Private _db一般明細 As EntityRef(Of B1C工單一般明細)
        Private _db面積明細 As EntityRef(Of B2C工單面積明細)
        Private _db紙張明細 As EntityRef(Of B3C工單紙張明細)
        Private _db印刷明細 As EntityRef(Of B4C工單印刷明細)
        Private _db裝訂明細 As EntityRef(Of B5C工單裝訂明細)
        ''' <summary>
        ''' Many-to-one link to the parent; while it holds a loaded or assigned value, the 工單編號
        ''' setter refuses any change.
        ''' </summary>
        Private _VC1工單狀態 As EntityRef(Of VC1工單狀態)
        '---------------------------------------------------
        Private m_check As Boolean 'check的狀態值
        '--------------------------------------------------
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Raised before each mapped value changes, always with the one shared, nameless argument
        ''' object.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' Raised after the field is written, carrying the name of the property that changed.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each EntityRef starts in its default, empty state, so the association setters treat the
        ''' first assignment as a change even when the value is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me._db一般明細 = CType(Nothing, EntityRef(Of B1C工單一般明細))
            Me._db面積明細 = CType(Nothing, EntityRef(Of B2C工單面積明細))
            Me._db紙張明細 = CType(Nothing, EntityRef(Of B3C工單紙張明細))
            Me._db印刷明細 = CType(Nothing, EntityRef(Of B4C工單印刷明細))
            Me._db裝訂明細 = CType(Nothing, EntityRef(Of B5C工單裝訂明細))
            Me._VC1工單狀態 = CType(Nothing, EntityRef(Of VC1工單狀態))
        End Sub

        ''' <summary>
        ''' With IsDbGenerated and AutoSync.OnInsert, LINQ to SQL leaves this column out of the
        ''' INSERT and reads the generated identity back into _序號 afterwards, so a value set before
        ''' insert is not kept.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' The setters compare first, so assigning the current value again raises neither
                ' event.
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    ' PropertyChanging fires while the old value is still in place and
                    ' PropertyChanged fires after the write, so handlers see the before and after
                    ' states in that order.
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' String.Equals counts two Nothing values as equal and compares case-sensitively,
                ' so changing "a" to "A" counts as a change.
                If (String.Equals(Me._工單編號, value) = False) Then
                    ' Once the parent reference is loaded or assigned, the key may only change
                    ' through v工單, because changing it here would leave the key and the linked
                    ' parent disagreeing.
                    If Me._VC1工單狀態.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime covers a narrower range than Date and rounds to the minute, so the default
        ''' Date of a new instance is out of range and 開立時間 must be set before insert.
        ''' </summary>
        <Column(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL")> _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set(ByVal value As Date)
                If ((Me._開立時間 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程順序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If ((Me._製程大綱 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False tells LINQ to SQL the column needs a value, and the column holds at most
        ''' eight characters.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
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

        <Column(Storage:="_折數依據", DbType:="TinyInt NOT NULL")> _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set(ByVal value As Byte)
                If ((Me._折數依據 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set(ByVal value As Boolean)
                If ((Me._進度管理 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Equals treats Nothing as equal to Nothing and unequal to any number, so
        ''' clearing a set value to Nothing raises both events.
        ''' </summary>
        <Column(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As Integer?
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As Integer?)
                If (Me._項目順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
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
        ''' Decimal(5,2) allows three digits before the point and two after: 5.00 or 999.99 fit,
        ''' while 1000 does not.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._營業稅率 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_完成日期", DbType:="SmallDateTime")> _
        Public Property 完成日期() As Date?
            Get
                Return Me._完成日期
            End Get
            Set(ByVal value As Date?)
                If (Me._完成日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed-width, so the database pads a shorter value with spaces and the value
        ''' read back can differ from the one written.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each 成本單價n maps to a SmallMoney column and each 成本金額n to a Money column, so the
        ''' unit-price columns have the far smaller range of the two.
        ''' </summary>
        <Column(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價1 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額1 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價2 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額2 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價3 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額3 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        <Column(Storage:="_參考單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 參考單價() As Decimal
            Get
                Return Me._參考單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._參考單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
                End If
            End Set
        End Property

        <Column(Storage:="_參考金額", DbType:="Money NOT NULL")> _
        Public Property 參考金額() As Decimal
            Get
                Return Me._參考金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._參考金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        <Column(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._實際單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
                End If
            End Set
        End Property

        <Column(Storage:="_實際金額", DbType:="Money NOT NULL")> _
        Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._實際金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
                End If
            End Set
        End Property

        <Column(Storage:="_請款備註", DbType:="NVarChar(100)")> _
        Public Property 請款備註() As String
            Get
                Return Me._請款備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._請款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._請款備註 = value
                    Me.SendPropertyChanged("請款備註")
                End If
            End Set
        End Property

        <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(100)")> _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds several flags at once; 印採購單 edits one bit and writes the result back through this
        ''' setter.
        ''' </summary>
        <Column(Storage:="_狀態", DbType:="Int NOT NULL")> _
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set(ByVal value As Integer)
                If ((Me._狀態 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Bit column without NOT NULL maps to Boolean?, so 記帳 has three states: True, False and
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_記帳", DbType:="Bit")> _
        Public Property 記帳() As Boolean?
            Get
                Return Me._記帳
            End Get
            Set(ByVal value As Boolean?)
                If (Me._記帳.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._記帳 = value
                    Me.SendPropertyChanged("記帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like 製程名稱, this must hold a value of at most twelve characters before submit.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價公式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable, but with the same Decimal(5,2) limits as 營業稅率.
        ''' </summary>
        <Column(Storage:="_匯率", DbType:="Decimal(5,2)")> _
        Public Property 匯率() As Decimal?
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As Decimal?)
                If (Me._匯率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._匯率 = value
                    Me.SendPropertyChanged("匯率")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Column(Storage:="_帳款幣別", DbType:="TinyInt")> _
        Public Property 帳款幣別() As Byte?
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte?)
                If (Me._帳款幣別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._完成數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._簽核人員 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核時間", DbType:="SmallDateTime")> _
        Public Property 簽核時間() As Date?
            Get
                Return Me._簽核時間
            End Get
            Set(ByVal value As Date?)
                If (Me._簽核時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核時間 = value
                    Me.SendPropertyChanged("簽核時間")
                End If
            End Set
        End Property

        <Column(Storage:="_報價姓名", DbType:="NVarChar(14)")> _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._報價姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_採購人員", DbType:="Int NOT NULL")> _
        Public Property 採購人員() As Integer
            Get
                Return Me._採購人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._採購人員 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        <Column(Storage:="_工單類別", DbType:="TinyInt NOT NULL")> _
        Public Property 工單類別() As Byte
            Get
                Return Me._工單類別
            End Get
            Set(ByVal value As Byte)
                If ((Me._工單類別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單類別 = value
                    Me.SendPropertyChanged("工單類別")
                End If
            End Set
        End Property

        <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An NChar(1) column mapped to one Char, so exactly one character is stored.
        ''' </summary>
        <Column(Storage:="_組別", DbType:="NChar(1) NOT NULL")> _
        Public Property 組別() As Char
            Get
                Return Me._組別
            End Get
            Set(ByVal value As Char)
                If ((Me._組別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已對 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        <Column(Storage:="_指送", DbType:="NVarChar(30)")> _
        Public Property 指送() As String
            Get
                Return Me._指送
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指送, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The SQL Date type keeps no time of day, unlike the SmallDateTime columns around it.
        ''' </summary>
        <Column(Storage:="_採購日期", DbType:="Date")> _
        Public Property 採購日期() As Date?
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As Date?)
                If (Me._採購日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Column(Storage:="_付印時間", DbType:="SmallDateTime")> _
        Public Property 付印時間() As Date?
            Get
                Return Me._付印時間
            End Get
            Set(ByVal value As Date?)
                If (Me._付印時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsForeignKey False together with IsUnique True: the B1C row holds the key in its B9C序號
        ''' column, matching this 序號, and at most one such row exists.
        ''' </summary>
        <Association(Name:="V9C工單明細_B1C工單一般明細", Storage:="_db一般明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property db一般明細() As B1C工單一般明細
            Get
                Return Me._db一般明細.Entity
            End Get
            Set(ByVal value As B1C工單一般明細)
                ' The old entity is captured first because this end's reference is cleared before
                ' the old detail is detached.
                Dim previousValue As B1C工單一般明細 = Me._db一般明細.Entity
                ' The second test lets the first assignment through even when both sides are
                ' equal, for example Nothing on a fresh instance, so the link counts as assigned
                ' afterwards.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._db一般明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Detaching the old detail: this end is cleared first, then the detail's
                    ' back-reference v工單明細V is cleared.
                    If ((previousValue Is Nothing) = False) Then
                        Me._db一般明細.Entity = Nothing
                        previousValue.v工單明細V = Nothing
                    End If
                    Me._db一般明細.Entity = value
                    ' The back-reference on the new detail is pointed at this row, so both ends
                    ' refer to each other.
                    If (Object.Equals(value, Nothing) = False) Then
                        value.v工單明細V = Me
                    End If
                    Me.SendPropertyChanged("db一般明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same one-to-one pattern as db一般明細, for B2C工單面積明細; 材料, 訂料尺寸 and 數量S read this link when
        ''' 計價公式 is 1.
        ''' </summary>
        <Association(Name:="V9C工單明細_B2C工單面積明細", Storage:="_db面積明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property db面積明細() As B2C工單面積明細
            Get
                Return Me._db面積明細.Entity
            End Get
            Set(ByVal value As B2C工單面積明細)
                Dim previousValue As B2C工單面積明細 = Me._db面積明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._db面積明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._db面積明細.Entity = Nothing
                        previousValue.v工單明細V = Nothing
                    End If
                    Me._db面積明細.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.v工單明細V = Me
                    End If
                    Me.SendPropertyChanged("db面積明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for B3C工單紙張明細; none of the derived properties here reads it.
        ''' </summary>
        <Association(Name:="V9C工單明細_B3C工單紙張明細", Storage:="_db紙張明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property db紙張明細() As B3C工單紙張明細
            Get
                Return Me._db紙張明細.Entity
            End Get
            Set(ByVal value As B3C工單紙張明細)
                Dim previousValue As B3C工單紙張明細 = Me._db紙張明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._db紙張明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._db紙張明細.Entity = Nothing
                        previousValue.v工單明細V = Nothing
                    End If
                    Me._db紙張明細.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.v工單明細V = Me
                    End If
                    Me.SendPropertyChanged("db紙張明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for B4C工單印刷明細, also joined on B9C序號.
        ''' </summary>
        <Association(Name:="V9C工單明細_B4C工單印刷明細", Storage:="_db印刷明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property db印刷明細() As B4C工單印刷明細
            Get
                Return Me._db印刷明細.Entity
            End Get
            Set(ByVal value As B4C工單印刷明細)
                Dim previousValue As B4C工單印刷明細 = Me._db印刷明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._db印刷明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._db印刷明細.Entity = Nothing
                        previousValue.v工單明細V = Nothing
                    End If
                    Me._db印刷明細.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.v工單明細V = Me
                    End If
                    Me.SendPropertyChanged("db印刷明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for B5C工單裝訂明細, also joined on B9C序號.
        ''' </summary>
        <Association(Name:="V9C工單明細_B5C工單裝訂明細", Storage:="_db裝訂明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property db裝訂明細() As B5C工單裝訂明細
            Get
                Return Me._db裝訂明細.Entity
            End Get
            Set(ByVal value As B5C工單裝訂明細)
                Dim previousValue As B5C工單裝訂明細 = Me._db裝訂明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._db裝訂明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._db裝訂明細.Entity = Nothing
                        previousValue.v工單明細V = Nothing
                    End If
                    Me._db裝訂明細.Entity = value
                    If (Object.Equals(value, Nothing) = False) Then
                        value.v工單明細V = Me
                    End If
                    Me.SendPropertyChanged("db裝訂明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsForeignKey True: this row holds the key, 工單編號, and it is matched to the parent's 工單編號.
        ''' </summary>
        <Association(Name:="VC1工單狀態_V9C工單明細", Storage:="_VC1工單狀態", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=True)> _
        Public Property v工單() As VC1工單狀態
            Get
                Return Me._VC1工單狀態.Entity
            End Get
            Set(ByVal value As VC1工單狀態)
                Dim previousValue As VC1工單狀態 = Me._VC1工單狀態.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._VC1工單狀態.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Leaving the old parent: this end is cleared first, then this row is removed
                    ' from the old parent's db工單明細 collection.
                    If ((previousValue Is Nothing) = False) Then
                        Me._VC1工單狀態.Entity = Nothing
                        previousValue.db工單明細.Remove(Me)
                    End If
                    Me._VC1工單狀態.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Joining the new parent's collection and copying its key straight into
                        ' _工單編號 skips the 工單編號 setter, so neither its exception nor its events
                        ' fire; only the v工單 notifications are raised.
                        value.db工單明細.Add(Me)
                        Me._工單編號 = value.工單編號
                    Else
                        ' With no parent, the key becomes Nothing although the column is NOT NULL,
                        ' so a parent or key must be in place again before submitting.
                        Me._工單編號 = CType(Nothing, String)
                    End If
                    Me.SendPropertyChanged("v工單")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Overridable, so a subclass can hook change notification; reusing the shared empty-name
        ''' argument avoids a new allocation on every change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new argument object is built on each call because it carries the specific property
        ''' name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        '--------------------------------------------------
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                ' 選 has no Column attribute, so it is never saved; Bindable and
                ' RefreshProperties.Repaint let a grid bind to it and redraw when it changes.
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                ' Assigned without comparison or notification, so change tracking never treats
                ' ticking 選 as an edit of the row.
                m_check = value
            End Set
        End Property

        ''' <summary>
        ''' Converts the raw 製程大綱 byte through Vic.Func.EnumParse on every read; nothing is cached,
        ''' so it always follows the current column value.
        ''' </summary>
        <Bindable(True)> _
        Public ReadOnly Property 製程E() As Vic.E2_製程大綱
            Get
                Return Vic.Func.EnumParse(Of Vic.E2_製程大綱)(Me.製程大綱)
            End Get
        End Property

        ''' <summary>
        ''' Same conversion for the 進度 byte, but without the Bindable attribute.
        ''' </summary>
        Public ReadOnly Property 進度E() As Vic.E1_工單進度
            Get
                Return Vic.Func.EnumParse(Of Vic.E1_工單進度)(Me.進度)
            End Get
        End Property

        Public ReadOnly Property 幣別() As String
            Get
                ' Reads the field directly: a present code becomes its frm.A1.E0_幣別 name, and a
                ' missing code falls through to the TWD name.
                If _帳款幣別.HasValue Then
                    Return Vic.Func.EnumParse(Of frm.A1.E0_幣別)(_帳款幣別.Value).ToString
                End If
                Return frm.A1.E0_幣別.TWD.ToString
            End Get
        End Property

        Public Property 印採購單() As Boolean
            Get
                ' Tests only the 採購 bit; other bits in 狀態 do not affect the result.
                Return (_狀態 And B1_工單狀態.採購) <> 0
            End Get
            Set(ByVal value As Boolean)
                ' Reads through the property so the final write goes back through the 狀態 setter,
                ' which raises events only when the bits really change.
                Dim m_value As Integer = 狀態
                m_value = m_value Or B1_工單狀態.採購
                ' OR first forces the bit on, then XOR flips it off when value is False, so the
                ' bit ends up cleared whether or not it was set, and no other bit moves; setting
                ' True on a 狀態 that already has the bit leaves it equal and raises no events.
                If Not value Then m_value = m_value Xor B1_工單狀態.採購
                狀態 = m_value
            End Set
        End Property

        ''' <summary>
        ''' Derived from the detail row chosen by 計價公式; reading the association may load that row
        ''' through LINQ to SQL deferred loading.
        ''' </summary>
        Public ReadOnly Property 材料() As Boolean
            Get
                Select Case _計價公式
                    Case 0
                        ' Formula 0 expects db一般明細 to be present, and returns True when its M1序號
                        ' is above zero.
                        Return db一般明細.M1序號 > 0
                    Case 1
                        ' Formula 1 applies the same test to the area detail row db面積明細.
                        Return db面積明細.M1序號 > 0
                    Case Else
                        ' Any other formula returns False without touching a detail row.
                        Return False
                End Select

            End Get
        End Property

        Public ReadOnly Property 訂料尺寸() As String
            Get
                ' Only formula 1 has a size: the 訂料尺寸 text of db面積明細 goes through
                ' VFunction.vText台寸補點0 with False, then, if non-empty, through
                ' VFunction.vText尺寸移除單位, and finally every space is removed; other formulas give
                ' an empty string.
                Select Case _計價公式
                    Case 1
                        訂料尺寸 = VFunction.vText台寸補點0(VFunction.IsNull(db面積明細.訂料尺寸, ""), False)
                        If Not String.IsNullOrEmpty(訂料尺寸) Then 訂料尺寸 = VFunction.vText尺寸移除單位(訂料尺寸).Replace(" ", "")
                        Return 訂料尺寸
                    Case Else
                        Return String.Empty
                End Select
            End Get
        End Property

        Public ReadOnly Property 工作說明S() As String
            Get
                ' For formulas 0, 1 and 2, the trimmed 指送 and 工作說明 are combined, with "送 " in
                ' front when 指送 is present; any other formula returns the trimmed 工作說明 alone.
                If _計價公式 = 0 OrElse _計價公式 = 1 OrElse _計價公式 = 2 Then
                    If Not String.IsNullOrEmpty(VFunction.IsNull(_工作說明, "").Trim) AndAlso Not String.IsNullOrEmpty(VFunction.IsNull(_指送, "").Trim) Then
                        ' Both present: 指送 "A" with 工作說明 " B " gives "送 A B".
                        Return "送 " & VFunction.IsNull(_指送, "").Trim & " " & VFunction.IsNull(_工作說明, "").Trim
                    ElseIf String.IsNullOrEmpty(VFunction.IsNull(_工作說明, "").Trim) AndAlso Not String.IsNullOrEmpty(VFunction.IsNull(_指送, "").Trim) Then
                        ' Only 指送 present: "A" gives "送 A".
                        Return "送 " & VFunction.IsNull(_指送, "").Trim
                    ElseIf Not String.IsNullOrEmpty(VFunction.IsNull(_工作說明, "").Trim) AndAlso String.IsNullOrEmpty(VFunction.IsNull(_指送, "").Trim) Then
                        ' Only 工作說明 present: it is returned trimmed, without the "送" prefix.
                        Return VFunction.IsNull(_工作說明, "").Trim
                    Else
                        ' Both blank or whitespace-only gives an empty string.
                        Return String.Empty
                    End If
                Else
                    Return VFunction.IsNull(_工作說明, "").Trim
                End If
            End Get
        End Property

        Public ReadOnly Property 數量S() As String
            Get
                ' Formula 1 with a positive 訂料數量 on the area detail returns that number as text,
                ' so 500 gives "500"; zero, or any other formula, falls back to the stored 數量
                ' text.
                If _計價公式 = 1 AndAlso VFunction.IsNull(db面積明細.訂料數量, 0) > 0 Then
                    Return VFunction.IsNull(db面積明細.訂料數量, 0).ToString
                End If
                ' May be Nothing, since the 數量 column allows NULL.
                Return _數量
            End Get
        End Property
    End Class
End Namespace
