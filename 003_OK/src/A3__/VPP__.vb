' Maps a hierarchy table to a LINQ to SQL entity in which each row carries its own 階層 value and
' its parent's value in 父階層, forming a self-referencing tree through one association used in both
' directions. A child's v階層 setter and the parent's db階層 callbacks keep the parent reference, the
' child's 父階層 key and the parent's children set in step. Each stored change is wrapped in
' PropertyChanging and PropertyChanged so a change tracker can follow edits.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A3訂單
''' <summary>
''' Tree node; 序號 is the identity key, but parent links join on the string 階層 rather than on 序號.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VPP階層")>  _
Public Class VPP階層
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _序號 As Integer
    
    Private _項目 As String
    
    ''' <summary>
    ''' Stored as TinyInt, so values range from 0 to 255.
    ''' </summary>
    Private _資料型態 As Byte
    
    ''' <summary>
    ''' Value that children store in their 父階層 to name this row as their parent.
    ''' </summary>
    Private _階層 As String
    
    Private _父階層 As String
    
    ''' <summary>
    ''' Nullable depth; PO2折扣內容.PP名稱 climbs parents while it is above 1, so rows at depth 1 are
    ''' where that walk stops.
    ''' </summary>
    Private _階層數 As System.Nullable(Of Short)
    
    Private _順序 As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Children whose 父階層 equals this row's 階層.
    ''' </summary>
    Private _db階層 As EntitySet(Of VPP階層)
    
    Private _v階層 As EntityRef(Of VPP階層)
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._db階層 = New EntitySet(Of VPP階層)(AddressOf Me.attach_db階層, AddressOf Me.detach_db階層)
        ' Starts with no loaded or assigned parent, so 父階層 can be set directly on a new row.
        Me._v階層 = CType(Nothing,EntityRef(Of VPP階層))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            If ((Me._序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set
            If (String.Equals(Me._項目, value) = false) Then
                Me.SendPropertyChanging
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料型態", DbType:="TinyInt NOT NULL")>  _
    Public Property 資料型態() As Byte
        Get
            Return Me._資料型態
        End Get
        Set
            If ((Me._資料型態 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._資料型態 = value
                Me.SendPropertyChanged("資料型態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_階層", DbType:="NVarChar(4000)")>  _
    Public Property 階層() As String
        Get
            Return Me._階層
        End Get
        Set
            If (String.Equals(Me._階層, value) = false) Then
                Me.SendPropertyChanging
                Me._階層 = value
                Me.SendPropertyChanged("階層")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_父階層", DbType:="NVarChar(4000)")>  _
    Public Property 父階層() As String
        Get
            Return Me._父階層
        End Get
        Set
            If (String.Equals(Me._父階層, value) = false) Then
                ' Once the parent reference is loaded or assigned, 父階層 must change through v階層, so
                ' key and reference stay in agreement.
                If Me._v階層.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._父階層 = value
                Me.SendPropertyChanged("父階層")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_階層數", DbType:="SmallInt")>  _
    Public Property 階層數() As System.Nullable(Of Short)
        Get
            Return Me._階層數
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and an empty and a filled value as
            ' different, so going from Nothing to 0 still counts as a change.
            If (Me._階層數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._階層數 = value
                Me.SendPropertyChanged("階層數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="BigInt")>  _
    Public Property 順序() As System.Nullable(Of Long)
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
    
    ''' <summary>
    ''' Both sides of the self-association share the name VPP階層_VPP階層, which pairs this children set
    ''' with v階層.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP階層_VPP階層", Storage:="_db階層", ThisKey:="階層", OtherKey:="父階層")>  _
    Public Property db階層() As EntitySet(Of VPP階層)
        Get
            Return Me._db階層
        End Get
        Set
            ' Assign replaces the contents, keeping the callbacks bound in the constructor.
            Me._db階層.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP階層_VPP階層", Storage:="_v階層", ThisKey:="父階層", OtherKey:="階層", IsForeignKey:=true)>  _
    Public Property v階層() As VPP階層
        Get
            Return Me._v階層.Entity
        End Get
        Set
            Dim previousValue As VPP階層 = Me._v階層.Entity
            ' The second test lets an explicit Nothing on a never-loaded parent still run, marking
            ' the reference assigned and clearing 父階層.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v階層.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing before Remove makes the detach callback's assignment of Nothing a
                    ' no-op, which prevents recursion back into this setter.
                    Me._v階層.Entity = CType(Nothing,VPP階層)
                    previousValue.db階層.Remove(Me)
                End If
                Me._v階層.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db階層.Add(Me)
                    ' 父階層 is copied from the parent's 階層; with no parent it becomes Nothing, and
                    ' since there is no DeleteOnNull the row is kept with no parent.
                    Me._父階層 = value.階層
                Else
                    Me._父階層 = CType(Nothing,String)
                End If
                Me.SendPropertyChanged("v階層")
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_db階層(ByVal entity As VPP階層)
        ' The parent raises PropertyChanging before the child's reference moves.
        Me.SendPropertyChanging
        ' The child's setter then copies this row's 階層 into its 父階層.
        entity.v階層 = Me
    End Sub
    
    Private Sub detach_db階層(ByVal entity As VPP階層)
        Me.SendPropertyChanging
        ' Detaching sets the child's 父階層 to Nothing rather than deleting the child.
        entity.v階層 = Nothing
    End Sub
End Class
End Namespace
