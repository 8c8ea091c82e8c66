' Maps two order-related database tables to LINQ to SQL entity classes: a detail row keyed by an
' identity column, and a child row keyed by the detail's key plus a second key. Each scalar
' property raises PropertyChanging before it writes its field and PropertyChanged after, so a
' DataContext can track edits and bound UI can refresh. Associations are kept consistent in both
' directions: setting a reference property updates the other side's collection and copies the
' foreign-key value, and adding to or removing from a collection calls back into the child's
' reference property. A raw foreign-key property cannot be changed once its matching reference has
' been loaded or assigned.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC27
#Region "POrder O2訂單明細"
    ''' <summary>
    ''' Entity for table POrder.O2訂單明細; it is the child of O1訂單 through O1序號, and the parent of
    ''' O3A送貨地址, O3B另計費用 and OW訂單製作 collections and of a single O3C備註說明, all joined on this row's
    ''' 序號.
    ''' </summary>
    <Table(Name:="POrder.O2訂單明細")> _
    Public Class O2訂單明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Shared by every instance because the changing event carries no property name, so one
        ''' allocation serves every call to SendPropertyChanging.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the identity primary key; it holds 0 on a new object until the
        ''' database value is read back after insert.
        ''' </summary>
        Private _序號 As Integer

        ''' <summary>
        ''' Foreign key to O1訂單; it is kept equal to _O1訂單's entity key by the vO1訂單 setter and
        ''' guarded by the O1序號 setter.
        ''' </summary>
        Private _O1序號 As System.Nullable(Of Integer)

        Private _摘要 As String

        Private _單價 As Decimal

        Private _數量 As Integer

        Private _計價數量 As Integer

        Private _單位 As String

        Private _促銷序號 As System.Nullable(Of Integer)

        Private _折扣 As System.Nullable(Of Integer)

        Private _預交日期 As System.Nullable(Of Date)

        Private _送貨方式 As Integer

        Private _轉單 As Boolean

        Private _加強提示 As System.Nullable(Of Integer)

        Private _分批出貨 As Boolean

        Private _說明 As String

        Private _備註 As String

        Private _進度 As Byte

        Private _不列帳 As Boolean

        Private _不印單價 As Boolean

        Private _業績點數 As Decimal

        Private _美工人員 As System.Nullable(Of Integer)

        Private _品名 As String

        Private _AX42序號 As System.Nullable(Of Integer)

        Private _A批號 As String

        Private _BPP序號 As System.Nullable(Of Integer)

        Private _B單雙面 As System.Nullable(Of Boolean)

        Private _B樣式 As String

        Private _B模數 As Integer

        Private _B免運費 As System.Nullable(Of Boolean)

        Private _CM1序號 As System.Nullable(Of Integer)

        Private _C尺寸 As String

        Private _C才數 As System.Nullable(Of Integer)

        Private _C基本價 As System.Nullable(Of Integer)

        Private _D急件 As System.Nullable(Of Boolean)

        Private _DPW序號 As System.Nullable(Of Integer)

        Private _DC1序號 As System.Nullable(Of Integer)

        Private _金額 As Decimal

        Private _狀態 As Integer

        Private _進度製作 As Byte

        Private _進度出貨 As Byte

        Private _簽核人員 As Integer

        Private _簽核日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' The three EntitySet fields and two EntityRef fields are created in the constructor, so
        ''' none of them is Nothing after construction.
        ''' </summary>
        Private _dbO3A送貨地址 As EntitySet(Of O3A送貨地址)

        Private _dbO3B另計費用 As EntitySet(Of O3B另計費用)

        Private _dbO3C備註說明 As EntityRef(Of O3C備註說明)

        Private _dbOW訂單製作 As EntitySet(Of OW訂單製作)

        Private _O1訂單 As EntityRef(Of O1訂單)

        ''' <summary>
        ''' Builds the association holders; the EntitySet constructors receive this class's attach
        ''' and detach methods, which is how adding to or removing from a collection reaches the
        ''' child's back-reference.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Without these delegates, items added to dbO3A送貨地址 would not get vO2訂單明細 set and
            ' would keep whatever O2序號 they already had.
            _dbO3A送貨地址 = New EntitySet(Of O3A送貨地址)(AddressOf Me.attach_dbO3A送貨地址, AddressOf Me.detach_dbO3A送貨地址)

            _dbO3B另計費用 = New EntitySet(Of O3B另計費用)(AddressOf Me.attach_dbO3B另計費用, AddressOf Me.detach_dbO3B另計費用)

            ' A new EntityRef reports HasLoadedOrAssignedValue as False until a value is loaded or
            ' assigned, which the reference setters and the foreign-key guard depend on.
            _dbO3C備註說明 = New EntityRef(Of O3C備註說明)

            _dbOW訂單製作 = New EntitySet(Of OW訂單製作)(AddressOf Me.attach_dbOW訂單製作, AddressOf Me.detach_dbOW訂單製作)

            _O1訂單 = New EntityRef(Of O1訂單)
        End Sub

        ''' <summary>
        ''' Identity key; AutoSync.OnInsert makes LINQ to SQL read the database-assigned value back
        ''' into _序號 after the row is inserted.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' Events are raised only on a real change; assigning the current value again does
                ' nothing, so the tracker sees no edit.
                If ((Me._序號 = value) = False) Then
                    ' Changing must fire before the field is written, so a tracker listening to it
                    ' still sees the old value.
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_O1序號", DbType:="Int")> _
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
                ' different, so clearing a key set to 0 counts as a change.
                If (Me._O1序號.Equals(value) = False) Then
                    ' Once vO1訂單 is loaded or assigned, the key can only move by setting vO1訂單;
                    ' changing the raw number would leave the reference pointing at a different
                    ' row than the key.
                    If Me._O1訂單.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side without throwing, so a
                ' Nothing field can be compared safely.
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality compares numeric value, so setting 12.50 when 12.5 is stored
                ' counts as no change and raises no events.
                If ((Me._單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from 數量; this class keeps no rule tying the two together, so each must
        ''' be set on its own.
        ''' </summary>
        <Column(Storage:="_計價數量", DbType:="Int NOT NULL")> _
        Public Property 計價數量() As Integer
            Get
                Return Me._計價數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價數量 = value
                    Me.SendPropertyChanged("計價數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The NVarChar(4) length is not checked here; an over-long string is accepted by the
        ''' setter and only meets the column limit when changes are submitted.
        ''' </summary>
        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <Column(Storage:="_促銷序號", DbType:="Int")> _
        Public Property 促銷序號() As System.Nullable(Of Integer)
            Get
                Return Me._促銷序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._促銷序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._促銷序號 = value
                    Me.SendPropertyChanged("促銷序號")
                End If
            End Set
        End Property

        <Column(Storage:="_折扣", DbType:="Int")> _
        Public Property 折扣() As System.Nullable(Of Integer)
            Get
                Return Me._折扣
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._折扣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only minute precision, so a value read back from the database may
        ''' differ in seconds from what was assigned, and comparing it with the original then counts
        ''' as a change.
        ''' </summary>
        <Column(Storage:="_預交日期", DbType:="SmallDateTime")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._預交日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As Integer)
                If ((Me._送貨方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Column(Storage:="_轉單", DbType:="Bit NOT NULL")> _
        Public Property 轉單() As Boolean
            Get
                Return Me._轉單
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉單 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._轉單 = value
                    Me.SendPropertyChanged("轉單")
                End If
            End Set
        End Property

        <Column(Storage:="_加強提示", DbType:="Int")> _
        Public Property 加強提示() As System.Nullable(Of Integer)
            Get
                Return Me._加強提示
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._加強提示.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加強提示 = value
                    Me.SendPropertyChanged("加強提示")
                End If
            End Set
        End Property

        <Column(Storage:="_分批出貨", DbType:="Bit NOT NULL")> _
        Public Property 分批出貨() As Boolean
            Get
                Return Me._分批出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._分批出貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分批出貨 = value
                    Me.SendPropertyChanged("分批出貨")
                End If
            End Set
        End Property

        <Column(Storage:="_說明", DbType:="NVarChar(200)")> _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, range 0 to 255; converting a value such as 256 to Byte throws
        ''' OverflowException before this setter runs.
        ''' </summary>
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

        <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不列帳 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property

        <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不印單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,1) allows one decimal place and at most four digits before the point; the
        ''' setter does not round or range-check, so values outside that shape are only handled by
        ''' the database.
        ''' </summary>
        <Column(Storage:="_業績點數", DbType:="Decimal(5,1) NOT NULL")> _
        Public Property 業績點數() As Decimal
            Get
                Return Me._業績點數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._業績點數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業績點數 = value
                    Me.SendPropertyChanged("業績點數")
                End If
            End Set
        End Property

        <Column(Storage:="_美工人員", DbType:="Int")> _
        Public Property 美工人員() As System.Nullable(Of Integer)
            Get
                Return Me._美工人員
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._美工人員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._美工人員 = value
                    Me.SendPropertyChanged("美工人員")
                End If
            End Set
        End Property

        <Column(Storage:="_品名", DbType:="NVarChar(100)")> _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        <Column(Storage:="_AX42序號", DbType:="Int")> _
        Public Property AX42序號() As System.Nullable(Of Integer)
            Get
                Return Me._AX42序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._AX42序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._AX42序號 = value
                    Me.SendPropertyChanged("AX42序號")
                End If
            End Set
        End Property

        <Column(Storage:="_A批號", DbType:="NVarChar(30)")> _
        Public Property A批號() As String
            Get
                Return Me._A批號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A批號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A批號 = value
                    Me.SendPropertyChanged("A批號")
                End If
            End Set
        End Property

        <Column(Storage:="_BPP序號", DbType:="Int")> _
        Public Property BPP序號() As System.Nullable(Of Integer)
            Get
                Return Me._BPP序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._BPP序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._BPP序號 = value
                    Me.SendPropertyChanged("BPP序號")
                End If
            End Set
        End Property

        <Column(Storage:="_B單雙面", DbType:="Bit")> _
        Public Property B單雙面() As System.Nullable(Of Boolean)
            Get
                Return Me._B單雙面
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._B單雙面.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B單雙面 = value
                    Me.SendPropertyChanged("B單雙面")
                End If
            End Set
        End Property

        <Column(Storage:="_B樣式", DbType:="NVarChar(20)")> _
        Public Property B樣式() As String
            Get
                Return Me._B樣式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._B樣式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B樣式 = value
                    Me.SendPropertyChanged("B樣式")
                End If
            End Set
        End Property

        <Column(Storage:="_B模數", DbType:="Int NOT NULL")> _
        Public Property B模數() As Integer
            Get
                Return Me._B模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._B模數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B模數 = value
                    Me.SendPropertyChanged("B模數")
                End If
            End Set
        End Property

        <Column(Storage:="_B免運費", DbType:="Bit")> _
        Public Property B免運費() As System.Nullable(Of Boolean)
            Get
                Return Me._B免運費
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._B免運費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B免運費 = value
                    Me.SendPropertyChanged("B免運費")
                End If
            End Set
        End Property

        <Column(Storage:="_CM1序號", DbType:="Int")> _
        Public Property CM1序號() As System.Nullable(Of Integer)
            Get
                Return Me._CM1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._CM1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CM1序號 = value
                    Me.SendPropertyChanged("CM1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_C尺寸", DbType:="NVarChar(18)")> _
        Public Property C尺寸() As String
            Get
                Return Me._C尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C尺寸 = value
                    Me.SendPropertyChanged("C尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_C才數", DbType:="Int")> _
        Public Property C才數() As System.Nullable(Of Integer)
            Get
                Return Me._C才數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._C才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C才數 = value
                    Me.SendPropertyChanged("C才數")
                End If
            End Set
        End Property

        <Column(Storage:="_C基本價", DbType:="Int")> _
        Public Property C基本價() As System.Nullable(Of Integer)
            Get
                Return Me._C基本價
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._C基本價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C基本價 = value
                    Me.SendPropertyChanged("C基本價")
                End If
            End Set
        End Property

        <Column(Storage:="_D急件", DbType:="Bit")> _
        Public Property D急件() As System.Nullable(Of Boolean)
            Get
                Return Me._D急件
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._D急件.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D急件 = value
                    Me.SendPropertyChanged("D急件")
                End If
            End Set
        End Property

        <Column(Storage:="_DPW序號", DbType:="Int")> _
        Public Property DPW序號() As System.Nullable(Of Integer)
            Get
                Return Me._DPW序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DPW序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DPW序號 = value
                    Me.SendPropertyChanged("DPW序號")
                End If
            End Set
        End Property

        <Column(Storage:="_DC1序號", DbType:="Int")> _
        Public Property DC1序號() As System.Nullable(Of Integer)
            Get
                Return Me._DC1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DC1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DC1序號 = value
                    Me.SendPropertyChanged("DC1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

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

        <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
        Public Property 進度製作() As Byte
            Get
                Return Me._進度製作
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度製作 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度製作 = value
                    Me.SendPropertyChanged("進度製作")
                End If
            End Set
        End Property

        <Column(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度出貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度出貨 = value
                    Me.SendPropertyChanged("進度出貨")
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

        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many on 序號 = O3A送貨地址.O2序號; the collection's attach and detach callbacks keep each
        ''' child's back-reference in step.
        ''' </summary>
        <Association(Name:="O2訂單明細_O3A送貨地址", Storage:="_dbO3A送貨地址", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property dbO3A送貨地址() As EntitySet(Of O3A送貨地址)
            Get
                Return Me._dbO3A送貨地址
            End Get
            Set(ByVal value As EntitySet(Of O3A送貨地址))
                ' Assign replaces the collection's contents inside the existing EntitySet instead
                ' of swapping the field, so the attach and detach callbacks stay wired; each item
                ' removed or added passes through them.
                Me._dbO3A送貨地址.Assign(value)
            End Set
        End Property

        <Association(Name:="O2訂單明細_O3B另計費用", Storage:="_dbO3B另計費用", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property dbO3B另計費用() As EntitySet(Of O3B另計費用)
            Get
                Return Me._dbO3B另計費用
            End Get
            Set(ByVal value As EntitySet(Of O3B另計費用))
                Me._dbO3B另計費用.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' One-to-one where the foreign key lives on O3C備註說明 (IsForeignKey False), so this side
        ''' copies no key value itself.
        ''' </summary>
        <Association(Name:="O2訂單明細_O3C備註說明", Storage:="_dbO3C備註說明", ThisKey:="序號", OtherKey:="O2序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbO3C備註說明() As O3C備註說明
            Get
                Return Me._dbO3C備註說明.Entity
            End Get
            Set(ByVal value As O3C備註說明)
                Dim previousValue As O3C備註說明 = Me._dbO3C備註說明.Entity
                ' The second test lets the first assignment through even when it equals the
                ' current Nothing, which marks the reference as assigned so it is not loaded
                ' later.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._dbO3C備註說明.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old child is detached before the new one is set, so a row never has two
                    ' O3C備註說明 objects pointing back at it.
                    If (Not (previousValue) Is Nothing) Then
                        Me._dbO3C備註說明.Entity = Nothing
                        previousValue.vO2訂單明細 = Nothing
                    End If
                    Me._dbO3C備註說明.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Setting the child's back-reference is what carries this row's key to the
                        ' child side, since this side holds no key for the link.
                        value.vO2訂單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbO3C備註說明")
                End If
            End Set
        End Property

        <Association(Name:="O2訂單明細_OW訂單製作", Storage:="_dbOW訂單製作", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property dbOW訂單製作() As EntitySet(Of OW訂單製作)
            Get
                Return Me._dbOW訂單製作
            End Get
            Set(ByVal value As EntitySet(Of OW訂單製作))
                Me._dbOW訂單製作.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Foreign-key side of the link to O1訂單, with cascade delete; setting this property is the
        ''' way to move the row to another order once the reference has been loaded.
        ''' </summary>
        <Association(Name:="O1訂單_O2訂單明細", Storage:="_O1訂單", ThisKey:="O1序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE")> _
        Public Property vO1訂單() As O1訂單
            Get
                Return Me._O1訂單.Entity
            End Get
            Set(ByVal value As O1訂單)
                Dim previousValue As O1訂單 = Me._O1訂單.Entity
                ' Same guard as dbO3C備註說明: skip when nothing changes, except on the first
                ' assignment, so that assigning Nothing at first still marks the reference as
                ' assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._O1訂單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' The reference is cleared before removing from the old parent's
                        ' collection, so a detach callback that sets this property back to Nothing
                        ' finds no change and does not recurse.
                        Me._O1訂單.Entity = Nothing
                        previousValue.dbO2訂單明細.Remove(Me)
                    End If
                    Me._O1訂單.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Adding to the new parent's collection keeps the parent's in-memory list
                        ' in step with this row's reference.
                        value.dbO2訂單明細.Add(Me)
                        ' The key copied is whatever the parent holds right now; for a parent not
                        ' yet inserted that is its unsaved identity value.
                        Me._O1序號 = value.序號
                    Else
                        ' Clearing the reference also clears the key, so O1序號 becomes Nothing
                        ' instead of keeping a stale order number.
                        Me._O1序號 = CType(Nothing, System.Nullable(Of Integer))
                    End If
                    Me.SendPropertyChanged("vO1訂單")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field behind the PropertyChanging event;
        ''' checking it skips raising when nobody listens.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                ' Always sends the shared empty-name arguments, so listeners learn that something
                ' is about to change but not which property.
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new PropertyChangedEventArgs is made per call because each one carries the
                ' changed property's name.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Called by the EntitySet when an O3A送貨地址 is added; setting its vO2訂單明細 makes that setter
        ''' copy this row's 序號 into the child's O2序號.
        ''' </summary>
        Private Sub attach_dbO3A送貨地址(ByVal entity As O3A送貨地址)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Me
        End Sub

        ''' <summary>
        ''' Called when an item leaves the collection; clearing its back-reference sets its O2序號 to
        ''' 0, and the DeleteOnNull mapping on that association marks it for deletion on submit.
        ''' </summary>
        Private Sub detach_dbO3A送貨地址(ByVal entity As O3A送貨地址)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Nothing
        End Sub

        ''' <summary>
        ''' Same pattern as the address callbacks, for O3B另計費用 items added to dbO3B另計費用.
        ''' </summary>
        Private Sub attach_dbO3B另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Me
        End Sub

        Private Sub detach_dbO3B另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Nothing
        End Sub

        ''' <summary>
        ''' Same pattern for OW訂單製作 items; adding one to dbOW訂單製作 points its vO2訂單明細 at this row.
        ''' </summary>
        Private Sub attach_dbOW訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Me
        End Sub

        Private Sub detach_dbOW訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging()
            entity.vO2訂單明細 = Nothing
        End Sub
    End Class
#End Region
#Region "POrder O3送貨地址"
    ''' <summary>
    ''' Entity for table POrder.O3A送貨地址 (composite key O2序號 and X12序號), each row a child of one
    ''' O2訂單明細 through O2序號.
    ''' </summary>
    <Table(Name:="POrder.O3A送貨地址")> _
    Public Class O3A送貨地址
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' First part of the composite primary key and also the foreign key to O2訂單明細, so it
        ''' changes only through the guard in its setter or through vO2訂單明細.
        ''' </summary>
        Private _O2序號 As Integer

        Private _X12序號 As Integer

        Private _數量 As Integer

        ''' <summary>
        ''' Integer? is the same type as Nullable(Of Integer); Nothing maps to a database NULL.
        ''' </summary>
        Private _出貨單號 As Integer?

        ''' <summary>
        ''' Created in the constructor, so HasLoadedOrAssignedValue starts False and O2序號 can be set
        ''' directly until the reference is loaded or assigned.
        ''' </summary>
        Private _vO2訂單明細 As EntityRef(Of O2訂單明細)

        Public Sub New()
            MyBase.New()
            _vO2訂單明細 = New EntityRef(Of O2訂單明細)
        End Sub

        <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._O2序號 = value) = False) Then
                    ' After vO2訂單明細 is loaded or assigned, changing O2序號 directly would split the
                    ' key from the reference, so it throws and the reference must be set instead.
                    If Me._vO2訂單明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second key part; it has no association here, so it can be set freely, and together with
        ''' O2序號 it must be unique per row.
        ''' </summary>
        <Column(Storage:="_X12序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_出貨單號", DbType:="Int")> _
        Public Property 出貨單號() As Integer?
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Integer?)
                ' Nullable Equals lets Nothing compare with Nothing without throwing, so clearing
                ' an already empty value raises no events.
                If (Me._出貨單號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DeleteOnNull means that setting this reference to Nothing, including through the
        ''' parent's detach callback, schedules this row for deletion when changes are submitted.
        ''' </summary>
        <Association(Name:="O2訂單明細_O3A送貨地址", Storage:="_vO2訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vO2訂單明細() As O2訂單明細
            Get
                Return Me._vO2訂單明細.Entity
            End Get
            Set(ByVal value As O2訂單明細)
                Dim previousValue As O2訂單明細 = Me._vO2訂單明細.Entity
                ' Proceeds on a real change or on the first assignment while the reference is
                ' still unloaded, mirroring the guard in O2訂單明細's reference setters.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vO2訂單明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' Clearing first matters: Remove calls detach_dbO3A送貨地址, which sets this
                        ' property to Nothing; the current entity is then already Nothing and the
                        ' reference counts as assigned, so that inner call returns without doing
                        ' anything.
                        Me._vO2訂單明細.Entity = Nothing
                        previousValue.dbO3A送貨地址.Remove(Me)
                    End If
                    Me._vO2訂單明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Add calls attach_dbO3A送貨地址 on the new parent, which sets this property
                        ' to the same parent again; since the entity already equals it, that inner
                        ' call changes nothing.
                        value.dbO3A送貨地址.Add(Me)
                        ' Copies the parent's key, so a detail row with 序號 42 gives this row O2序號
                        ' 42.
                        Me._O2序號 = value.序號
                    Else
                        ' The key column is not nullable, so clearing the reference sets O2序號 to 0
                        ' instead of Nothing; such a row is the one DeleteOnNull removes on
                        ' submit.
                        Me._O2序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("vO2訂單明細")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same event helpers as in O2訂單明細: the changing event reuses the shared empty-name
        ''' arguments, and the changed event carries the property name and is raised only when a
        ''' handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
#End Region

End Namespace
