' Maps one row of the dbo.B0C工單編號 table to an object for LINQ to SQL. Each Column-tagged property
' reads and writes the private field named in its Storage setting, and its DbType string describes
' the SQL Server column that the value is loaded from and saved to. Every setter follows the same
' order: compare with the stored value, raise PropertyChanging, assign, then raise PropertyChanged
' with the property's name. This lets a DataContext that tracks the instance capture old values
' before they are overwritten. The EntitySet built in the constructor holds the B4C工單印刷明細 rows
' matched on 工單編號, and its attach and detach callbacks keep each child's back-reference pointing
' at this object.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC41
''' <summary>
''' The Table attribute is what lets a DataContext build queries, inserts and updates for this type
''' against the named table; the attributes on the properties below must keep matching that table's
''' columns.
''' </summary>
<Table([Name]:="dbo.B0C工單編號")> _
Public Class B0C工單編號
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance is reused for every PropertyChanging notification, so no allocation
    ''' happens per change. Because its property name is empty, listeners learn only that some value
    ''' on this object is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        new PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Holds the primary key. The association below uses the same value as ThisKey to find child
    ''' rows, so child rows whose key differs from this value will not appear in the set.
    ''' </summary>
    Private _工單編號 As String

    ''' <summary>
    ''' The default Date of a new instance lies outside the SmallDateTime range, so this field must
    ''' be assigned before the row is inserted.
    ''' </summary>
    Private _工單日期 As Date

    Private _客戶代號 As String

    ''' <summary>
    ''' Byte and TinyInt share the range 0 to 255, so every Byte value fits the column unchanged.
    ''' </summary>
    Private _營業稅別 As Byte

    Private _接洽人員 As String

    Private _業務姓名 As String

    Private _工務姓名 As String

    Private _品名名稱 As String

    Private _規格描述 As String

    Private _工單數量 As Integer

    Private _單位 As String

    Private _成品規格 As String

    Private _成品尺寸 As String

    Private _扉頁紙張序號 As Integer

    Private _請款備註 As String

    Private _估價備註 As String

    Private _工單備註 As String

    Private _排程備註 As String

    Private _交易備註 As String

    Private _列印明細 As Boolean

    Private _估價編號 As String

    Private _訂單號碼 As String

    Private _發票號碼 As String

    Private _出貨方式 As String

    Private _送貨稱呼 As String

    Private _送貨電話 As String

    Private _送貨接洽人 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _送貨地址 As String

    Private _送貨備註 As String

    ''' <summary>
    ''' A Nullable(Of Date) lets the column's NULL round-trip as Nothing; the NOT NULL date fields
    ''' above use plain Date instead.
    ''' </summary>
    Private _付印時間 As System.Nullable(Of Date)

    Private _預交日期 As Date

    Private _出貨日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Decimal(14,4) keeps four decimal places and ten digits before the point, so a value such as
    ''' 1.23456 is stored with only four decimals.
    ''' </summary>
    Private _出貨數量 As Decimal

    Private _紙張來源 As Byte

    Private _印版來源 As String

    Private _印後版務 As String

    Private _留版紀錄 As String

    Private _牌價等級 As String

    Private _加工備註 As String

    Private _錯誤原因 As String

    ''' <summary>
    ''' Backs a fixed-length Char(4) column; see the property below for how padding affects
    ''' comparisons.
    ''' </summary>
    Private _應收月份 As String

    Private _工單來源 As String

    Private _狀態 As Integer

    Private _無版 As Boolean

    Private _墨客 As Integer

    ''' <summary>
    ''' The EntitySet is created once in the constructor and never replaced, because its attach and
    ''' detach callbacks are bound only to that instance.
    ''' </summary>
    Private _B4C工單印刷明細 As EntitySet(Of B4C工單印刷明細)

    Public Sub New()
        MyBase.New
        ' The two callbacks run whenever an entity is added to or removed from the set. They keep
        ' the child's reference to its parent in step with the collection, whether the change
        ' comes from user code or from the DataContext loading rows.
        Me._B4C工單印刷明細 = New EntitySet(Of B4C工單印刷明細)(AddressOf Me.attach_B4C工單印刷明細, AddressOf Me.detach_B4C工單印刷明細)
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes this column the identity that the DataContext uses to track the object,
    ''' and CanBeNull:=false states that a String here must not be Nothing, matching NOT NULL.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case sensitivity. So replacing Nothing with "" counts as a change, and so does "a"
            ' with "A"; assigning an equal value raises no events and does not mark the object as
            ' modified.
            If (String.Equals(Me._工單編號, value) = false) Then
                ' PropertyChanging must be raised before the field is overwritten, so a tracking
                ' DataContext can record the original value; swapping this with the assignment
                ' would lose the old value.
                Me.SendPropertyChanging
                Me._工單編號 = value
                ' The string passed here must match the property name exactly, because bindings
                ' look the property up by this text; renaming the property without updating the
                ' literal silently breaks those listeners.
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only minutes, so the seconds of an assigned Date are not preserved once
    ''' the row is saved and reloaded.
    ''' </summary>
    <Column(Storage:="_工單日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 工單日期() As Date
        Get
            Return Me._工單日期
        End Get
        Set
            ' Date equality compares the full value including seconds. Two values differing only
            ' in seconds therefore count as a change and raise both events, even though the stored
            ' column cannot tell them apart.
            If ((Me._工單日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單日期 = value
                Me.SendPropertyChanged("工單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only String columns need CanBeNull:=false to express NOT NULL; value-type properties such as
    ''' Date or Integer cannot hold Nothing, so their attributes omit it.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            ' With Option Strict On, callers must convert wider integers explicitly before
            ' assigning. For example, CByte(300) throws OverflowException, so out-of-range values
            ' never reach this setter.
            If ((Me._營業稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' String columns without CanBeNull:=false accept Nothing, which is written as NULL.
    ''' NVarChar(40) limits the column to 40 characters, and nothing in this setter checks the
    ''' length.
    ''' </summary>
    <Column(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set
            If (String.Equals(Me._接洽人員, value) = false) Then
                Me.SendPropertyChanging
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Column(Storage:="_業務姓名", DbType:="NVarChar(8)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set
            If (String.Equals(Me._業務姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_工務姓名", DbType:="NVarChar(8)")> _
    Public Property 工務姓名() As String
        Get
            Return Me._工務姓名
        End Get
        Set
            If (String.Equals(Me._工務姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._工務姓名 = value
                Me.SendPropertyChanged("工務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_品名名稱", DbType:="NVarChar(60)")> _
    Public Property 品名名稱() As String
        Get
            Return Me._品名名稱
        End Get
        Set
            If (String.Equals(Me._品名名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._品名名稱 = value
                Me.SendPropertyChanged("品名名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_規格描述", DbType:="NVarChar(120)")> _
    Public Property 規格描述() As String
        Get
            Return Me._規格描述
        End Get
        Set
            If (String.Equals(Me._規格描述, value) = false) Then
                Me.SendPropertyChanging
                Me._規格描述 = value
                Me.SendPropertyChanged("規格描述")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer; a new instance starts at 0 and inserts 0 unless
    ''' it is assigned.
    ''' </summary>
    <Column(Storage:="_工單數量", DbType:="Int NOT NULL")> _
    Public Property 工單數量() As Integer
        Get
            Return Me._工單數量
        End Get
        Set
            If ((Me._工單數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單數量 = value
                Me.SendPropertyChanged("工單數量")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    <Column(Storage:="_成品規格", DbType:="NVarChar(14)")> _
    Public Property 成品規格() As String
        Get
            Return Me._成品規格
        End Get
        Set
            If (String.Equals(Me._成品規格, value) = false) Then
                Me.SendPropertyChanging
                Me._成品規格 = value
                Me.SendPropertyChanged("成品規格")
            End If
        End Set
    End Property

    <Column(Storage:="_成品尺寸", DbType:="NVarChar(18)")> _
    Public Property 成品尺寸() As String
        Get
            Return Me._成品尺寸
        End Get
        Set
            If (String.Equals(Me._成品尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._成品尺寸 = value
                Me.SendPropertyChanged("成品尺寸")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other NOT NULL Integer columns, this starts at 0 on a new instance, and that 0 is
    ''' inserted if the field is never set.
    ''' </summary>
    <Column(Storage:="_扉頁紙張序號", DbType:="Int NOT NULL")> _
    Public Property 扉頁紙張序號() As Integer
        Get
            Return Me._扉頁紙張序號
        End Get
        Set
            If ((Me._扉頁紙張序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._扉頁紙張序號 = value
                Me.SendPropertyChanged("扉頁紙張序號")
            End If
        End Set
    End Property

    <Column(Storage:="_請款備註", DbType:="NVarChar(30)")> _
    Public Property 請款備註() As String
        Get
            Return Me._請款備註
        End Get
        Set
            If (String.Equals(Me._請款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._請款備註 = value
                Me.SendPropertyChanged("請款備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no declared length limit, unlike the sized NVarChar columns above.
    ''' </summary>
    <Column(Storage:="_估價備註", DbType:="NVarChar(MAX)")> _
    Public Property 估價備註() As String
        Get
            Return Me._估價備註
        End Get
        Set
            If (String.Equals(Me._估價備註, value) = false) Then
                Me.SendPropertyChanging
                Me._估價備註 = value
                Me.SendPropertyChanged("估價備註")
            End If
        End Set
    End Property

    <Column(Storage:="_工單備註", DbType:="NVarChar(MAX)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set
            If (String.Equals(Me._工單備註, value) = false) Then
                Me.SendPropertyChanging
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    <Column(Storage:="_排程備註", DbType:="NVarChar(MAX)")> _
    Public Property 排程備註() As String
        Get
            Return Me._排程備註
        End Get
        Set
            If (String.Equals(Me._排程備註, value) = false) Then
                Me.SendPropertyChanging
                Me._排程備註 = value
                Me.SendPropertyChanged("排程備註")
            End If
        End Set
    End Property

    <Column(Storage:="_交易備註", DbType:="NVarChar(MAX)")> _
    Public Property 交易備註() As String
        Get
            Return Me._交易備註
        End Get
        Set
            If (String.Equals(Me._交易備註, value) = false) Then
                Me.SendPropertyChanging
                Me._交易備註 = value
                Me.SendPropertyChanged("交易備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, so a new instance inserts False unless this property is set.
    ''' </summary>
    <Column(Storage:="_列印明細", DbType:="Bit NOT NULL")> _
    Public Property 列印明細() As Boolean
        Get
            Return Me._列印明細
        End Get
        Set
            If ((Me._列印明細 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._列印明細 = value
                Me.SendPropertyChanged("列印明細")
            End If
        End Set
    End Property

    <Column(Storage:="_估價編號", DbType:="NVarChar(12)")> _
    Public Property 估價編號() As String
        Get
            Return Me._估價編號
        End Get
        Set
            If (String.Equals(Me._估價編號, value) = false) Then
                Me.SendPropertyChanging
                Me._估價編號 = value
                Me.SendPropertyChanged("估價編號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="NVarChar(14)")> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set
            If (String.Equals(Me._訂單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_發票號碼", DbType:="NVarChar(15)")> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set
            If (String.Equals(Me._發票號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨方式", DbType:="NVarChar(8)")> _
    Public Property 出貨方式() As String
        Get
            Return Me._出貨方式
        End Get
        Set
            If (String.Equals(Me._出貨方式, value) = false) Then
                Me.SendPropertyChanging
                Me._出貨方式 = value
                Me.SendPropertyChanged("出貨方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨稱呼", DbType:="NVarChar(40)")> _
    Public Property 送貨稱呼() As String
        Get
            Return Me._送貨稱呼
        End Get
        Set
            If (String.Equals(Me._送貨稱呼, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨稱呼 = value
                Me.SendPropertyChanged("送貨稱呼")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨電話", DbType:="NVarChar(32)")> _
    Public Property 送貨電話() As String
        Get
            Return Me._送貨電話
        End Get
        Set
            If (String.Equals(Me._送貨電話, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨電話 = value
                Me.SendPropertyChanged("送貨電話")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨接洽人", DbType:="NVarChar(14)")> _
    Public Property 送貨接洽人() As String
        Get
            Return Me._送貨接洽人
        End Get
        Set
            If (String.Equals(Me._送貨接洽人, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨接洽人 = value
                Me.SendPropertyChanged("送貨接洽人")
            End If
        End Set
    End Property

    <Column(Storage:="_郵遞區號", DbType:="NVarChar(6)")> _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set
            If (String.Equals(Me._郵遞區號, value) = false) Then
                Me.SendPropertyChanging
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")> _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set
            If (String.Equals(Me._縣市鄉鎮, value) = false) Then
                Me.SendPropertyChanging
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
    Public Property 送貨地址() As String
        Get
            Return Me._送貨地址
        End Get
        Set
            If (String.Equals(Me._送貨地址, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨備註", DbType:="NVarChar(MAX)")> _
    Public Property 送貨備註() As String
        Get
            Return Me._送貨備註
        End Get
        Set
            If (String.Equals(Me._送貨備註, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨備註 = value
                Me.SendPropertyChanged("送貨備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The nullable date uses the same SmallDateTime column type as 工單日期 but allows NULL, so
    ''' Nothing is a valid stored state.
    ''' </summary>
    <Column(Storage:="_付印時間", DbType:="SmallDateTime")> _
    Public Property 付印時間() As System.Nullable(Of Date)
        Get
            Return Me._付印時間
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and an empty value as unequal to
            ' any date. Setting Nothing when the field is already Nothing raises nothing, while
            ' setting a date over Nothing raises both events.
            If (Me._付印時間.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._付印時間 = value
                Me.SendPropertyChanged("付印時間")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same precondition as 工單日期: it is NOT NULL, so a default Date must be replaced with
    ''' one inside the SmallDateTime range before insert.
    ''' </summary>
    <Column(Storage:="_預交日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set
            If ((Me._預交日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="SmallDateTime")> _
    Public Property 出貨日期() As System.Nullable(Of Date)
        Get
            Return Me._出貨日期
        End Get
        Set
            If (Me._出貨日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column keeps four decimal places, so assigned values with more decimals will differ from
    ''' what is read back.
    ''' </summary>
    <Column(Storage:="_出貨數量", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 出貨數量() As Decimal
        Get
            Return Me._出貨數量
        End Get
        Set
            ' Decimal equality compares numeric value, not scale, so assigning 1.00 over 1.0
            ' counts as no change and raises no events.
            If ((Me._出貨數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出貨數量 = value
                Me.SendPropertyChanged("出貨數量")
            End If
        End Set
    End Property

    <Column(Storage:="_紙張來源", DbType:="TinyInt NOT NULL")> _
    Public Property 紙張來源() As Byte
        Get
            Return Me._紙張來源
        End Get
        Set
            If ((Me._紙張來源 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張來源 = value
                Me.SendPropertyChanged("紙張來源")
            End If
        End Set
    End Property

    <Column(Storage:="_印版來源", DbType:="NVarChar(30)")> _
    Public Property 印版來源() As String
        Get
            Return Me._印版來源
        End Get
        Set
            If (String.Equals(Me._印版來源, value) = false) Then
                Me.SendPropertyChanging
                Me._印版來源 = value
                Me.SendPropertyChanged("印版來源")
            End If
        End Set
    End Property

    <Column(Storage:="_印後版務", DbType:="NVarChar(8)")> _
    Public Property 印後版務() As String
        Get
            Return Me._印後版務
        End Get
        Set
            If (String.Equals(Me._印後版務, value) = false) Then
                Me.SendPropertyChanging
                Me._印後版務 = value
                Me.SendPropertyChanged("印後版務")
            End If
        End Set
    End Property

    <Column(Storage:="_留版紀錄", DbType:="NVarChar(MAX)")> _
    Public Property 留版紀錄() As String
        Get
            Return Me._留版紀錄
        End Get
        Set
            If (String.Equals(Me._留版紀錄, value) = false) Then
                Me.SendPropertyChanging
                Me._留版紀錄 = value
                Me.SendPropertyChanged("留版紀錄")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This string column is declared NOT NULL with CanBeNull:=false, so it must hold a value,
    ''' unlike most string columns in this class.
    ''' </summary>
    <Column(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 牌價等級() As String
        Get
            Return Me._牌價等級
        End Get
        Set
            If (String.Equals(Me._牌價等級, value) = false) Then
                Me.SendPropertyChanging
                Me._牌價等級 = value
                Me.SendPropertyChanged("牌價等級")
            End If
        End Set
    End Property

    <Column(Storage:="_加工備註", DbType:="NVarChar(MAX)")> _
    Public Property 加工備註() As String
        Get
            Return Me._加工備註
        End Get
        Set
            If (String.Equals(Me._加工備註, value) = false) Then
                Me.SendPropertyChanging
                Me._加工備註 = value
                Me.SendPropertyChanged("加工備註")
            End If
        End Set
    End Property

    <Column(Storage:="_錯誤原因", DbType:="NVarChar(MAX)")> _
    Public Property 錯誤原因() As String
        Get
            Return Me._錯誤原因
        End Get
        Set
            If (String.Equals(Me._錯誤原因, value) = false) Then
                Me.SendPropertyChanging
                Me._錯誤原因 = value
                Me.SendPropertyChanged("錯誤原因")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so SQL Server pads shorter values with spaces. After "123" is saved
    ''' and reloaded, the field holds "123 ", and assigning "123" again counts as a change under the
    ''' ordinal comparison below.
    ''' </summary>
    <Column(Storage:="_應收月份", DbType:="Char(4)")> _
    Public Property 應收月份() As String
        Get
            Return Me._應收月份
        End Get
        Set
            If (String.Equals(Me._應收月份, value) = false) Then
                Me.SendPropertyChanging
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property

    <Column(Storage:="_工單來源", DbType:="NVarChar(12)")> _
    Public Property 工單來源() As String
        Get
            Return Me._工單來源
        End Get
        Set
            If (String.Equals(Me._工單來源, value) = false) Then
                Me.SendPropertyChanging
                Me._工單來源 = value
                Me.SendPropertyChanged("工單來源")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is accepted here; no range or set of allowed codes is enforced in this class.
    ''' </summary>
    <Column(Storage:="_狀態", DbType:="Int NOT NULL")> _
    Public Property 狀態() As Integer
        Get
            Return Me._狀態
        End Get
        Set
            If ((Me._狀態 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property

    <Column(Storage:="_無版", DbType:="Bit NOT NULL")> _
    Public Property 無版() As Boolean
        Get
            Return Me._無版
        End Get
        Set
            If ((Me._無版 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._無版 = value
                Me.SendPropertyChanged("無版")
            End If
        End Set
    End Property

    <Column(Storage:="_墨客", DbType:="Int NOT NULL")> _
    Public Property 墨客() As Integer
        Get
            Return Me._墨客
        End Get
        Set
            If ((Me._墨客 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._墨客 = value
                Me.SendPropertyChanged("墨客")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links this row to every B4C工單印刷明細 row whose 工單編號 equals this row's 工單編號. The Name identifies
    ''' the relationship, so the child side's matching Association must use the same name to pair
    ''' with it.
    ''' </summary>
    <Association(Name:="B0C工單編號_B4C工單印刷明細", Storage:="_B4C工單印刷明細", ThisKey:="工單編號", OtherKey:="工單編號")> _
    Public Property B4C工單印刷明細() As EntitySet(Of B4C工單印刷明細)
        Get
            Return Me._B4C工單印刷明細
        End Get
        Set
            ' Assign copies the items of the given collection into the existing set rather than
            ' replacing the field, so the attach and detach callbacks stay wired and run for each
            ' item added or removed.
            Me._B4C工單印刷明細.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Raised before a value changes with no property name; a DataContext subscribes to this to
    ''' know when to snapshot the object.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can intercept or extend the notification; every setter and
    ''' both association callbacks go through here.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field that Visual Basic generates for the event;
        ' it is Nothing while no handler is attached, and then nothing is raised.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Builds a new PropertyChangedEventArgs on each call, carrying the property name given by the
    ''' setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Same guard as above on the generated PropertyChangedEvent field: the event is raised
        ' only when at least one handler is attached.
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a child is added, whether by user code or by loading from the
    ''' DataContext.
    ''' </summary>
    Private Sub attach_B4C工單印刷明細(ByVal entity As B4C工單印刷明細)
        ' Announces a pending change on this parent before the child is modified, so a tracking
        ' DataContext sees this object as affected by the new relationship.
        Me.SendPropertyChanging
        ' Points the child's back-reference at this object, keeping both sides of the relationship
        ' consistent when code only adds to the collection.
        entity.B0C工單編號 = Me
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a child is removed from the collection.
    ''' </summary>
    Private Sub detach_B4C工單印刷明細(ByVal entity As B4C工單印刷明細)
        Me.SendPropertyChanging
        ' Clears the child's back-reference so the removed child no longer claims this row as its
        ' parent.
        entity.B0C工單編號 = Nothing
    End Sub
End Class
End Namespace
