' Maps one row of the dbo.B0C工單編號 table to an object for LINQ to SQL. Each scalar property is
' bound through a Column attribute to a private storage field, and two Association properties
' expose the child rows of B9C工單明細 and OW訂單製作 that share this row's 工單編號. Every setter compares
' the new value with the stored one. Only when they differ does it raise PropertyChanging before
' the write and PropertyChanged after it, which lets a DataContext record original values and send
' only changed columns. The child collections are EntitySet instances created in the constructor
' with attach and detach callbacks, so adding or removing a child sets or clears that child's
' v工單編號. The setters do not check the sizes or NOT NULL rules written in the DbType strings.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC26
    ''' <summary>
    ''' LINQ to SQL builds its mapping from this Table attribute together with the Column and
    ''' Association attributes below. Where a Column gives no Name, the column name is taken from
    ''' the property name, so renaming such a property changes the column it targets.
    ''' </summary>
    <Table(Name:="dbo.B0C工單編號")> _
    Public Class B0C工單編號
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' One shared args instance with an empty property name serves every PropertyChanging
        ''' notification, so no allocation happens per change. Listeners learn that something is
        ''' about to change, but not which member.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the primary key. It is Nothing on a new instance while the mapping
        ''' marks the column NOT NULL, so it must be given before the row is inserted.
        ''' </summary>
        Private _工單編號 As String

        ''' <summary>
        ''' Byte matches the TinyInt column, so 0 to 255 is the full range on both sides.
        ''' </summary>
        Private _工單類別 As Byte

        Private _工單名稱 As String

        ''' <summary>
        ''' A new instance holds Date.MinValue here until the setter runs, because the column is NOT
        ''' NULL and a Date cannot be Nothing.
        ''' </summary>
        Private _工單日期 As Date

        Private _客戶代號 As String

        ''' <summary>
        ''' Holds the single character of the NChar(1) column. It is Chr(0) on a new instance until
        ''' set.
        ''' </summary>
        Private _組別 As Char

        Private _業務 As Integer

        Private _工務 As Integer

        ''' <summary>
        ''' The money amounts are NOT NULL and start at 0 on a new instance. The Money column keeps
        ''' four decimal places, so extra places held by Decimal do not survive a round trip.
        ''' </summary>
        Private _未稅總額 As Decimal

        Private _未稅成本 As Decimal

        Private _未稅毛利 As Decimal

        Private _未稅利率 As Decimal

        Private _工單備註 As String

        Private _加工備註 As String

        ''' <summary>
        ''' Nullable because the SmallDateTime column allows NULL. That column keeps only whole
        ''' minutes and has a narrower range than Date.
        ''' </summary>
        Private _付印時間 As System.Nullable(Of Date)

        Private _付印數量 As Integer

        Private _看印人員 As String

        Private _印版來源 As String

        Private _牌價等級 As String

        Private _估價編號 As String

        Private _狀態 As Integer

        ''' <summary>
        ''' These three costs are nullable, unlike the NOT NULL 未稅 amounts above, so Nothing here
        ''' means no value rather than zero.
        ''' </summary>
        Private _原始成本 As System.Nullable(Of Decimal)

        Private _開單成本 As System.Nullable(Of Decimal)

        Private _付款成本 As System.Nullable(Of Decimal)

        Private _出貨日期 As System.Nullable(Of Date)

        Private _應收月份 As String

        Private _印版期限 As Byte

        Private _刀模期限 As Byte

        Private _訂單號碼 As String

        Private _應收稅別 As Byte

        Private _應收稅率 As Decimal

        Private _付印數量s As String

        Private _用版方式 As String

        Private _刀模方式 As String

        Private _色樣方式 As String

        Private _顏色1 As String

        Private _顏色2 As String

        Private _顏色3 As String

        Private _顏色4 As String

        Private _顏色5 As String

        Private _顏色6 As String

        Private _裝訂方式 As String

        Private _封面頁數 As Integer

        Private _彩色頁數 As Integer

        Private _雙色頁數 As Integer

        Private _單色頁數 As Integer

        ''' <summary>
        ''' Holds child rows whose 工單編號 equals this row's key. The set is created once in the
        ''' constructor and is afterwards only refilled through Assign, so its attach and detach
        ''' callbacks stay wired.
        ''' </summary>
        Private _db工單明細 As EntitySet(Of B9C工單明細)

        Private _db訂單製作 As EntitySet(Of OW訂單製作)

        ''' <summary>
        ''' Both EntitySets must exist before anything touches the association properties. Their
        ''' getters return the fields directly, and their setters call Assign on them.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The two callbacks run as entities are added to or removed from the set, which keeps
            ' each child's back-reference in step with the collection.
            Me._db工單明細 = New EntitySet(Of B9C工單明細)(AddressOf Me.attach_db工單明細, AddressOf Me.detach_db工單明細)
            Me._db訂單製作 = New EntitySet(Of OW訂單製作)(AddressOf Me.attach_db訂單製作, AddressOf Me.detach_db訂單製作)
        End Sub

        ''' <summary>
        ''' As the IsPrimaryKey member, this value is the identity LINQ to SQL uses for its identity
        ''' cache and the ThisKey of both associations below. The change tracker does not accept a
        ''' changed identity on an object it already tracks.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' String.Equals treats two Nothing values as equal and compares ordinally, so
                ' Nothing and an empty string differ. Setting "" over Nothing therefore raises
                ' both events and marks the column changed, while setting the same text again does
                ' nothing.
                If (String.Equals(Me._工單編號, value) = false) Then
                    ' PropertyChanging has to come before the field write so a tracker can still
                    ' see the old value. Raising it afterwards would record the new value as the
                    ' original.
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    ' The name passed here must match the property name, so that bound controls
                    ' and listeners refresh the right member.
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>  _
        Public Property 工單類別() As Byte
            Get
                Return Me._工單類別
            End Get
            Set
                ' The = operator on Byte compares values, so writing the same number again raises
                ' no events and the object stays unchanged in the tracker's view.
                If ((Me._工單類別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單類別 = value
                    Me.SendPropertyChanged("工單類別")
                End If
            End Set
        End Property

        <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
        Public Property 工單名稱() As String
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

        <Column(Storage:="_工單日期", DbType:="Date NOT NULL")>  _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set
                ' The = operator on Date compares the full time value. A value that differs only
                ' in time of day still counts as a change, even though the Date column stores no
                ' time.
                If ((Me._工單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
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

        <Column(Storage:="_組別", DbType:="NChar(1) NOT NULL")>  _
        Public Property 組別() As Char
            Get
                Return Me._組別
            End Get
            Set
                If ((Me._組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        <Column(Storage:="_業務", DbType:="Int NOT NULL")>  _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set
                If ((Me._業務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        <Column(Storage:="_工務", DbType:="Int NOT NULL")>  _
        Public Property 工務() As Integer
            Get
                Return Me._工務
            End Get
            Set
                If ((Me._工務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工務 = value
                    Me.SendPropertyChanged("工務")
                End If
            End Set
        End Property

        <Column(Storage:="_未稅總額", DbType:="Money NOT NULL")>  _
        Public Property 未稅總額() As Decimal
            Get
                Return Me._未稅總額
            End Get
            Set
                ' Decimal = ignores scale. With 1.0 stored, setting 1.00 counts as equal, so no
                ' events fire and the field keeps 1.0.
                If ((Me._未稅總額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._未稅總額 = value
                    Me.SendPropertyChanged("未稅總額")
                End If
            End Set
        End Property

        <Column(Storage:="_未稅成本", DbType:="Money NOT NULL")>  _
        Public Property 未稅成本() As Decimal
            Get
                Return Me._未稅成本
            End Get
            Set
                If ((Me._未稅成本 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._未稅成本 = value
                    Me.SendPropertyChanged("未稅成本")
                End If
            End Set
        End Property

        <Column(Storage:="_未稅毛利", DbType:="Money NOT NULL")>  _
        Public Property 未稅毛利() As Decimal
            Get
                Return Me._未稅毛利
            End Get
            Set
                If ((Me._未稅毛利 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._未稅毛利 = value
                    Me.SendPropertyChanged("未稅毛利")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) allows three digits before the point and two after it, so 999.99 fits and
        ''' 1000 does not.
        ''' </summary>
        <Column(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 未稅利率() As Decimal
            Get
                Return Me._未稅利率
            End Get
            Set
                If ((Me._未稅利率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._未稅利率 = value
                    Me.SendPropertyChanged("未稅利率")
                End If
            End Set
        End Property

        <Column(Storage:="_工單備註", DbType:="NVarChar(MAX)")>  _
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

        <Column(Storage:="_加工備註", DbType:="NVarChar(MAX)")>  _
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

        <Column(Storage:="_付印時間", DbType:="SmallDateTime")>  _
        Public Property 付印時間() As System.Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set
                ' Nullable Equals is true when neither side has a value or both hold equal values.
                ' Nothing over Nothing is ignored, while Nothing over a value, or the reverse,
                ' raises both events.
                If (Me._付印時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        <Column(Storage:="_付印數量", DbType:="Int NOT NULL")>  _
        Public Property 付印數量() As Integer
            Get
                Return Me._付印數量
            End Get
            Set
                If ((Me._付印數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._付印數量 = value
                    Me.SendPropertyChanged("付印數量")
                End If
            End Set
        End Property

        <Column(Storage:="_看印人員", DbType:="NVarChar(20)")>  _
        Public Property 看印人員() As String
            Get
                Return Me._看印人員
            End Get
            Set
                If (String.Equals(Me._看印人員, value) = false) Then
                    Me.SendPropertyChanging
                    Me._看印人員 = value
                    Me.SendPropertyChanged("看印人員")
                End If
            End Set
        End Property

        <Column(Storage:="_印版來源", DbType:="NVarChar(30)")>  _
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

        ''' <summary>
        ''' The mapping marks this string as NOT NULL with CanBeNull false, yet the field starts as
        ''' Nothing, so it must be assigned before an insert.
        ''' </summary>
        <Column(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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

        <Column(Storage:="_估價編號", DbType:="VarChar(12)")>  _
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

        ''' <summary>
        ''' Int NOT NULL, 0 on a new instance. The class gives no meaning to particular values; any
        ''' such meaning is applied by callers.
        ''' </summary>
        <Column(Storage:="_狀態", DbType:="Int NOT NULL")>  _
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

        <Column(Storage:="_原始成本", DbType:="Money")>  _
        Public Property 原始成本() As System.Nullable(Of Decimal)
            Get
                Return Me._原始成本
            End Get
            Set
                If (Me._原始成本.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._原始成本 = value
                    Me.SendPropertyChanged("原始成本")
                End If
            End Set
        End Property

        <Column(Storage:="_開單成本", DbType:="Money")>  _
        Public Property 開單成本() As System.Nullable(Of Decimal)
            Get
                Return Me._開單成本
            End Get
            Set
                If (Me._開單成本.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._開單成本 = value
                    Me.SendPropertyChanged("開單成本")
                End If
            End Set
        End Property

        <Column(Storage:="_付款成本", DbType:="Money")>  _
        Public Property 付款成本() As System.Nullable(Of Decimal)
            Get
                Return Me._付款成本
            End Get
            Set
                ' Same nullable comparison as 付印時間: only a change between Nothing and a value, or
                ' between two different amounts, is reported.
                If (Me._付款成本.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._付款成本 = value
                    Me.SendPropertyChanged("付款成本")
                End If
            End Set
        End Property

        <Column(Storage:="_出貨日期", DbType:="Date")>  _
        Public Property 出貨日期() As System.Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set
                ' Nullable Date for a NULL-able Date column. As with 工單日期, a time-of-day
                ' difference counts as a change here even though the column drops it.
                If (Me._出貨日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length, so a shorter string comes back from the database padded with
        ''' spaces. After a reload, String.Equals then sees the padded text as different from the
        ''' shorter one.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)")>  _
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

        ''' <summary>
        ''' Both expiry values use Byte to match TinyInt NOT NULL, so they range from 0 to 255 and
        ''' start at 0.
        ''' </summary>
        <Column(Storage:="_印版期限", DbType:="TinyInt NOT NULL")>  _
        Public Property 印版期限() As Byte
            Get
                Return Me._印版期限
            End Get
            Set
                If ((Me._印版期限 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印版期限 = value
                    Me.SendPropertyChanged("印版期限")
                End If
            End Set
        End Property

        <Column(Storage:="_刀模期限", DbType:="TinyInt NOT NULL")>  _
        Public Property 刀模期限() As Byte
            Get
                Return Me._刀模期限
            End Get
            Set
                If ((Me._刀模期限 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._刀模期限 = value
                    Me.SendPropertyChanged("刀模期限")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單號碼", DbType:="NVarChar(20)")>  _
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

        <Column(Storage:="_應收稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 應收稅別() As Byte
            Get
                Return Me._應收稅別
            End Get
            Set
                If ((Me._應收稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._應收稅別 = value
                    Me.SendPropertyChanged("應收稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal(5,2) limits as 未稅利率, and the same scale-blind comparison in the setter.
        ''' </summary>
        <Column(Storage:="_應收稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 應收稅率() As Decimal
            Get
                Return Me._應收稅率
            End Get
            Set
                If ((Me._應收稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._應收稅率 = value
                    Me.SendPropertyChanged("應收稅率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This NOT NULL string is separate from the Integer 付印數量 above. The setter does not keep
        ''' the two consistent, and like 牌價等級 it starts as Nothing.
        ''' </summary>
        <Column(Storage:="_付印數量s", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
        Public Property 付印數量s() As String
            Get
                Return Me._付印數量s
            End Get
            Set
                If (String.Equals(Me._付印數量s, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印數量s = value
                    Me.SendPropertyChanged("付印數量s")
                End If
            End Set
        End Property

        <Column(Storage:="_用版方式", DbType:="NVarChar(20)")>  _
        Public Property 用版方式() As String
            Get
                Return Me._用版方式
            End Get
            Set
                If (String.Equals(Me._用版方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._用版方式 = value
                    Me.SendPropertyChanged("用版方式")
                End If
            End Set
        End Property

        <Column(Storage:="_刀模方式", DbType:="NVarChar(20)")>  _
        Public Property 刀模方式() As String
            Get
                Return Me._刀模方式
            End Get
            Set
                If (String.Equals(Me._刀模方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._刀模方式 = value
                    Me.SendPropertyChanged("刀模方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Here the storage field is _色樣方式 but the property is 印刷色樣. With no Name given, the column
        ''' is looked up by the property name, while reads and writes go through the storage field.
        ''' </summary>
        <Column(Storage:="_色樣方式", DbType:="NVarChar(20)")>  _
        Public Property 印刷色樣() As String
            Get
                Return Me._色樣方式
            End Get
            Set
                If (String.Equals(Me._色樣方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._色樣方式 = value
                    ' The notification uses the property name rather than the field name, because
                    ' listeners only see the property.
                    Me.SendPropertyChanged("印刷色樣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The six colour slots share one pattern: each is an independent NVarChar(16) value that
        ''' may be Nothing. No ordering or filling rule ties them together in this class.
        ''' </summary>
        <Column(Storage:="_顏色1", DbType:="NVarChar(16)")>  _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set
                If (String.Equals(Me._顏色1, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        <Column(Storage:="_顏色2", DbType:="NVarChar(16)")>  _
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set
                If (String.Equals(Me._顏色2, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                End If
            End Set
        End Property

        <Column(Storage:="_顏色3", DbType:="NVarChar(16)")>  _
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set
                If (String.Equals(Me._顏色3, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                End If
            End Set
        End Property

        <Column(Storage:="_顏色4", DbType:="NVarChar(16)")>  _
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set
                If (String.Equals(Me._顏色4, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                End If
            End Set
        End Property

        <Column(Storage:="_顏色5", DbType:="NVarChar(16)")>  _
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set
                If (String.Equals(Me._顏色5, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                End If
            End Set
        End Property

        <Column(Storage:="_顏色6", DbType:="NVarChar(16)")>  _
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set
                If (String.Equals(Me._顏色6, value) = false) Then
                    Me.SendPropertyChanging
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                End If
            End Set
        End Property

        <Column(Storage:="_裝訂方式", DbType:="NVarChar(50)")>  _
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set
                If (String.Equals(Me._裝訂方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The page counts are Int NOT NULL and start at 0. The class neither sums them nor relates
        ''' them to one another.
        ''' </summary>
        <Column(Storage:="_封面頁數", DbType:="Int NOT NULL")>  _
        Public Property 封面頁數() As Integer
            Get
                Return Me._封面頁數
            End Get
            Set
                If ((Me._封面頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._封面頁數 = value
                    Me.SendPropertyChanged("封面頁數")
                End If
            End Set
        End Property

        <Column(Storage:="_彩色頁數", DbType:="Int NOT NULL")>  _
        Public Property 彩色頁數() As Integer
            Get
                Return Me._彩色頁數
            End Get
            Set
                If ((Me._彩色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._彩色頁數 = value
                    Me.SendPropertyChanged("彩色頁數")
                End If
            End Set
        End Property

        <Column(Storage:="_雙色頁數", DbType:="Int NOT NULL")>  _
        Public Property 雙色頁數() As Integer
            Get
                Return Me._雙色頁數
            End Get
            Set
                If ((Me._雙色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._雙色頁數 = value
                    Me.SendPropertyChanged("雙色頁數")
                End If
            End Set
        End Property

        <Column(Storage:="_單色頁數", DbType:="Int NOT NULL")>  _
        Public Property 單色頁數() As Integer
            Get
                Return Me._單色頁數
            End Get
            Set
                If ((Me._單色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey and OtherKey are both 工單編號, and IsForeignKey is absent, so this is the parent
        ''' side of a one-to-many link. LINQ to SQL fills the set with children whose 工單編號 matches
        ''' this row's key, loading them on first enumeration when deferred loading is on.
        ''' </summary>
        <Association(Name:="B0C工單編號_B9C工單明細", Storage:="_db工單明細", ThisKey:="工單編號", OtherKey:="工單編號")>  _
        Public Property db工單明細() As EntitySet(Of B9C工單明細)
            Get
                Return Me._db工單明細
            End Get
            Set
                ' Assign replaces the set's contents, not the set itself. Children that are
                ' dropped pass through detach_db工單明細, and new ones through attach_db工單明細.
                Me._db工單明細.Assign(value)
            End Set
        End Property

        <Association(Name:="B0C工單編號_OW訂單製作", Storage:="_db訂單製作", ThisKey:="工單編號", OtherKey:="工單編號")>  _
        Public Property db訂單製作() As EntitySet(Of OW訂單製作)
            Get
                Return Me._db訂單製作
            End Get
            Set
                ' Same replacement behaviour as db工單明細, routed through the OW訂單製作 callbacks.
                Me._db訂單製作.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' PropertyChanging is the event a DataContext listens to so it can note this object before
        ''' its first change after loading or attaching.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a subclass can hook every change. An override that skips raising the
        ''' event would stop the tracker from seeing changes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' VB exposes the event's backing delegate as PropertyChangingEvent. It is Nothing when
            ' no handler is attached, and then nothing is raised.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' With no listener, this check also skips creating a PropertyChangedEventArgs.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' The EntitySet calls this when a child is added. PropertyChanging is raised first so a
        ''' tracker knows this parent is involved, and then the child's v工單編號 is pointed at this
        ''' object so both sides of the link agree.
        ''' </summary>
        Private Sub attach_db工單明細(ByVal entity As B9C工單明細)
            Me.SendPropertyChanging
            entity.v工單編號 = Me
        End Sub

        ''' <summary>
        ''' The EntitySet calls this when a child is removed. The child's v工單編號 is set to Nothing so
        ''' it no longer refers to this parent.
        ''' </summary>
        Private Sub detach_db工單明細(ByVal entity As B9C工單明細)
            Me.SendPropertyChanging
            entity.v工單編號 = Nothing
        End Sub

        ''' <summary>
        ''' Same pairing as attach_db工單明細, for rows added to db訂單製作.
        ''' </summary>
        Private Sub attach_db訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging
            entity.v工單編號 = Me
        End Sub

        ''' <summary>
        ''' Clears the OW訂單製作 child's reference when it leaves db訂單製作, after the same
        ''' PropertyChanging notice.
        ''' </summary>
        Private Sub detach_db訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging
            entity.v工單編號 = Nothing
        End Sub
    End Class
End Namespace
