Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC24
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5A裝訂牌價")> _
Partial Public Class B5A裝訂牌價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _裝訂序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _裝訂方式 As String
    
    Private _裝訂紙類 As Byte
    
    Private _每台售價 As Decimal
    
    Private _基本價 As Integer
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _BYC牌價級數 As EntitySet(Of BYC牌價級數)
    
    Private _BXC成本級數 As EntitySet(Of BXC成本級數)
    
    Private _B0A製程科目 As EntityRef(Of B0A製程科目)
    
    Public Sub New()
        MyBase.New
        Me._BYC牌價級數 = New EntitySet(Of BYC牌價級數)(AddressOf Me.attach_BYC牌價級數, AddressOf Me.detach_BYC牌價級數)
        Me._BXC成本級數 = New EntitySet(Of BXC成本級數)(AddressOf Me.attach_BXC成本級數, AddressOf Me.detach_BXC成本級數)
        Me._B0A製程科目 = CType(Nothing,EntityRef(Of B0A製程科目))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 裝訂序號() As Integer
        Get
            Return Me._裝訂序號
        End Get
        Set
            If ((Me._裝訂序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝訂序號 = value
                Me.SendPropertyChanged("裝訂序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value)  _
                        = false) Then
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)")>  _
    Public Property 裝訂方式() As String
        Get
            Return Me._裝訂方式
        End Get
        Set
            If (String.Equals(Me._裝訂方式, value) = false) Then
                Me.SendPropertyChanging
                Me._裝訂方式 = value
                Me.SendPropertyChanged("裝訂方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")>  _
    Public Property 裝訂紙類() As Byte
        Get
            Return Me._裝訂紙類
        End Get
        Set
            If ((Me._裝訂紙類 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝訂紙類 = value
                Me.SendPropertyChanged("裝訂紙類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每台售價", DbType:="SmallMoney NOT NULL")>  _
    Public Property 每台售價() As Decimal
        Get
            Return Me._每台售價
        End Get
        Set
            If ((Me._每台售價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._每台售價 = value
                Me.SendPropertyChanged("每台售價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 = value)  _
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B5A裝訂牌價_BYC牌價級數", Storage:="_BYC牌價級數", ThisKey:="裝訂序號", OtherKey:="價目序號")>  _
    Public Property dbBYC牌價級數() As EntitySet(Of BYC牌價級數)
        Get
            Return Me._BYC牌價級數
        End Get
        Set
            Me._BYC牌價級數.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B5A裝訂牌價_BXC成本級數", Storage:="_BXC成本級數", ThisKey:="裝訂序號", OtherKey:="價目序號")>  _
    Public Property dbBXC成本級數() As EntitySet(Of BXC成本級數)
        Get
            Return Me._BXC成本級數
        End Get
        Set
            Me._BXC成本級數.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property vB0A製程科目() As B0A製程科目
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
                    previousValue.dbB5A裝訂牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbB5A裝訂牌價.Add(Me)
                    Me._製程序號 = value.製程序號
                Else
                    Me._製程序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB0A製程科目")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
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
    
    Private Sub attach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging
        entity.vB5A裝訂牌價 = Me
    End Sub
    
    Private Sub detach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging
        entity.vB5A裝訂牌價 = Nothing
    End Sub
    
    Private Sub attach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging
        entity.vB5A裝訂牌價 = Me
    End Sub
    
    Private Sub detach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging
        entity.vB5A裝訂牌價 = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.BYC牌價級數")>  _
Partial Public Class BYC牌價級數
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _價目序號 As Integer
    
    Private _牌價等級 As String
    
    Private _起始數量 As Decimal
    
    Private _金額 As Decimal
    
    Private _底價 As Integer
    
    Private _B1A一般牌價 As EntityRef(Of B1A一般牌價)
    
    Private _B2A面積牌價 As EntityRef(Of B2A面積牌價)
    
    Private _B4A印刷牌價 As EntityRef(Of B4A印刷牌價)
    
    Private _B5A裝訂牌價 As EntityRef(Of B5A裝訂牌價)
    
    Public Sub New()
        MyBase.New
        Me._B1A一般牌價 = CType(Nothing,EntityRef(Of B1A一般牌價))
        Me._B2A面積牌價 = CType(Nothing,EntityRef(Of B2A面積牌價))
        Me._B4A印刷牌價 = CType(Nothing,EntityRef(Of B4A印刷牌價))
        Me._B5A裝訂牌價 = CType(Nothing,EntityRef(Of B5A裝訂牌價))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價目序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 價目序號() As Integer
        Get
            Return Me._價目序號
        End Get
        Set
            If ((Me._價目序號 = value)  _
                        = false) Then
                If Me._B1A一般牌價.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._價目序號 = value
                Me.SendPropertyChanged("價目序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 牌價等級() As String
        Get
            Return Me._牌價等級
        End Get
        Set
            If (String.Equals(Me._牌價等級, value) = false) Then
                Me.SendPropertyChanging
                Me._牌價等級 = value
                Me.SendPropertyChanged("牌價等級")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            If ((Me._起始數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始數量 = value
                Me.SendPropertyChanged("起始數量")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底價", DbType:="Int NOT NULL")>  _
    Public Property 底價() As Integer
        Get
            Return Me._底價
        End Get
        Set
            If ((Me._底價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._底價 = value
                Me.SendPropertyChanged("底價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B1A一般牌價_BYC牌價級數", Storage:="_B1A一般牌價", ThisKey:="價目序號", OtherKey:="一般序號", IsForeignKey:=true)>  _
    Public Property vB1A一般牌價() As B1A一般牌價
        Get
            Return Me._B1A一般牌價.Entity
        End Get
        Set
            Dim previousValue As B1A一般牌價 = Me._B1A一般牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B1A一般牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B1A一般牌價.Entity = Nothing
                    previousValue.dbBYC牌價級數.Remove(Me)
                End If
                Me._B1A一般牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBYC牌價級數.Add(Me)
                    Me._價目序號 = value.一般序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB1A一般牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B2A面積牌價_BYC牌價級數", Storage:="_B2A面積牌價", ThisKey:="價目序號", OtherKey:="面積序號", IsForeignKey:=true)>  _
    Public Property vB2A面積牌價() As B2A面積牌價
        Get
            Return Me._B2A面積牌價.Entity
        End Get
        Set
            Dim previousValue As B2A面積牌價 = Me._B2A面積牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B2A面積牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B2A面積牌價.Entity = Nothing
                    previousValue.dbBYC牌價級數.Remove(Me)
                End If
                Me._B2A面積牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBYC牌價級數.Add(Me)
                    Me._價目序號 = value.面積序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB2A面積牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_BYC牌價級數", Storage:="_B4A印刷牌價", ThisKey:="價目序號", OtherKey:="印刷序號", IsForeignKey:=true)>  _
    Public Property vB4A印刷牌價() As B4A印刷牌價
        Get
            Return Me._B4A印刷牌價.Entity
        End Get
        Set
            Dim previousValue As B4A印刷牌價 = Me._B4A印刷牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B4A印刷牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B4A印刷牌價.Entity = Nothing
                    previousValue.dbBYC牌價級數.Remove(Me)
                End If
                Me._B4A印刷牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBYC牌價級數.Add(Me)
                    Me._價目序號 = value.印刷序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB4A印刷牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B5A裝訂牌價_BYC牌價級數", Storage:="_B5A裝訂牌價", ThisKey:="價目序號", OtherKey:="裝訂序號", IsForeignKey:=true)>  _
    Public Property vB5A裝訂牌價() As B5A裝訂牌價
        Get
            Return Me._B5A裝訂牌價.Entity
        End Get
        Set
            Dim previousValue As B5A裝訂牌價 = Me._B5A裝訂牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B5A裝訂牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B5A裝訂牌價.Entity = Nothing
                    previousValue.dbBYC牌價級數.Remove(Me)
                End If
                Me._B5A裝訂牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBYC牌價級數.Add(Me)
                    Me._價目序號 = value.裝訂序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB5A裝訂牌價")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
        
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
        
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.BXC成本級數")>  _
Partial Public Class BXC成本級數
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _價目序號 As Integer
    
    Private _廠商代號 As String
    
    Private _起始數量 As Decimal
    
    Private _成本價 As Decimal
    
    Private _異動日期 As System.Nullable(Of Date)
    
    Private _底價 As Integer
    
    Private _基本量 As Integer
    
    Private _基本價 As Integer
    
    Private _基本面積 As Decimal
    
    Private _B1A一般牌價 As EntityRef(Of B1A一般牌價)
    
    Private _B2A面積牌價 As EntityRef(Of B2A面積牌價)
    
    Private _B4A印刷牌價 As EntityRef(Of B4A印刷牌價)
    
    Private _B5A裝訂牌價 As EntityRef(Of B5A裝訂牌價)
    
    Public Sub New()
        MyBase.New
        Me._B1A一般牌價 = CType(Nothing,EntityRef(Of B1A一般牌價))
        Me._B2A面積牌價 = CType(Nothing,EntityRef(Of B2A面積牌價))
        Me._B4A印刷牌價 = CType(Nothing,EntityRef(Of B4A印刷牌價))
        Me._B5A裝訂牌價 = CType(Nothing,EntityRef(Of B5A裝訂牌價))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價目序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 價目序號() As Integer
        Get
            Return Me._價目序號
        End Get
        Set
            If ((Me._價目序號 = value)  _
                        = false) Then
                If Me._B1A一般牌價.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._價目序號 = value
                Me.SendPropertyChanged("價目序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            If ((Me._起始數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始數量 = value
                Me.SendPropertyChanged("起始數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set
            If ((Me._成本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本價 = value
                Me.SendPropertyChanged("成本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動日期", DbType:="Date")>  _
    Public Property 異動日期() As System.Nullable(Of Date)
        Get
            Return Me._異動日期
        End Get
        Set
            If (Me._異動日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._異動日期 = value
                Me.SendPropertyChanged("異動日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底價", DbType:="Int NOT NULL")>  _
    Public Property 底價() As Integer
        Get
            Return Me._底價
        End Get
        Set
            If ((Me._底價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._底價 = value
                Me.SendPropertyChanged("底價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 = value)  _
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
            If ((Me._基本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 基本面積() As Decimal
        Get
            Return Me._基本面積
        End Get
        Set
            If ((Me._基本面積 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本面積 = value
                Me.SendPropertyChanged("基本面積")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B1A一般牌價_BXC成本級數", Storage:="_B1A一般牌價", ThisKey:="價目序號", OtherKey:="一般序號", IsForeignKey:=true)>  _
    Public Property vB1A一般牌價() As B1A一般牌價
        Get
            Return Me._B1A一般牌價.Entity
        End Get
        Set
            Dim previousValue As B1A一般牌價 = Me._B1A一般牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B1A一般牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B1A一般牌價.Entity = Nothing
                    previousValue.dbBXC成本級數.Remove(Me)
                End If
                Me._B1A一般牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBXC成本級數.Add(Me)
                    Me._價目序號 = value.一般序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB1A一般牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B2A面積牌價_BXC成本級數", Storage:="_B2A面積牌價", ThisKey:="價目序號", OtherKey:="面積序號", IsForeignKey:=true)>  _
    Public Property vB2A面積牌價() As B2A面積牌價
        Get
            Return Me._B2A面積牌價.Entity
        End Get
        Set
            Dim previousValue As B2A面積牌價 = Me._B2A面積牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B2A面積牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B2A面積牌價.Entity = Nothing
                    previousValue.dbBXC成本級數.Remove(Me)
                End If
                Me._B2A面積牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBXC成本級數.Add(Me)
                    Me._價目序號 = value.面積序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB2A面積牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_BXC成本級數", Storage:="_B4A印刷牌價", ThisKey:="價目序號", OtherKey:="印刷序號", IsForeignKey:=true)>  _
    Public Property vB4A印刷牌價() As B4A印刷牌價
        Get
            Return Me._B4A印刷牌價.Entity
        End Get
        Set
            Dim previousValue As B4A印刷牌價 = Me._B4A印刷牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B4A印刷牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B4A印刷牌價.Entity = Nothing
                    previousValue.dbBXC成本級數.Remove(Me)
                End If
                Me._B4A印刷牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBXC成本級數.Add(Me)
                    Me._價目序號 = value.印刷序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB4A印刷牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B5A裝訂牌價_BXC成本級數", Storage:="_B5A裝訂牌價", ThisKey:="價目序號", OtherKey:="裝訂序號", IsForeignKey:=true)>  _
    Public Property vB5A裝訂牌價() As B5A裝訂牌價
        Get
            Return Me._B5A裝訂牌價.Entity
        End Get
        Set
            Dim previousValue As B5A裝訂牌價 = Me._B5A裝訂牌價.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B5A裝訂牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B5A裝訂牌價.Entity = Nothing
                    previousValue.dbBXC成本級數.Remove(Me)
                End If
                Me._B5A裝訂牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbBXC成本級數.Add(Me)
                    Me._價目序號 = value.裝訂序號
                Else
                    Me._價目序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("vB5A裝訂牌價")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
        
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
        
    End Sub
End Class
End Namespace
