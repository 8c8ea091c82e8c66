Option Strict On
Option Explicit On

Namespace DC65
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VH112待審明細")>  _
Public Class VH112待審明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _D27序號 As Integer
    
    Private _採購單號 As String
    
    Private _條碼號 As Integer
    
    Private _採購人員 As Integer
    
    Private _採購日期 As System.Nullable(Of Date)
    
    Private _D39序號 As Integer
    
    Private _審核日期 As System.Nullable(Of Date)
    
    Private _材料客供 As Boolean
    
    Private _採購量 As Decimal
    
    Private _進度 As Byte
    
    Private _廠商簡稱 As String
    
    Private _計價公式 As Integer
    
    Private _工單編號 As String
    
    Private _工單組別 As System.Nullable(Of Integer)
    
    Private _D13序號 As System.Nullable(Of Integer)
    
    Private _廠商代號 As String
    
    Private _營業稅別 As Byte
    
    Private _營業稅率 As Decimal
    
    Private _帳款幣別 As Byte
    
    Private _採購備註 As String
    
    Private _付款備註 As String
    
    Private _成本單價 As Single
    
    Private _採購金額 As System.Nullable(Of Decimal)
    
    Private _天數 As System.Nullable(Of Integer)
    
    Private _X42序號B As System.Nullable(Of Integer)
    
    Private _訂單量 As System.Nullable(Of Integer)
    
    Private _損耗量 As System.Nullable(Of Integer)
    
    Private _D13採購量 As System.Nullable(Of Integer)
    
    Private _檢驗方式 As String
    
    Private _送貨樓層 As String
    
    Private _應到日期 As System.Nullable(Of Date)
    
    Private _庫存數量 As System.Nullable(Of Decimal)
    
    Private _出庫存 As System.Nullable(Of Integer)
    
    Private _到貨量 As Integer
    
    Private _入庫量 As Integer
    
    Private _在途量 As Integer
    
    Private _基本價 As System.Nullable(Of Integer)
    
    Private _訂配件 As Boolean
    
    Private _轉採購 As Boolean
    
    Private _轉發外 As Boolean
    
    Private _工單名稱 As String
    
    Private _特徵急件 As Boolean
    
    Private _特徵重做 As Boolean
    
    Private _業務 As System.Nullable(Of Integer)
    
    Private _摘要 As String
    
    Private _可庫存 As System.Nullable(Of Boolean)
    
    Private _單位 As String
    
    Private _備品 As Integer
    
    Private _製程名稱 As String
    
    Private _品圖 As System.Nullable(Of Boolean)
    
    Private _配件分類 As String
    
    Private _訂單數量 As System.Nullable(Of Integer)
    
    Private _低图 As String
    
    Private _高图 As String
    
    Private _币別 As String
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _單張價 As Single
    
    Private _X42序號 As Integer
    
    Private _訂單ID As Integer
    
    Private _統計ID As System.Nullable(Of Integer)

    Private _採購總量 As System.Nullable(Of Decimal)
    
    Private _D11序號 As System.Nullable(Of Integer)
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D27序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property D27序號() As Integer
        Get
            Return Me._D27序號
        End Get
        Set
            If ((Me._D27序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set
            If (String.Equals(Me._採購單號, value) = false) Then
                Me.SendPropertyChanging
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL")>  _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set
            If ((Me._條碼號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購人員", DbType:="Int NOT NULL")>  _
    Public Property 採購人員() As Integer
        Get
            Return Me._採購人員
        End Get
        Set
            If ((Me._採購人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購人員 = value
                Me.SendPropertyChanged("採購人員")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="SmallDateTime")>  _
    Public Property 採購日期() As System.Nullable(Of Date)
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set
            If ((Me._D39序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審核日期", DbType:="SmallDateTime")>  _
    Public Property 審核日期() As System.Nullable(Of Date)
        Get
            Return Me._審核日期
        End Get
        Set
            If (Me._審核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._審核日期 = value
                Me.SendPropertyChanged("審核日期")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")>  _
    Public Property 材料客供() As Boolean
        Get
            Return Me._材料客供
        End Get
        Set
            If ((Me._材料客供 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._材料客供 = value
                Me.SendPropertyChanged("材料客供")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購量", DbType:="Money NOT NULL")>  _
    Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set
            If ((Me._採購量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set
            If ((Me._進度 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int NOT NULL")>  _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set
            If ((Me._計價公式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12)")>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int")>  _
    Public Property 工單組別() As System.Nullable(Of Integer)
        Get
            Return Me._工單組別
        End Get
        Set
            If (Me._工單組別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int")>  _
    Public Property D13序號() As System.Nullable(Of Integer)
        Get
            Return Me._D13序號
        End Get
        Set
            If (Me._D13序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(200)")>  _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set
            If (String.Equals(Me._採購備註, value) = false) Then
                Me.SendPropertyChanging
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)")>  _
    Public Property 付款備註() As String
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")>  _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set
            If ((Me._成本單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購金額", DbType:="Money")>  _
    Public Property 採購金額() As System.Nullable(Of Decimal)
        Get
            Return Me._採購金額
        End Get
        Set
            If (Me._採購金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int")>  _
    Public Property 天數() As System.Nullable(Of Integer)
        Get
            Return Me._天數
        End Get
        Set
            If (Me._天數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int")>  _
    Public Property X42序號B() As System.Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set
            If (Me._X42序號B.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單量", DbType:="Int")>  _
    Public Property 訂單量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單量
        End Get
        Set
            If (Me._訂單量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗量", DbType:="Int")>  _
    Public Property 損耗量() As System.Nullable(Of Integer)
        Get
            Return Me._損耗量
        End Get
        Set
            If (Me._損耗量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._損耗量 = value
                Me.SendPropertyChanged("損耗量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13採購量", DbType:="Int")>  _
    Public Property D13採購量() As System.Nullable(Of Integer)
        Get
            Return Me._D13採購量
        End Get
        Set
            If (Me._D13採購量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檢驗方式", DbType:="NVarChar(20)")>  _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set
            If (String.Equals(Me._檢驗方式, value) = false) Then
                Me.SendPropertyChanging
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨樓層", DbType:="NVarChar(20)")>  _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set
            If (String.Equals(Me._送貨樓層, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應到日期", DbType:="Date")>  _
    Public Property 應到日期() As System.Nullable(Of Date)
        Get
            Return Me._應到日期
        End Get
        Set
            If (Me._應到日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._應到日期 = value
                Me.SendPropertyChanged("應到日期")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存數量", DbType:="Decimal(38,4)")>  _
    Public Property 庫存數量() As System.Nullable(Of Decimal)
        Get
            Return Me._庫存數量
        End Get
        Set
            If (Me._庫存數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int")>  _
    Public Property 出庫存() As System.Nullable(Of Integer)
        Get
            Return Me._出庫存
        End Get
        Set
            If (Me._出庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨量", DbType:="Int NOT NULL")>  _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set
            If ((Me._到貨量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._到貨量 = value
                Me.SendPropertyChanged("到貨量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫量", DbType:="Int NOT NULL")>  _
    Public Property 入庫量() As Integer
        Get
            Return Me._入庫量
        End Get
        Set
            If ((Me._入庫量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._入庫量 = value
                Me.SendPropertyChanged("入庫量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_在途量", DbType:="Int NOT NULL")>  _
    Public Property 在途量() As Integer
        Get
            Return Me._在途量
        End Get
        Set
            If ((Me._在途量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._在途量 = value
                Me.SendPropertyChanged("在途量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int")>  _
    Public Property 基本價() As System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set
            If (Me._基本價.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂配件", DbType:="Bit NOT NULL")>  _
    Public Property 訂配件() As Boolean
        Get
            Return Me._訂配件
        End Get
        Set
            If ((Me._訂配件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉採購", DbType:="Bit NOT NULL")>  _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set
            If ((Me._轉採購 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit NOT NULL")>  _
    Public Property 轉發外() As Boolean
        Get
            Return Me._轉發外
        End Get
        Set
            If ((Me._轉發外 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set
            If ((Me._特徵急件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int")>  _
    Public Property 業務() As System.Nullable(Of Integer)
        Get
            Return Me._業務
        End Get
        Set
            If (Me._業務.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(4000)")>  _
    Public Property 摘要() As String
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可庫存", DbType:="Bit")>  _
    Public Property 可庫存() As System.Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set
            If (Me._可庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備品", DbType:="Int NOT NULL")>  _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set
            If ((Me._備品 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 製程名稱() As String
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
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit")>  _
    Public Property 品圖() As System.Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set
            If (Me._品圖.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(20)")>  _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set
            If (String.Equals(Me._配件分類, value) = false) Then
                Me.SendPropertyChanging
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")>  _
    Public Property 訂單數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set
            If (Me._訂單數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")>  _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set
            If (String.Equals(Me._低图, value) = false) Then
                Me.SendPropertyChanging
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")>  _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set
            If (String.Equals(Me._高图, value) = false) Then
                Me.SendPropertyChanging
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>  _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set
            If (String.Equals(Me._币別, value) = false) Then
                Me.SendPropertyChanging
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單張價", DbType:="Real NOT NULL")>  _
    Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set
            If ((Me._單張價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單張價 = value
                Me.SendPropertyChanged("單張價")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>  _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set
            If ((Me._X42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單ID", DbType:="Int NOT NULL")>  _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set
            If ((Me._訂單ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統計ID", DbType:="Int")>  _
    Public Property 統計ID() As System.Nullable(Of Integer)
        Get
            Return Me._統計ID
        End Get
        Set
            If (Me._統計ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購總量", DbType:="Money")>
    Public Property 採購總量() As System.Nullable(Of Decimal)
        Get
            Return Me._採購總量
        End Get
        Set
            If (Me._採購總量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購總量 = value
                Me.SendPropertyChanged("採購總量")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")> _
     Public Property D11序號() As System.Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set
            If (Me._D11序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
