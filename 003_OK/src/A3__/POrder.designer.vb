Option Strict On
Option Explicit On

Namespace A3訂單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VOP待製訂單")>  _
Public Class VOP待製訂單
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _O2序號 As Integer
    
    Private _O1序號 As System.Nullable(Of Integer)
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _訂單號碼 As String
    
    Private _訂單日期 As Date
    
    Private _預交日期 As System.Nullable(Of Date)
    
    Private _單價 As Decimal
    
    Private _訂單數量 As Integer
    
    Private _已製數量 As Integer
    
    Private _應製數量 As System.Nullable(Of Integer)
    
    Private _出庫存 As Integer
    
    Private _金額 As Decimal
    
    Private _幣別 As Byte
    
    Private _AX42序號 As System.Nullable(Of Integer)
    
    Private _產品編號 As String
    
    Private _品名 As String
    
    Private _產品分類 As String
    
    Private _產品型式 As String
    
    Private _長 As System.Nullable(Of Decimal)
    
    Private _寬 As System.Nullable(Of Decimal)
    
    Private _高 As System.Nullable(Of Decimal)
    
    Private _磅數 As String
    
    Private _紙別 As String
    
    Private _條碼 As String
    
    Private _顏色1 As String
    
    Private _顏色2 As String
    
    Private _顏色3 As String
    
    Private _顏色4 As String
    
    Private _顏色5 As String
    
    Private _顏色6 As String
    
    Private _單位 As String
    
    Private _損耗率 As System.Nullable(Of Decimal)
    
    Private _自定1 As String
    
    Private _自定2 As String
    
    Private _自定3 As String
    
    Private _自定4 As String
    
    Private _自定5 As String
    
    Private _自定6 As String
    
    Private _自定7 As String
    
    Private _自定8 As String
    
    Private _自定9 As String
    
    Private _工單備註 As String
    
    Private _庫存位置 As String
    
    Private _安全量 As System.Nullable(Of Integer)
    
    Private _庫存量 As System.Nullable(Of Integer)
    
    Private _訂單類別 As Byte
    
    Private _BPP序號 As System.Nullable(Of Integer)
    
    Private _B單雙面 As System.Nullable(Of Boolean)
    
    Private _B樣式 As String
    
    Private _B模數 As Integer
    
    Private _BPP品名 As String
    
    Private _狀態 As Integer
    
    Private _轉出 As System.Nullable(Of Boolean)
    
    Private _印出 As System.Nullable(Of Boolean)
    
    Private _收貨人 As String
    
    Private _批號 As String
    
    Private _分類業助 As String
    
    Private _db送貨地址 As System.Data.Linq.EntitySet(Of VO送貨地址)
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        Me._db送貨地址 = New System.Data.Linq.EntitySet(Of VO送貨地址)(AddressOf Me.attach_db送貨地址, AddressOf Me.detach_db送貨地址)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>  _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set
            If ((Me._單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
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
            If ((Me._訂單數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已製數量", DbType:="Int NOT NULL")>  _
    Public Property 已製數量() As Integer
        Get
            Return Me._已製數量
        End Get
        Set
            If ((Me._已製數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已製數量 = value
                Me.SendPropertyChanged("已製數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應製數量", DbType:="Int")>  _
    Public Property 應製數量() As System.Nullable(Of Integer)
        Get
            Return Me._應製數量
        End Get
        Set
            If (Me._應製數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._應製數量 = value
                Me.SendPropertyChanged("應製數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set
            If ((Me._出庫存 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set
            If ((Me._金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="TinyInt NOT NULL")>  _
    Public Property 幣別() As Byte
        Get
            Return Me._幣別
        End Get
        Set
            If ((Me._幣別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._幣別 = value
                Me.SendPropertyChanged("幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")>  _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set
            If (String.Equals(Me._產品編號, value) = false) Then
                Me.SendPropertyChanging
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")>  _
    Public Property 產品分類() As String
        Get
            Return Me._產品分類
        End Get
        Set
            If (String.Equals(Me._產品分類, value) = false) Then
                Me.SendPropertyChanging
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set
            If (String.Equals(Me._產品型式, value) = false) Then
                Me.SendPropertyChanging
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長", DbType:="Decimal(9,2)")>  _
    Public Property 長() As System.Nullable(Of Decimal)
        Get
            Return Me._長
        End Get
        Set
            If (Me._長.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._長 = value
                Me.SendPropertyChanged("長")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬", DbType:="Decimal(9,2)")>  _
    Public Property 寬() As System.Nullable(Of Decimal)
        Get
            Return Me._寬
        End Get
        Set
            If (Me._寬.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._寬 = value
                Me.SendPropertyChanged("寬")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高", DbType:="Decimal(9,2)")>  _
    Public Property 高() As System.Nullable(Of Decimal)
        Get
            Return Me._高
        End Get
        Set
            If (Me._高.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._高 = value
                Me.SendPropertyChanged("高")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            If (String.Equals(Me._磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)")>  _
    Public Property 紙別() As String
        Get
            Return Me._紙別
        End Get
        Set
            If (String.Equals(Me._紙別, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別 = value
                Me.SendPropertyChanged("紙別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")>  _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set
            If (String.Equals(Me._條碼, value) = false) Then
                Me.SendPropertyChanging
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗率", DbType:="Money")>  _
    Public Property 損耗率() As System.Nullable(Of Decimal)
        Get
            Return Me._損耗率
        End Get
        Set
            If (Me._損耗率.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._損耗率 = value
                Me.SendPropertyChanged("損耗率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定1", DbType:="NVarChar(30)")>  _
    Public Property 自定1() As String
        Get
            Return Me._自定1
        End Get
        Set
            If (String.Equals(Me._自定1, value) = false) Then
                Me.SendPropertyChanging
                Me._自定1 = value
                Me.SendPropertyChanged("自定1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定2", DbType:="NVarChar(30)")>  _
    Public Property 自定2() As String
        Get
            Return Me._自定2
        End Get
        Set
            If (String.Equals(Me._自定2, value) = false) Then
                Me.SendPropertyChanging
                Me._自定2 = value
                Me.SendPropertyChanged("自定2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定3", DbType:="NVarChar(30)")>  _
    Public Property 自定3() As String
        Get
            Return Me._自定3
        End Get
        Set
            If (String.Equals(Me._自定3, value) = false) Then
                Me.SendPropertyChanging
                Me._自定3 = value
                Me.SendPropertyChanged("自定3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定4", DbType:="NVarChar(30)")>  _
    Public Property 自定4() As String
        Get
            Return Me._自定4
        End Get
        Set
            If (String.Equals(Me._自定4, value) = false) Then
                Me.SendPropertyChanging
                Me._自定4 = value
                Me.SendPropertyChanged("自定4")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定5", DbType:="NVarChar(30)")>  _
    Public Property 自定5() As String
        Get
            Return Me._自定5
        End Get
        Set
            If (String.Equals(Me._自定5, value) = false) Then
                Me.SendPropertyChanging
                Me._自定5 = value
                Me.SendPropertyChanged("自定5")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定6", DbType:="NVarChar(30)")>  _
    Public Property 自定6() As String
        Get
            Return Me._自定6
        End Get
        Set
            If (String.Equals(Me._自定6, value) = false) Then
                Me.SendPropertyChanging
                Me._自定6 = value
                Me.SendPropertyChanged("自定6")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定7", DbType:="NVarChar(30)")>  _
    Public Property 自定7() As String
        Get
            Return Me._自定7
        End Get
        Set
            If (String.Equals(Me._自定7, value) = false) Then
                Me.SendPropertyChanging
                Me._自定7 = value
                Me.SendPropertyChanged("自定7")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定8", DbType:="NVarChar(30)")>  _
    Public Property 自定8() As String
        Get
            Return Me._自定8
        End Get
        Set
            If (String.Equals(Me._自定8, value) = false) Then
                Me.SendPropertyChanging
                Me._自定8 = value
                Me.SendPropertyChanged("自定8")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定9", DbType:="NVarChar(30)")>  _
    Public Property 自定9() As String
        Get
            Return Me._自定9
        End Get
        Set
            If (String.Equals(Me._自定9, value) = false) Then
                Me.SendPropertyChanging
                Me._自定9 = value
                Me.SendPropertyChanged("自定9")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")>  _
    Public Property 庫存位置() As String
        Get
            Return Me._庫存位置
        End Get
        Set
            If (String.Equals(Me._庫存位置, value) = false) Then
                Me.SendPropertyChanging
                Me._庫存位置 = value
                Me.SendPropertyChanged("庫存位置")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全量", DbType:="Int")>  _
    Public Property 安全量() As System.Nullable(Of Integer)
        Get
            Return Me._安全量
        End Get
        Set
            If (Me._安全量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._安全量 = value
                Me.SendPropertyChanged("安全量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存量", DbType:="Int")>  _
    Public Property 庫存量() As System.Nullable(Of Integer)
        Get
            Return Me._庫存量
        End Get
        Set
            If (Me._庫存量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP序號", DbType:="Int")>  _
    Public Property BPP序號() As System.Nullable(Of Integer)
        Get
            Return Me._BPP序號
        End Get
        Set
            If (Me._BPP序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._BPP序號 = value
                Me.SendPropertyChanged("BPP序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B單雙面", DbType:="Bit")>  _
    Public Property B單雙面() As System.Nullable(Of Boolean)
        Get
            Return Me._B單雙面
        End Get
        Set
            If (Me._B單雙面.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._B單雙面 = value
                Me.SendPropertyChanged("B單雙面")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B樣式", DbType:="NVarChar(20)")>  _
    Public Property B樣式() As String
        Get
            Return Me._B樣式
        End Get
        Set
            If (String.Equals(Me._B樣式, value) = false) Then
                Me.SendPropertyChanging
                Me._B樣式 = value
                Me.SendPropertyChanged("B樣式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B模數", DbType:="Int NOT NULL")>  _
    Public Property B模數() As Integer
        Get
            Return Me._B模數
        End Get
        Set
            If ((Me._B模數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._B模數 = value
                Me.SendPropertyChanged("B模數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP品名", DbType:="NVarChar(120)")>  _
    Public Property BPP品名() As String
        Get
            Return Me._BPP品名
        End Get
        Set
            If (String.Equals(Me._BPP品名, value) = false) Then
                Me.SendPropertyChanging
                Me._BPP品名 = value
                Me.SendPropertyChanged("BPP品名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉出", DbType:="Bit")>  _
    Public Property 轉出() As System.Nullable(Of Boolean)
        Get
            Return Me._轉出
        End Get
        Set
            If (Me._轉出.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._轉出 = value
                Me.SendPropertyChanged("轉出")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出", DbType:="Bit")>  _
    Public Property 印出() As System.Nullable(Of Boolean)
        Get
            Return Me._印出
        End Get
        Set
            If (Me._印出.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人", DbType:="NVarChar(12)")>  _
    Public Property 收貨人() As String
        Get
            Return Me._收貨人
        End Get
        Set
            If (String.Equals(Me._收貨人, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人 = value
                Me.SendPropertyChanged("收貨人")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_批號", DbType:="NVarChar(30)")>  _
    Public Property 批號() As String
        Get
            Return Me._批號
        End Get
        Set
            If (String.Equals(Me._批號, value) = false) Then
                Me.SendPropertyChanging
                Me._批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類業助", DbType:="NVarChar(16) NOT NULL", CanBeNull:=false)>  _
    Public Property 分類業助() As String
        Get
            Return Me._分類業助
        End Get
        Set
            If (String.Equals(Me._分類業助, value) = false) Then
                Me.SendPropertyChanging
                Me._分類業助 = value
                Me.SendPropertyChanged("分類業助")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VOP待製訂單_VO送貨地址", Storage:="_db送貨地址", ThisKey:="O2序號", OtherKey:="O2序號")>  _
    Public Property db送貨地址() As System.Data.Linq.EntitySet(Of VO送貨地址)
        Get
            Return Me._db送貨地址
        End Get
        Set
            Me._db送貨地址.Assign(value)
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_db送貨地址(ByVal entity As VO送貨地址)
        Me.SendPropertyChanging
        entity.v待製訂單 = Me
    End Sub
    
    Private Sub detach_db送貨地址(ByVal entity As VO送貨地址)
        Me.SendPropertyChanging
        entity.v待製訂單 = Nothing
    End Sub
End Class
End Namespace
