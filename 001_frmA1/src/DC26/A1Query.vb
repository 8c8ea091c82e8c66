' Defines two LINQ to SQL entity classes: V9C工單明細 is mapped onto dbo.V9C工單明細 with the single key
' 序號, and OW訂單製作 is mapped onto POrder.OW訂單製作 with a composite key of O2序號 and 工單編號 and a
' foreign-key reference to B0C工單編號. Each property setter compares the incoming value with its
' backing field. Only when they differ does it raise PropertyChanging, write the field, and then
' raise PropertyChanged with the property name. A DataContext fills the private fields named in
' each ColumnAttribute Storage directly, so rows loaded from the database pass no setter and raise
' no events. In OW訂單製作 the 工單編號 key and the v工單編號 reference are kept in step: setting the
' reference rewrites the key and moves the object between the related db訂單製作 collections, while
' setting the key directly is refused once the reference holds a value.
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC26
''' <summary>
''' Maps the class to dbo.V9C工單明細. Only 序號 carries IsPrimaryKey, so a DataContext identifies and
''' caches objects of this type by 序號 alone, and two rows sharing a 序號 would resolve to one object.
''' No AssociationAttribute appears here, so values such as 工單編號 or 廠商代號 link to no other entity
''' through LINQ.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.V9C工單明細")>
Public Class V9C工單明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise from
    ''' any instance, which avoids an allocation per setter call. Because SendPropertyChanging takes
    ''' no name, a subscriber learns only that some property of the sender is about to change, not
    ''' which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As System.Int32

    Private _工單編號 As System.String

    Private _開立時間 As System.DateTime

    Private _製程順序 As System.Int32

    Private _製程大綱 As System.Byte

    Private _製程名稱 As System.String

    Private _發包方式 As System.Byte

    Private _折數依據 As System.Byte

    Private _進度管理 As System.Boolean

    ''' <summary>
    ''' Nullable because the Int column allows NULL; Nothing here stands for a database NULL and is
    ''' distinct from 0.
    ''' </summary>
    Private _項目順序 As System.Nullable(Of System.Int32)

    Private _項目 As System.String

    Private _計價公式 As System.Byte

    Private _摘要 As System.String

    ''' <summary>
    ''' Held as String because the column is NVarChar(20), so any arithmetic on it needs parsing,
    ''' and the column accepts text that is not a number.
    ''' </summary>
    Private _數量 As System.String

    Private _廠商代號 As System.String

    Private _營業稅別 As System.Byte

    Private _營業稅率 As System.Decimal

    Private _完成日期 As System.Nullable(Of System.DateTime)

    Private _完成數量 As System.Int32

    ''' <summary>
    ''' Char(4) is fixed width: SQL Server pads shorter stored values with trailing spaces, so a
    ''' value read back can differ from the one assigned, e.g. "12" returns as "12  ".
    ''' </summary>
    Private _應付月份 As System.String

    Private _成本單價1 As System.Decimal

    Private _成本金額1 As System.Decimal

    Private _成本單價2 As System.Decimal

    Private _成本金額2 As System.Decimal

    Private _成本單價3 As System.Decimal

    Private _成本金額3 As System.Decimal

    Private _參考單價 As System.Decimal

    Private _參考金額 As System.Decimal

    Private _實際單價 As System.Decimal

    Private _實際金額 As System.Decimal

    Private _請款備註 As System.String

    Private _付款備註 As System.String

    Private _工作說明 As System.String

    Private _進度 As System.Byte

    Private _狀態 As System.Int32

    ''' <summary>
    ''' Three states: True, False, or Nothing for a NULL Bit.
    ''' </summary>
    Private _記帳 As System.Nullable(Of System.Boolean)

    Private _廠商簡稱 As System.String

    Private _電話 As System.String

    Private _成本單價 As System.Decimal

    Private _成本金額 As System.Decimal

    Private _匯率 As System.Nullable(Of System.Decimal)

    Private _帳款幣別 As System.Nullable(Of System.Byte)

    Private _簽核人員 As System.Int32

    Private _簽核時間 As System.Nullable(Of System.DateTime)

    Private _報價姓名 As System.String

    Private _採購人員 As System.Int32

    Private _工單類別 As System.Byte

    Private _工單名稱 As System.String

    ''' <summary>
    ''' A single Char for the NChar(1) NOT NULL column; a new object holds ChrW(0) here until the
    ''' property is set.
    ''' </summary>
    Private _組別 As System.Char

    Private _傳真 As System.String

    Private _已對 As System.Boolean

    Private _指送 As System.String

    Private _採購日期 As System.Nullable(Of System.DateTime)

    ''' <summary>
    ''' Leaves each field at its type default: 0 for numbers, False for Booleans, Nothing for
    ''' strings and nullables, and the default DateTime. The NOT NULL columns therefore hold no
    ''' meaningful value until their properties are set.
    ''' </summary>
    Public Sub New()

        MyBase.New()

    End Sub

    ''' <summary>
    ''' As the sole identity key, 序號 is how LINQ to SQL matches loaded rows to cached objects;
    ''' changing it on an object a DataContext already tracks breaks that identity and is rejected
    ''' when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>
    Public Property 序號() As System.Int32
        Get
            Return Me._序號
        End Get
        Set

            ' Value-type equality guard. For example, setting 5 over 5 does nothing, while setting
            ' 6 over 5 raises PropertyChanging, stores 6, then raises PropertyChanged("序號").
            ' Listeners therefore see no notification for an assignment that changes nothing.
            If ((Me._序號 = value) _
                = false) Then
                ' PropertyChanging comes before the field write so a listener can still read the
                ' old value, for instance to snapshot original state. PropertyChanged follows the
                ' write so listeners read the new one; every setter in both classes keeps this
                ' order.
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If

        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False matches the NOT NULL column, but the setter applies no null or length check
    ''' itself; the column's 12-character VarChar limit applies only when the row reaches the
    ''' database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>
    Public Property 工單編號() As System.String
        Get
            Return Me._工單編號
        End Get
        Set

            ' The shared String.Equals treats two Nothing values as equal and compares ordinally
            ' with case, so Nothing to "" or "ab" to "AB" each count as a change and raise both
            ' events.
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If

        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only minutes, so seconds in an assigned DateTime are rounded by the
    ''' database, and a reloaded value can compare unequal to the one first set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL")>
    Public Property 開立時間() As System.DateTime
        Get
            Return Me._開立時間
        End Get
        Set

            If ((Me._開立時間 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._開立時間 = value
                Me.SendPropertyChanged("開立時間")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL")>
    Public Property 製程順序() As System.Int32
        Get
            Return Me._製程順序
        End Get
        Set

            If ((Me._製程順序 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If

        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so values run from 0 to 255; this class stores the code without
    ''' interpreting it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>
    Public Property 製程大綱() As System.Byte
        Get
            Return Me._製程大綱
        End Get
        Set

            If ((Me._製程大綱 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>
    Public Property 製程名稱() As System.String
        Get
            Return Me._製程名稱
        End Get
        Set

            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>
    Public Property 發包方式() As System.Byte
        Get
            Return Me._發包方式
        End Get
        Set

            If ((Me._發包方式 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>
    Public Property 折數依據() As System.Byte
        Get
            Return Me._折數依據
        End Get
        Set

            If ((Me._折數依據 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._折數依據 = value
                Me.SendPropertyChanged("折數依據")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL")>
    Public Property 進度管理() As System.Boolean
        Get
            Return Me._進度管理
        End Get
        Set

            If ((Me._進度管理 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Nullable column; its setter uses Nullable.Equals rather than =, because = on Nullables
    ''' yields Nothing when either side is Nothing, and an If on Nothing takes the false branch, so
    ''' a change from or to Nothing would be missed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>
    Public Property 項目順序() As System.Nullable(Of System.Int32)
        Get
            Return Me._項目順序
        End Get
        Set

            ' Nullable.Equals counts Nothing equal to Nothing and unequal to any value, so Nothing
            ' to 0 or 0 to Nothing is a change, while Nothing to Nothing is not.
            If (Me._項目順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._項目順序 = value
                Me.SendPropertyChanged("項目順序")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>
    Public Property 項目() As System.String
        Get
            Return Me._項目
        End Get
        Set

            If (String.Equals(Me._項目, value) = false) Then
                Me.SendPropertyChanging
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If

        End Set
    End Property

    ''' <summary>
    ''' 計價公式 is stored as a plain Byte code; nothing in this class recomputes any price or amount
    ''' when it changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>
    Public Property 計價公式() As System.Byte
        Get
            Return Me._計價公式
        End Get
        Set

            If ((Me._計價公式 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>
    Public Property 摘要() As System.String
        Get
            Return Me._摘要
        End Get
        Set

            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>
    Public Property 數量() As System.String
        Get
            Return Me._數量
        End Get
        Set

            If (String.Equals(Me._數量, value) = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
    Public Property 廠商代號() As System.String
        Get
            Return Me._廠商代號
        End Get
        Set

            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>
    Public Property 營業稅別() As System.Byte
        Get
            Return Me._營業稅別
        End Get
        Set

            If ((Me._營業稅別 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) allows up to 999.99 with two decimals. .NET Decimal equality ignores scale, so
    ''' assigning 5.00 over 5.0 counts as equal and raises nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>
    Public Property 營業稅率() As System.Decimal
        Get
            Return Me._營業稅率
        End Get
        Set

            If ((Me._營業稅率 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")>
    Public Property 完成日期() As System.Nullable(Of System.DateTime)
        Get
            Return Me._完成日期
        End Get
        Set

            If (Me._完成日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._完成日期 = value
                Me.SendPropertyChanged("完成日期")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL")>
    Public Property 完成數量() As System.Int32
        Get
            Return Me._完成數量
        End Get
        Set

            If ((Me._完成數量 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>
    Public Property 應付月份() As System.String
        Get
            Return Me._應付月份
        End Get
        Set

            If (String.Equals(Me._應付月份, value) = false) Then
                Me.SendPropertyChanging
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If

        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places within about plus or minus 214,748; the setter accepts
    ''' any Decimal, so values beyond that range meet the column's limit only on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")>
    Public Property 成本單價1() As System.Decimal
        Get
            Return Me._成本單價1
        End Get
        Set

            If ((Me._成本單價1 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本單價1 = value
                Me.SendPropertyChanged("成本單價1")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places over a far wider range than the SmallMoney unit price beside
    ''' it. Nothing in this class derives this amount from 成本單價1 or any quantity, so the two are set
    ''' independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL")>
    Public Property 成本金額1() As System.Decimal
        Get
            Return Me._成本金額1
        End Get
        Set

            If ((Me._成本金額1 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本金額1 = value
                Me.SendPropertyChanged("成本金額1")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")>
    Public Property 成本單價2() As System.Decimal
        Get
            Return Me._成本單價2
        End Get
        Set

            If ((Me._成本單價2 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本單價2 = value
                Me.SendPropertyChanged("成本單價2")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL")>
    Public Property 成本金額2() As System.Decimal
        Get
            Return Me._成本金額2
        End Get
        Set

            If ((Me._成本金額2 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本金額2 = value
                Me.SendPropertyChanged("成本金額2")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")>
    Public Property 成本單價3() As System.Decimal
        Get
            Return Me._成本單價3
        End Get
        Set

            If ((Me._成本單價3 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本單價3 = value
                Me.SendPropertyChanged("成本單價3")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL")>
    Public Property 成本金額3() As System.Decimal
        Get
            Return Me._成本金額3
        End Get
        Set

            If ((Me._成本金額3 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本金額3 = value
                Me.SendPropertyChanged("成本金額3")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL")>
    Public Property 參考單價() As System.Decimal
        Get
            Return Me._參考單價
        End Get
        Set

            If ((Me._參考單價 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._參考單價 = value
                Me.SendPropertyChanged("參考單價")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL")>
    Public Property 參考金額() As System.Decimal
        Get
            Return Me._參考金額
        End Get
        Set

            If ((Me._參考金額 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._參考金額 = value
                Me.SendPropertyChanged("參考金額")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")>
    Public Property 實際單價() As System.Decimal
        Get
            Return Me._實際單價
        End Get
        Set

            If ((Me._實際單價 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._實際單價 = value
                Me.SendPropertyChanged("實際單價")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL")>
    Public Property 實際金額() As System.Decimal
        Get
            Return Me._實際金額
        End Get
        Set

            If ((Me._實際金額 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._實際金額 = value
                Me.SendPropertyChanged("實際金額")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)")>
    Public Property 請款備註() As System.String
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)")>
    Public Property 付款備註() As System.String
        Get
            Return Me._付款備註
        End Get
        Set

            If (String.Equals(Me._付款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._付款備註 = value
                Me.SendPropertyChanged("付款備註")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)")>
    Public Property 工作說明() As System.String
        Get
            Return Me._工作說明
        End Get
        Set

            If (String.Equals(Me._工作說明, value) = false) Then
                Me.SendPropertyChanging
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>
    Public Property 進度() As System.Byte
        Get
            Return Me._進度
        End Get
        Set

            If ((Me._進度 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>
    Public Property 狀態() As System.Int32
        Get
            Return Me._狀態
        End Get
        Set

            If ((Me._狀態 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Uses Nullable.Equals, so moving between any two of True, False and Nothing raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_記帳", DbType:="Bit")>
    Public Property 記帳() As System.Nullable(Of System.Boolean)
        Get
            Return Me._記帳
        End Get
        Set

            If (Me._記帳.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._記帳 = value
                Me.SendPropertyChanged("記帳")
            End If

        End Set
    End Property

    ''' <summary>
    ''' 廠商簡稱, 電話 and 傳真 sit beside 廠商代號 as plain columns; with no association here, they change only
    ''' when loaded or set, not when 廠商代號 is reassigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
    Public Property 廠商簡稱() As System.String
        Get
            Return Me._廠商簡稱
        End Get
        Set

            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>
    Public Property 電話() As System.String
        Get
            Return Me._電話
        End Get
        Set

            If (String.Equals(Me._電話, value) = false) Then
                Me.SendPropertyChanging
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If

        End Set
    End Property

    ''' <summary>
    ''' 成本單價 and 成本金額 are separate columns alongside the numbered 1 to 3 pairs; no code here sums,
    ''' copies or selects among them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")>
    Public Property 成本單價() As System.Decimal
        Get
            Return Me._成本單價
        End Get
        Set

            If ((Me._成本單價 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")>
    Public Property 成本金額() As System.Decimal
        Get
            Return Me._成本金額
        End Get
        Set

            If ((Me._成本金額 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._成本金額 = value
                Me.SendPropertyChanged("成本金額")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Shares the Decimal(5,2) limits of 營業稅率 but may also be Nothing for a NULL column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>
    Public Property 匯率() As System.Nullable(Of System.Decimal)
        Get
            Return Me._匯率
        End Get
        Set

            If (Me._匯率.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>
    Public Property 帳款幣別() As System.Nullable(Of System.Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set

            If (Me._帳款幣別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If

        End Set
    End Property

    ''' <summary>
    ''' 簽核人員 is NOT NULL and starts at 0 in a new object, while 簽核時間 below may be Nothing; the class
    ''' does not tie the two together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>
    Public Property 簽核人員() As System.Int32
        Get
            Return Me._簽核人員
        End Get
        Set

            If ((Me._簽核人員 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核時間", DbType:="SmallDateTime")>
    Public Property 簽核時間() As System.Nullable(Of System.DateTime)
        Get
            Return Me._簽核時間
        End Get
        Set

            If (Me._簽核時間.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核時間 = value
                Me.SendPropertyChanged("簽核時間")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_報價姓名", DbType:="NVarChar(14)")>
    Public Property 報價姓名() As System.String
        Get
            Return Me._報價姓名
        End Get
        Set

            If (String.Equals(Me._報價姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._報價姓名 = value
                Me.SendPropertyChanged("報價姓名")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購人員", DbType:="Int NOT NULL")>
    Public Property 採購人員() As System.Int32
        Get
            Return Me._採購人員
        End Get
        Set

            If ((Me._採購人員 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._採購人員 = value
                Me.SendPropertyChanged("採購人員")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>
    Public Property 工單類別() As System.Byte
        Get
            Return Me._工單類別
        End Get
        Set

            If ((Me._工單類別 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._工單類別 = value
                Me.SendPropertyChanged("工單類別")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>
    Public Property 工單名稱() As System.String
        Get
            Return Me._工單名稱
        End Get
        Set

            If (String.Equals(Me._工單名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Char comparison with = is by code point, so "a"c and "A"c differ and count as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL")>
    Public Property 組別() As System.Char
        Get
            Return Me._組別
        End Get
        Set

            If ((Me._組別 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._組別 = value
                Me.SendPropertyChanged("組別")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")>
    Public Property 傳真() As System.String
        Get
            Return Me._傳真
        End Get
        Set

            If (String.Equals(Me._傳真, value) = false) Then
                Me.SendPropertyChanging
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL")>
    Public Property 已對() As System.Boolean
        Get
            Return Me._已對
        End Get
        Set

            If ((Me._已對 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._已對 = value
                Me.SendPropertyChanged("已對")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指送", DbType:="NVarChar(30)")>
    Public Property 指送() As System.String
        Get
            Return Me._指送
        End Get
        Set

            If (String.Equals(Me._指送, value) = false) Then
                Me.SendPropertyChanging
                Me._指送 = value
                Me.SendPropertyChanged("指送")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The Date column keeps no time of day, so a time part assigned here is dropped by the
    ''' database, and a reloaded value can differ from what was set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="Date")>
    Public Property 採購日期() As System.Nullable(Of System.DateTime)
        Get
            Return Me._採購日期
        End Get
        Set

            If (Me._採購日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購日期 = value
                Me.SendPropertyChanged("採購日期")
            End If

        End Set
    End Property

    ''' <summary>
    ''' These two events satisfy the interfaces; VB backs each with a hidden delegate field,
    ''' PropertyChangingEvent and PropertyChangedEvent, which the Send methods below test.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements  INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanging only when a handler is attached, passing the shared empty-name args.
    ''' It is Overridable so a derived class can extend the notification, and each setter calls it
    ''' before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Allocates fresh args carrying the property name, so subscribers can tell which member
    ''' changed. Each setter passes its own name as a literal after the field write, so renaming a
    ''' property also requires changing that literal.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

''' <summary>
''' Maps to POrder.OW訂單製作 with a composite key of O2序號 and 工單編號. Unlike V9C工單明細, it holds a
''' foreign-key reference to B0C工單編號 in _v工單編號, and the 工單編號 and v工單編號 setters keep that reference
''' and the key consistent.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.OW訂單製作")>
Public Class OW訂單製作
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A separate shared empty-name args object for this class, used the same way as in V9C工單明細.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _O2序號 As System.Int32

    Private _工單編號 As System.String

    Private _模數 As System.Decimal

    Private _製作數量 As System.Int32

    Private _損耗數量 As System.Int32

    Private _出庫存 As System.Int32

    Private _入庫序號 As System.Nullable(Of System.Int32)

    ''' <summary>
    ''' Holds the related B0C工單編號 together with whether it has been loaded or assigned; a
    ''' DataContext can fill it lazily on first read.
    ''' </summary>
    Private _v工單編號 As EntityRef(Of B0C工單編號)

    Public Sub New()

        MyBase.New()
        ' Starts the reference with no loaded or assigned entity, so HasLoadedOrAssignedValue is
        ' False until v工單編號 is set or a DataContext supplies the related row.
        Me._v工單編號 = New EntityRef(Of B0C工單編號)()

    End Sub

    ''' <summary>
    ''' O2序號 is one half of the composite key; identity needs both it and 工單編號, so objects with the
    ''' same O2序號 but different 工單編號 are distinct.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>
    Public Property O2序號() As System.Int32
        Get
            Return Me._O2序號
        End Get
        Set

            If ((Me._O2序號 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Besides being a key member, 工單編號 is the ThisKey column of the association below, so its
    ''' value must match the 工單編號 of the referenced B0C工單編號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>
    Public Property 工單編號() As System.String
        Get
            Return Me._工單編號
        End Get
        Set

            If (String.Equals(Me._工單編號, value) = false) Then
                ' Once the reference has been loaded or assigned, rewriting the key alone would
                ' leave it naming a different row than v工單編號 holds, so the setter throws instead;
                ' change the link through v工單編號. The check follows the equality test, so
                ' reassigning the current value does not throw.
                If Me._v工單編號.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,4) means up to five integer digits and four decimals, e.g. 12345.6789.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL")>
    Public Property 模數() As System.Decimal
        Get
            Return Me._模數
        End Get
        Set

            If ((Me._模數 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If

        End Set
    End Property

    ''' <summary>
    ''' 製作數量, 損耗數量 and 出庫存 are independent Int columns; no code in this class adds, compares or
    ''' limits them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL")>
    Public Property 製作數量() As System.Int32
        Get
            Return Me._製作數量
        End Get
        Set

            If ((Me._製作數量 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._製作數量 = value
                Me.SendPropertyChanged("製作數量")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗數量", DbType:="Int NOT NULL")>
    Public Property 損耗數量() As System.Int32
        Get
            Return Me._損耗數量
        End Get
        Set

            If ((Me._損耗數量 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._損耗數量 = value
                Me.SendPropertyChanged("損耗數量")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>
    Public Property 出庫存() As System.Int32
        Get
            Return Me._出庫存
        End Get
        Set

            If ((Me._出庫存 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Nothing stands for a NULL column, separate from 0, and changes are detected with
    ''' Nullable.Equals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫序號", DbType:="Int")>
    Public Property 入庫序號() As System.Nullable(Of System.Int32)
        Get
            Return Me._入庫序號
        End Get
        Set

            If (Me._入庫序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._入庫序號 = value
                Me.SendPropertyChanged("入庫序號")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Joins this row's 工單編號 to the 工單編號 of B0C工單編號, and IsForeignKey marks this side as holding
    ''' the key. With DeleteOnNull, LINQ to SQL deletes this row on SubmitChanges when the reference
    ''' is set to Nothing, rather than writing a NULL key. DeleteRule is used only when a
    ''' DataContext creates the database schema.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0C工單編號_OW訂單製作", Storage:="_v工單編號", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>
    Public Property v工單編號() As B0C工單編號
        Get
            ' Reading Entity can trigger a deferred load of the related row when a DataContext has
            ' attached a loader.
            Return Me._v工單編號.Entity
        End Get
        Set

            ' Captured before anything changes, so the old parent can still be detached after the
            ' reference itself is cleared.
            Dim previousValue As B0C工單編號 = Me._v工單編號.Entity
            ' Proceeds when the target differs, or when nothing has been loaded or assigned yet.
            ' The second case lets a first assignment of Nothing on a new object still run,
            ' clearing the key and marking the reference assigned, even though Nothing equals
            ' Nothing.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._v工單編號.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The old parent is detached first. Because Entity is cleared before Remove, a
                ' call from Remove back into this setter with Nothing finds the reference already
                ' Nothing and assigned, so that nested call does nothing.
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單編號.Entity = Nothing
                    previousValue.db訂單製作.Remove(Me)
                End If

                ' After linking, the new parent's db訂單製作 gains this object and the key is copied
                ' from the parent, so a parent whose 工單編號 is X leaves _工單編號 as X. The field is
                ' written directly, which skips the throw in the 工單編號 setter and raises no
                ' PropertyChanged for 工單編號.
                Me._v工單編號.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db訂單製作.Add(Me)
                    Me._工單編號 = value.工單編號

                Else
                    ' With no parent the key becomes Nothing; together with DeleteOnNull, the row
                    ' is then removed on submit rather than saved with an empty key.
                    Me._工單編號 = Nothing
                End If

                ' Only v工單編號 is named in the notification, even though _工單編號 may have changed too;
                ' listeners bound to 工單編號 are not told.
                Me.SendPropertyChanged("v工單編號")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements  INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same pattern as the first class: raises PropertyChanging with the shared empty-name args
    ''' only when a handler is attached, before any field write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raises PropertyChanged with fresh args naming the member, after the field write; the v工單編號
    ''' setter also calls it for the reference.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

End Namespace
