Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Linq.Expressions

Namespace DC63
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.Td01待出訂單")>  _
    Partial Public Class Td01待出訂單
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _D12序號 As Integer
        
        Private _順序 As Integer
        
        Private _進度出貨 As Byte
        
        Private _簽核日期 As System.Nullable(Of Date)
        
        Private _工單編號 As String
        
        Private _D11序號 As Integer
        
        Private _客戶代號 As String
        
        Private _客戶簡稱 As String
        
        Private _訂單分帳 As Integer
        
        Private _訂單號碼 As String
        
        Private _批號 As String
        
        Private _訂單日期 As Date
        
        Private _預交日期 As Date
        
        Private _服務業務 As Integer
        
        Private _服務姓名 As String
        
        Private _單價 As Single
        
        Private _訂單數量 As Integer
        
        Private _單位 As String
        
        Private _訂單備註 As String
        
        Private _特徵重做 As Boolean
        
        Private _特徵急件 As Boolean
        
        Private _特徵特采 As Boolean
        
        Private _特徵代工 As Boolean
        
        Private _特徵打樣 As Boolean
        
        Private _X42序號A As Integer
        
        Private _X42序號B As Integer
        
        Private _產品編號 As String
        
        Private _產品品名 As String
        
        Private _產品型式 As String
        
        Private _客戶料號 As String
        
        Private _訂單量 As Integer
        
        Private _出貨量 As Integer
        
        Private _對應數量 As String
        
        Private _累計出貨量 As Integer
        
        Private _累計請款量 As Integer
        
        Private _未出數量 As System.Nullable(Of Integer)
        
        Private _未請數量 As System.Nullable(Of Integer)
        
        Private _D14筆數 As Integer
        
        Private _X12序號 As Integer
        
        Private _送貨筆數 As Integer
        
        Private _稱呼 As String
        
        Private _出貨簡稱 As String
        
        Private _IDA As System.Nullable(Of Integer)
        
        Private _IDB As System.Nullable(Of Integer)
        
        Private _编号品名 As String
        
        Private _产品类別 As String
        
        Private _產品系列 As String
        
        Private _成品重 As Integer
        
        Private _庫存量 As Integer
        
        Private _基本價 As Integer
        
        Private _另計 As Decimal
        
        Private _小計 As Decimal
        
        Private _退款金額 As Decimal
        
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D12序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property D12序號() As Integer
            Get
                Return Me._D12序號
            End Get
            Set
                If ((Me._D12序號 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D12序號 = Value
                    Me.SendPropertyChanged("D12序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set
                If ((Me._順序 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._順序 = Value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set
                If ((Me._進度出貨 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度出貨 = Value
                    Me.SendPropertyChanged("進度出貨")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set
                If (Me._簽核日期.Equals(Value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核日期 = Value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12)")>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = Value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>  _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set
                If ((Me._D11序號 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D11序號 = Value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = Value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = Value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")>  _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set
                If ((Me._訂單分帳 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單分帳 = Value
                    Me.SendPropertyChanged("訂單分帳")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set
                If (String.Equals(Me._訂單號碼, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._訂單號碼 = Value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_批號", DbType:="NVarChar(30)")>  _
        Public Property 批號() As String
            Get
                Return Me._批號
            End Get
            Set
                If (String.Equals(Me._批號, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._批號 = Value
                    Me.SendPropertyChanged("批號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")>  _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set
                If ((Me._訂單日期 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單日期 = Value
                    Me.SendPropertyChanged("訂單日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")>  _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set
                If ((Me._預交日期 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = Value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set
                If ((Me._服務業務 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._服務業務 = Value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set
                If (String.Equals(Me._服務姓名, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._服務姓名 = Value
                    Me.SendPropertyChanged("服務姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Real NOT NULL")>  _
        Public Property 單價() As Single
            Get
                Return Me._單價
            End Get
            Set
                If ((Me._單價 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單價 = Value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int NOT NULL")>  _
        Public Property 訂單數量() As Integer
            Get
                Return Me._訂單數量
            End Get
            Set
                If ((Me._訂單數量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單數量 = Value
                    Me.SendPropertyChanged("訂單數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set
                If (String.Equals(Me._單位, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._單位 = Value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單備註", DbType:="NVarChar(50)")>  _
        Public Property 訂單備註() As String
            Get
                Return Me._訂單備註
            End Get
            Set
                If (String.Equals(Me._訂單備註, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._訂單備註 = Value
                    Me.SendPropertyChanged("訂單備註")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
        Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set
                If ((Me._特徵重做 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._特徵重做 = Value
                    Me.SendPropertyChanged("特徵重做")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
        Public Property 特徵急件() As Boolean
            Get
                Return Me._特徵急件
            End Get
            Set
                If ((Me._特徵急件 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._特徵急件 = Value
                    Me.SendPropertyChanged("特徵急件")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")>  _
        Public Property 特徵特采() As Boolean
            Get
                Return Me._特徵特采
            End Get
            Set
                If ((Me._特徵特采 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._特徵特采 = Value
                    Me.SendPropertyChanged("特徵特采")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")>  _
        Public Property 特徵代工() As Boolean
            Get
                Return Me._特徵代工
            End Get
            Set
                If ((Me._特徵代工 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._特徵代工 = Value
                    Me.SendPropertyChanged("特徵代工")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")>  _
        Public Property 特徵打樣() As Boolean
            Get
                Return Me._特徵打樣
            End Get
            Set
                If ((Me._特徵打樣 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._特徵打樣 = Value
                    Me.SendPropertyChanged("特徵打樣")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")>  _
        Public Property X42序號A() As Integer
            Get
                Return Me._X42序號A
            End Get
            Set
                If ((Me._X42序號A = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號A = Value
                    Me.SendPropertyChanged("X42序號A")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
        Public Property X42序號B() As Integer
            Get
                Return Me._X42序號B
            End Get
            Set
                If ((Me._X42序號B = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號B = Value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If (String.Equals(Me._產品編號, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品編號 = Value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")>  _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set
                If (String.Equals(Me._產品品名, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品品名 = Value
                    Me.SendPropertyChanged("產品品名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set
                If (String.Equals(Me._產品型式, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品型式 = Value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")>  _
        Public Property 客戶料號() As String
            Get
                Return Me._客戶料號
            End Get
            Set
                If (String.Equals(Me._客戶料號, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶料號 = Value
                    Me.SendPropertyChanged("客戶料號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單量", DbType:="Int NOT NULL")>  _
        Public Property 訂單量() As Integer
            Get
                Return Me._訂單量
            End Get
            Set
                If ((Me._訂單量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單量 = Value
                    Me.SendPropertyChanged("訂單量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨量", DbType:="Int NOT NULL")>  _
        Public Property 出貨量() As Integer
            Get
                Return Me._出貨量
            End Get
            Set
                If ((Me._出貨量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨量 = Value
                    Me.SendPropertyChanged("出貨量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應數量", DbType:="VarChar(10)")>  _
        Public Property 對應數量() As String
            Get
                Return Me._對應數量
            End Get
            Set
                If (String.Equals(Me._對應數量, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._對應數量 = Value
                    Me.SendPropertyChanged("對應數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計出貨量", DbType:="Int NOT NULL")>  _
        Public Property 累計出貨量() As Integer
            Get
                Return Me._累計出貨量
            End Get
            Set
                If ((Me._累計出貨量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._累計出貨量 = Value
                    Me.SendPropertyChanged("累計出貨量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計請款量", DbType:="Int NOT NULL")>  _
        Public Property 累計請款量() As Integer
            Get
                Return Me._累計請款量
            End Get
            Set
                If ((Me._累計請款量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._累計請款量 = Value
                    Me.SendPropertyChanged("累計請款量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未出數量", DbType:="Int")>  _
        Public Property 未出數量() As System.Nullable(Of Integer)
            Get
                Return Me._未出數量
            End Get
            Set
                If (Me._未出數量.Equals(Value) = false) Then
                    Me.SendPropertyChanging
                    Me._未出數量 = Value
                    Me.SendPropertyChanged("未出數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未請數量", DbType:="Int")>  _
        Public Property 未請數量() As System.Nullable(Of Integer)
            Get
                Return Me._未請數量
            End Get
            Set
                If (Me._未請數量.Equals(Value) = false) Then
                    Me.SendPropertyChanging
                    Me._未請數量 = Value
                    Me.SendPropertyChanged("未請數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D14筆數", DbType:="Int NOT NULL")>  _
        Public Property D14筆數() As Integer
            Get
                Return Me._D14筆數
            End Get
            Set
                If ((Me._D14筆數 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D14筆數 = Value
                    Me.SendPropertyChanged("D14筆數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set
                If ((Me._X12序號 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X12序號 = Value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨筆數", DbType:="Int NOT NULL")>  _
        Public Property 送貨筆數() As Integer
            Get
                Return Me._送貨筆數
            End Get
            Set
                If ((Me._送貨筆數 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._送貨筆數 = Value
                    Me.SendPropertyChanged("送貨筆數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")>  _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set
                If (String.Equals(Me._稱呼, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._稱呼 = Value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨簡稱", DbType:="NVarChar(12)")>  _
        Public Property 出貨簡稱() As String
            Get
                Return Me._出貨簡稱
            End Get
            Set
                If (String.Equals(Me._出貨簡稱, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._出貨簡稱 = Value
                    Me.SendPropertyChanged("出貨簡稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDA", DbType:="Int")>  _
        Public Property IDA() As System.Nullable(Of Integer)
            Get
                Return Me._IDA
            End Get
            Set
                If (Me._IDA.Equals(Value) = false) Then
                    Me.SendPropertyChanging
                    Me._IDA = Value
                    Me.SendPropertyChanged("IDA")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDB", DbType:="Int")>  _
        Public Property IDB() As System.Nullable(Of Integer)
            Get
                Return Me._IDB
            End Get
            Set
                If (Me._IDB.Equals(Value) = false) Then
                    Me.SendPropertyChanging
                    Me._IDB = Value
                    Me.SendPropertyChanged("IDB")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")>  _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set
                If (String.Equals(Me._编号品名, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._编号品名 = Value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_产品类別", DbType:="NVarChar(16)")>  _
        Public Property 产品类別() As String
            Get
                Return Me._产品类別
            End Get
            Set
                If (String.Equals(Me._产品类別, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._产品类別 = Value
                    Me.SendPropertyChanged("产品类別")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20)")>  _
        Public Property 產品系列() As String
            Get
                Return Me._產品系列
            End Get
            Set
                If (String.Equals(Me._產品系列, Value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品系列 = Value
                    Me.SendPropertyChanged("產品系列")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品重", DbType:="Int NOT NULL")>  _
        Public Property 成品重() As Integer
            Get
                Return Me._成品重
            End Get
            Set
                If ((Me._成品重 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成品重 = Value
                    Me.SendPropertyChanged("成品重")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存量", DbType:="Int NOT NULL")>  _
        Public Property 庫存量() As Integer
            Get
                Return Me._庫存量
            End Get
            Set
                If ((Me._庫存量 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._庫存量 = Value
                    Me.SendPropertyChanged("庫存量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set
                If ((Me._基本價 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._基本價 = Value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計", DbType:="Money NOT NULL")>  _
        Public Property 另計() As Decimal
            Get
                Return Me._另計
            End Get
            Set
                If ((Me._另計 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._另計 = Value
                    Me.SendPropertyChanged("另計")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")>  _
        Public Property 小計() As Decimal
            Get
                Return Me._小計
            End Get
            Set
                If ((Me._小計 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._小計 = Value
                    Me.SendPropertyChanged("小計")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")>  _
        Public Property 退款金額() As Decimal
            Get
                Return Me._退款金額
            End Get
            Set
                If ((Me._退款金額 = Value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._退款金額 = Value
                    Me.SendPropertyChanged("退款金額")
                End If
            End Set
        End Property
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
