' Maps one row of the POrder.VS1出貨單 table as a LINQ to SQL entity and adds computed, bindable
' values for display and settlement. Every mapped setter skips equal values, raises
' PropertyChanging before writing and PropertyChanged after, so the change tracker and bound
' controls can follow edits. The three EntityRef associations copy their key values straight into
' the scalar backing fields. The scalar setters refuse to change a key once the matching reference
' holds a value, so keys are set either before an association is assigned or through the
' association itself. Tax, offset and audit values are worked out on each read from the stored
' total, tax rate, tax type, settlement mode and shipment number, and the offset inputs are not
' mapped columns.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports frm.A1
Imports frm.A1.Lib_異動_鎖定

Namespace A3訂單
''' <summary>
''' LINQ to SQL entity whose only primary key column is 出貨單號; the detail rows and three parent
''' records hang off it through the Association properties further down.
''' </summary>
<Table(Name:="POrder.VS1出貨單")>
Public Class VS1出貨單
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared args instance with an empty property name is reused for every PropertyChanging
    ''' event, so listeners learn that something is about to change but not which property, and no
    ''' args object is allocated per setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Primary key; also the value encoded by Code128 and the lookup key passed to the audit
    ''' helpers.
    ''' </summary>
    Private _出貨單號 As Integer
    Private _客戶代號 As String
    Private _出貨日期 As Date
    ''' <summary>
    ''' Held as a TimeSpan to match the SQL Time column; 出貨時間D exposes the same value as a Date for
    ''' binding.
    ''' </summary>
    Private _出貨時間 As TimeSpan
    Private _發票號碼 As String
    Private _送貨方式 As Integer
    Private _收件人 As String
    Private _電話 As String
    Private _郵遞區號 As String
    Private _縣市鄉鎮 As String
    Private _送貨地址 As String
    Private _送貨簽單 As Byte
    Private _貨號 As String
    Private _打包人員 As Integer?
    Private _打包時間 As Date?
    Private _送貨人員 As Integer?
    Private _應收月份 As String
    Private _出貨進度 As Byte
    Private _備註 As String
    Private _折讓 As Decimal
    Private _代收金額 As Decimal
    Private _代收處理 As Byte
    Private _代收備註 As String
    Private _手續費 As Decimal
    Private _打包姓名 As String
    Private _送貨姓名 As String
    Private _送貨名稱 As String
    Private _送貨地點 As Byte?
    Private _收款 As Boolean?
    Private _單獨打包 As Boolean?
    Private _運費到付 As Boolean?
    Private _查貨網址 As String
    Private _客戶簡稱 As String
    Private _會員等級 As Integer
    Private _稅別 As Byte
    Private _發票方式 As Byte
    Private _結帳方式 As Byte
    Private _支付方式 As String
    Private _不印單價 As Boolean
    ''' <summary>
    ''' Nullable, yet the tax properties read its Value, so 未稅金額, 稅額 and everything built on them
    ''' throw InvalidOperationException while it is Nothing.
    ''' </summary>
    Private _合計 As Decimal?
    Private _等級代碼 As String
    Private _等級名稱 As String
    Private _是否會員 As Boolean?
    Private _啟用超額 As Boolean?
    Private _超額提醒 As Integer?
    Private _超額鎖定 As Integer?
    Private _提醒文字 As String
    Private _出貨備註 As String
    Private _業務 As String
    Private _助理 As String
    Private _已列印 As Boolean
    ''' <summary>
    ''' The tax properties add this to 1 and multiply by it, so it is used as a fraction, e.g. 0.05
    ''' for five percent; Decimal(5,2) keeps two decimal places.
    ''' </summary>
    Private _稅率 As Decimal
    Private _傳真 As String
    Private _收件簡稱 As String
    Private _Email As String
    Private _訂單筆數 As Integer
    Private _服務業務 As Integer
    Private _助理業務 As Integer
    Private _出貨編號 As Integer
    ''' <summary>
    ''' Backing stores for the child detail set and the three parent references; LINQ to SQL finds
    ''' them through the Storage names in the Association attributes.
    ''' </summary>
    Private _db出貨明細V As EntitySet(Of VS2出貨明細)
    Private _v客戶資料 As EntityRef(Of X11客戶資料)
    Private _v出貨日結 As EntityRef(Of VSD出貨日結)
    Private _v出貨單結帳 As EntityRef(Of VSS出貨單結帳)

    ''' <summary>
    ''' The m_ fields back properties without a Column attribute, so LINQ to SQL neither loads nor
    ''' saves them and their setters raise no change events; each new instance starts at 0 and an
    ''' empty string.
    ''' </summary>
    Private m_check As Boolean
    Private m_沖銷訂金 As Decimal = 0
    Private m_沖銷折讓 As Decimal = 0
    Private m_沖銷備註 As String = ""

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Giving the EntitySet attach and detach callbacks keeps each detail row's back-reference in
    ''' step whenever a row is added to or removed from db出貨明細V.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._db出貨明細V = New EntitySet(Of VS2出貨明細)(AddressOf Me.attach_db出貨明細V, AddressOf Me.detach_db出貨明細V)
        ' EntityRef is a structure, so CType(Nothing, ...) yields an empty reference whose
        ' HasLoadedOrAssignedValue is False; the key setters rely on that to allow key edits on a
        ' fresh instance.
        Me._v客戶資料 = CType(Nothing, EntityRef(Of X11客戶資料))
        Me._v出貨日結 = CType(Nothing, EntityRef(Of VSD出貨日結))
        Me._v出貨單結帳 = CType(Nothing, EntityRef(Of VSS出貨單結帳))
    End Sub

    ''' <summary>
    ''' Primary key column; no association reference guards its setter, unlike the key fields shared
    ''' with the parent records.
    ''' </summary>
    <Column(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property 出貨單號 As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(value As Integer)
            ' Value-typed columns compare with =, so writing the current value again raises no
            ' events.
            If (Me._出貨單號 = value) = False Then
                ' Raising PropertyChanging before the field changes gives the LINQ to SQL change
                ' tracker the chance to capture the original value.
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Key column used by three associations: alone by v客戶資料, and together with 出貨日期 and 結帳方式 by
    ''' v出貨日結 and v出貨單結帳.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號 As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            ' String.Equals treats two Nothing values as equal but Nothing and an empty string as
            ' different, so changing Nothing to an empty string still raises both events.
            If String.Equals(Me._客戶代號, value) = False Then
                ' Once v客戶資料 is loaded or assigned, the key can only change by assigning a
                ' different customer entity; this setter checks only that one reference.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")>
    Public Property 出貨日期 As Date
        Get
            Return Me._出貨日期
        End Get
        Set(value As Date)
            If (Me._出貨日期 = value) = False Then
                ' Guarded by v出貨日結 alone: once that reference holds a value, the date can only
                ' change by assigning another v出貨日結 record.
                If Me._v出貨日結.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出貨時間D writes through this property, so binding via that Date wrapper still raises the
    ''' notifications here.
    ''' </summary>
    <Column(Storage:="_出貨時間", DbType:="Time NOT NULL")>
    Public Property 出貨時間 As TimeSpan
        Get
            Return Me._出貨時間
        End Get
        Set(value As TimeSpan)
            If (Me._出貨時間 = value) = False Then
                Me.SendPropertyChanging()
                Me._出貨時間 = value
                Me.SendPropertyChanged("出貨時間")
            End If
        End Set
    End Property

    <Column(Storage:="_發票號碼", DbType:="VarChar(20)")>
    Public Property 發票號碼 As String
        Get
            Return Me._發票號碼
        End Get
        Set(value As String)
            If String.Equals(Me._發票號碼, value) = False Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")>
    Public Property 送貨方式 As Integer
        Get
            Return Me._送貨方式
        End Get
        Set(value As Integer)
            If (Me._送貨方式 = value) = False Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    <Column(Storage:="_收件人", DbType:="NVarChar(40)")>
    Public Property 收件人 As String
        Get
            Return Me._收件人
        End Get
        Set(value As String)
            If String.Equals(Me._收件人, value) = False Then
                Me.SendPropertyChanging()
                Me._收件人 = value
                Me.SendPropertyChanged("收件人")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")>
    Public Property 電話 As String
        Get
            Return Me._電話
        End Get
        Set(value As String)
            If String.Equals(Me._電話, value) = False Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>
    Public Property 郵遞區號 As String
        Get
            Return Me._郵遞區號
        End Get
        Set(value As String)
            If String.Equals(Me._郵遞區號, value) = False Then
                Me.SendPropertyChanging()
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>
    Public Property 縣市鄉鎮 As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set(value As String)
            If String.Equals(Me._縣市鄉鎮, value) = False Then
                Me.SendPropertyChanging()
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")>
    Public Property 送貨地址 As String
        Get
            Return Me._送貨地址
        End Get
        Set(value As String)
            If String.Equals(Me._送貨地址, value) = False Then
                Me.SendPropertyChanging()
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")>
    Public Property 送貨簽單 As Byte
        Get
            Return Me._送貨簽單
        End Get
        Set(value As Byte)
            If (Me._送貨簽單 = value) = False Then
                Me.SendPropertyChanging()
                Me._送貨簽單 = value
                Me.SendPropertyChanged("送貨簽單")
            End If
        End Set
    End Property

    <Column(Storage:="_貨號", DbType:="NVarChar(20)")>
    Public Property 貨號 As String
        Get
            Return Me._貨號
        End Get
        Set(value As String)
            If String.Equals(Me._貨號, value) = False Then
                Me.SendPropertyChanging()
                Me._貨號 = value
                Me.SendPropertyChanged("貨號")
            End If
        End Set
    End Property

    <Column(Storage:="_打包人員", DbType:="Int")>
    Public Property 打包人員 As Integer?
        Get
            Return Me._打包人員
        End Get
        Set(value As Integer?)
            ' Nullable columns compare with Equals, so Nothing to Nothing counts as unchanged
            ' while Nothing to a value, or a value to Nothing, raises both events.
            If Me._打包人員.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._打包人員 = value
                Me.SendPropertyChanged("打包人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores to the minute, so seconds on an assigned value do not survive a round
    ''' trip through the database.
    ''' </summary>
    <Column(Storage:="_打包時間", DbType:="SmallDateTime")>
    Public Property 打包時間 As Date?
        Get
            Return Me._打包時間
        End Get
        Set(value As Date?)
            If Me._打包時間.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._打包時間 = value
                Me.SendPropertyChanged("打包時間")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨人員", DbType:="Int")>
    Public Property 送貨人員 As Integer?
        Get
            Return Me._送貨人員
        End Get
        Set(value As Integer?)
            If Me._送貨人員.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._送貨人員 = value
                Me.SendPropertyChanged("送貨人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so shorter values can come back from the database padded with
    ''' trailing spaces.
    ''' </summary>
    <Column(Storage:="_應收月份", DbType:="Char(4)")>
    Public Property 應收月份 As String
        Get
            Return Me._應收月份
        End Get
        Set(value As String)
            If String.Equals(Me._應收月份, value) = False Then
                Me.SendPropertyChanging()
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read back as E1_出貨進度 by 出貨進度E and 沖銷; the 沖銷 setter writes through this property.
    ''' </summary>
    <Column(Storage:="_出貨進度", DbType:="TinyInt NOT NULL")>
    Public Property 出貨進度 As Byte
        Get
            Return Me._出貨進度
        End Get
        Set(value As Byte)
            If (Me._出貨進度 = value) = False Then
                Me.SendPropertyChanging()
                Me._出貨進度 = value
                Me.SendPropertyChanged("出貨進度")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(MAX)")>
    Public Property 備註 As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If String.Equals(Me._備註, value) = False Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places with a smaller range than the Money columns such as
    ''' 代收金額 and 合計.
    ''' </summary>
    <Column(Storage:="_折讓", DbType:="SmallMoney NOT NULL")>
    Public Property 折讓 As Decimal
        Get
            Return Me._折讓
        End Get
        Set(value As Decimal)
            If (Me._折讓 = value) = False Then
                Me.SendPropertyChanging()
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property

    <Column(Storage:="_代收金額", DbType:="Money NOT NULL")>
    Public Property 代收金額 As Decimal
        Get
            Return Me._代收金額
        End Get
        Set(value As Decimal)
            If (Me._代收金額 = value) = False Then
                Me.SendPropertyChanging()
                Me._代收金額 = value
                Me.SendPropertyChanged("代收金額")
            End If
        End Set
    End Property

    <Column(Storage:="_代收處理", DbType:="TinyInt NOT NULL")>
    Public Property 代收處理 As Byte
        Get
            Return Me._代收處理
        End Get
        Set(value As Byte)
            If (Me._代收處理 = value) = False Then
                Me.SendPropertyChanging()
                Me._代收處理 = value
                Me.SendPropertyChanged("代收處理")
            End If
        End Set
    End Property

    <Column(Storage:="_代收備註", DbType:="NVarChar(60)")>
    Public Property 代收備註 As String
        Get
            Return Me._代收備註
        End Get
        Set(value As String)
            If String.Equals(Me._代收備註, value) = False Then
                Me.SendPropertyChanging()
                Me._代收備註 = value
                Me.SendPropertyChanged("代收備註")
            End If
        End Set
    End Property

    <Column(Storage:="_手續費", DbType:="SmallMoney NOT NULL")>
    Public Property 手續費 As Decimal
        Get
            Return Me._手續費
        End Get
        Set(value As Decimal)
            If (Me._手續費 = value) = False Then
                Me.SendPropertyChanging()
                Me._手續費 = value
                Me.SendPropertyChanged("手續費")
            End If
        End Set
    End Property

    <Column(Storage:="_打包姓名", DbType:="NVarChar(12)")>
    Public Property 打包姓名 As String
        Get
            Return Me._打包姓名
        End Get
        Set(value As String)
            If String.Equals(Me._打包姓名, value) = False Then
                Me.SendPropertyChanging()
                Me._打包姓名 = value
                Me.SendPropertyChanged("打包姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨姓名", DbType:="NVarChar(12)")>
    Public Property 送貨姓名 As String
        Get
            Return Me._送貨姓名
        End Get
        Set(value As String)
            If String.Equals(Me._送貨姓名, value) = False Then
                Me.SendPropertyChanging()
                Me._送貨姓名 = value
                Me.SendPropertyChanged("送貨姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨名稱", DbType:="NVarChar(20)")>
    Public Property 送貨名稱 As String
        Get
            Return Me._送貨名稱
        End Get
        Set(value As String)
            If String.Equals(Me._送貨名稱, value) = False Then
                Me.SendPropertyChanging()
                Me._送貨名稱 = value
                Me.SendPropertyChanged("送貨名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' May be Nothing in the database, but 送貨地點E reads its Value and so needs it set.
    ''' </summary>
    <Column(Storage:="_送貨地點", DbType:="TinyInt")>
    Public Property 送貨地點 As Byte?
        Get
            Return Me._送貨地點
        End Get
        Set(value As Byte?)
            If Me._送貨地點.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property

    <Column(Storage:="_收款", DbType:="Bit")>
    Public Property 收款 As Boolean?
        Get
            Return Me._收款
        End Get
        Set(value As Boolean?)
            If Me._收款.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._收款 = value
                Me.SendPropertyChanged("收款")
            End If
        End Set
    End Property

    <Column(Storage:="_單獨打包", DbType:="Bit")>
    Public Property 單獨打包 As Boolean?
        Get
            Return Me._單獨打包
        End Get
        Set(value As Boolean?)
            If Me._單獨打包.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._單獨打包 = value
                Me.SendPropertyChanged("單獨打包")
            End If
        End Set
    End Property

    <Column(Storage:="_運費到付", DbType:="Bit")>
    Public Property 運費到付 As Boolean?
        Get
            Return Me._運費到付
        End Get
        Set(value As Boolean?)
            If Me._運費到付.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._運費到付 = value
                Me.SendPropertyChanged("運費到付")
            End If
        End Set
    End Property

    <Column(Storage:="_查貨網址", DbType:="NVarChar(50)")>
    Public Property 查貨網址 As String
        Get
            Return Me._查貨網址
        End Get
        Set(value As String)
            If String.Equals(Me._查貨網址, value) = False Then
                Me.SendPropertyChanging()
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>
    Public Property 客戶簡稱 As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If String.Equals(Me._客戶簡稱, value) = False Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_會員等級", DbType:="Int NOT NULL")>
    Public Property 會員等級 As Integer
        Get
            Return Me._會員等級
        End Get
        Set(value As Integer)
            If (Me._會員等級 = value) = False Then
                Me.SendPropertyChanging()
                Me._會員等級 = value
                Me.SendPropertyChanged("會員等級")
            End If
        End Set
    End Property

    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")>
    Public Property 稅別 As Byte
        Get
            Return Me._稅別
        End Get
        Set(value As Byte)
            If (Me._稅別 = value) = False Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")>
    Public Property 發票方式 As Byte
        Get
            Return Me._發票方式
        End Get
        Set(value As Byte)
            If (Me._發票方式 = value) = False Then
                Me.SendPropertyChanging()
                Me._發票方式 = value
                Me.SendPropertyChanged("發票方式")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>
    Public Property 結帳方式 As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(value As Byte)
            If (Me._結帳方式 = value) = False Then
                ' 結帳方式 is part of the composite keys of both v出貨日結 and v出貨單結帳, and it also selects
                ' rounding in the tax properties; only v出貨日結 is checked before it changes.
                If Me._v出貨日結.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")>
    Public Property 支付方式 As String
        Get
            Return Me._支付方式
        End Get
        Set(value As String)
            If String.Equals(Me._支付方式, value) = False Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")>
    Public Property 不印單價 As Boolean
        Get
            Return Me._不印單價
        End Get
        Set(value As Boolean)
            If (Me._不印單價 = value) = False Then
                Me.SendPropertyChanging()
                Me._不印單價 = value
                Me.SendPropertyChanged("不印單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Source amount for 未稅金額 and 稅額, and through them for 含稅金額 and 沖銷金額.
    ''' </summary>
    <Column(Storage:="_合計", DbType:="Money")>
    Public Property 合計 As Decimal?
        Get
            Return Me._合計
        End Get
        Set(value As Decimal?)
            If Me._合計.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._合計 = value
                Me.SendPropertyChanged("合計")
            End If
        End Set
    End Property

    <Column(Storage:="_等級代碼", DbType:="NVarChar(4)")>
    Public Property 等級代碼 As String
        Get
            Return Me._等級代碼
        End Get
        Set(value As String)
            If String.Equals(Me._等級代碼, value) = False Then
                Me.SendPropertyChanging()
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property

    <Column(Storage:="_等級名稱", DbType:="NVarChar(8)")>
    Public Property 等級名稱 As String
        Get
            Return Me._等級名稱
        End Get
        Set(value As String)
            If String.Equals(Me._等級名稱, value) = False Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_是否會員", DbType:="Bit")>
    Public Property 是否會員 As Boolean?
        Get
            Return Me._是否會員
        End Get
        Set(value As Boolean?)
            If Me._是否會員.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._是否會員 = value
                Me.SendPropertyChanged("是否會員")
            End If
        End Set
    End Property

    <Column(Storage:="_啟用超額", DbType:="Bit")>
    Public Property 啟用超額 As Boolean?
        Get
            Return Me._啟用超額
        End Get
        Set(value As Boolean?)
            If Me._啟用超額.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._啟用超額 = value
                Me.SendPropertyChanged("啟用超額")
            End If
        End Set
    End Property

    <Column(Storage:="_超額提醒", DbType:="Int")>
    Public Property 超額提醒 As Integer?
        Get
            Return Me._超額提醒
        End Get
        Set(value As Integer?)
            If Me._超額提醒.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._超額提醒 = value
                Me.SendPropertyChanged("超額提醒")
            End If
        End Set
    End Property

    <Column(Storage:="_超額鎖定", DbType:="Int")>
    Public Property 超額鎖定 As Integer?
        Get
            Return Me._超額鎖定
        End Get
        Set(value As Integer?)
            If Me._超額鎖定.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._超額鎖定 = value
                Me.SendPropertyChanged("超額鎖定")
            End If
        End Set
    End Property

    <Column(Storage:="_提醒文字", DbType:="NVarChar(100)")>
    Public Property 提醒文字 As String
        Get
            Return Me._提醒文字
        End Get
        Set(value As String)
            If String.Equals(Me._提醒文字, value) = False Then
                Me.SendPropertyChanging()
                Me._提醒文字 = value
                Me.SendPropertyChanged("提醒文字")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨備註", DbType:="NVarChar(500)")>
    Public Property 出貨備註 As String
        Get
            Return Me._出貨備註
        End Get
        Set(value As String)
            If String.Equals(Me._出貨備註, value) = False Then
                Me.SendPropertyChanging()
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name differs from its storage field _業務, so PropertyChanged carries 業務姓名, the
    ''' name binding clients see; 助理姓名 follows the same pattern.
    ''' </summary>
    <Column(Storage:="_業務", DbType:="NVarChar(12)")>
    Public Property 業務姓名 As String
        Get
            Return Me._業務
        End Get
        Set(value As String)
            If String.Equals(Me._業務, value) = False Then
                Me.SendPropertyChanging()
                Me._業務 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_助理", DbType:="NVarChar(12)")>
    Public Property 助理姓名 As String
        Get
            Return Me._助理
        End Get
        Set(value As String)
            If String.Equals(Me._助理, value) = False Then
                Me.SendPropertyChanging()
                Me._助理 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_已列印", DbType:="Bit NOT NULL")>
    Public Property 已列印 As Boolean
        Get
            Return Me._已列印
        End Get
        Set(value As Boolean)
            If (Me._已列印 = value) = False Then
                Me.SendPropertyChanging()
                Me._已列印 = value
                Me.SendPropertyChanged("已列印")
            End If
        End Set
    End Property

    <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>
    Public Property 稅率 As Decimal
        Get
            Return Me._稅率
        End Get
        Set(value As Decimal)
            If (Me._稅率 = value) = False Then
                Me.SendPropertyChanging()
                Me._稅率 = value
                Me.SendPropertyChanged("稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_傳真", DbType:="NVarChar(32)")>
    Public Property 傳真 As String
        Get
            Return Me._傳真
        End Get
        Set(value As String)
            If String.Equals(Me._傳真, value) = False Then
                Me.SendPropertyChanging()
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks this string column as required in the mapping, unlike the other
    ''' recipient and address columns.
    ''' </summary>
    <Column(Storage:="_收件簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 收件簡稱 As String
        Get
            Return Me._收件簡稱
        End Get
        Set(value As String)
            If String.Equals(Me._收件簡稱, value) = False Then
                Me.SendPropertyChanging()
                Me._收件簡稱 = value
                Me.SendPropertyChanged("收件簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_Email", DbType:="NVarChar(200)")>
    Public Property Email As String
        Get
            Return Me._Email
        End Get
        Set(value As String)
            If String.Equals(Me._Email, value) = False Then
                Me.SendPropertyChanging()
                Me._Email = value
                Me.SendPropertyChanged("Email")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單筆數", DbType:="Int NOT NULL")>
    Public Property 訂單筆數 As Integer
        Get
            Return Me._訂單筆數
        End Get
        Set(value As Integer)
            If (Me._訂單筆數 = value) = False Then
                Me.SendPropertyChanging()
                Me._訂單筆數 = value
                Me.SendPropertyChanged("訂單筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務 As Integer
        Get
            Return Me._服務業務
        End Get
        Set(value As Integer)
            If (Me._服務業務 = value) = False Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Column(Storage:="_助理業務", DbType:="Int NOT NULL")>
    Public Property 助理業務 As Integer
        Get
            Return Me._助理業務
        End Get
        Set(value As Integer)
            If (Me._助理業務 = value) = False Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨編號", DbType:="Int NOT NULL")>
    Public Property 出貨編號 As Integer
        Get
            Return Me._出貨編號
        End Get
        Set(value As Integer)
            If (Me._出貨編號 = value) = False Then
                Me.SendPropertyChanging()
                Me._出貨編號 = value
                Me.SendPropertyChanged("出貨編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many link to the VS2出貨明細 rows whose 出貨單號 equals this one.
    ''' </summary>
    <Association(Name:="VS1出貨單_VS2出貨明細", Storage:="_db出貨明細V", ThisKey:="出貨單號", OtherKey:="出貨單號")>
    Public Property db出貨明細V As EntitySet(Of VS2出貨明細)
        Get
            Return Me._db出貨明細V
        End Get
        Set(value As EntitySet(Of VS2出貨明細))
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' attach and detach callbacks run for the rows that enter and leave.
            Me._db出貨明細V.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as holding the key; 客戶代號 here pairs with 客戶代號 on X11客戶資料.
    ''' </summary>
    <Association(Name:="X11客戶資料_VS1出貨單", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)>
    Public Property v客戶資料 As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set(value As X11客戶資料)
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' Also proceeds when the value is unchanged but the reference was never loaded or
            ' assigned, so assigning Nothing to an unloaded reference still marks it assigned and
            ' from then on blocks direct edits of 客戶代號.
            If (Object.Equals(previousValue, value) = False) OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                ' Leave the old customer's collection first, clearing the reference before Remove
                ' so this row no longer points at the old customer while that list changes.
                If (previousValue Is Nothing) = False Then
                    Me._v客戶資料.Entity = Nothing
                    previousValue.db出貨單V.Remove(Me)
                End If
                Me._v客戶資料.Entity = value
                If (value Is Nothing) = False Then
                    value.db出貨單V.Add(Me)
                    ' Writing the backing field skips the 客戶代號 setter, which would throw now that
                    ' the reference has a value, and raises no separate 客戶代號 notification.
                    Me._客戶代號 = value.客戶代號
                Else
                    ' Clearing the customer clears the key to Nothing as well.
                    Me._客戶代號 = CType(Nothing, String)
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Composite key of three columns paired by position with the same three columns on VSD出貨日結.
    ''' </summary>
    <Association(Name:="VSD出貨日結_VS1出貨單", Storage:="_v出貨日結", ThisKey:="出貨日期,客戶代號,結帳方式", OtherKey:="出貨日期,客戶代號,結帳方式", IsForeignKey:=True)>
    Public Property v出貨日結 As VSD出貨日結
        Get
            Return Me._v出貨日結.Entity
        End Get
        Set(value As VSD出貨日結)
            Dim previousValue As VSD出貨日結 = Me._v出貨日結.Entity
            If (Object.Equals(previousValue, value) = False) OrElse (Me._v出貨日結.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If (previousValue Is Nothing) = False Then
                    Me._v出貨日結.Entity = Nothing
                    previousValue.db出貨單V.Remove(Me)
                End If
                Me._v出貨日結.Entity = value
                If (value Is Nothing) = False Then
                    value.db出貨單V.Add(Me)
                    ' All three keys are copied into their backing fields; 客戶代號 also keys v客戶資料
                    ' and v出貨單結帳, and those references are left as they are.
                    Me._出貨日期 = value.出貨日期
                    Me._客戶代號 = value.客戶代號
                    Me._結帳方式 = value.結帳方式
                Else
                    ' Detaching resets the keys to their type defaults: the minimum Date, Nothing
                    ' and 0.
                    Me._出貨日期 = CType(Nothing, Date)
                    Me._客戶代號 = CType(Nothing, String)
                    Me._結帳方式 = CType(Nothing, Byte)
                End If
                Me.SendPropertyChanged("v出貨日結")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same three columns as v出貨日結 listed in a different order; ThisKey and OtherKey pair up by
    ''' position, so both lists must keep the same order.
    ''' </summary>
    <Association(Name:="VSS出貨單結帳_VS1出貨單", Storage:="_v出貨單結帳", ThisKey:="客戶代號,出貨日期,結帳方式", OtherKey:="客戶代號,出貨日期,結帳方式", IsForeignKey:=True)>
    Public Property v出貨單結帳 As VSS出貨單結帳
        Get
            Return Me._v出貨單結帳.Entity
        End Get
        Set(value As VSS出貨單結帳)
            Dim previousValue As VSS出貨單結帳 = Me._v出貨單結帳.Entity
            If (Object.Equals(previousValue, value) = False) OrElse (Me._v出貨單結帳.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If (previousValue Is Nothing) = False Then
                    Me._v出貨單結帳.Entity = Nothing
                    previousValue.db出貨單V.Remove(Me)
                End If
                Me._v出貨單結帳.Entity = value
                If (value Is Nothing) = False Then
                    value.db出貨單V.Add(Me)
                    ' Mirrors v出貨日結, so assigning either composite parent overwrites the date,
                    ' customer and settlement keys the other was matched on.
                    Me._客戶代號 = value.客戶代號
                    Me._出貨日期 = value.出貨日期
                    Me._結帳方式 = value.結帳方式
                Else
                    Me._客戶代號 = CType(Nothing, String)
                    Me._出貨日期 = CType(Nothing, Date)
                    Me._結帳方式 = CType(Nothing, Byte)
                End If
                Me.SendPropertyChanged("v出貨單結帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can hook or suppress change notification for every mapped property
    ''' in one place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new args object per call carries the changed property's name, unlike the shared empty args
    ''' used for PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a detail row joins db出貨明細V; this header raises PropertyChanging
    ''' and then points the row's v出貨單V at itself so both ends of the link agree.
    ''' </summary>
    Private Sub attach_db出貨明細V(ByVal entity As VS2出貨明細)
        Me.SendPropertyChanging()
        entity.v出貨單V = Me
    End Sub

    ''' <summary>
    ''' Detach counterpart: clears the row's back-reference after the row leaves the set.
    ''' </summary>
    Private Sub detach_db出貨明細V(ByVal entity As VS2出貨明細)
        Me.SendPropertyChanging()
        entity.v出貨單V = Nothing
    End Sub

    ''' <summary>
    ''' Selection flag kept only in memory: not a column, raises no change events, and
    ''' RefreshProperties.Repaint asks designers to repaint when it changes.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.Repaint)>
    Property 選 As Boolean
        Get
            Return m_check
        End Get
        Set(value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' Builds barcode text from the shipment number through FontEncoder.Code128, creating a new
    ''' encoder on every read and passing the other two arguments as fixed values.
    ''' </summary>
    ReadOnly Property Code128 As String
        Get
            Dim e As New FontEncoder
            Return e.Code128(Me._出貨單號.ToString, 0, False)
        End Get
    End Property
    ''' <summary>
    ''' The audit properties call the Show_異動紀錄_ helpers imported from Lib_異動_鎖定 on every read,
    ''' keyed by E0_SQLTable.V_出貨明細 and this shipment number; nothing is cached here, so reading all
    ''' four makes four helper calls.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 建檔人員 As String
        Get
            Return Show_異動紀錄_建檔姓名(E0_SQLTable.V_出貨明細, Me._出貨單號)
        End Get
    End Property
    <Bindable(True)>
    ReadOnly Property 修改人員 As String
        Get
            Return Show_異動紀錄_修改姓名(E0_SQLTable.V_出貨明細, Me._出貨單號)
        End Get
    End Property
    ''' <summary>
    ''' The helper result is a Date?, so bound controls must accept Nothing here and in 修改日期.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 建檔日期 As Date?
        Get
            Return Show_異動紀錄_建檔日期(E0_SQLTable.V_出貨明細, Me._出貨單號)
        End Get
    End Property
    <Bindable(True)>
    ReadOnly Property 修改日期 As Date?
        Get
            Return Show_異動紀錄_修改日期(E0_SQLTable.V_出貨明細, Me._出貨單號)
        End Get
    End Property
    ''' <summary>
    ''' Converts the stored byte to E1_送貨地點 through Vic.Func.EnumParse; reading Value of an empty
    ''' Byte? throws InvalidOperationException, so 送貨地點 must be set first.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 送貨地點E As E1_送貨地點
        Get
            Return Vic.Func.EnumParse(Of E1_送貨地點)(Me._送貨地點.Value)
        End Get
    End Property
    ''' <summary>
    ''' TimeSpan.ToString gives text such as 14:30:00, which TimeValue parses into a Date whose date
    ''' part is the minimum date; the setter keeps only TimeOfDay and goes through 出貨時間, so change
    ''' events fire.
    ''' </summary>
    <Bindable(True)>
    Property 出貨時間D As Date
        Get
            Return TimeValue(Me._出貨時間.ToString)
        End Get
        Set(value As Date)
            Me.出貨時間 = value.TimeOfDay
        End Set
    End Property
    ''' <summary>
    ''' 結帳方式E and 結帳方式S both convert the stored byte through EnumParse; 結帳方式S returns the enum's
    ''' text form for display.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 結帳方式E As E0_結帳方式
        Get
            Return Vic.Func.EnumParse(Of E0_結帳方式)(Me.結帳方式)
        End Get
    End Property
    <Bindable(True)>
    ReadOnly Property 結帳方式S As String
        Get
            Return Vic.Func.EnumParse(Of E0_結帳方式)(Me.結帳方式).ToString
        End Get
    End Property
    ''' <summary>
    ''' The same conversion that 沖銷 compares against 已沖銷.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 出貨進度E As E1_出貨進度
        Get
            Return Vic.Func.EnumParse(Of E1_出貨進度)(Me._出貨進度)
        End Get
    End Property
    ''' <summary>
    ''' True only when 出貨進度 equals 已沖銷; setting False always writes 已開帳 whatever the progress was
    ''' before, and both writes go through 出貨進度 so change events fire.
    ''' </summary>
    <Bindable(True)>
    Property 沖銷 As Boolean
        Get
            Return Vic.Func.EnumParse(Of E1_出貨進度)(Me._出貨進度) = E1_出貨進度.已沖銷
        End Get
        Set(value As Boolean)
            If value Then
                Me.出貨進度 = CByte(E1_出貨進度.已沖銷)
            Else
                Me.出貨進度 = CByte(E1_出貨進度.已開帳)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Selects which tax formula 未稅金額 and 稅額 apply.
    ''' </summary>
    <Bindable(True)>
    ReadOnly Property 稅別E As Vic.E0_營業稅別
        Get
            Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(Me._稅別)
        End Get
    End Property
    ''' <summary>
    ''' Net amount from 合計: for 內含稅 the total includes tax and is divided by 1 + 稅率, otherwise 合計 is
    ''' already net. Under 現結 the result is rounded to a whole number with halves away from zero,
    ''' e.g. 合計 100 at 0.05 gives 95.238... and then 95; other settlement modes keep every decimal.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    ReadOnly Property 未稅金額 As Decimal
        Get
            ' The byte field is compared with the numeric value of the E0_結帳方式 member.
            If Me._結帳方式 = E0_結帳方式.現結 Then
                Select Case Me.稅別E
                    Case Vic.E0_營業稅別.內含稅
                        Return Math.Round(Me._合計.Value / (1 + Me._稅率), MidpointRounding.AwayFromZero)
                    Case Else
                        Return Math.Round(Me._合計.Value, MidpointRounding.AwayFromZero)
                End Select
            Else
                Select Case Me.稅別E
                    Case Vic.E0_營業稅別.內含稅
                        Return Me._合計.Value / (1 + Me._稅率)
                    Case Else
                        Return Me._合計.Value
                End Select
            End If
        End Get
    End Property
    ''' <summary>
    ''' Gross amount. For 內含稅 under 現結 it equals the rounded 合計, e.g. 95 + 5 = 100; for 加成稅 tax is
    ''' added on top, e.g. 合計 1000 at 0.05 gives 1000 + 50 = 1050; any other tax type yields just
    ''' 未稅金額.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    ReadOnly Property 含稅金額 As Decimal
        Get
            Return Me.未稅金額 + Me.稅額
        End Get
    End Property
    ''' <summary>
    ''' Tax amount, rounded only under 現結. 內含稅 takes the difference between total and net so that
    ''' net plus tax gives back the total; 加成稅 multiplies 合計 by 稅率; any other tax type gives 0.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    ReadOnly Property 稅額 As Decimal
        Get
            If Me._結帳方式 = E0_結帳方式.現結 Then
                Select Case Me.稅別E
                    Case Vic.E0_營業稅別.內含稅
                        ' Rounding the total before subtracting the already rounded net keeps the
                        ' tax a whole number, e.g. 100 - 95 = 5.
                        Return Math.Round(Me._合計.Value, MidpointRounding.AwayFromZero) - Me.未稅金額
                    Case Vic.E0_營業稅別.加成稅
                        Return Math.Round(Me._合計.Value * Me._稅率, MidpointRounding.AwayFromZero)
                    Case Else
                        Return 0
                End Select
            Else
                ' Outside 現結 the same formulas run unrounded: 加成稅 on 1000 at 0.05 gives exactly
                ' 50, while 內含稅 on 100 gives a repeating 4.7619....
                Select Case Me.稅別E
                    Case Vic.E0_營業稅別.內含稅
                        Return Me._合計.Value - Me.未稅金額
                    Case Vic.E0_營業稅別.加成稅
                        Return Me._合計.Value * Me._稅率
                    Case Else
                        Return 0
                End Select
            End If
        End Get
    End Property

    ''' <summary>
    ''' 沖銷訂金 and 沖銷折讓 are in-memory amounts deducted in 沖銷金額; they raise no PropertyChanged, and
    ''' RefreshProperties.All asks a property grid to re-read every property after an edit.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    Property 沖銷訂金 As Decimal
        Get
            Return m_沖銷訂金
        End Get
        Set(value As Decimal)
            m_沖銷訂金 = value
        End Set
    End Property
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    Property 沖銷折讓 As Decimal
        Get
            Return m_沖銷折讓
        End Get
        Set(value As Decimal)
            m_沖銷折讓 = value
        End Set
    End Property
    ''' <summary>
    ''' Amount left to settle: 含稅金額 minus 沖銷訂金 minus 沖銷折讓, e.g. 1050 - 200 - 50 = 800; nothing
    ''' clamps it, so larger deductions give a negative result.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    ReadOnly Property 沖銷金額 As Decimal
        Get
            Return Me.含稅金額 - m_沖銷訂金 - m_沖銷折讓
        End Get
    End Property
    ''' <summary>
    ''' Free-text note kept only in memory alongside the other 沖銷 inputs, starting as an empty
    ''' string.
    ''' </summary>
    <Bindable(True), RefreshPropertiesAttribute(RefreshProperties.All)>
    Property 沖銷備註 As String
        Get
            Return m_沖銷備註
        End Get
        Set(value As String)
            m_沖銷備註 = value
        End Set
    End Property

End Class
End Namespace
