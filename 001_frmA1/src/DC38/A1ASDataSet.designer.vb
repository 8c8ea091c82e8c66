Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X21廠商資料")>  _
Public Class X21廠商資料
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _廠商代號 As String
    
    Private _廠商簡稱 As String
    
    Private _廠商寶號 As String
    
    Private _廠商分類 As String
    
    Private _發票抬頭 As String
    
    Private _統一編號 As String
    
    Private _負責人 As String
    
    Private _電話 As String
    
    Private _傳真 As String
    
    Private _接洽人員 As String
    
    Private _郵遞區號 As String
    
    Private _縣市鄉鎮 As String
    
    Private _公司地址 As String
    
    Private _公司網址 As String
    
    Private _電子信箱 As String
    
    Private _備註 As String
    
    Private _營業稅別 As Byte
    
    Private _帳款幣別 As Byte
    
    Private _營業稅率 As Decimal
    
    Private _暫停交易 As System.Nullable(Of Date)
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商簡稱() As String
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商寶號", DbType:="NVarChar(40)")>  _
    Public Property 廠商寶號() As String
        Get
            Return Me._廠商寶號
        End Get
        Set
            If (String.Equals(Me._廠商寶號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商寶號 = value
                Me.SendPropertyChanged("廠商寶號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(60)")>  _
    Public Property 廠商分類() As String
        Get
            Return Me._廠商分類
        End Get
        Set
            If (String.Equals(Me._廠商分類, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商分類 = value
                Me.SendPropertyChanged("廠商分類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
    Public Property 發票抬頭() As String
        Get
            Return Me._發票抬頭
        End Get
        Set
            If (String.Equals(Me._發票抬頭, value) = false) Then
                Me.SendPropertyChanging
                Me._發票抬頭 = value
                Me.SendPropertyChanged("發票抬頭")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="NVarChar(20)")>  _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set
            If (String.Equals(Me._統一編號, value) = false) Then
                Me.SendPropertyChanging
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)")>  _
    Public Property 負責人() As String
        Get
            Return Me._負責人
        End Get
        Set
            If (String.Equals(Me._負責人, value) = false) Then
                Me.SendPropertyChanging
                Me._負責人 = value
                Me.SendPropertyChanged("負責人")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
    Public Property 公司地址() As String
        Get
            Return Me._公司地址
        End Get
        Set
            If (String.Equals(Me._公司地址, value) = false) Then
                Me.SendPropertyChanging
                Me._公司地址 = value
                Me.SendPropertyChanged("公司地址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
    Public Property 公司網址() As String
        Get
            Return Me._公司網址
        End Get
        Set
            If (String.Equals(Me._公司網址, value) = false) Then
                Me.SendPropertyChanging
                Me._公司網址 = value
                Me.SendPropertyChanged("公司網址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set
            If (String.Equals(Me._電子信箱, value) = false) Then
                Me.SendPropertyChanging
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            If ((Me._營業稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set
            If ((Me._帳款幣別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            If ((Me._營業稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>  _
    Public Property 暫停交易() As System.Nullable(Of Date)
        Get
            Return Me._暫停交易
        End Get
        Set
            If (_暫停交易.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._暫停交易 = value
                Me.SendPropertyChanged("暫停交易")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.F14銷折讓單V")>  _
Public Class F14銷折讓單V
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _F14序號 As Integer
    
    Private _發票號碼 As String
    
    Private _折讓單號碼 As String
    
    Private _折讓單狀態 As String
    
    Private _折讓單類別 As String
    
    Private _折讓日期 As Date
    
    Private _折讓金額 As Integer
    
    Private _折讓稅額 As Integer
    
    Private _備註 As String
    
    Private _F13序號 As System.Nullable(Of Integer)
    
    Private _發票狀態 As String
    
    Private _發票日期 As System.Nullable(Of Date)
    
    Private _買方統編 As String
    
    Private _銷售額 As System.Nullable(Of Integer)
    
    Private _營業稅 As System.Nullable(Of Integer)
    
    Private _總計 As System.Nullable(Of Integer)
    
    Private _課稅別 As String
    
    Private _免稅銷售額 As System.Nullable(Of Integer)
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _格式代號 As System.Nullable(Of Integer)
    
    Private _F31序號 As System.Nullable(Of Integer)
    
    Private _年度 As String
    
    Private _期別 As String
    
    Private _年月 As String
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_F14序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property F14序號() As Integer
        Get
            Return Me._F14序號
        End Get
        Set
            If ((Me._F14序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._F14序號 = value
                Me.SendPropertyChanged("F14序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 折讓單號碼() As String
        Get
            Return Me._折讓單號碼
        End Get
        Set
            If (String.Equals(Me._折讓單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._折讓單號碼 = value
                Me.SendPropertyChanged("折讓單號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
    Public Property 折讓單狀態() As String
        Get
            Return Me._折讓單狀態
        End Get
        Set
            If (String.Equals(Me._折讓單狀態, value) = false) Then
                Me.SendPropertyChanging
                Me._折讓單狀態 = value
                Me.SendPropertyChanged("折讓單狀態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單類別", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
    Public Property 折讓單類別() As String
        Get
            Return Me._折讓單類別
        End Get
        Set
            If (String.Equals(Me._折讓單類別, value) = false) Then
                Me.SendPropertyChanging
                Me._折讓單類別 = value
                Me.SendPropertyChanged("折讓單類別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓日期", DbType:="Date NOT NULL")>  _
    Public Property 折讓日期() As Date
        Get
            Return Me._折讓日期
        End Get
        Set
            If ((Me._折讓日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折讓日期 = value
                Me.SendPropertyChanged("折讓日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Int NOT NULL")>  _
    Public Property 折讓金額() As Integer
        Get
            Return Me._折讓金額
        End Get
        Set
            If ((Me._折讓金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折讓金額 = value
                Me.SendPropertyChanged("折讓金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓稅額", DbType:="Int NOT NULL")>  _
    Public Property 折讓稅額() As Integer
        Get
            Return Me._折讓稅額
        End Get
        Set
            If ((Me._折讓稅額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折讓稅額 = value
                Me.SendPropertyChanged("折讓稅額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_F13序號", DbType:="Int")>  _
    Public Property F13序號() As System.Nullable(Of Integer)
        Get
            Return Me._F13序號
        End Get
        Set
            If (_F13序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._F13序號 = value
                Me.SendPropertyChanged("F13序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票狀態", DbType:="NVarChar(4)")>  _
    Public Property 發票狀態() As String
        Get
            Return Me._發票狀態
        End Get
        Set
            If (String.Equals(Me._發票狀態, value) = false) Then
                Me.SendPropertyChanging
                Me._發票狀態 = value
                Me.SendPropertyChanged("發票狀態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票日期", DbType:="Date")>  _
    Public Property 發票日期() As System.Nullable(Of Date)
        Get
            Return Me._發票日期
        End Get
        Set
            If (_發票日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._發票日期 = value
                Me.SendPropertyChanged("發票日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_買方統編", DbType:="VarChar(20)")>  _
    Public Property 買方統編() As String
        Get
            Return Me._買方統編
        End Get
        Set
            If (String.Equals(Me._買方統編, value) = false) Then
                Me.SendPropertyChanging
                Me._買方統編 = value
                Me.SendPropertyChanged("買方統編")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售額", DbType:="Int")>  _
    Public Property 銷售額() As System.Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set
            If (_銷售額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._銷售額 = value
                Me.SendPropertyChanged("銷售額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅", DbType:="Int")>  _
    Public Property 營業稅() As System.Nullable(Of Integer)
        Get
            Return Me._營業稅
        End Get
        Set
            If (_營業稅.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._營業稅 = value
                Me.SendPropertyChanged("營業稅")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總計", DbType:="Int")>  _
    Public Property 總計() As System.Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set
            If (_總計.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._總計 = value
                Me.SendPropertyChanged("總計")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_課稅別", DbType:="NVarChar(10)")>  _
    Public Property 課稅別() As String
        Get
            Return Me._課稅別
        End Get
        Set
            If (String.Equals(Me._課稅別, value) = false) Then
                Me.SendPropertyChanging
                Me._課稅別 = value
                Me.SendPropertyChanged("課稅別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免稅銷售額", DbType:="Int")>  _
    Public Property 免稅銷售額() As System.Nullable(Of Integer)
        Get
            Return Me._免稅銷售額
        End Get
        Set
            If (_免稅銷售額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._免稅銷售額 = value
                Me.SendPropertyChanged("免稅銷售額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int")>  _
    Public Property 格式代號() As System.Nullable(Of Integer)
        Get
            Return Me._格式代號
        End Get
        Set
            If (_格式代號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._格式代號 = value
                Me.SendPropertyChanged("格式代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_F31序號", DbType:="Int")>  _
    Public Property F31序號() As System.Nullable(Of Integer)
        Get
            Return Me._F31序號
        End Get
        Set
            If (_F31序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._F31序號 = value
                Me.SendPropertyChanged("F31序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NVarChar(4)")>  _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set
            If (String.Equals(Me._年度, value) = false) Then
                Me.SendPropertyChanging
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_期別", DbType:="NVarChar(10)")>  _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set
            If (String.Equals(Me._期別, value) = false) Then
                Me.SendPropertyChanging
                Me._期別 = value
                Me.SendPropertyChanged("期別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me.SendPropertyChanging
                Me._年月 = value
                Me.SendPropertyChanged("年月")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
