Namespace DC68
<System.Data.Linq.Mapping.Table(Name:="Acc32.VG31應付月份TT")> _
Public Class VG31應付月份TT

    Private _年 As String

    Private _年月 As String

    Private _款項月份 As String

    Private _應付月份 As String

    Private _支付方式 As String

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    Private _簡稱左 As String

    Private _币別 As String

    Private _匯率 As Single

    Private _分帳 As Char

    Private _稅別 As Byte

    Private _稅率 As Decimal

    Private _笔数 As System.Nullable(Of Integer)

    Private _到貨金額 As Single

    Private _未稅 As Single

    Private _稅额 As Single

    Private _总额 As Single

    Private _未稅RMB As Single

    Private _稅额RMB As Single

    Private _总额RMB As Single

    Private _已付 As Single

    Private _折讓 As Single

    Private _未付 As Single

    Private _未付RMB As Single

    Public Sub New()
        MyBase.New
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_年月", DbType:="Char(7)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_款項月份", DbType:="Char(4)")> _
    Public Property 款項月份() As String
        Get
            Return Me._款項月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._款項月份, value) = false) Then
                Me._款項月份 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = false) Then
                Me._應付月份 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._支付方式, value) = false) Then
                Me._支付方式 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱左, value) = false) Then
                Me._簡稱左 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = false) Then
                Me._币別 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single)
            If ((Me._匯率 = value) _
                        = false) Then
                Me._匯率 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
    Public Property 分帳() As Char
        Get
            Return Me._分帳
        End Get
        Set(ByVal value As Char)
            If ((Me._分帳 = value) _
                        = false) Then
                Me._分帳 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As Byte)
            If ((Me._稅別 = value) _
                        = false) Then
                Me._稅別 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._稅率 = value) _
                        = false) Then
                Me._稅率 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_到貨金額", DbType:="Real NOT NULL")> _
    Public Property 到貨金額() As Single
        Get
            Return Me._到貨金額
        End Get
        Set(ByVal value As Single)
            If ((Me._到貨金額 = value) _
                        = false) Then
                Me._到貨金額 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_未稅", DbType:="Real NOT NULL")> _
    Public Property 未稅() As Single
        Get
            Return Me._未稅
        End Get
        Set(ByVal value As Single)
            If ((Me._未稅 = value) _
                        = false) Then
                Me._未稅 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_稅额", DbType:="Real NOT NULL")> _
    Public Property 稅额() As Single
        Get
            Return Me._稅额
        End Get
        Set(ByVal value As Single)
            If ((Me._稅额 = value) _
                        = false) Then
                Me._稅额 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_总额", DbType:="Real NOT NULL")> _
    Public Property 总额() As Single
        Get
            Return Me._总额
        End Get
        Set(ByVal value As Single)
            If ((Me._总额 = value) _
                        = false) Then
                Me._总额 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_未稅RMB", DbType:="Real NOT NULL")> _
    Public Property 未稅RMB() As Single
        Get
            Return Me._未稅RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._未稅RMB = value) _
                        = false) Then
                Me._未稅RMB = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_稅额RMB", DbType:="Real NOT NULL")> _
    Public Property 稅额RMB() As Single
        Get
            Return Me._稅额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._稅额RMB = value) _
                        = false) Then
                Me._稅额RMB = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_总额RMB", DbType:="Real NOT NULL")> _
    Public Property 总额RMB() As Single
        Get
            Return Me._总额RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._总额RMB = value) _
                        = false) Then
                Me._总额RMB = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_已付", DbType:="Real NOT NULL")> _
    Public Property 已付() As Single
        Get
            Return Me._已付
        End Get
        Set(ByVal value As Single)
            If ((Me._已付 = value) _
                        = false) Then
                Me._已付 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_折讓", DbType:="Real NOT NULL")> _
    Public Property 折讓() As Single
        Get
            Return Me._折讓
        End Get
        Set(ByVal value As Single)
            If ((Me._折讓 = value) _
                        = false) Then
                Me._折讓 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_未付", DbType:="Real NOT NULL")> _
    Public Property 未付() As Single
        Get
            Return Me._未付
        End Get
        Set(ByVal value As Single)
            If ((Me._未付 = value) _
                        = false) Then
                Me._未付 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_未付RMB", DbType:="Real NOT NULL")> _
    Public Property 未付RMB() As Single
        Get
            Return Me._未付RMB
        End Get
        Set(ByVal value As Single)
            If ((Me._未付RMB = value) _
                        = false) Then
                Me._未付RMB = value
            End If
        End Set
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 應付年度() As String
        Get
            Return ("20" + Me._應付月份.Substring(0, 2))
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 應付年月() As String
        Get
            Return ((("20" + Me._應付月份.Substring(0, 2)) _
                        + ("/" + Me._應付月份.Substring(2, 2))))
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 支付方式S() As String
        Get
            Return CType(CInt(Val(Vic.VFunction.IsNull(Me._支付方式, ""))), EI_付款政策).ToString
        End Get
    End Property
End Class


<System.Data.Linq.Mapping.Table(Name:="Acc32.付款明細")> _
Public Class 付款明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _廠商代號 As String

    Private _付款日期 As Date

    Private _支付方式 As String

    Private _金額 As Decimal

    Private _備註 As String

    Private _手續費 As Decimal

    Private _付款總額 As System.Nullable(Of Decimal)

    Private _帳號 As String

    Private _审核 As Boolean

    Private _簡稱左 As String

    Private _实际币别 As String

    Private _实际汇率 As Single

    Private _实际金额 As Decimal

    Public Sub New()
        MyBase.New
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_序號", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
    Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(ByVal value As Date)
            If ((Me._付款日期 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._付款日期 = value
                Me.SendPropertyChanged("付款日期")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._支付方式, value) = false) Then
                Me.SendPropertyChanging
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_備註", DbType:="NVarChar(300)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_手續費", DbType:="Money NOT NULL")> _
    Public Property 手續費() As Decimal
        Get
            Return Me._手續費
        End Get
        Set(ByVal value As Decimal)
            If ((Me._手續費 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._手續費 = value
                Me.SendPropertyChanged("手續費")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_付款總額", AutoSync:=System.Data.Linq.Mapping.AutoSync.Always, DbType:="Money", IsDbGenerated:=true, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 付款總額() As System.Nullable(Of Decimal)
        Get
            Return Me._付款總額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._付款總額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._付款總額 = value
                Me.SendPropertyChanged("付款總額")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_帳號", DbType:="NVarChar(50)")> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._帳號, value) = false) Then
                Me.SendPropertyChanging
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_审核", DbType:="Bit NOT NULL")> _
    Public Property 审核() As Boolean
        Get
            Return Me._审核
        End Get
        Set(ByVal value As Boolean)
            If ((Me._审核 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._审核 = value
                Me.SendPropertyChanged("审核")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱左, value) = false) Then
                Me.SendPropertyChanging
                Me._簡稱左 = value
                Me.SendPropertyChanged("簡稱左")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际币别", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)> _
    Public Property 实际币别() As String
        Get
            Return Me._实际币别
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._实际币别, value) = false) Then
                Me.SendPropertyChanging
                Me._实际币别 = value
                Me.SendPropertyChanged("实际币别")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际汇率", DbType:="Real NOT NULL")> _
    Public Property 实际汇率() As Single
        Get
            Return Me._实际汇率
        End Get
        Set(ByVal value As Single)
            If ((Me._实际汇率 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._实际汇率 = value
                Me.SendPropertyChanged("实际汇率")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际金额", DbType:="Money NOT NULL")> _
    Public Property 实际金额() As Decimal
        Get
            Return Me._实际金额
        End Get
        Set(ByVal value As Decimal)
            If ((Me._实际金额 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._实际金额 = value
                Me.SendPropertyChanged("实际金额")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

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


<System.Data.Linq.Mapping.Table(Name:="Acc32.收款明細")> _
Public Class 收款明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _客戶代號 As String

    Private _收款日期 As Date

    Private _支付方式 As String

    Private _金額 As Decimal

    Private _備註 As String

    Private _手續費 As Decimal

    Private _收款總額 As System.Nullable(Of Decimal)

    Private _帳號 As String

    Private _审核 As Boolean

    Private _实际币别 As String

    Private _实际汇率 As Single

    Private _实际金额 As Decimal

    Public Sub New()
        MyBase.New
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_序號", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_收款日期", DbType:="Date NOT NULL")> _
    Public Property 收款日期() As Date
        Get
            Return Me._收款日期
        End Get
        Set(ByVal value As Date)
            If ((Me._收款日期 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._支付方式, value) = false) Then
                Me.SendPropertyChanging
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_備註", DbType:="NVarChar(300)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_手續費", DbType:="Money NOT NULL")> _
    Public Property 手續費() As Decimal
        Get
            Return Me._手續費
        End Get
        Set(ByVal value As Decimal)
            If ((Me._手續費 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._手續費 = value
                Me.SendPropertyChanged("手續費")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_收款總額", AutoSync:=System.Data.Linq.Mapping.AutoSync.Always, DbType:="Money", IsDbGenerated:=true, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 收款總額() As System.Nullable(Of Decimal)
        Get
            Return Me._收款總額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._收款總額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._收款總額 = value
                Me.SendPropertyChanged("收款總額")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_帳號", DbType:="NVarChar(50)")> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._帳號, value) = false) Then
                Me.SendPropertyChanging
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_审核", DbType:="Bit NOT NULL")> _
    Public Property 审核() As Boolean
        Get
            Return Me._审核
        End Get
        Set(ByVal value As Boolean)
            If ((Me._审核 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._审核 = value
                Me.SendPropertyChanged("审核")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际币别", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)> _
    Public Property 实际币别() As String
        Get
            Return Me._实际币别
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._实际币别, value) = false) Then
                Me.SendPropertyChanging
                Me._实际币别 = value
                Me.SendPropertyChanged("实际币别")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际汇率", DbType:="Real NOT NULL")> _
    Public Property 实际汇率() As Single
        Get
            Return Me._实际汇率
        End Get
        Set(ByVal value As Single)
            If ((Me._实际汇率 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._实际汇率 = value
                Me.SendPropertyChanged("实际汇率")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_实际金额", DbType:="Money NOT NULL")> _
    Public Property 实际金额() As Decimal
        Get
            Return Me._实际金额
        End Get
        Set(ByVal value As Decimal)
            If ((Me._实际金额 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._实际金额 = value
                Me.SendPropertyChanged("实际金额")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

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
