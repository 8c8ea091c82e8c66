Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC27
    <Table(Name:="POrder.S1出貨單")>  _
    Partial Public Class S1出貨單
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _出貨單號 As Integer
        
        Private _客戶代號 As String
        
        Private _出貨日期 As Date
        
        Private _出貨時間 As TimeSpan
        
        Private _發票號碼 As String
        
        Private _送貨方式 As Integer
        
        Private _送貨簽單 As Byte
        
        Private _收件人 As String
        
        Private _電話 As String
        
        Private _傳真 As String
        
        Private _郵遞區號 As String
        
        Private _縣市鄉鎮 As String
        
        Private _送貨地址 As String
        
        Private _貨號 As String
        
        Private _打包人員 As System.Nullable(Of Integer)
        
        Private _打包時間 As System.Nullable(Of Date)
        
        Private _送貨人員 As System.Nullable(Of Integer)
        
        Private _應收月份 As String
        
        Private _出貨進度 As Byte
        
        Private _備註 As String
        
        Private _折讓 As Decimal
        
        Private _代收金額 As Decimal
        
        Private _代收處理 As Byte
        
        Private _代收備註 As String
        
        Private _手續費 As Decimal
        
        Private _已列印 As Boolean
        
        Private _稅率 As Decimal
        
        Private _收件簡稱 As String
        
        Private _Email As String
        
        Private _會員等級 As Integer
        
        Private _稅別 As Byte
        
        Private _發票方式 As Byte
        
        Private _結帳方式 As Byte
        
        Private _支付方式 As String
        
        Private _不印單價 As Boolean
        
        Private _合計 As Decimal
        
        Private _業務姓名 As String
        
        Private _助理姓名 As String
        
        Private _訂單筆數 As Integer
        
        Private _服務業務 As Integer
        
        Private _助理業務 As Integer
        
        Private _dbS2出貨明細 As EntitySet(Of S2出貨明細)
        
        Public Sub New()
            MyBase.New
            Me._dbS2出貨明細 = New EntitySet(Of S2出貨明細)(AddressOf Me.attach_dbS2出貨明細, AddressOf Me.detach_dbS2出貨明細)
        End Sub
        
        <Column(Storage:="_出貨單號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set
                If ((Me._出貨單號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
        
        <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
        Public Property 出貨日期() As Date
            Get
                Return Me._出貨日期
            End Get
            Set
                If ((Me._出貨日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property
        
        <Column(Storage:="_出貨時間", DbType:="Time NOT NULL")>  _
        Public Property 出貨時間() As TimeSpan
            Get
                Return Me._出貨時間
            End Get
            Set
                If ((Me._出貨時間 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨時間 = value
                    Me.SendPropertyChanged("出貨時間")
                End If
            End Set
        End Property
        
        <Column(Storage:="_發票號碼", DbType:="VarChar(20)")>  _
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
        
        <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")>  _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set
                If ((Me._送貨方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property
        
        <Column(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")>  _
        Public Property 送貨簽單() As Byte
            Get
                Return Me._送貨簽單
            End Get
            Set
                If ((Me._送貨簽單 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
        End Property
        
        <Column(Storage:="_收件人", DbType:="NVarChar(40)")>  _
        Public Property 收件人() As String
            Get
                Return Me._收件人
            End Get
            Set
                If (String.Equals(Me._收件人, value) = false) Then
                    Me.SendPropertyChanging
                    Me._收件人 = value
                    Me.SendPropertyChanged("收件人")
                End If
            End Set
        End Property
        
        <Column(Storage:="_電話", DbType:="NVarChar(32)")>  _
        Public Property 電話() As String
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
        
        <Column(Storage:="_傳真", DbType:="NVarChar(32)")>  _
        Public Property 傳真() As String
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
        
        <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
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
        
        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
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
        
        <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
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
        
        <Column(Storage:="_貨號", DbType:="NVarChar(20)")>  _
        Public Property 貨號() As String
            Get
                Return Me._貨號
            End Get
            Set
                If (String.Equals(Me._貨號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._貨號 = value
                    Me.SendPropertyChanged("貨號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_打包人員", DbType:="Int")>  _
        Public Property 打包人員() As System.Nullable(Of Integer)
            Get
                Return Me._打包人員
            End Get
            Set
                If (Me._打包人員.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._打包人員 = value
                    Me.SendPropertyChanged("打包人員")
                End If
            End Set
        End Property
        
        <Column(Storage:="_打包時間", DbType:="SmallDateTime")>  _
        Public Property 打包時間() As System.Nullable(Of Date)
            Get
                Return Me._打包時間
            End Get
            Set
                If (Me._打包時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._打包時間 = value
                    Me.SendPropertyChanged("打包時間")
                End If
            End Set
        End Property
        
        <Column(Storage:="_送貨人員", DbType:="Int")>  _
        Public Property 送貨人員() As System.Nullable(Of Integer)
            Get
                Return Me._送貨人員
            End Get
            Set
                If (Me._送貨人員.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._送貨人員 = value
                    Me.SendPropertyChanged("送貨人員")
                End If
            End Set
        End Property
        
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
        
        <Column(Storage:="_出貨進度", DbType:="TinyInt NOT NULL")>  _
        Public Property 出貨進度() As Byte
            Get
                Return Me._出貨進度
            End Get
            Set
                If ((Me._出貨進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨進度 = value
                    Me.SendPropertyChanged("出貨進度")
                End If
            End Set
        End Property
        
        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If (String.Equals(Me._備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property
        
        <Column(Storage:="_折讓", DbType:="SmallMoney NOT NULL")>  _
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set
                If ((Me._折讓 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property
        
        <Column(Storage:="_代收金額", DbType:="Money NOT NULL")>  _
        Public Property 代收金額() As Decimal
            Get
                Return Me._代收金額
            End Get
            Set
                If ((Me._代收金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._代收金額 = value
                    Me.SendPropertyChanged("代收金額")
                End If
            End Set
        End Property
        
        <Column(Storage:="_代收處理", DbType:="TinyInt NOT NULL")>  _
        Public Property 代收處理() As Byte
            Get
                Return Me._代收處理
            End Get
            Set
                If ((Me._代收處理 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._代收處理 = value
                    Me.SendPropertyChanged("代收處理")
                End If
            End Set
        End Property
        
        <Column(Storage:="_代收備註", DbType:="NVarChar(60)")>  _
        Public Property 代收備註() As String
            Get
                Return Me._代收備註
            End Get
            Set
                If (String.Equals(Me._代收備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._代收備註 = value
                    Me.SendPropertyChanged("代收備註")
                End If
            End Set
        End Property
        
        <Column(Storage:="_手續費", DbType:="SmallMoney NOT NULL")>  _
        Public Property 手續費() As Decimal
            Get
                Return Me._手續費
            End Get
            Set
                If ((Me._手續費 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._手續費 = value
                    Me.SendPropertyChanged("手續費")
                End If
            End Set
        End Property
        
        <Column(Storage:="_已列印", DbType:="Bit NOT NULL")>  _
        Public Property 已列印() As Boolean
            Get
                Return Me._已列印
            End Get
            Set
                If ((Me._已列印 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已列印 = value
                    Me.SendPropertyChanged("已列印")
                End If
            End Set
        End Property
        
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set
                If ((Me._稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property
        
        <Column(Storage:="_收件簡稱", DbType:="NVarChar(12)")>  _
        Public Property 收件簡稱() As String
            Get
                Return Me._收件簡稱
            End Get
            Set
                If (String.Equals(Me._收件簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._收件簡稱 = value
                    Me.SendPropertyChanged("收件簡稱")
                End If
            End Set
        End Property
        
        <Column(Storage:="_Email", DbType:="NVarChar(200)")>  _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set
                If (String.Equals(Me._Email, value) = false) Then
                    Me.SendPropertyChanging
                    Me._Email = value
                    Me.SendPropertyChanged("Email")
                End If
            End Set
        End Property
        
        <Column(Storage:="_會員等級", DbType:="Int NOT NULL")>  _
        Public Property 會員等級() As Integer
            Get
                Return Me._會員等級
            End Get
            Set
                If ((Me._會員等級 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._會員等級 = value
                    Me.SendPropertyChanged("會員等級")
                End If
            End Set
        End Property
        
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set
                If ((Me._稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property
        
        <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set
                If ((Me._發票方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property
        
        <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set
                If ((Me._結帳方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property
        
        <Column(Storage:="_支付方式", DbType:="NVarChar(8)")>  _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set
                If (String.Equals(Me._支付方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property
        
        <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")>  _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set
                If ((Me._不印單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property
        
        <Column(Storage:="_合計", DbType:="Money NOT NULL")>  _
        Public Property 合計() As Decimal
            Get
                Return Me._合計
            End Get
            Set
                If ((Me._合計 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._合計 = value
                    Me.SendPropertyChanged("合計")
                End If
            End Set
        End Property
        
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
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
        
        <Column(Storage:="_助理姓名", DbType:="NVarChar(12)")>  _
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set
                If (String.Equals(Me._助理姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._助理姓名 = value
                    Me.SendPropertyChanged("助理姓名")
                End If
            End Set
        End Property
        
        <Column(Storage:="_訂單筆數", DbType:="Int NOT NULL")>  _
        Public Property 訂單筆數() As Integer
            Get
                Return Me._訂單筆數
            End Get
            Set
                If ((Me._訂單筆數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單筆數 = value
                    Me.SendPropertyChanged("訂單筆數")
                End If
            End Set
        End Property
        
        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set
                If ((Me._服務業務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property
        
        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")>  _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set
                If ((Me._助理業務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._助理業務 = value
                    Me.SendPropertyChanged("助理業務")
                End If
            End Set
        End Property
        
        <Association(Name:="S1出貨單_S2出貨明細", Storage:="_dbS2出貨明細", ThisKey:="出貨單號", OtherKey:="出貨單號")>  _
        Public Property dbS2出貨明細() As EntitySet(Of S2出貨明細)
            Get
                Return Me._dbS2出貨明細
            End Get
            Set
                Me._dbS2出貨明細.Assign(value)
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        Private Sub attach_dbS2出貨明細(ByVal entity As S2出貨明細)
            Me.SendPropertyChanging
            entity.vS1出貨單 = Me
        End Sub
        
        Private Sub detach_dbS2出貨明細(ByVal entity As S2出貨明細)
            Me.SendPropertyChanging
            entity.vS1出貨單 = Nothing
        End Sub
    End Class
    
    <Table(Name:="dbo.LO2訂單審複")>  _
    Partial Public Class LO2訂單審複
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _O1序號 As System.Nullable(Of Integer)
        
        Private _O2序號 As Integer
        
        Private _客戶代號 As String
        
        Private _訂單號碼 As String
        
        Private _訂單日期 As Date
        
        Private _預交日期 As System.Nullable(Of Date)
        
        Private _AX42序號 As System.Nullable(Of Integer)
        
        Private _A批號 As String
        
        Private _ITEM As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Column(Storage:="_O1序號", DbType:="Int")>  _
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set
                If (Me._O1序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set
                If ((Me._O2序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
        
        <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)>  _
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
        
        <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")>  _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set
                If ((Me._訂單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單日期 = value
                    Me.SendPropertyChanged("訂單日期")
                End If
            End Set
        End Property
        
        <Column(Storage:="_預交日期", DbType:="SmallDateTime")>  _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set
                If (Me._預交日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property
        
        <Column(Storage:="_AX42序號", DbType:="Int")>  _
        Public Property AX42序號() As System.Nullable(Of Integer)
            Get
                Return Me._AX42序號
            End Get
            Set
                If (Me._AX42序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._AX42序號 = value
                    Me.SendPropertyChanged("AX42序號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_A批號", DbType:="NVarChar(30)")>  _
        Public Property A批號() As String
            Get
                Return Me._A批號
            End Get
            Set
                If (String.Equals(Me._A批號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._A批號 = value
                    Me.SendPropertyChanged("A批號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_ITEM", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property ITEM() As String
            Get
                Return Me._ITEM
            End Get
            Set
                If (String.Equals(Me._ITEM, value) = false) Then
                    Me.SendPropertyChanging
                    Me._ITEM = value
                    Me.SendPropertyChanged("ITEM")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
