Option Strict Off
Option Explicit On

Namespace DC42
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.LA3安全存量")>  _
Public Class LA3安全存量
    
    Private _位置名稱 As String
    
    Private _安全存量 As Integer
    
    Private _備註 As String
    
    Private _磅數 As String
    
    Private _紙別 As String
    
    Private _尺寸 As String
    
    Private _單位 As Byte
    
    Private _紙別序號 As Integer
    
    Private _位置序號 As Integer
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _來紙規格 As String
    
    Private _數量張數 As String
    
    Private _安存序號 As Integer
    
    Private _修改日期 As System.Nullable(Of Date)
    
    Private _修改人員 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置名稱", DBType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 位置名稱() As String
        Get
            Return Me._位置名稱
        End Get
        Set
            If (Not (String.Equals(Me._位置名稱, value)) = true) Then
                Me._位置名稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DBType:="Int NOT NULL")>  _
    Public Property 安全存量() As Integer
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me._安全存量 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DBType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (Not (String.Equals(Me._備註, value)) = true) Then
                Me._備註 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DBType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            If (Not (String.Equals(Me._磅數, value)) = true) Then
                Me._磅數 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DBType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
    Public Property 紙別() As String
        Get
            Return Me._紙別
        End Get
        Set
            If (Not (String.Equals(Me._紙別, value)) = true) Then
                Me._紙別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DBType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set
            If (Not (String.Equals(Me._尺寸, value)) = true) Then
                Me._尺寸 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DBType:="TinyInt NOT NULL")>  _
    Public Property 單位() As Byte
        Get
            Return Me._單位
        End Get
        Set
            If ((Me._單位 = value)  _
                        = false) Then
                Me._單位 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DBType:="Int NOT NULL")>  _
    Public Property 紙別序號() As Integer
        Get
            Return Me._紙別序號
        End Get
        Set
            If ((Me._紙別序號 = value)  _
                        = false) Then
                Me._紙別序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", DBType:="Int NOT NULL")>  _
    Public Property 位置序號() As Integer
        Get
            Return Me._位置序號
        End Get
        Set
            If ((Me._位置序號 = value)  _
                        = false) Then
                Me._位置序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DBType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (Not (String.Equals(Me._客戶代號, value)) = true) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DBType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (Not (String.Equals(Me._客戶簡稱, value)) = true) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DBType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
    Public Property 來紙規格() As String
        Get
            Return Me._來紙規格
        End Get
        Set
            If (Not (String.Equals(Me._來紙規格, value)) = true) Then
                Me._來紙規格 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量張數", DBType:="NVarChar(20)")>  _
    Public Property 數量張數() As String
        Get
            Return Me._數量張數
        End Get
        Set
            If (Not (String.Equals(Me._數量張數, value)) = true) Then
                Me._數量張數 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存序號", DBType:="Int NOT NULL")>  _
    Public Property 安存序號() As Integer
        Get
            Return Me._安存序號
        End Get
        Set
            If ((Me._安存序號 = value)  _
                        = false) Then
                Me._安存序號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改日期", DBType:="SmallDateTime")>  _
    Public Property 修改日期() As System.Nullable(Of Date)
        Get
            Return Me._修改日期
        End Get
        Set
            If (Me._修改日期.Equals(value) = false) Then
                Me._修改日期 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改人員", DBType:="NVarChar(12)")>  _
    Public Property 修改人員() As String
        Get
            Return Me._修改人員
        End Get
        Set
            If (Not (String.Equals(Me._修改人員, value)) = true) Then
                Me._修改人員 = value
            End If
        End Set
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.A1庫存位置")>  _
Public Class A1庫存位置
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _位置序號 As Integer
    
    Private _位置名稱 As String
    
    Private _僅供調撥 As Boolean
    
    Private _停用 As Boolean
    
    Private _備註 As String
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _A3安全存量 As System.Data.Linq.EntitySet(Of A3安全存量)
    
    Private _A4紙張異動 As System.Data.Linq.EntitySet(Of A4紙張異動)
    
    Public Sub New()
        MyBase.New
        Me._A3安全存量 = New System.Data.Linq.EntitySet(Of A3安全存量)(AddressOf Me.attach_A3安全存量, AddressOf Me.detach_A3安全存量)
        Me._A4紙張異動 = New System.Data.Linq.EntitySet(Of A4紙張異動)(AddressOf Me.attach_A4紙張異動, AddressOf Me.detach_A4紙張異動)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 位置序號() As Integer
        Get
            Return Me._位置序號
        End Get
        Set
            If ((Me._位置序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._位置序號 = value
                Me.SendPropertyChanged("位置序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置名稱", DBType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 位置名稱() As String
        Get
            Return Me._位置名稱
        End Get
        Set
            If (Not (String.Equals(Me._位置名稱, value)) = true) Then
                Me.SendPropertyChanging
                Me._位置名稱 = value
                Me.SendPropertyChanged("位置名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_僅供調撥", DBType:="Bit NOT NULL")>  _
    Public Property 僅供調撥() As Boolean
        Get
            Return Me._僅供調撥
        End Get
        Set
            If ((Me._僅供調撥 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._僅供調撥 = value
                Me.SendPropertyChanged("僅供調撥")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DBType:="Bit NOT NULL")>  _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set
            If ((Me._停用 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DBType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (Not (String.Equals(Me._備註, value)) = true) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DBType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A1庫存位置_A3安全存量", Storage:="_A3安全存量", ThisKey:="位置序號", OtherKey:="位置序號")>  _
    Public Property A3安全存量() As System.Data.Linq.EntitySet(Of A3安全存量)
        Get
            Return Me._A3安全存量
        End Get
        Set
            Me._A3安全存量.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A1庫存位置_A4紙張異動", Storage:="_A4紙張異動", ThisKey:="位置序號", OtherKey:="位置序號")>  _
    Public Property A4紙張異動() As System.Data.Linq.EntitySet(Of A4紙張異動)
        Get
            Return Me._A4紙張異動
        End Get
        Set
            Me._A4紙張異動.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_A3安全存量(ByVal entity As A3安全存量)
        Me.SendPropertyChanging
        entity.A1庫存位置 = Me
    End Sub
    
    Private Sub detach_A3安全存量(ByVal entity As A3安全存量)
        Me.SendPropertyChanging
        entity.A1庫存位置 = Nothing
    End Sub
    
    Private Sub attach_A4紙張異動(ByVal entity As A4紙張異動)
        Me.SendPropertyChanging
        entity.A1庫存位置 = Me
    End Sub
    
    Private Sub detach_A4紙張異動(ByVal entity As A4紙張異動)
        Me.SendPropertyChanging
        entity.A1庫存位置 = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.A2正式規格")>  _
Public Class A2正式規格
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _紙別序號 As Integer
    
    Private _磅數 As String
    
    Private _紙別 As String
    
    Private _尺寸 As String
    
    Private _單位 As Byte
    
    Private _停用 As Boolean
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private _A3安全存量 As System.Data.Linq.EntitySet(Of A3安全存量)
    
    Private _A4紙張異動 As System.Data.Linq.EntitySet(Of A4紙張異動)
    
    Public Sub New()
        MyBase.New
        Me._A3安全存量 = New System.Data.Linq.EntitySet(Of A3安全存量)(AddressOf Me.attach_A3安全存量, AddressOf Me.detach_A3安全存量)
        Me._A4紙張異動 = New System.Data.Linq.EntitySet(Of A4紙張異動)(AddressOf Me.attach_A4紙張異動, AddressOf Me.detach_A4紙張異動)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 紙別序號() As Integer
        Get
            Return Me._紙別序號
        End Get
        Set
            If ((Me._紙別序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙別序號 = value
                Me.SendPropertyChanged("紙別序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DBType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            If (Not (String.Equals(Me._磅數, value)) = true) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DBType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
    Public Property 紙別() As String
        Get
            Return Me._紙別
        End Get
        Set
            If (Not (String.Equals(Me._紙別, value)) = true) Then
                Me.SendPropertyChanging
                Me._紙別 = value
                Me.SendPropertyChanged("紙別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DBType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set
            If (Not (String.Equals(Me._尺寸, value)) = true) Then
                Me.SendPropertyChanging
                Me._尺寸 = value
                Me.SendPropertyChanged("尺寸")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DBType:="TinyInt NOT NULL")>  _
    Public Property 單位() As Byte
        Get
            Return Me._單位
        End Get
        Set
            If ((Me._單位 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DBType:="Bit NOT NULL")>  _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set
            If ((Me._停用 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DBType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A2正式規格_A3安全存量", Storage:="_A3安全存量", ThisKey:="紙別序號", OtherKey:="紙別序號")>  _
    Public Property A3安全存量() As System.Data.Linq.EntitySet(Of A3安全存量)
        Get
            Return Me._A3安全存量
        End Get
        Set
            Me._A3安全存量.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A2正式規格_A4紙張異動", Storage:="_A4紙張異動", ThisKey:="紙別序號", OtherKey:="紙別序號")>  _
    Public Property A4紙張異動() As System.Data.Linq.EntitySet(Of A4紙張異動)
        Get
            Return Me._A4紙張異動
        End Get
        Set
            Me._A4紙張異動.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_A3安全存量(ByVal entity As A3安全存量)
        Me.SendPropertyChanging
        entity.A2正式規格 = Me
    End Sub
    
    Private Sub detach_A3安全存量(ByVal entity As A3安全存量)
        Me.SendPropertyChanging
        entity.A2正式規格 = Nothing
    End Sub
    
    Private Sub attach_A4紙張異動(ByVal entity As A4紙張異動)
        Me.SendPropertyChanging
        entity.A2正式規格 = Me
    End Sub
    
    Private Sub detach_A4紙張異動(ByVal entity As A4紙張異動)
        Me.SendPropertyChanging
        entity.A2正式規格 = Nothing
    End Sub
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 單位S() As String
        Get
            Return CType(Me._單位,E0_紙張單位).ToString
        End Get
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.A3安全存量")>  _
Public Class A3安全存量
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _紙別序號 As Integer
    
    Private _位置序號 As Integer
    
    Private _客戶代號 As String
    
    Private _安全存量 As Integer
    
    Private _備註 As String
    
    Private _安存序號 As Integer
    
    Private _A1庫存位置 As System.Data.Linq.EntityRef(Of A1庫存位置)
    
    Private _A2正式規格 As System.Data.Linq.EntityRef(Of A2正式規格)
    
    Public Sub New()
        MyBase.New
        Me._A1庫存位置 = New System.Data.Linq.EntityRef(Of A1庫存位置)()
        Me._A2正式規格 = New System.Data.Linq.EntityRef(Of A2正式規格)()
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DBType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 紙別序號() As Integer
        Get
            Return Me._紙別序號
        End Get
        Set
            If ((Me._紙別序號 = value)  _
                        = false) Then
                If Me._A2正式規格.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._紙別序號 = value
                Me.SendPropertyChanged("紙別序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", DBType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 位置序號() As Integer
        Get
            Return Me._位置序號
        End Get
        Set
            If ((Me._位置序號 = value)  _
                        = false) Then
                If Me._A1庫存位置.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._位置序號 = value
                Me.SendPropertyChanged("位置序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DBType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (Not (String.Equals(Me._客戶代號, value)) = true) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DBType:="Int NOT NULL")>  _
    Public Property 安全存量() As Integer
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DBType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (Not (String.Equals(Me._備註, value)) = true) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DBType:="Int NOT NULL IDENTITY", IsDbGenerated:=true)>  _
    Public Property 安存序號() As Integer
        Get
            Return Me._安存序號
        End Get
        Set
            If ((Me._安存序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安存序號 = value
                Me.SendPropertyChanged("安存序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A1庫存位置_A3安全存量", Storage:="_A1庫存位置", ThisKey:="位置序號", OtherKey:="位置序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property A1庫存位置() As A1庫存位置
        Get
            Return Me._A1庫存位置.Entity
        End Get
        Set
            Dim previousValue As A1庫存位置 = Me._A1庫存位置.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._A1庫存位置.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._A1庫存位置.Entity = Nothing
                    previousValue.A3安全存量.Remove(Me)
                End If
                Me._A1庫存位置.Entity = value
                If (Not (value) Is Nothing) Then
                    value.A3安全存量.Add(Me)
                    Me._位置序號 = value.位置序號
                Else
                    Me._位置序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("A1庫存位置")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A2正式規格_A3安全存量", Storage:="_A2正式規格", ThisKey:="紙別序號", OtherKey:="紙別序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property A2正式規格() As A2正式規格
        Get
            Return Me._A2正式規格.Entity
        End Get
        Set
            Dim previousValue As A2正式規格 = Me._A2正式規格.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._A2正式規格.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._A2正式規格.Entity = Nothing
                    previousValue.A3安全存量.Remove(Me)
                End If
                Me._A2正式規格.Entity = value
                If (Not (value) Is Nothing) Then
                    value.A3安全存量.Add(Me)
                    Me._紙別序號 = value.紙別序號
                Else
                    Me._紙別序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("A2正式規格")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
