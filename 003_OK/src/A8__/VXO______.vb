' Represents one customer's trading summary from POrder.VXO客戶交易狀況 as a LINQ to SQL entity keyed by
' 客戶代號. Unlike the dbo statistics classes, it implements INotifyPropertyChanging and
' INotifyPropertyChanged. Every setter raises PropertyChanging before writing its field and
' PropertyChanged after, so a DataContext can track edits. A foreign-key association to X11客戶資料
' shares that key. Once the association holds an entity, the key can only move by assigning v客戶資料,
' whose setter writes the key field itself and sets the back reference v交易狀況 on both the old and
' the new customer object.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
''' <summary>
''' This maps to the POrder schema rather than dbo. The name must match exactly, or queries fail
''' when they run.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VXO客戶交易狀況")>  _
Public Class VXO客戶交易狀況
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event.
    ''' This saves an allocation per change, but handlers cannot tell from it which property is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' The primary key, and also the ThisKey of the v客戶資料 association. It has to stay consistent
    ''' with the 客戶代號 of the linked X11客戶資料.
    ''' </summary>
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _服務業務 As Integer
    
    Private _助理業務 As Integer
    
    Private _結帳方式 As Byte
    
    ''' <summary>
    ''' The column is TinyInt, but the property is Integer, so values the column accepts lie between
    ''' 0 and 255.
    ''' </summary>
    Private _客戶等級 As Integer
    
    ''' <summary>
    ''' A Date column keeps no time of day. Nothing means no value is stored.
    ''' </summary>
    Private _最近訂單日 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A stored column: this class does not compute it from 最近訂單日, so the two change only when a
    ''' new row is loaded or a caller sets them.
    ''' </summary>
    Private _距今日數 As Integer
    
    Private _現金未收 As Decimal
    
    Private _月結未收 As Decimal
    
    Private _現金餘額 As Decimal
    
    Private _月結餘額 As Decimal
    
    Private _預繳餘額 As Decimal
    
    ''' <summary>
    ''' Holds the linked customer object. The default EntityRef has neither loaded nor been assigned
    ''' a value, and that state allows 客戶代號 to be changed freely.
    ''' </summary>
    Private _v客戶資料 As EntityRef(Of X11客戶資料)
    
    Public Sub New()
        MyBase.New
        ' Starts the reference in its default state, so HasLoadedOrAssignedValue is False until
        ' the association is read from a DataContext or assigned.
        Me._v客戶資料 = CType(Nothing,EntityRef(Of X11客戶資料))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                ' Once a customer object is loaded or assigned, writing the key directly would let
                ' it disagree with that object, so the setter throws. Assign v客戶資料 instead, which
                ' updates the key field.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' PropertyChanging fires before the field is overwritten, so a change tracker
                ' listening to it can record the original value. Reversing these steps would lose
                ' that value.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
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
                Me.SendPropertyChanging
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>  _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set
            If ((Me._結帳方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")>  _
    Public Property 客戶等級() As Integer
        Get
            Return Me._客戶等級
        End Get
        Set
            If ((Me._客戶等級 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._客戶等級 = value
                Me.SendPropertyChanged("客戶等級")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近訂單日", DbType:="Date")>  _
    Public Property 最近訂單日() As System.Nullable(Of Date)
        Get
            Return Me._最近訂單日
        End Get
        Set
            If (Me._最近訂單日.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._最近訂單日 = value
                Me.SendPropertyChanged("最近訂單日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_距今日數", DbType:="Int NOT NULL")>  _
    Public Property 距今日數() As Integer
        Get
            Return Me._距今日數
        End Get
        Set
            If ((Me._距今日數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._距今日數 = value
                Me.SendPropertyChanged("距今日數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_現金未收", DbType:="Money NOT NULL")>  _
    Public Property 現金未收() As Decimal
        Get
            Return Me._現金未收
        End Get
        Set
            If ((Me._現金未收 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._現金未收 = value
                Me.SendPropertyChanged("現金未收")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月結未收", DbType:="Money NOT NULL")>  _
    Public Property 月結未收() As Decimal
        Get
            Return Me._月結未收
        End Get
        Set
            If ((Me._月結未收 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._月結未收 = value
                Me.SendPropertyChanged("月結未收")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_現金餘額", DbType:="Money NOT NULL")>  _
    Public Property 現金餘額() As Decimal
        Get
            Return Me._現金餘額
        End Get
        Set
            If ((Me._現金餘額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._現金餘額 = value
                Me.SendPropertyChanged("現金餘額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月結餘額", DbType:="Money NOT NULL")>  _
    Public Property 月結餘額() As Decimal
        Get
            Return Me._月結餘額
        End Get
        Set
            If ((Me._月結餘額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._月結餘額 = value
                Me.SendPropertyChanged("月結餘額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預繳餘額", DbType:="Money NOT NULL")>  _
    Public Property 預繳餘額() As Decimal
        Get
            Return Me._預繳餘額
        End Get
        Set
            If ((Me._預繳餘額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._預繳餘額 = value
                Me.SendPropertyChanged("預繳餘額")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Links to X11客戶資料 by matching 客戶代號 on both sides. IsForeignKey marks this class as the side
    ''' that holds the key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VXO客戶交易狀況", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' The setter proceeds when the customer differs, or when the reference has never been
            ' loaded or assigned. So even assigning Nothing to a fresh object marks the reference
            ' as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Before attaching the new customer, the old one is detached on both sides: this
                ' object drops its reference, then the old customer's v交易狀況 is set to Nothing.
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._v客戶資料.Entity = Nothing
                    previousValue.v交易狀況 = Nothing
                End If
                ' Storing the entity first makes HasLoadedOrAssignedValue True. From then on, the
                ' 客戶代號 setter throws, which is why the key is written to the field directly below.
                Me._v客戶資料.Entity = value
                If (value Is Nothing) Then
                    ' Clearing the customer also clears the key to Nothing, even though the key
                    ' column is NOT NULL. A later submit needs a customer or key assigned again.
                    Me._客戶代號 = CType(Nothing,String)
                Else
                    value.v交易狀況 = Me
                    ' Copies the key from the new customer; for example, assigning a customer
                    ' whose 客戶代號 is "A001" makes this key "A001". This writes the field rather
                    ' than the property, so no exception and no separate key change event occurs;
                    ' only the v客戶資料 event below is raised.
                    Me._客戶代號 = value.客戶代號
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a subclass can change how change notices are raised. It passes the shared
    ''' empty-name arguments, and every setter calls it before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after each field write with the property name as a literal string. Renaming a
    ''' property without updating its string leaves listeners watching a name that no longer exists.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
