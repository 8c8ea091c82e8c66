Option Strict Off
Option Explicit On

Namespace DC31C
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VA4應收帳款統計")>  _
Public Class VA4應收帳款統計
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _應收月份 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _未稅應收 As System.Nullable(Of Decimal)
    
    Private _稅額 As System.Nullable(Of Decimal)
    
    Private _折讓金額 As System.Nullable(Of Decimal)
    
    Private _已收款 As System.Nullable(Of Decimal)
    
    Private _結帳方式 As Integer
    
    Private _關帳 As Boolean
    
    Private _沖銷 As Boolean
    
    Private _備註 As String
    
    Private _帳款幣別 As Byte
    
    Private _未收款 As System.Nullable(Of Decimal)
    
    Private _含稅總額 As System.Nullable(Of Decimal)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)", IsPrimaryKey:=true)>  _
    Public Property 應收月份() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._應收月份
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._應收月份, value) = false) Then
                Me.SendPropertyChanging
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)", IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶代號
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶簡稱
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅應收", DbType:="Money")>  _
    Public Property 未稅應收() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未稅應收
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未稅應收.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未稅應收 = value
                Me.SendPropertyChanged("未稅應收")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Money")>  _
    Public Property 稅額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._稅額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._稅額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._稅額 = value
                Me.SendPropertyChanged("稅額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Money")>  _
    Public Property 折讓金額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._折讓金額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._折讓金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._折讓金額 = value
                Me.SendPropertyChanged("折讓金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收款", DbType:="Money")>  _
    Public Property 已收款() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._已收款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._已收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._已收款 = value
                Me.SendPropertyChanged("已收款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 結帳方式() As Integer
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._結帳方式
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._結帳方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit NOT NULL")>  _
    Public Property 關帳() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._關帳
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._關帳 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._關帳 = value
                Me.SendPropertyChanged("關帳")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷", DbType:="Bit NOT NULL")>  _
    Public Property 沖銷() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._沖銷
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._沖銷 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._沖銷 = value
                Me.SendPropertyChanged("沖銷")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
    Public Property 備註() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._備註
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
    Public Property 帳款幣別() As Byte
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._帳款幣別
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._帳款幣別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收款", DbType:="Money")>  _
    Public Property 未收款() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未收款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未收款 = value
                Me.SendPropertyChanged("未收款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_含稅總額", DbType:="Money")>  _
    Public Property 含稅總額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._含稅總額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._含稅總額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._含稅總額 = value
                Me.SendPropertyChanged("含稅總額")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VXO3客戶交易統計")>  _
Public Class VXO3客戶交易統計
    
    Private _年度 As System.Nullable(Of Integer)
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _最近訂單日 As System.Nullable(Of Date)
    
    Private _距今日數 As System.Nullable(Of Integer)
    
    Private _應收月份 As String
    
    Private _未稅 As System.Nullable(Of Decimal)
    
    Private _稅額 As System.Nullable(Of Decimal)
    
    Private _含稅 As System.Nullable(Of Decimal)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="Int")>  _
    Public Property 年度() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._年度
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._年度.Equals(value) = false) Then
                Me._年度 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
    Public Property 客戶代號() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶代號
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶簡稱
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近訂單日", DbType:="Date")>  _
    Public Property 最近訂單日() As System.Nullable(Of Date)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._最近訂單日
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._最近訂單日.Equals(value) = false) Then
                Me._最近訂單日 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_距今日數", DbType:="Int")>  _
    Public Property 距今日數() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._距今日數
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._距今日數.Equals(value) = false) Then
                Me._距今日數 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")>  _
    Public Property 應收月份() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._應收月份
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._應收月份, value) = false) Then
                Me._應收月份 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Money")>  _
    Public Property 未稅() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未稅
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未稅.Equals(value) = false) Then
                Me._未稅 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Money")>  _
    Public Property 稅額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._稅額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._稅額.Equals(value) = false) Then
                Me._稅額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_含稅", DbType:="Money")>  _
    Public Property 含稅() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._含稅
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._含稅.Equals(value) = false) Then
                Me._含稅 = value
            End If
        End Set
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VXN3客戶訂單統計")>  _
Public Class VXN3客戶訂單統計
    
    Private _年度 As System.Nullable(Of Integer)
    
    Private _年月 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _最近訂單日 As System.Nullable(Of Date)
    
    Private _距今日數 As System.Nullable(Of Integer)
    
    Private _小計 As Decimal
    
    Private _未稅金額 As Decimal
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="Int")>  _
    Public Property 年度() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._年度
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._年度.Equals(value) = false) Then
                Me._年度 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
    Public Property 年月() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._年月
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶代號
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
    Public Property 客戶簡稱() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶簡稱
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近訂單日", DbType:="Date")>  _
    Public Property 最近訂單日() As System.Nullable(Of Date)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._最近訂單日
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._最近訂單日.Equals(value) = false) Then
                Me._最近訂單日 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_距今日數", DbType:="Int")>  _
    Public Property 距今日數() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._距今日數
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._距今日數.Equals(value) = false) Then
                Me._距今日數 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")>  _
    Public Property 小計() As Decimal
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._小計
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._小計 = value)  _
                        = false) Then
                Me._小計 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Money NOT NULL")>  _
    Public Property 未稅金額() As Decimal
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未稅金額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._未稅金額 = value)  _
                        = false) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VA4應收年度")>  _
Public Class VA4應收年度
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _年度 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _未稅應收 As System.Nullable(Of Decimal)
    
    Private _帳款幣別 As Byte
    
    Private _稅額 As System.Nullable(Of Decimal)
    
    Private _折讓金額 As System.Nullable(Of Decimal)
    
    Private _已收款 As System.Nullable(Of Decimal)
    
    Private _未收款 As System.Nullable(Of Decimal)
    
    Private _含稅總額 As System.Nullable(Of Decimal)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="VarChar(6)", IsPrimaryKey:=true)>  _
    Public Property 年度() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._年度
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._年度, value) = false) Then
                Me.SendPropertyChanging
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)", IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶代號
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._客戶簡稱
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅應收", DbType:="Money")>  _
    Public Property 未稅應收() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未稅應收
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未稅應收.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未稅應收 = value
                Me.SendPropertyChanged("未稅應收")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 帳款幣別() As Byte
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._帳款幣別
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._帳款幣別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Money")>  _
    Public Property 稅額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._稅額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._稅額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._稅額 = value
                Me.SendPropertyChanged("稅額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Money")>  _
    Public Property 折讓金額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._折讓金額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._折讓金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._折讓金額 = value
                Me.SendPropertyChanged("折讓金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收款", DbType:="Money")>  _
    Public Property 已收款() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._已收款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._已收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._已收款 = value
                Me.SendPropertyChanged("已收款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收款", DbType:="Money")>  _
    Public Property 未收款() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未收款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未收款 = value
                Me.SendPropertyChanged("未收款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_含稅總額", DbType:="Money")>  _
    Public Property 含稅總額() As System.Nullable(Of Decimal)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._含稅總額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._含稅總額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._含稅總額 = value
                Me.SendPropertyChanged("含稅總額")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
