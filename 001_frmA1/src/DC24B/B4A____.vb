' Two LINQ to SQL entity classes, each mapped by its TableAttribute to one database table. B4A印刷基價
' and B5A裝訂牌價 each belong to a parent entity through an EntityRef, and each keeps its foreign-key
' column and that reference in step. Every property setter does nothing when the new value equals
' the old one. Otherwise it raises PropertyChanging, stores the value, then raises PropertyChanged
' with the property name. A DataContext listens to PropertyChanging to record original values, so
' the setters need that order to keep change tracking right.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC24B
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4A印刷基價")> _
Partial Public Class B4A印刷基價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared args object with an empty property name serves every PropertyChanging raise, so
	''' no allocation is made per change. Listeners learn only that something on the entity is about
	''' to change, not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
    Private _印刷序號 As Integer
	
    Private _牌價等級 As String
	
    Private _計價基數 As Integer
	
    Private _每令售價 As Decimal
	
    Private _基本量 As Integer
	
    ''' <summary>
    ''' This holds the parent row lazily. HasLoadedOrAssignedValue becomes True once the parent is
    ''' loaded or assigned, and the key setter and association setter both test it.
    ''' </summary>
    Private _B4A印刷牌價 As EntityRef(Of B4A印刷牌價)
	
	Public Sub New()
		MyBase.New
		' The EntityRef is created here so the association property never dereferences Nothing,
		' even on an entity built in code and never loaded.
		Me._B4A印刷牌價 = New EntityRef(Of B4A印刷牌價)
	End Sub
	
    ''' <summary>
    ''' 印刷序號 and 牌價等級 together form the composite primary key. This column is also the foreign key
    ''' to B4A印刷牌價.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set
            If ((Me._印刷序號 = value) _
                        = false) Then
                ' Once a parent entity is loaded or assigned, the raw key may not be changed
                ' directly, because it would no longer match the parent. Change the B4A印刷牌價
                ' property instead, which rewrites this key itself.
                If Me._B4A印刷牌價.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                ' Raising this before the field is written lets the change tracker copy the old
                ' value first.
                Me.SendPropertyChanging
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 牌價等級() As String
        Get
            Return Me._牌價等級
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, so a value that differs only in letter
            ' case still counts as a change. Two Nothing values count as equal.
            If (String.Equals(Me._牌價等級, value) = false) Then
                Me.SendPropertyChanging
                Me._牌價等級 = value
                Me.SendPropertyChanged("牌價等級")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")> _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Money NOT NULL")> _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")> _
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
	
    ''' <summary>
    ''' This links ThisKey 印刷序號 to the parent's 印刷序號. DeleteOnNull means that setting this reference
    ''' to Nothing marks this row for deletion on SubmitChanges, instead of leaving an orphan.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_B4A印刷基價", Storage:="_B4A印刷牌價", ThisKey:="印刷序號", OtherKey:="印刷序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")> _
    Public Property B4A印刷牌價() As B4A印刷牌價
        Get
            Return Me._B4A印刷牌價.Entity
        End Get
        Set
            Dim previousValue As B4A印刷牌價 = Me._B4A印刷牌價.Entity
            ' The OrElse lets the first assignment go ahead even when the value seems unchanged.
            ' On a fresh entity, assigning Nothing finds previousValue Nothing and Equals True,
            ' but HasLoadedOrAssignedValue is False, so the body still runs and marks the
            ' reference as assigned.
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._B4A印刷牌價.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before removing this entity from the old parent's
                    ' collection. If that removal calls back into this setter with Nothing, the
                    ' equality test then fails the condition and the call does nothing.
                    Me._B4A印刷牌價.Entity = Nothing
                    previousValue.B4A印刷基價.Remove(Me)
                End If
                Me._B4A印刷牌價.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B4A印刷基價.Add(Me)
                    ' The key is written to the field directly, not through the 印刷序號 setter, which
                    ' would throw because the reference now has an assigned value.
                    Me._印刷序號 = value.印刷序號
                Else
                    ' CType(Nothing, Integer) is 0, so a detached entity carries key 0 until it
                    ' gets a new parent.
                    Me._印刷序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("B4A印刷牌價")
            End If
            
        End Set
    End Property
	
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' The event field is Nothing when no handler is attached. Checking it first skips building
		' event arguments nobody would receive.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5A裝訂牌價")> _
Partial Public Class B5A裝訂牌價
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' This is the same shared, property-less changing-args instance as in B4A印刷基價.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
    Private _裝訂序號 As Integer
	
    Private _製程序號 As Integer
	
    Private _裝訂方式 As String
	
    Private _裝訂紙類 As Byte
	
    Private _每台售價 As Decimal
	
    Private _基本價 As Integer
	
    Private _順序 As System.Nullable(Of Integer)
	
    Private _B0A製程科目 As EntityRef(Of B0A製程科目)
	
	Public Sub New()
		MyBase.New
		Me._B0A製程科目 = New EntityRef(Of B0A製程科目)
	End Sub
	
    ''' <summary>
    ''' The database fills this identity key. AutoSync.OnInsert copies the generated value back into
    ''' the field after SubmitChanges inserts the row, so any value set before insertion is
    ''' replaced.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 裝訂序號() As Integer
        Get
            Return Me._裝訂序號
        End Get
        Set
            If ((Me._裝訂序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝訂序號 = value
                Me.SendPropertyChanged("裝訂序號")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")> _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set
            If ((Me._製程序號 = value) _
                        = false) Then
                ' This is the same guard as for 印刷序號. Once B0A製程科目 is loaded or assigned, change
                ' the parent through the association, not this key.
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
            
        End Set
    End Property
	
    ''' <summary>
    ''' This column allows NULL, unlike the other string key, so Nothing is a valid stored value
    ''' here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(14)")> _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")> _
    Public Property 裝訂紙類() As Byte
        Get
            Return Me._裝訂紙類
        End Get
        Set
            ' Byte maps to TinyInt, so only 0 through 255 fit. A larger value fails at conversion
            ' before the setter runs.
            If ((Me._裝訂紙類 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝訂紙類 = value
                Me.SendPropertyChanged("裝訂紙類")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每台售價", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 每台售價() As Decimal
        Get
            Return Me._每台售價
        End Get
        Set
            If ((Me._每台售價 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._每台售價 = value
                Me.SendPropertyChanged("每台售價")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")> _
    Public Property 基本價() As Integer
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal, so assigning Nothing twice
            ' raises no events. It also treats Nothing and 0 as different.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
            
        End Set
    End Property
	
    ''' <summary>
    ''' This parent is found by matching 製程序號 to the parent's 製程序號. DeleteOnNull deletes this row on
    ''' submit once the reference is set to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")> _
    Public Property B0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.B5A裝訂牌價.Remove(Me)
                End If
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.B5A裝訂牌價.Add(Me)
                    ' The key is synced from the new parent, so its 製程序號 must already hold the
                    ' value wanted in this row.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


End Namespace
