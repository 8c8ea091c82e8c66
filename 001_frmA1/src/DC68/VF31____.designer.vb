Namespace DC68
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.VF31應收月份")>  _
Partial Public Class VF31應收月份
    
    Private _年 As String
    
    Private _年月 As String
    
    Private _應收月份 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _簡稱合 As String
    
    Private _账別 As String
    
    Private _币別 As String
    
    Private _匯率 As Single
    
    Private _分帳 As Integer
    
    Private _稅別 As Byte
    
    Private _稅率 As Decimal
    
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _助理業務 As Integer
    
    Private _助理姓名 As String
    
    Private _支付方式 As String
    
    Private _笔数 As Global.System.Nullable(Of Integer)
    
    Private _請款金額 As Single
    
    Private _未稅 As Single
    
    Private _稅额 As Single
    
    Private _总额 As Single
    
    Private _未稅RMB As Single
    
    Private _稅额RMB As Single
    
    Private _总额RMB As Single
    
    Private _已收 As Single
    
    Private _折讓 As Single
    
    Private _未收 As Single
    
    Private _已收RMB As Single
    
    Private _折讓RMB As Single
    
    Private _未收RMB As Single
    
    Private _退款金額 As Global.System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")>  _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")>  _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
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
                Me._應收月份 = value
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
                Me._客戶代號 = value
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
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 簡稱合() As String
        Get
            Return Me._簡稱合
        End Get
        Set
            If (String.Equals(Me._簡稱合, value) = false) Then
                Me._簡稱合 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_账別", DbType:="NVarChar(2) NOT NULL", CanBeNull:=false)>  _
    Public Property 账別() As String
        Get
            Return Me._账別
        End Get
        Set
            If (String.Equals(Me._账別, value) = false) Then
                Me._账別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>  _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set
            If (String.Equals(Me._币別, value) = false) Then
                Me._币別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real NOT NULL")>  _
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set
            If ((Me._匯率 = value)  _
                        = false) Then
                Me._匯率 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="Int NOT NULL")>  _
    Public Property 分帳() As Integer
        Get
            Return Me._分帳
        End Get
        Set
            If ((Me._分帳 = value)  _
                        = false) Then
                Me._分帳 = value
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
                Me._稅別 = value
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
                Me._稅率 = value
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
                Me._服務業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me._服務姓名 = value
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
                Me._助理業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set
            If (String.Equals(Me._助理姓名, value) = false) Then
                Me._助理姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set
            If (String.Equals(Me._支付方式, value) = false) Then
                Me._支付方式 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
    Public Property 笔数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款金額", DbType:="Real NOT NULL")>  _
    Public Property 請款金額() As Single
        Get
            Return Me._請款金額
        End Get
        Set
            If ((Me._請款金額 = value)  _
                        = false) Then
                Me._請款金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Real NOT NULL")>  _
    Public Property 未稅() As Single
        Get
            Return Me._未稅
        End Get
        Set
            If ((Me._未稅 = value)  _
                        = false) Then
                Me._未稅 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅额", DbType:="Real NOT NULL")>  _
    Public Property 稅额() As Single
        Get
            Return Me._稅额
        End Get
        Set
            If ((Me._稅额 = value)  _
                        = false) Then
                Me._稅额 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_总额", DbType:="Real NOT NULL")>  _
    Public Property 总额() As Single
        Get
            Return Me._总额
        End Get
        Set
            If ((Me._总额 = value)  _
                        = false) Then
                Me._总额 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Real NOT NULL")>  _
    Public Property 未稅RMB() As Single
        Get
            Return Me._未稅RMB
        End Get
        Set
            If ((Me._未稅RMB = value)  _
                        = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅额RMB", DbType:="Real NOT NULL")>  _
    Public Property 稅额RMB() As Single
        Get
            Return Me._稅额RMB
        End Get
        Set
            If ((Me._稅额RMB = value)  _
                        = false) Then
                Me._稅额RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_总额RMB", DbType:="Real NOT NULL")>  _
    Public Property 总额RMB() As Single
        Get
            Return Me._总额RMB
        End Get
        Set
            If ((Me._总额RMB = value)  _
                        = false) Then
                Me._总额RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收", DbType:="Real NOT NULL")>  _
    Public Property 已收() As Single
        Get
            Return Me._已收
        End Get
        Set
            If ((Me._已收 = value)  _
                        = false) Then
                Me._已收 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Real NOT NULL")>  _
    Public Property 折讓() As Single
        Get
            Return Me._折讓
        End Get
        Set
            If ((Me._折讓 = value)  _
                        = false) Then
                Me._折讓 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收", DbType:="Real NOT NULL")>  _
    Public Property 未收() As Single
        Get
            Return Me._未收
        End Get
        Set
            If ((Me._未收 = value)  _
                        = false) Then
                Me._未收 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收RMB", DbType:="Real NOT NULL")>  _
    Public Property 已收RMB() As Single
        Get
            Return Me._已收RMB
        End Get
        Set
            If ((Me._已收RMB = value)  _
                        = false) Then
                Me._已收RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓RMB", DbType:="Real NOT NULL")>  _
    Public Property 折讓RMB() As Single
        Get
            Return Me._折讓RMB
        End Get
        Set
            If ((Me._折讓RMB = value)  _
                        = false) Then
                Me._折讓RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收RMB", DbType:="Real NOT NULL")>  _
    Public Property 未收RMB() As Single
        Get
            Return Me._未收RMB
        End Get
        Set
            If ((Me._未收RMB = value)  _
                        = false) Then
                Me._未收RMB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")>  _
    Public Property 退款金額() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._退款金額
        End Get
        Set
            If (Me._退款金額.Equals(value) = false) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
End Class
End Namespace
