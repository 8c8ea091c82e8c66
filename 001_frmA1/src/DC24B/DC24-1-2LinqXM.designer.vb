Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel
Imports System
Imports System.Collections.Generic

Namespace DC24B
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B2A面積牌價")>  _
Public Class B2A面積牌價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _面積序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _工作類別 As String
    
    Private _價別 As Byte
    
    Private _單價依據 As Byte
    
    Private _銷售基價 As Decimal
    
    Private _基本價 As Decimal
    
    Private _基本面積 As Decimal
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _版費 As Integer
    
    Private _B0A製程科目 As EntityRef(Of B0A製程科目)
    
    Public Sub New()
        MyBase.New
        Me._B0A製程科目 = New EntityRef(Of B0A製程科目)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面積序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 面積序號() As Integer
        Get
            Return Me._面積序號
        End Get
        Set
            If ((Me._面積序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._面積序號 = value
                Me.SendPropertyChanged("面積序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value) _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set
            If ((Me._價別 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")>  _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set
            If ((Me._單價依據 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售基價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 銷售基價() As Decimal
        Get
            Return Me._銷售基價
        End Get
        Set
            If ((Me._銷售基價 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._銷售基價 = value
                Me.SendPropertyChanged("銷售基價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 基本價() As Decimal
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 = value) _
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
            If ((Me._基本面積 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本面積 = value
                Me.SendPropertyChanged("基本面積")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版費", DbType:="Int NOT NULL")>  _
    Public Property 版費() As Integer
        Get
            Return Me._版費
        End Get
        Set
            If ((Me._版費 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._版費 = value
                Me.SendPropertyChanged("版費")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B2A面積牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B0A製程科目.Entity = CType(Nothing,B0A製程科目)
                    previousValue.B2A面積牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B2A面積牌價.Add(Me)
                    Me._製程序號 = value.製程序號
                Else
                    Me._製程序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("B0A製程科目")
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
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B3A紙張牌價")>  _
Public Class B3A紙張牌價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _紙張序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _磅數 As String
    
    Private _紙別名稱 As String
    
    Private _來紙規格 As String
    
    Private _來紙尺寸 As String
    
    Private _裝訂紙類 As Byte
    
    Private _條數 As Decimal
    
    Private _基重 As String
    
    Private _令重 As Decimal
    
    Private _價別 As Byte
    
    Private _單價 As Decimal
    
    Private _牌價 As System.Nullable(Of Decimal)
    
    Private _折扣比 As Integer
    
    Private _B0A製程科目 As EntityRef(Of B0A製程科目)
    
    Public Sub New()
        MyBase.New
        Me._B0A製程科目 = New EntityRef(Of B0A製程科目)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 紙張序號() As Integer
        Get
            Return Me._紙張序號
        End Get
        Set
            If ((Me._紙張序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張序號 = value
                Me.SendPropertyChanged("紙張序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value) _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set
            If (String.Equals(Me._紙別名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")>  _
    Public Property 來紙規格() As String
        Get
            Return Me._來紙規格
        End Get
        Set
            If (String.Equals(Me._來紙規格, value) = false) Then
                Me.SendPropertyChanging
                Me._來紙規格 = value
                Me.SendPropertyChanged("來紙規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>  _
    Public Property 來紙尺寸() As String
        Get
            Return Me._來紙尺寸
        End Get
        Set
            If (String.Equals(Me._來紙尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._來紙尺寸 = value
                Me.SendPropertyChanged("來紙尺寸")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")>  _
    Public Property 裝訂紙類() As Byte
        Get
            Return Me._裝訂紙類
        End Get
        Set
            If ((Me._裝訂紙類 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝訂紙類 = value
                Me.SendPropertyChanged("裝訂紙類")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條數", DbType:="Decimal(5,1) NOT NULL")>  _
    Public Property 條數() As Decimal
        Get
            Return Me._條數
        End Get
        Set
            If ((Me._條數 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._條數 = value
                Me.SendPropertyChanged("條數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")>  _
    Public Property 基重() As String
        Get
            Return Me._基重
        End Get
        Set
            If (String.Equals(Me._基重, value) = false) Then
                Me.SendPropertyChanging
                Me._基重 = value
                Me.SendPropertyChanged("基重")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")>  _
    Public Property 令重() As Decimal
        Get
            Return Me._令重
        End Get
        Set
            If ((Me._令重 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._令重 = value
                Me.SendPropertyChanged("令重")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set
            If ((Me._價別 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set
            If ((Me._單價 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價", AutoSync:=AutoSync.Always, DbType:="Decimal(14,4)", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 牌價() As System.Nullable(Of Decimal)
        Get
            Return Me._牌價
        End Get
        Set
            If (Me._牌價.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._牌價 = value
                Me.SendPropertyChanged("牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣比", DbType:="Int NOT NULL")>  _
    Public Property 折扣比() As Integer
        Get
            Return Me._折扣比
        End Get
        Set
            If ((Me._折扣比 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._折扣比 = value
                Me.SendPropertyChanged("折扣比")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B0A製程科目.Entity = CType(Nothing,B0A製程科目)
                    previousValue.B3A紙張牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B3A紙張牌價.Add(Me)
                    Me._製程序號 = value.製程序號
                Else
                    Me._製程序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("B0A製程科目")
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
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4A印刷牌價")>  _
Public Class B4A印刷牌價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _印刷序號 As Integer
    
    Private _製程序號 As Integer
    
    Private _紙張厚薄 As Byte
    
    Private _付印規格 As String
    
    Private _計價基數 As Integer
    
    Private _每令售價 As Decimal
    
    Private _基本量 As Integer
    
    Private _B4A印刷基價 As EntitySet(Of B4A印刷基價)
    
    Private _B0A製程科目 As EntityRef(Of B0A製程科目)
    
    Public Sub New()
        MyBase.New
        Me._B4A印刷基價 = New EntitySet(Of B4A印刷基價)(AddressOf Me.attach_B4A印刷基價, AddressOf Me.detach_B4A印刷基價)
        Me._B0A製程科目 = New EntityRef(Of B0A製程科目)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set
            If ((Me._印刷序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value) _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>  _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set
            If ((Me._紙張厚薄 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")>  _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set
            If (String.Equals(Me._付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")>  _
    Public Property 計價基數() As Integer
        Get
            Return Me._計價基數
        End Get
        Set
            If ((Me._計價基數 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價基數 = value
                Me.SendPropertyChanged("計價基數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Money NOT NULL")>  _
    Public Property 每令售價() As Decimal
        Get
            Return Me._每令售價
        End Get
        Set
            If ((Me._每令售價 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._每令售價 = value
                Me.SendPropertyChanged("每令售價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_B4A印刷基價", Storage:="_B4A印刷基價", ThisKey:="印刷序號", OtherKey:="印刷序號")>  _
    Public Property B4A印刷基價() As EntitySet(Of B4A印刷基價)
        Get
            Return Me._B4A印刷基價
        End Get
        Set
            Me._B4A印刷基價.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B0A製程科目.Entity = CType(Nothing,B0A製程科目)
                    previousValue.B4A印刷牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B4A印刷牌價.Add(Me)
                    Me._製程序號 = value.製程序號
                Else
                    Me._製程序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("B0A製程科目")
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
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_B4A印刷基價(ByVal entity As B4A印刷基價)
        Me.SendPropertyChanging
        entity.B4A印刷牌價 = Me
    End Sub
    
    Private Sub detach_B4A印刷基價(ByVal entity As B4A印刷基價)
        Me.SendPropertyChanging
        entity.B4A印刷牌價 = Nothing
    End Sub
    
End Class
End Namespace
