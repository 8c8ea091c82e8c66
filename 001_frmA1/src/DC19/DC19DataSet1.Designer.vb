Namespace DC19
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Box.T41出貨單據")>  _
Public Class T41出貨單據
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _出貨單號 As Integer

    Private _出貨日期 As Date

    Private _應收月份 As String

    Private _客戶代號 As String

    Private _客戶稅別 As Byte

    Private _客戶稅率 As Decimal

    Private _結帳方式 As Byte

    Private _發票方式 As Byte

    Private _單據備註 As String

    Private _收件人 As String

    Private _接洽人 As String

    Private _電話 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _送貨地址 As String

    Private _發票號碼 As String

    Private _貨號 As String

    Private _車輛名稱 As String

    Private _司機姓名 As String

    Private _廠商代號 As String

    Private _廠商稅別 As Byte

    Private _廠商稅率 As Decimal

    Private _應付月份 As String

    Private _運費 As Integer

    Private _折讓 As Decimal

    Private _出貨帳務 As Byte

    Private _單據類別 As Byte

    Private _印出 As Boolean

    Private _已出 As Boolean

    Private _簽回 As Boolean

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 客戶稅別() As Byte
        Get
            Return Me._客戶稅別
        End Get
        Set
            If ((Me._客戶稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._客戶稅別 = value
                Me.SendPropertyChanged("客戶稅別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 客戶稅率() As Decimal
        Get
            Return Me._客戶稅率
        End Get
        Set
            If ((Me._客戶稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._客戶稅率 = value
                Me.SendPropertyChanged("客戶稅率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單據備註", DbType:="NVarChar(50)")>  _
    Public Property 單據備註() As String
        Get
            Return Me._單據備註
        End Get
        Set
            If (String.Equals(Me._單據備註, value) = false) Then
                Me.SendPropertyChanging
                Me._單據備註 = value
                Me.SendPropertyChanged("單據備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件人", DbType:="NVarChar(40)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")>  _
    Public Property 接洽人() As String
        Get
            Return Me._接洽人
        End Get
        Set
            If (String.Equals(Me._接洽人, value) = false) Then
                Me.SendPropertyChanging
                Me._接洽人 = value
                Me.SendPropertyChanged("接洽人")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="VarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_車輛名稱", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 車輛名稱() As String
        Get
            Return Me._車輛名稱
        End Get
        Set
            If (String.Equals(Me._車輛名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._車輛名稱 = value
                Me.SendPropertyChanged("車輛名稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_司機姓名", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 司機姓名() As String
        Get
            Return Me._司機姓名
        End Get
        Set
            If (String.Equals(Me._司機姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._司機姓名 = value
                Me.SendPropertyChanged("司機姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 廠商稅別() As Byte
        Get
            Return Me._廠商稅別
        End Get
        Set
            If ((Me._廠商稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._廠商稅別 = value
                Me.SendPropertyChanged("廠商稅別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 廠商稅率() As Decimal
        Get
            Return Me._廠商稅率
        End Get
        Set
            If ((Me._廠商稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._廠商稅率 = value
                Me.SendPropertyChanged("廠商稅率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
    Public Property 應付月份() As String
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_運費", DbType:="Int NOT NULL")>  _
    Public Property 運費() As Integer
        Get
            Return Me._運費
        End Get
        Set
            If ((Me._運費 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._運費 = value
                Me.SendPropertyChanged("運費")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="SmallMoney NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨帳務", DbType:="TinyInt NOT NULL")>  _
    Public Property 出貨帳務() As Byte
        Get
            Return Me._出貨帳務
        End Get
        Set
            If ((Me._出貨帳務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出貨帳務 = value
                Me.SendPropertyChanged("出貨帳務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單據類別", DbType:="TinyInt NOT NULL")>  _
    Public Property 單據類別() As Byte
        Get
            Return Me._單據類別
        End Get
        Set
            If ((Me._單據類別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單據類別 = value
                Me.SendPropertyChanged("單據類別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出", DbType:="Bit NOT NULL")>  _
    Public Property 印出() As Boolean
        Get
            Return Me._印出
        End Get
        Set
            If ((Me._印出 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已出", DbType:="Bit NOT NULL")>  _
    Public Property 已出() As Boolean
        Get
            Return Me._已出
        End Get
        Set
            If ((Me._已出 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已出 = value
                Me.SendPropertyChanged("已出")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽回", DbType:="Bit NOT NULL")>  _
    Public Property 簽回() As Boolean
        Get
            Return Me._簽回
        End Get
        Set
            If ((Me._簽回 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽回 = value
                Me.SendPropertyChanged("簽回")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.S1出貨單")>  _
Public Class S1出貨單
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _出貨單號 As Integer

    Private _客戶代號 As String

    Private _出貨日期 As Date

    Private _出貨時間 As TimeSpan

    Private _發票號碼 As String

    Private _送貨方式 As Integer

    Private _送貨簽單 As Byte

    Private _收件人 As String

    Private _電話 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _送貨地址 As String

    Private _貨號 As String

    Private _打包人員 As Global.System.Nullable(Of Integer)

    Private _打包時間 As Global.System.Nullable(Of Date)

    Private _送貨人員 As Global.System.Nullable(Of Integer)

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

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨時間", DbType:="Time NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件人", DbType:="NVarChar(40)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打包人員", DbType:="Int")>  _
    Public Property 打包人員() As Global.System.Nullable(Of Integer)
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打包時間", DbType:="SmallDateTime")>  _
    Public Property 打包時間() As Global.System.Nullable(Of Date)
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨人員", DbType:="Int")>  _
    Public Property 送貨人員() As Global.System.Nullable(Of Integer)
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨進度", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="SmallMoney NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收金額", DbType:="Money NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收處理", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收備註", DbType:="NVarChar(60)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_手續費", DbType:="SmallMoney NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已列印", DbType:="Bit NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>  _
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

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
