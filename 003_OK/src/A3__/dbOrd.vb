' Two LINQ to SQL entity classes map rows of dbo.VC1配件施工 and dbo.VC2大圖製程, and each row links to a
' parent VC1大圖工單 through its C1序號 column. Every column setter first compares the old and new
' values. Only on a real change does it raise PropertyChanging, write the field and raise
' PropertyChanged, so a DataContext tracking these objects sees each edit. The v大圖工單V association
' setters keep both sides in step: they detach the child from the old parent's collection, attach
' it to the new one and copy the parent's 序號 into C1序號. After that reference is loaded or
' assigned, C1序號 can no longer be set directly. 寬高 builds display text from the stored size
' string.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
#Region "大圖工單"

''' <summary>
''' Entity for one row of dbo.VC1配件施工, keyed by O2序號. C1序號 is a non-null foreign key to the parent
''' 大圖工單 row, and the other columns are plain values with change notification.
''' </summary>
<Table(Name:="dbo.VC1配件施工")> _
Public Class VC1配件施工
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _O2序號 As Integer

    Private _C1序號 As Integer

    Private _O1序號 As Nullable(Of Integer)

    Private _CM1序號 As Nullable(Of Integer)

    Private _DPW序號 As Nullable(Of Integer)

    Private _品名 As String

    Private _摘要 As String

    Private _單價 As Decimal

    Private _數量 As Integer

    Private _單位 As String

    Private _C尺寸 As String

    Private _C才數 As Nullable(Of Integer)

    Private _金額 As Decimal

    Private _計價數量 As Integer

    ''' <summary>
    ''' Holds the parent row. Its HasLoadedOrAssignedValue flag decides whether C1序號 may still be
    ''' written directly.
    ''' </summary>
    Private _v大圖工單V As EntityRef(Of VC1大圖工單)

    Public Sub New()
        ' Starts the reference with no loaded or assigned value, so C1序號 can be set freely until a
        ' parent is loaded or assigned.
        Me._v大圖工單V = CType(Nothing, EntityRef(Of VC1大圖工單))
    End Sub

    ''' <summary>
    ''' Primary key column. As in every setter below, assigning the value already held raises no
    ''' events at all.
    ''' </summary>
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2序號 = value) _
                = false) Then
                ' Changing is raised before the field is written so that listeners see the entity
                ' while it still holds its old values.
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    <Column(Storage:="_C1序號", DbType:="Int NOT NULL")> _
    Public Property C1序號() As Integer
        Get
            Return Me._C1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._C1序號 = value) _
                = false) Then
                ' Once the parent object is loaded or assigned, changing the key alone would leave
                ' key and object disagreeing, so this throws. Move the row to another parent
                ' through v大圖工單V instead.
                If Me._v大圖工單V.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._C1序號 = value
                Me.SendPropertyChanged("C1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_O1序號", DbType:="Int")> _
    Public Property O1序號() As Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable values are compared with Equals, so Nothing against Nothing counts as equal
            ' and Nothing against 0 counts as a change.
            If (Me._O1序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_CM1序號", DbType:="Int")> _
    Public Property CM1序號() As Nullable(Of Integer)
        Get
            Return Me._CM1序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._CM1序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CM1序號 = value
                Me.SendPropertyChanged("CM1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_DPW序號", DbType:="Int")> _
    Public Property DPW序號() As Nullable(Of Integer)
        Get
            Return Me._DPW序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._DPW序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DPW序號 = value
                Me.SendPropertyChanged("DPW序號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名", DbType:="NVarChar(100)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so a
            ' change in letter case still counts as a change.
            If (String.Equals(Me._品名, value) = false) Then
                Me.SendPropertyChanging
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property

    <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney has a much narrower range than Decimal, so a value that fits here can still be
    ''' rejected when the row is saved.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._數量 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    <Column(Storage:="_C尺寸", DbType:="NVarChar(18)")> _
    Public Property C尺寸() As String
        Get
            Return Me._C尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._C尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._C尺寸 = value
                Me.SendPropertyChanged("C尺寸")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count column. Unlike 計價數量 it may be stored as NULL.
    ''' </summary>
    <Column(Storage:="_C才數", DbType:="Int")> _
    Public Property C才數() As Nullable(Of Integer)
        Get
            Return Me._C才數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._C才數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._C才數 = value
                Me.SendPropertyChanged("C才數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as its own column. Nothing in this class computes it from 單價 and 數量, so callers keep
    ''' it consistent.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Column(Storage:="_計價數量", DbType:="Int NOT NULL")> _
    Public Property 計價數量() As Integer
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價數量 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._計價數量 = value
                Me.SendPropertyChanged("計價數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign-key association to the parent 大圖工單. The setter is the supported way to change C1序號
    ''' once a parent has been loaded or assigned.
    ''' </summary>
    <Association(Name:="VC1大圖工單_VC1配件施工", Storage:="_v大圖工單V", ThisKey:="C1序號", OtherKey:="序號", IsForeignKey:=true)> _
    Public Property v大圖工單V() As VC1大圖工單
        Get
            Return Me._v大圖工單V.Entity
        End Get
        Set(ByVal value As VC1大圖工單)
            Dim previousValue As VC1大圖工單 = Me._v大圖工單V.Entity
            ' The setter also runs when the reference has no loaded or assigned value yet, so the
            ' first assignment counts even if it equals the current empty value. After that the
            ' reference is marked as assigned.
            If ((Object.Equals(previousValue, value) = false) _
                OrElse (Me._v大圖工單V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing the reference before removing from the old parent's collection
                    ' means a callback from that collection that sets this property back to
                    ' Nothing finds it already Nothing and does nothing.
                    Me._v大圖工單V.Entity = Nothing
                    previousValue.db配件施工.Remove(Me)
                End If
                Me._v大圖工單V.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db配件施工.Add(Me)
                    ' Writes the field directly because the C1序號 setter would now throw, since the
                    ' reference has just been assigned.
                    Me._C1序號 = value.序號
                Else
                    ' The column is NOT NULL, so detaching from a parent stores 0 rather than
                    ' Nothing.
                    Me._C1序號 = 0
                End If
                Me.SendPropertyChanged("v大圖工單V")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every changing event.
    ''' Listeners learn that something is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Tests the event's backing delegate first, so no work is done when nobody has subscribed.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing event, this one carries the property name, with a new args
            ' object on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Read-only, derived text for data binding. It has no column and no change notification of its
    ''' own, so bound views refresh it only when something else triggers a refresh.
    ''' </summary>
    <System.ComponentModel.Bindable(True)> Public ReadOnly Property 寬高() As String
        Get
            ' The size string is parsed on every read into two numbers, Value1 and Value2.
            Dim s As Vic.MathV.VSize = Vic.MathV.VSize.Parse(_C尺寸)
            ' When both numbers are positive, e.g. 3 and 4, the product 12 is above 0 and the
            ' result is "3 X 4".
            If s.Value1 * s.Value2 > 0 Then
                Return String.Format("{0} X {1}", s.Value1, s.Value2)

            ElseIf s.Value1 + s.Value2 > 0 Then
                Return String.Format("{0}", s.Value1 + s.Value2)
            Else
                Return ""
            End If
        End Get
    End Property

End Class

''' <summary>
''' Entity for one row of dbo.VC2大圖製程, keyed by 序. It records a process step with its staff member,
''' name, time and order, linked to a parent 大圖工單 by a nullable C1序號.
''' </summary>
<Table(Name:="dbo.VC2大圖製程")> _
Public Class VC2大圖製程
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _序 As Integer

    ''' <summary>
    ''' Nullable foreign key, so a process row can exist without a parent 大圖工單.
    ''' </summary>
    Private _C1序號 As Nullable(Of Integer)

    Private _製程 As String

    Private _人員 As Nullable(Of Integer)

    Private _姓名 As String

    Private _時間 As Nullable(Of Date)

    Private _順序 As Nullable(Of Integer)

    Private _O3B序 As Nullable(Of Integer)

    ''' <summary>
    ''' Parent reference. As in VC1配件施工, loading or assigning it locks C1序號 against direct writes.
    ''' </summary>
    Private _v大圖工單V As EntityRef(Of VC1大圖工單)

    Public Sub New()
        Me._v大圖工單V = CType(Nothing, EntityRef(Of VC1大圖工單))
    End Sub

    <Column(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_C1序號", DbType:="Int")> _
    Public Property C1序號() As Nullable(Of Integer)
        Get
            Return Me._C1序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._C1序號.Equals(value) = false) Then
                ' Same guard as VC1配件施工.C1序號: after the parent is loaded or assigned, the key
                ' changes only through v大圖工單V.
                If Me._v大圖工單V.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._C1序號 = value
                Me.SendPropertyChanged("C1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_製程", DbType:="NVarChar(40)")> _
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程, value) = false) Then
                Me.SendPropertyChanging
                Me._製程 = value
                Me.SendPropertyChanged("製程")
            End If
        End Set
    End Property

    <Column(Storage:="_人員", DbType:="Int")> _
    Public Property 人員() As Nullable(Of Integer)
        Get
            Return Me._人員
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._人員.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._人員 = value
                Me.SendPropertyChanged("人員")
            End If
        End Set
    End Property

    <Column(Storage:="_姓名", DbType:="NVarChar(12)")> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_時間", DbType:="SmallDateTime")> _
    Public Property 時間() As Nullable(Of Date)
        Get
            Return Me._時間
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable Date comparison through Equals, so setting the same time again, or Nothing
            ' again, raises no events.
            If (Me._時間.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._時間 = value
                Me.SendPropertyChanged("時間")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Column(Storage:="_O3B序", DbType:="Int")> _
    Public Property O3B序() As Nullable(Of Integer)
        Get
            Return Me._O3B序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._O3B序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._O3B序 = value
                Me.SendPropertyChanged("O3B序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association to the same parent table as VC1配件施工, but through the parent's db大圖製程V
    ''' collection.
    ''' </summary>
    <Association(Name:="VC1大圖工單_VC2大圖製程", Storage:="_v大圖工單V", ThisKey:="C1序號", OtherKey:="序號", IsForeignKey:=true)> _
    Public Property v大圖工單V() As VC1大圖工單
        Get
            Return Me._v大圖工單V.Entity
        End Get
        Set(ByVal value As VC1大圖工單)
            Dim previousValue As VC1大圖工單 = Me._v大圖工單V.Entity
            If ((Object.Equals(previousValue, value) = false) _
                OrElse (Me._v大圖工單V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v大圖工單V.Entity = Nothing
                    ' The reference is cleared before removal from the old parent's collection,
                    ' for the same reentry reason as in VC1配件施工.
                    previousValue.db大圖製程V.Remove(Me)
                End If
                Me._v大圖工單V.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db大圖製程V.Add(Me)
                    ' The field is written directly, bypassing the C1序號 setter, which would throw
                    ' now that the reference is assigned.
                    Me._C1序號 = value.序號
                Else
                    ' Because this foreign key is nullable, detaching stores Nothing, whereas
                    ' VC1配件施工 stores 0.
                    Me._C1序號 = Nothing
                End If
                Me.SendPropertyChanged("v大圖工單V")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Shared empty-name args, reused for every changing event raised by this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' The event fires only when a handler is attached, so entities with no listeners do no
        ' extra work.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


#End Region
End Namespace
