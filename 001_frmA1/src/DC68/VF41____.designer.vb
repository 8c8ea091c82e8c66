Imports System.Data.Linq.Mapping


Namespace DC68

    <Table(Name:="Acc32.VF41收款明細")> _
    Partial Public Class VF41收款明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _收款序號 As Integer
        Private _年 As String
        Private _年月 As String
        Private _收款日期 As Date
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _稅別 As Byte
        Private _稅率 As Decimal
        Private _簡稱合 As String
        Private _帳號 As String
        Private _分帳 As Integer
        Private _支付方式 As String
        Private _金額 As Decimal
        Private _币別 As String
        Private _餘額 As Decimal
        Private _手續費 As Decimal
        Private _收款總額 As Global.System.Nullable(Of Decimal)
        Private _備註 As String
        Private _笔数 As Integer
        Private _审核 As Boolean
        Private _实际币别 As String
        Private _实际汇率 As Single
        Private _实际金额 As Decimal

        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 收款序號() As Integer
            Get
                Return Me._收款序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._收款序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._收款序號 = value
                    Me.SendPropertyChanged("收款序號")
                End If
            End Set
        End Property

        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年 = value
                    Me.SendPropertyChanged("年")
                End If
            End Set
        End Property

        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年月 = value
                    Me.SendPropertyChanged("年月")
                End If
            End Set
        End Property

        <Column(Storage:="_收款日期", DbType:="Date NOT NULL")> _
        Public Property 收款日期() As Date
            Get
                Return Me._收款日期
            End Get
            Set(ByVal value As Date)
                If (Me._收款日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._收款日期 = value
                    Me.SendPropertyChanged("收款日期")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._稅率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱合, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱合 = value
                    Me.SendPropertyChanged("簡稱合")
                End If
            End Set
        End Property

        <Column(Storage:="_帳號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._分帳 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分帳 = value
                    Me.SendPropertyChanged("分帳")
                End If
            End Set
        End Property

        <Column(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._币別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._币別 = value
                    Me.SendPropertyChanged("币別")
                End If
            End Set
        End Property

        <Column(Storage:="_餘額", DbType:="Money NOT NULL")> _
        Public Property 餘額() As Decimal
            Get
                Return Me._餘額
            End Get
            Set(ByVal value As Decimal)
                If (Me._餘額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._餘額 = value
                    Me.SendPropertyChanged("餘額")
                End If
            End Set
        End Property

        <Column(Storage:="_手續費", DbType:="Money NOT NULL")> _
        Public Property 手續費() As Decimal
            Get
                Return Me._手續費
            End Get
            Set(ByVal value As Decimal)
                If (Me._手續費 <> value) Then
                    Me.SendPropertyChanging()
                    Me._手續費 = value
                    Me.SendPropertyChanged("手續費")
                End If
            End Set
        End Property

        <Column(Storage:="_收款總額", DbType:="Money")> _
        Public Property 收款總額() As Global.System.Nullable(Of Decimal)
            Get
                Return Me._收款總額
            End Get
            Set(ByVal value As Global.System.Nullable(Of Decimal))
                If (Me._收款總額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._收款總額 = value
                    Me.SendPropertyChanged("收款總額")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(300)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Column(Storage:="_笔数", DbType:="Int NOT NULL")> _
        Public Property 笔数() As Integer
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As Integer)
                If ((Me._笔数 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._笔数 = value
                    Me.SendPropertyChanged("笔数")
                End If
            End Set
        End Property

        <Column(Storage:="_审核", DbType:="Bit NOT NULL")> _
        Public Property 审核() As Boolean
            Get
                Return Me._审核
            End Get
            Set(ByVal value As Boolean)
                If ((Me._审核 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._审核 = value
                    Me.SendPropertyChanged("审核")
                End If
            End Set
        End Property

        <Column(Storage:="_实际币别", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)> _
        Public Property 实际币别() As String
            Get
                Return Me._实际币别
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._实际币别, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._实际币别 = value
                    Me.SendPropertyChanged("实际币别")
                End If
            End Set
        End Property

        <Column(Storage:="_实际汇率", DbType:="Real NOT NULL")> _
        Public Property 实际汇率() As Single
            Get
                Return Me._实际汇率
            End Get
            Set(ByVal value As Single)
                If ((Me._实际汇率 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._实际汇率 = value
                    Me.SendPropertyChanged("实际汇率")
                End If
            End Set
        End Property

        <Column(Storage:="_实际金额", DbType:="Money NOT NULL")> _
        Public Property 实际金额() As Decimal
            Get
                Return Me._实际金额
            End Get
            Set(ByVal value As Decimal)
                If (Me._实际金额 <> value) Then
                    Me.SendPropertyChanging()
                    Me._实际金额 = value
                    Me.SendPropertyChanged("实际金额")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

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
