' Maps one row of the dbo.C2大圖製程 table for LINQ to SQL: a process step with its identity key,
' order link, sequence, step text, staff link, time and O3B序 value. Every property setter compares
' the old and new values. Only when they differ does it raise PropertyChanging before writing and
' PropertyChanged after, so a change tracker can snapshot the row first. The two foreign keys,
' C1序號 and 人員, are paired with EntityRef wrappers holding C1大圖工單 and X01人事資料. Once a wrapper is
' loaded or assigned, its key can only change through the reference property.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel

Namespace A3訂單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.C2大圖製程")> _
Public Class C2大圖製程
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared argument object with an empty property name serves every PropertyChanging
    ''' notification, so listeners learn that the row is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _C1序號 As Nullable(Of Integer)

    Private _順序 As Nullable(Of Integer)

    Private _製程 As String

    Private _人員 As Nullable(Of Integer)

    Private _時間 As Nullable(Of Date)

    Private _O3B序 As Nullable(Of Integer)

    Private _v大圖工單 As System.Data.Linq.EntityRef(Of C1大圖工單)

    Private _v人事資料 As System.Data.Linq.EntityRef(Of X01人事資料)

    ''' <summary>
    ''' Both EntityRef wrappers start empty, so the reference getters return Nothing and
    ''' HasLoadedOrAssignedValue is False, which leaves the C1序號 and 人員 setters free until a
    ''' reference is loaded or assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._v大圖工單 = New EntityRef(Of C1大圖工單)
        Me._v人事資料 = New EntityRef(Of X01人事資料)
    End Sub

    ''' <summary>
    ''' 序 is an identity column generated by the database; AutoSync.OnInsert copies the generated
    ''' value back into _序 after an insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C1序號", DbType:="Int")> _
    Public Property C1序號() As Nullable(Of Integer)
        Get
            Return Me._C1序號
        End Get
        Set
            ' Object.Equals on the nullable values treats Nothing and Nothing as equal but Nothing
            ' and 0 as different, so setting 5 over 5 raises no events while setting 0 over
            ' Nothing does.
            If (Object.Equals(Me._C1序號, value) = False) Then
                ' Once the parent order is loaded or assigned, the raw key may not diverge from
                ' it; callers must set v大圖工單 instead, or this exception is thrown.
                If Me._v大圖工單.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._C1序號 = value
                Me.SendPropertyChanged("C1序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            If (Object.Equals(Me._順序, value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程", DbType:="NVarChar(40)")> _
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set
            If (String.Equals(Me._製程, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程 = value
                Me.SendPropertyChanged("製程")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_人員", DbType:="Int")> _
    Public Property 人員() As Nullable(Of Integer)
        Get
            Return Me._人員
        End Get
        Set
            If (Object.Equals(Me._人員, value) = False) Then
                ' Same lock as C1序號: once v人事資料 holds a loaded or assigned record, writing 人員
                ' directly throws.
                If Me._v人事資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._人員 = value
                Me.SendPropertyChanged("人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only minute precision, so seconds on the assigned value do not survive a
    ''' round trip to the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時間", DbType:="SmallDateTime")> _
    Public Property 時間() As Nullable(Of Date)
        Get
            Return Me._時間
        End Get
        Set
            If (Object.Equals(Me._時間, value) = False) Then
                Me.SendPropertyChanging()
                Me._時間 = value
                Me.SendPropertyChanged("時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3B序", DbType:="Int")> _
    Public Property O3B序() As Nullable(Of Integer)
        Get
            Return Me._O3B序
        End Get
        Set
            If (Object.Equals(Me._O3B序, value) = False) Then
                Me.SendPropertyChanging()
                Me._O3B序 = value
                Me.SendPropertyChanged("O3B序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links this row to the order whose 序號 equals C1序號, with the foreign key declared to cascade
    ''' deletes from the order.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="C1大圖工單_C2大圖製程", Storage:="_v大圖工單", ThisKey:="C1序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE")> _
    Public Property v大圖工單() As C1大圖工單
        Get
            Return Me._v大圖工單.Entity
        End Get
        Set
            Dim previousValue As C1大圖工單 = Me._v大圖工單.Entity
            Dim currentValue As C1大圖工單 = value
            ' The OrElse branch also runs when nothing has been loaded yet, so assigning Nothing
            ' to an unloaded reference still clears _C1序號 and raises the events.
            If ((Object.Equals(previousValue, currentValue) = False) _
                        OrElse (Me._v大圖工單.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old reference is cleared before this row is removed from the old order's
                ' db大圖製程 collection, so during that removal the row no longer points at the old
                ' order.
                If (Not (previousValue) Is Nothing) Then
                    Me._v大圖工單.Entity = Nothing
                    previousValue.db大圖製程.Remove(Me)
                End If
                ' Example: moving a step from the order with 序號 5 to the one with 序號 8 removes it
                ' from the first collection, adds it to the second and sets _C1序號 to 8, written to
                ' the field directly to bypass the throwing C1序號 setter.
                Me._v大圖工單.Entity = currentValue
                If (Not (currentValue) Is Nothing) Then
                    currentValue.db大圖製程.Add(Me)
                    Me._C1序號 = currentValue.序號
                Else
                    Me._C1序號 = Nothing
                End If
                Me.SendPropertyChanged("v大圖工單")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_C2大圖製程", Storage:="_v人事資料", ThisKey:="人員", OtherKey:="序", IsForeignKey:=True)> _
    Public Property v人事資料() As X01人事資料
        Get
            Return Me._v人事資料.Entity
        End Get
        Set
            Dim previousValue As X01人事資料 = Me._v人事資料.Entity
            ' Unlike v大圖工單, this setter only replaces the referenced record and raises the events;
            ' it writes no _人員 value and touches no collection, and afterwards the 人員 setter
            ' throws because the wrapper now has an assigned value.
            If (Object.Equals(previousValue, value) = False) Then
                Me.SendPropertyChanging()
                Me._v人事資料.Entity = value
                Me.SendPropertyChanged("v人事資料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before any field is written; the null check skips raising when no handler is
    ''' subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raised after the write and, unlike the changing event, carries the property name, so bound
    ''' views can refresh just that value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

End Namespace
