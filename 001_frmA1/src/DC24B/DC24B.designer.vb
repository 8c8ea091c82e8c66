Option Strict On
Option Explicit On

Namespace DC24B
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B0A製程科目")>  _
Public Class B0A製程科目
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _製程序號 As Integer
    
    Private _製程順序 As System.Nullable(Of Integer)
    
    Private _製程大綱 As Byte
    
    Private _製程名稱 As String
    
    Private _計價公式 As Byte
    
    Private _發包方式 As Byte
    
    Private _廠商分類 As String
    
    Private _進度管理 As Boolean
    
    Private _折數依據 As Byte
    
    Private _工作說明 As String
    
    Private _請款備註 As String
    
    Private _預設廠商 As String
    
    Private _B1A一般牌價 As Global.System.Data.Linq.EntitySet(Of B1A一般牌價)
    
    Private _B2A面積牌價 As Global.System.Data.Linq.EntitySet(Of B2A面積牌價)
    
    Private _B3A紙張牌價 As Global.System.Data.Linq.EntitySet(Of B3A紙張牌價)
    
    Private _B4A印刷牌價 As Global.System.Data.Linq.EntitySet(Of B4A印刷牌價)
    
    Private _B5A裝訂牌價 As Global.System.Data.Linq.EntitySet(Of B5A裝訂牌價)
    
    Public Sub New()
        MyBase.New
        Me._B1A一般牌價 = New Global.System.Data.Linq.EntitySet(Of B1A一般牌價)(AddressOf Me.attach_B1A一般牌價, AddressOf Me.detach_B1A一般牌價)
        Me._B2A面積牌價 = New Global.System.Data.Linq.EntitySet(Of B2A面積牌價)(AddressOf Me.attach_B2A面積牌價, AddressOf Me.detach_B2A面積牌價)
        Me._B3A紙張牌價 = New Global.System.Data.Linq.EntitySet(Of B3A紙張牌價)(AddressOf Me.attach_B3A紙張牌價, AddressOf Me.detach_B3A紙張牌價)
        Me._B4A印刷牌價 = New Global.System.Data.Linq.EntitySet(Of B4A印刷牌價)(AddressOf Me.attach_B4A印刷牌價, AddressOf Me.detach_B4A印刷牌價)
        Me._B5A裝訂牌價 = New Global.System.Data.Linq.EntitySet(Of B5A裝訂牌價)(AddressOf Me.attach_B5A裝訂牌價, AddressOf Me.detach_B5A裝訂牌價)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 _
                        = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")>  _
    Public Property 製程順序() As System.Nullable(Of Integer)
        Get
            Return Me._製程順序
        End Get
        Set
            If (Me._製程順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>  _
    Public Property 製程大綱() As Byte
        Get
            Return Me._製程大綱
        End Get
        Set
            If ((Me._製程大綱 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
    Public Property 計價公式() As Byte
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set
            If ((Me._發包方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(8)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL")>  _
    Public Property 進度管理() As Boolean
        Get
            Return Me._進度管理
        End Get
        Set
            If ((Me._進度管理 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>  _
    Public Property 折數依據() As Byte
        Get
            Return Me._折數依據
        End Get
        Set
            If ((Me._折數依據 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折數依據 = value
                Me.SendPropertyChanged("折數依據")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(MAX)")>  _
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set
            If (String.Equals(Me._工作說明, value) = false) Then
                Me.SendPropertyChanging
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(MAX)")>  _
    Public Property 請款備註() As String
        Get
            Return Me._請款備註
        End Get
        Set
            If (String.Equals(Me._請款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._請款備註 = value
                Me.SendPropertyChanged("請款備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預設廠商", DbType:="NVarChar(8)")>  _
    Public Property 預設廠商() As String
        Get
            Return Me._預設廠商
        End Get
        Set
            If (String.Equals(Me._預設廠商, value) = false) Then
                Me.SendPropertyChanging
                Me._預設廠商 = value
                Me.SendPropertyChanged("預設廠商")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B1A一般牌價", Storage:="_B1A一般牌價", ThisKey:="製程序號", OtherKey:="製程序號")>  _
    Public Property B1A一般牌價() As Global.System.Data.Linq.EntitySet(Of B1A一般牌價)
        Get
            Return Me._B1A一般牌價
        End Get
        Set
            Me._B1A一般牌價.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B2A面積牌價", Storage:="_B2A面積牌價", ThisKey:="製程序號", OtherKey:="製程序號")>  _
    Public Property B2A面積牌價() As Global.System.Data.Linq.EntitySet(Of B2A面積牌價)
        Get
            Return Me._B2A面積牌價
        End Get
        Set
            Me._B2A面積牌價.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B3A紙張牌價", ThisKey:="製程序號", OtherKey:="製程序號")>  _
    Public Property B3A紙張牌價() As Global.System.Data.Linq.EntitySet(Of B3A紙張牌價)
        Get
            Return Me._B3A紙張牌價
        End Get
        Set
            Me._B3A紙張牌價.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B4A印刷牌價", ThisKey:="製程序號", OtherKey:="製程序號")>  _
    Public Property B4A印刷牌價() As Global.System.Data.Linq.EntitySet(Of B4A印刷牌價)
        Get
            Return Me._B4A印刷牌價
        End Get
        Set
            Me._B4A印刷牌價.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_B5A裝訂牌價", ThisKey:="製程序號", OtherKey:="製程序號")>  _
    Public Property B5A裝訂牌價() As Global.System.Data.Linq.EntitySet(Of B5A裝訂牌價)
        Get
            Return Me._B5A裝訂牌價
        End Get
        Set
            Me._B5A裝訂牌價.Assign(value)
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
    
    Private Sub attach_B1A一般牌價(ByVal entity As B1A一般牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Me
    End Sub
    
    Private Sub detach_B1A一般牌價(ByVal entity As B1A一般牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Nothing
    End Sub
    
    Private Sub attach_B2A面積牌價(ByVal entity As B2A面積牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Me
    End Sub
    
    Private Sub detach_B2A面積牌價(ByVal entity As B2A面積牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Nothing
    End Sub
    
    Private Sub attach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Me
    End Sub
    
    Private Sub detach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Nothing
    End Sub
    
    Private Sub attach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Me
    End Sub
    
    Private Sub detach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Nothing
    End Sub
    
    Private Sub attach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Me
    End Sub
    
    Private Sub detach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
        Me.SendPropertyChanging
        entity.B0A製程科目 = Nothing
    End Sub
    
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LV1A一般牌價明細")>  _
Public Class LV1A一般牌價明細
    
    Private _一般序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _工作類別 As String
    
    Private _單價依據 As Byte
    
    Private _銷售單價 As Decimal
    
    Private _基本量 As Integer
    
    Private _基本價 As Integer
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _廠商代號 As String
    
    Private _起始數量 As Decimal
    
    Private _成本價 As Decimal
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_一般序號", DbType:="Int NOT NULL")>  _
    Public Property 一般序號() As Integer
        Get
            Return Me._一般序號
        End Get
        Set
            If ((Me._一般序號 _
                        = value)  _
                        = false) Then
                Me._一般序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 _
                        = value)  _
                        = false) Then
                Me._製程序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set
            If (String.Equals(Me._工作類別, value) = false) Then
                Me._工作類別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")>  _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set
            If ((Me._單價依據 _
                        = value)  _
                        = false) Then
                Me._單價依據 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售單價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 銷售單價() As Decimal
        Get
            Return Me._銷售單價
        End Get
        Set
            If ((Me._銷售單價 _
                        = value)  _
                        = false) Then
                Me._銷售單價 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 _
                        = value)  _
                        = false) Then
                Me._基本量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 _
                        = value)  _
                        = false) Then
                Me._基本價 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            If (Me._順序.Equals(value) = false) Then
                Me._順序 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            If ((Me._起始數量 _
                        = value)  _
                        = false) Then
                Me._起始數量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set
            If ((Me._成本價 _
                        = value)  _
                        = false) Then
                Me._成本價 = value
            End If
        End Set
    End Property
    
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B1A一般牌價")>  _
Public Class B1A一般牌價
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _一般序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _工作類別 As String
    
    Private _單價依據 As Byte
    
    Private _銷售單價 As Decimal
    
    Private _基本量 As Integer
    
    Private _基本價 As Integer
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _B0A製程科目 As Global.System.Data.Linq.EntityRef(Of B0A製程科目)
    
    Public Sub New()
        MyBase.New
        Me._B0A製程科目 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of B0A製程科目))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_一般序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 一般序號() As Integer
        Get
            Return Me._一般序號
        End Get
        Set
            If ((Me._一般序號 _
                        = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._一般序號 = value
                Me.SendPropertyChanged("一般序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 _
                        = value)  _
                        = false) Then
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set
            If (String.Equals(Me._工作類別, value) = false) Then
                Me.SendPropertyChanging
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")>  _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set
            If ((Me._單價依據 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售單價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 銷售單價() As Decimal
        Get
            Return Me._銷售單價
        End Get
        Set
            If ((Me._銷售單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._銷售單價 = value
                Me.SendPropertyChanged("銷售單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 _
                        = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 _
                        = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B1A一般牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.B1A一般牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B1A一般牌價.Add(Me)
                    Me._製程序號 = value.製程序號
                Else
                    Me._製程序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("B0A製程科目")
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
