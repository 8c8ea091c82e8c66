' Maps one row of the dbo.B0B1估價另計 table to an object for LINQ to SQL, with each column kept in
' the private field named as its storage by the mapping attributes. Each setter ignores a value
' equal to the current one. Otherwise it raises PropertyChanging before the write and
' PropertyChanged after it, so a DataContext can track edits. The row links to a parent B0B估價編號
' through 估價編號. The vB0B估價編號 setter keeps the parent's dbB0B1估價另計 collection and the key field in
' step, and the 估價編號 setter refuses changes once a parent is loaded or assigned.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace DC25
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B0B1估價另計")> _
Public Class B0B1估價另計
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging event, so
    ''' listeners learn only that something on this object is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _估價編號 As String
    
    Private _項目 As String
    
    Private _摘要 As String
    
    Private _單價 As Decimal
    
    Private _數量 As Integer
    
    Private _單位 As String
    
    Private _金額 As Decimal
    
    Private _vB0B估價編號 As System.Data.Linq.EntityRef(Of B0B估價編號)
    
    Public Sub New()
        MyBase.New
        ' Starts with no parent loaded or assigned, which is the state in which 估價編號 may still be
        ' set directly.
        Me._vB0B估價編號 = CType(Nothing,System.Data.Linq.EntityRef(Of B0B估價編號))
    End Sub
    
    ''' <summary>
    ''' 序 is an identity primary key generated by the database; AutoSync.OnInsert copies the
    ''' generated value back into _序 after an insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 估價編號() As String
        Get
            Return Me._估價編號
        End Get
        Set
            If (String.Equals(Me._估價編號, value) = false) Then
                ' Once a parent entity is present, the key may only change through vB0B估價編號.
                ' Changing it here would leave key and reference disagreeing, so the setter throws
                ' instead.
                If Me._vB0B估價編號.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._估價編號 = value
                Me.SendPropertyChanged("估價編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(50)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 單價, 數量 and 金額 are stored independently; nothing in this class derives 金額 from the other two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")>  _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set
            If ((Me._單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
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
    
    ''' <summary>
    ''' DeleteOnNull means that setting vB0B估價編號 to Nothing marks this row for deletion on submit,
    ''' in line with the CASCADE rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0B估價編號_B0B1估價另計", Storage:="_vB0B估價編號", ThisKey:="估價編號", OtherKey:="估價編號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vB0B估價編號() As B0B估價編號
        Get
            Return Me._vB0B估價編號.Entity
        End Get
        Set
            Dim previousValue As B0B估價編號 = Me._vB0B估價編號.Entity
            ' Also proceeds when nothing has been loaded or assigned yet, so a first assignment is
            ' recorded even if it equals the current Entity.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vB0B估價編號.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Unlinks from the previous parent's collection before linking to the new one, so
                ' the row is not listed under two parents at once.
                If (Not (previousValue) Is Nothing) Then
                    Me._vB0B估價編號.Entity = Nothing
                    previousValue.dbB0B1估價另計.Remove(Me)
                End If
                Me._vB0B估價編號.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbB0B1估價另計.Add(Me)
                    ' Writes the field directly rather than through 估價編號, whose setter would throw
                    ' now that a parent is assigned. Assigning Nothing leaves the key Nothing as
                    ' well.
                    Me._估價編號 = value.估價編號
                Else
                    Me._估價編號 = CType(Nothing,String)
                End If
                Me.SendPropertyChanged("vB0B估價編號")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the event's delegate and is Nothing when no handler is
        ' attached, so raising is skipped then.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike PropertyChanging, each call builds new args carrying the property name; for
            ' example, changing 數量 from 3 to 5 reports "數量".
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
