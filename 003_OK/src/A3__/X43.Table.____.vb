' Maps one row of dbo.X43產品異動 for LINQ to SQL, attached to a parent X42產品資料 row through X42序號. The
' key 異動序號 is an identity column filled by the database. Scalar setters raise PropertyChanging and
' PropertyChanged only when the value actually changes, which feeds the DataContext's change
' tracking. The v產品資料 property keeps the reference, the parent's db產品異動 collection and X42序號
' consistent, and X42序號 cannot be changed directly once a parent is loaded or assigned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
<Table(Name:="dbo.X43產品異動")> _
Public Class X43產品異動
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _異動序號 As Integer
    
    Private _X42序號 As Integer
    
    Private _日期 As Date
    
    Private _數量 As Integer
    
    Private _異動狀態 As Byte
    
    Private _關聯序號 As Integer
    
    Private _備註 As String
    
    Private _X42產品資料 As Global.System.Data.Linq.EntityRef(Of X42產品資料)
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._X42產品資料 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of X42產品資料))
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated leaves this column out of the insert, and AutoSync.OnInsert copies the
    ''' identity the database assigns back into the field after SubmitChanges; a new row reads 0
    ''' until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 異動序號() As Integer
        Get
            Return Me._異動序號
        End Get
        Set
            If ((Me._異動序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._異動序號 = value
                Me.SendPropertyChanged("異動序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>  _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set
            If ((Me._X42序號 = value)  _
                        = false) Then
                ' Throws when a parent is present so the key cannot drift from the reference;
                ' reassign v產品資料 to move the row.
                If Me._X42產品資料.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date comparison includes the time of day, so 8:00 and 9:00 on the same day count as a change
    ''' even though the Date column keeps only the day.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set
            If ((Me._日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Byte matches TinyInt, so values are limited to 0 through 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")>  _
    Public Property 異動狀態() As Byte
        Get
            Return Me._異動狀態
        End Get
        Set
            If ((Me._異動狀態 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._異動狀態 = value
                Me.SendPropertyChanged("異動狀態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")>  _
    Public Property 關聯序號() As Integer
        Get
            Return Me._關聯序號
        End Get
        Set
            If ((Me._關聯序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._關聯序號 = value
                Me.SendPropertyChanged("關聯序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is declared non-null, but the setter itself accepts Nothing and compares with
    ''' String.Equals, which treats Nothing and Nothing as equal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Exposed as v產品資料 while the storage field is _X42產品資料; the change event carries the property
    ''' name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_X43產品異動", Storage:="_X42產品資料", ThisKey:="X42序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property v產品資料() As X42產品資料
        Get
            Return Me._X42產品資料.Entity
        End Get
        Set
            Dim previousValue As X42產品資料 = Me._X42產品資料.Entity
            ' Also runs when the reference was never loaded or assigned, so a first assignment of
            ' Nothing still takes effect and zeroes X42序號.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._X42產品資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing before Remove means that a call back from the parent's collection
                    ' into this setter finds no previous value and stops.
                    Me._X42產品資料.Entity = Nothing
                    previousValue.db產品異動.Remove(Me)
                End If
                Me._X42產品資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db產品異動.Add(Me)
                    ' Writes the field rather than the property, because the X42序號 guard would
                    ' throw once the reference is set.
                    Me._X42序號 = value.序號
                Else
                    ' Detaching sets X42序號 to 0, and DeleteOnNull then has LINQ to SQL delete this
                    ' row on submit.
                    Me._X42序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("v產品資料")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised before every field write so the change tracker can record original values; the shared
    ''' empty args give no property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Passes the property name so listeners can refresh just that member.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
