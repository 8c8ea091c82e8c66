Namespace DC68
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.VF42沖銷明細")>  _
Partial Public Class VF42沖銷明細
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _沖銷序號 As Integer
    
    Private _收款序號 As Integer
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _沖銷月份 As String
    
    Private _D42序號 As Integer
    
    Private _沖銷金額 As Decimal
    
    Private _沖銷折讓 As Decimal
    
    Private _折讓原因 As String
    
    Private _沖銷備註 As String
    
    Private _帳款幣別 As Global.System.Nullable(Of Byte)
    
    Private _收款日期 As Global.System.Nullable(Of Date)
    
    Private _支付方式 As String
    
    Private _收款金額 As Global.System.Nullable(Of Decimal)
    
    Private _币別 As String
    
    Private _出貨單號 As Integer
    
    Private _出貨單號X As String
    
    Private _收現金 As Boolean
    
    Private _應收金額 As Global.System.Nullable(Of Decimal)
    
    Private _簡稱合 As String
    
    Private _未收 As Global.System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 沖銷序號() As Integer
        Get
            Return Me._沖銷序號
        End Get
        Set
            If ((Me._沖銷序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷序號 = value
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款序號", DbType:="Int NOT NULL")>  _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set
            If ((Me._收款序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
    Public Property 沖銷月份() As String
        Get
            Return Me._沖銷月份
        End Get
        Set
            If (String.Equals(Me._沖銷月份, value) = false) Then
                Me.SendPropertyChanging
                Me._沖銷月份 = value
                Me.SendPropertyChanged("沖銷月份")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D42序號", DbType:="Int NOT NULL")>  _
    Public Property D42序號() As Integer
        Get
            Return Me._D42序號
        End Get
        Set
            If ((Me._D42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D42序號 = value
                Me.SendPropertyChanged("D42序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷金額", DbType:="Money NOT NULL")>  _
    Public Property 沖銷金額() As Decimal
        Get
            Return Me._沖銷金額
        End Get
        Set
            If ((Me._沖銷金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷金額 = value
                Me.SendPropertyChanged("沖銷金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷折讓", DbType:="Money NOT NULL")>  _
    Public Property 沖銷折讓() As Decimal
        Get
            Return Me._沖銷折讓
        End Get
        Set
            If ((Me._沖銷折讓 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷折讓 = value
                Me.SendPropertyChanged("沖銷折讓")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓原因", DbType:="NVarChar(12)")>  _
    Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set
            If (String.Equals(Me._折讓原因, value) = false) Then
                Me.SendPropertyChanging
                Me._折讓原因 = value
                Me.SendPropertyChanged("折讓原因")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷備註", DbType:="NVarChar(100)")>  _
    Public Property 沖銷備註() As String
        Get
            Return Me._沖銷備註
        End Get
        Set
            If (String.Equals(Me._沖銷備註, value) = false) Then
                Me.SendPropertyChanging
                Me._沖銷備註 = value
                Me.SendPropertyChanged("沖銷備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
    Public Property 帳款幣別() As Global.System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set
            If (Me._帳款幣別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款日期", DbType:="Date")>  _
    Public Property 收款日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._收款日期
        End Get
        Set
            If (Me._收款日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款金額", DbType:="Money")>  _
    Public Property 收款金額() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._收款金額
        End Get
        Set
            If (Me._收款金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._收款金額 = value
                Me.SendPropertyChanged("收款金額")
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
                Me.SendPropertyChanging
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號X", DbType:="NChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 出貨單號X() As String
        Get
            Return Me._出貨單號X
        End Get
        Set
            If (String.Equals(Me._出貨單號X, value) = false) Then
                Me.SendPropertyChanging
                Me._出貨單號X = value
                Me.SendPropertyChanged("出貨單號X")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收現金", DbType:="Bit NOT NULL")>  _
    Public Property 收現金() As Boolean
        Get
            Return Me._收現金
        End Get
        Set
            If ((Me._收現金 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._收現金 = value
                Me.SendPropertyChanged("收現金")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收金額", DbType:="Money")>  _
    Public Property 應收金額() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._應收金額
        End Get
        Set
            If (Me._應收金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._應收金額 = value
                Me.SendPropertyChanged("應收金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12)")>  _
    Public Property 簡稱合() As String
        Get
            Return Me._簡稱合
        End Get
        Set
            If (String.Equals(Me._簡稱合, value) = false) Then
                Me.SendPropertyChanging
                Me._簡稱合 = value
                Me.SendPropertyChanged("簡稱合")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收", DbType:="Money")>  _
    Public Property 未收() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._未收
        End Get
        Set
            If (Me._未收.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未收 = value
                Me.SendPropertyChanged("未收")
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
