Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC52

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D11訂單")>  _
    Public Class D11訂單
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序 As Integer
        
        Private _序5碼 As String
        
        Private _客戶代號 As String
        
        Private _訂單號碼 As String
        
        Private _接洽人員 As String
        
        Private _改後檔名 As String
        
        Private _原檔名 As String
        
        Private _新檔名 As String
        
        Private _入單來源 As Integer
        
        Private _服務業務 As Integer
        
        Private _助理業務 As Integer
        
        Private _訂單類別 As Byte
        
        Private _訂單日期 As Date
        
        Private _價格序號 As Integer
        
        Private _稅別 As Byte
        
        Private _發票方式 As Byte
        
        Private _結帳方式 As Byte
        
        Private _支付方式 As String
        
        Private _品名 As String
        
        Private _摘要 As String
        
        Private _說明 As String
        
        Private _備註 As String
        
        Private _單位 As String
        
        Private _單價 As Decimal
        
        Private _數量 As Decimal
        
        Private _模數 As Decimal
        
        Private _組數 As Decimal
        
        Private _總價 As Decimal
        
        Private _金額 As Decimal
        
        Private _預交日期 As Date
        
        Private _早班車 As Boolean
        
        Private _訂單控制 As Byte
        
        Private _XL2序號 As Integer
        
        Private _X12序號 As Integer
        
        Private _送貨方式 As String
        
        Private _不列帳 As Boolean
        
        Private _不印單價 As Boolean
        
        Private _PP序號 As Integer
        
        Private _尺寸 As String
        
        Private _才數 As Integer
        
        Private _M1序號 As Integer
        
        Private _急件 As Boolean
        
        Private _審稿人員 As Integer
        
        Private _計價控制 As Byte
        
        Private _廠商代號 As String
        
        Private _廠商稅別 As Byte
        
        Private _廠商稅率 As Decimal
        
        Private _生產方式 As Byte
        
        Private _合版價別 As Byte
        
        Private _採購單價 As Decimal
        
        Private _採購總價 As Decimal
        
        Private _採購金額 As Decimal
        
        Private _應付月份 As String
        
        Private _完工日期 As System.Nullable(Of Date)
        
        Private _完工數量 As Integer
        
        Private _項目1 As String
        
        Private _項目2 As String
        
        Private _項目3 As String
        
        Private _工單編號 As String
        
        Private _雙面 As Boolean
        
        Private _比率 As Integer
        
        Private _轉換名稱 As String
        
        Private _轉換商品 As String
        
        Private _轉換數量 As Decimal
        
        Private _轉換模數 As Integer
        
        Private _PP來源 As Integer
        
        Private _開版日期 As Date
        
        Private _發出日期 As System.Nullable(Of Date)
        
        Private _合圖雕 As Byte
        
        Private _D02序號 As Integer
        
        Private _指定機台 As String
        
        Private _進度出貨 As Byte
        
        Private _進度加工 As Byte
        
        Private _進度進貨 As Byte
        
        Private _進度配件 As Byte
        
        Private _另計金額 As Decimal
        
        Private _配件金額 As Decimal
        
        Private _製程金額 As Decimal
        
        Private _訂單金額 As Decimal
        
        Private _小計 As Decimal
        
        Private _印出 As Boolean
        
        Private _擱置 As Byte
        
        Private _印出加工 As Boolean
        
        Private _dbD13製程 As EntitySet(Of D13製程)
        
        Private _dbD16配件 As EntitySet(Of D16配件)
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If ((Me._序 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序5碼", DbType:="Char(5)")>  _
        Public Property 序5碼() As String
            Get
                Return Me._序5碼
            End Get
            Set
                If (String.Equals(Me._序5碼, value) = false) Then
                    Me.SendPropertyChanging
                    Me._序5碼 = value
                    Me.SendPropertyChanged("序5碼")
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_改後檔名", DbType:="NVarChar(250)")>  _
        Public Property 改後檔名() As String
            Get
                Return Me._改後檔名
            End Get
            Set
                If (String.Equals(Me._改後檔名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._改後檔名 = value
                    Me.SendPropertyChanged("改後檔名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_原檔名", DbType:="NVarChar(250)")>  _
        Public Property 原檔名() As String
            Get
                Return Me._原檔名
            End Get
            Set
                If (String.Equals(Me._原檔名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._原檔名 = value
                    Me.SendPropertyChanged("原檔名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_新檔名", DbType:="NVarChar(250)")>  _
        Public Property 新檔名() As String
            Get
                Return Me._新檔名
            End Get
            Set
                If (String.Equals(Me._新檔名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._新檔名 = value
                    Me.SendPropertyChanged("新檔名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入單來源", DbType:="Int NOT NULL")>  _
        Public Property 入單來源() As Integer
            Get
                Return Me._入單來源
            End Get
            Set
                If ((Me._入單來源 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._入單來源 = value
                    Me.SendPropertyChanged("入單來源")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")>  _
        Public Property 訂單類別() As Byte
            Get
                Return Me._訂單類別
            End Get
            Set
                If ((Me._訂單類別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單類別 = value
                    Me.SendPropertyChanged("訂單類別")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="DateTime NOT NULL")>  _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set
                If ((Date.Compare(Me._訂單日期, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單日期 = value
                    Me.SendPropertyChanged("訂單日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格序號", DbType:="Int NOT NULL")>  _
        Public Property 價格序號() As Integer
            Get
                Return Me._價格序號
            End Get
            Set
                If ((Me._價格序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._價格序號 = value
                    Me.SendPropertyChanged("價格序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(200)")>  _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set
                If (String.Equals(Me._品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")>  _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set
                If (String.Equals(Me._說明, value) = false) Then
                    Me.SendPropertyChanging
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>  _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set
                If ((Decimal.Compare(Me._單價, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money NOT NULL")>  _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set
                If ((Decimal.Compare(Me._數量, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Money NOT NULL")>  _
        Public Property 模數() As Decimal
            Get
                Return Me._模數
            End Get
            Set
                If ((Decimal.Compare(Me._模數, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Money NOT NULL")>  _
        Public Property 組數() As Decimal
            Get
                Return Me._組數
            End Get
            Set
                If ((Decimal.Compare(Me._組數, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總價", DbType:="Money NOT NULL")>  _
        Public Property 總價() As Decimal
            Get
                Return Me._總價
            End Get
            Set
                If ((Decimal.Compare(Me._總價, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總價 = value
                    Me.SendPropertyChanged("總價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set
                If ((Decimal.Compare(Me._金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="DateTime NOT NULL")>  _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set
                If ((Date.Compare(Me._預交日期, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")>  _
        Public Property 早班車() As Boolean
            Get
                Return Me._早班車
            End Get
            Set
                If ((Me._早班車 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._早班車 = value
                    Me.SendPropertyChanged("早班車")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")>  _
        Public Property 訂單控制() As Byte
            Get
                Return Me._訂單控制
            End Get
            Set
                If ((Me._訂單控制 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單控制 = value
                    Me.SendPropertyChanged("訂單控制")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_XL2序號", DbType:="Int NOT NULL")>  _
        Public Property XL2序號() As Integer
            Get
                Return Me._XL2序號
            End Get
            Set
                If ((Me._XL2序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._XL2序號 = value
                    Me.SendPropertyChanged("XL2序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set
                If ((Me._X12序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
        Public Property 送貨方式() As String
            Get
                Return Me._送貨方式
            End Get
            Set
                If (String.Equals(Me._送貨方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不列帳", DbType:="Bit NOT NULL")>  _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set
                If ((Me._不列帳 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set
                If ((Me._PP序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")>  _
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set
                If (String.Equals(Me._尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_才數", DbType:="Int NOT NULL")>  _
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set
                If ((Me._才數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._才數 = value
                    Me.SendPropertyChanged("才數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set
                If ((Me._M1序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit NOT NULL")>  _
        Public Property 急件() As Boolean
            Get
                Return Me._急件
            End Get
            Set
                If ((Me._急件 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._急件 = value
                    Me.SendPropertyChanged("急件")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿人員", DbType:="Int NOT NULL")>  _
        Public Property 審稿人員() As Integer
            Get
                Return Me._審稿人員
            End Get
            Set
                If ((Me._審稿人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._審稿人員 = value
                    Me.SendPropertyChanged("審稿人員")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價控制", DbType:="TinyInt NOT NULL")>  _
        Public Property 計價控制() As Byte
            Get
                Return Me._計價控制
            End Get
            Set
                If ((Me._計價控制 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價控制 = value
                    Me.SendPropertyChanged("計價控制")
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
                If ((Decimal.Compare(Me._廠商稅率, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._廠商稅率 = value
                    Me.SendPropertyChanged("廠商稅率")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 生產方式() As Byte
            Get
                Return Me._生產方式
            End Get
            Set
                If ((Me._生產方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._生產方式 = value
                    Me.SendPropertyChanged("生產方式")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版價別", DbType:="TinyInt NOT NULL")>  _
        Public Property 合版價別() As Byte
            Get
                Return Me._合版價別
            End Get
            Set
                If ((Me._合版價別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._合版價別 = value
                    Me.SendPropertyChanged("合版價別")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單價", DbType:="Money NOT NULL")>  _
        Public Property 採購單價() As Decimal
            Get
                Return Me._採購單價
            End Get
            Set
                If ((Decimal.Compare(Me._採購單價, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購單價 = value
                    Me.SendPropertyChanged("採購單價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購總價", DbType:="Money NOT NULL")>  _
        Public Property 採購總價() As Decimal
            Get
                Return Me._採購總價
            End Get
            Set
                If ((Decimal.Compare(Me._採購總價, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購總價 = value
                    Me.SendPropertyChanged("採購總價")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購金額", DbType:="Money NOT NULL")>  _
        Public Property 採購金額() As Decimal
            Get
                Return Me._採購金額
            End Get
            Set
                If ((Decimal.Compare(Me._採購金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購金額 = value
                    Me.SendPropertyChanged("採購金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工日期", DbType:="Date")>  _
        Public Property 完工日期() As System.Nullable(Of Date)
            Get
                Return Me._完工日期
            End Get
            Set
                If (Me._完工日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._完工日期 = value
                    Me.SendPropertyChanged("完工日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工數量", DbType:="Int NOT NULL")>  _
        Public Property 完工數量() As Integer
            Get
                Return Me._完工數量
            End Get
            Set
                If ((Me._完工數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._完工數量 = value
                    Me.SendPropertyChanged("完工數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目1", DbType:="NVarChar(100)")>  _
        Public Property 項目1() As String
            Get
                Return Me._項目1
            End Get
            Set
                If (String.Equals(Me._項目1, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目1 = value
                    Me.SendPropertyChanged("項目1")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目2", DbType:="NVarChar(100)")>  _
        Public Property 項目2() As String
            Get
                Return Me._項目2
            End Get
            Set
                If (String.Equals(Me._項目2, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目2 = value
                    Me.SendPropertyChanged("項目2")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目3", DbType:="NVarChar(100)")>  _
        Public Property 項目3() As String
            Get
                Return Me._項目3
            End Get
            Set
                If (String.Equals(Me._項目3, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目3 = value
                    Me.SendPropertyChanged("項目3")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NChar(20)")>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙面", DbType:="Bit NOT NULL")>  _
        Public Property 雙面() As Boolean
            Get
                Return Me._雙面
            End Get
            Set
                If ((Me._雙面 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._雙面 = value
                    Me.SendPropertyChanged("雙面")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率", DbType:="Int NOT NULL")>  _
        Public Property 比率() As Integer
            Get
                Return Me._比率
            End Get
            Set
                If ((Me._比率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._比率 = value
                    Me.SendPropertyChanged("比率")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換名稱", DbType:="NVarChar(50)")>  _
        Public Property 轉換名稱() As String
            Get
                Return Me._轉換名稱
            End Get
            Set
                If (String.Equals(Me._轉換名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._轉換名稱 = value
                    Me.SendPropertyChanged("轉換名稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換商品", DbType:="NVarChar(50)")>  _
        Public Property 轉換商品() As String
            Get
                Return Me._轉換商品
            End Get
            Set
                If (String.Equals(Me._轉換商品, value) = false) Then
                    Me.SendPropertyChanging
                    Me._轉換商品 = value
                    Me.SendPropertyChanged("轉換商品")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換數量", DbType:="SmallMoney NOT NULL")>  _
        Public Property 轉換數量() As Decimal
            Get
                Return Me._轉換數量
            End Get
            Set
                If ((Decimal.Compare(Me._轉換數量, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._轉換數量 = value
                    Me.SendPropertyChanged("轉換數量")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉換模數", DbType:="Int NOT NULL")>  _
        Public Property 轉換模數() As Integer
            Get
                Return Me._轉換模數
            End Get
            Set
                If ((Me._轉換模數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._轉換模數 = value
                    Me.SendPropertyChanged("轉換模數")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP來源", DbType:="Int NOT NULL")>  _
        Public Property PP來源() As Integer
            Get
                Return Me._PP來源
            End Get
            Set
                If ((Me._PP來源 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._PP來源 = value
                    Me.SendPropertyChanged("PP來源")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開版日期", DbType:="Date NOT NULL")>  _
        Public Property 開版日期() As Date
            Get
                Return Me._開版日期
            End Get
            Set
                If ((Date.Compare(Me._開版日期, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._開版日期 = value
                    Me.SendPropertyChanged("開版日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="Date")>  _
        Public Property 發出日期() As System.Nullable(Of Date)
            Get
                Return Me._發出日期
            End Get
            Set
                If (Me._發出日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._發出日期 = value
                    Me.SendPropertyChanged("發出日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")>  _
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set
                If ((Me._合圖雕 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._合圖雕 = value
                    Me.SendPropertyChanged("合圖雕")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D02序號", DbType:="Int NOT NULL")>  _
        Public Property D02序號() As Integer
            Get
                Return Me._D02序號
            End Get
            Set
                If ((Me._D02序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D02序號 = value
                    Me.SendPropertyChanged("D02序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指定機台", DbType:="NVarChar(20)")>  _
        Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set
                If (String.Equals(Me._指定機台, value) = false) Then
                    Me.SendPropertyChanging
                    Me._指定機台 = value
                    Me.SendPropertyChanged("指定機台")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度出貨() As Byte
            Get
                Return Me._進度出貨
            End Get
            Set
                If ((Me._進度出貨 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度出貨 = value
                    Me.SendPropertyChanged("進度出貨")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度加工", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度加工() As Byte
            Get
                Return Me._進度加工
            End Get
            Set
                If ((Me._進度加工 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度加工 = value
                    Me.SendPropertyChanged("進度加工")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度進貨", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度進貨() As Byte
            Get
                Return Me._進度進貨
            End Get
            Set
                If ((Me._進度進貨 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度進貨 = value
                    Me.SendPropertyChanged("進度進貨")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度配件", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度配件() As Byte
            Get
                Return Me._進度配件
            End Get
            Set
                If ((Me._進度配件 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度配件 = value
                    Me.SendPropertyChanged("進度配件")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計金額", DbType:="Money NOT NULL")>  _
        Public Property 另計金額() As Decimal
            Get
                Return Me._另計金額
            End Get
            Set
                If ((Decimal.Compare(Me._另計金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._另計金額 = value
                    Me.SendPropertyChanged("另計金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件金額", DbType:="Money NOT NULL")>  _
        Public Property 配件金額() As Decimal
            Get
                Return Me._配件金額
            End Get
            Set
                If ((Decimal.Compare(Me._配件金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._配件金額 = value
                    Me.SendPropertyChanged("配件金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程金額", DbType:="Money NOT NULL")>  _
        Public Property 製程金額() As Decimal
            Get
                Return Me._製程金額
            End Get
            Set
                If ((Decimal.Compare(Me._製程金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程金額 = value
                    Me.SendPropertyChanged("製程金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money NOT NULL")>  _
        Public Property 訂單金額() As Decimal
            Get
                Return Me._訂單金額
            End Get
            Set
                If ((Decimal.Compare(Me._訂單金額, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單金額 = value
                    Me.SendPropertyChanged("訂單金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")>  _
        Public Property 小計() As Decimal
            Get
                Return Me._小計
            End Get
            Set
                If ((Decimal.Compare(Me._小計, value) = 0)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._小計 = value
                    Me.SendPropertyChanged("小計")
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_擱置", DbType:="TinyInt NOT NULL")>  _
        Public Property 擱置() As Byte
            Get
                Return Me._擱置
            End Get
            Set
                If ((Me._擱置 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._擱置 = value
                    Me.SendPropertyChanged("擱置")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出加工", DbType:="Bit NOT NULL")>  _
        Public Property 印出加工() As Boolean
            Get
                Return Me._印出加工
            End Get
            Set
                If ((Me._印出加工 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印出加工 = value
                    Me.SendPropertyChanged("印出加工")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D13製程", Storage:="_dbD13製程", ThisKey:="序", OtherKey:="D11序號")>  _
        Public Property dbD13製程() As EntitySet(Of D13製程)
            Get
                Return Me._dbD13製程
            End Get
            Set
                Me._dbD13製程.Assign(value)
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D16配件", Storage:="_dbD16配件", ThisKey:="序", OtherKey:="D11序號")>  _
        Public Property dbD16配件() As EntitySet(Of D16配件)
            Get
                Return Me._dbD16配件
            End Get
            Set
                Me._dbD16配件.Assign(value)
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            Me._dbD13製程 = New EntitySet(Of D13製程)(AddressOf Me.attach_dbD13製程, AddressOf Me.detach_dbD13製程)
            Me._dbD16配件 = New EntitySet(Of D16配件)(AddressOf Me.attach_dbD16配件, AddressOf Me.detach_dbD16配件)
        End Sub
        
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
        
        Private Sub attach_dbD13製程(ByVal entity As D13製程)
            Me.SendPropertyChanging
            entity.vD11訂單 = Me
        End Sub
        
        Private Sub detach_dbD13製程(ByVal entity As D13製程)
            Me.SendPropertyChanging
            entity.vD11訂單 = Nothing
        End Sub
        
        Private Sub attach_dbD16配件(ByVal entity As D16配件)
            Me.SendPropertyChanging
            entity.vD11訂單 = Me
        End Sub
        
        Private Sub detach_dbD16配件(ByVal entity As D16配件)
            Me.SendPropertyChanging
            entity.vD11訂單 = Nothing
        End Sub
    End Class

End Namespace
