' Maps one row of POrder.OW訂單製作 for LINQ to SQL, keyed by the pair O2序號 and 工單編號. Each scalar
' setter compares the new value with the stored one and, only on a change, raises
' PropertyChanging, stores the value and raises PropertyChanged, which is how a DataContext learns
' the row needs updating. Three EntityRef fields hold parent rows: v訂單明細 and v訂單明細V both join on
' O2序號, and v工單編號 joins on 工單編號. Assigning a parent moves this object between the parents' db訂單製作
' collections and copies the parent's key into the backing field, while the key properties refuse
' changes once the matching parent is loaded or assigned.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
<Table(Name:="POrder.OW訂單製作")> _
Public Class OW訂單製作
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private _O2序號 As Integer
    Private _工單編號 As String
    Private _模數 As Decimal
    Private _製作數量 As Integer
    Private _損耗數量 As Integer
    Private _入庫序號 As Nullable(Of Integer)
    Private _出庫存 As Integer
    Private _組 As Integer
    ''' <summary>
    ''' Parent row reached through O2序號; while it is loaded or assigned, the O2序號 setter throws
    ''' instead of changing the key.
    ''' </summary>
    Private _v訂單明細 As EntityRef(Of O2訂單明細)
    ''' <summary>
    ''' Second reference that also uses O2序號 as its key; its setter writes _O2序號 directly.
    ''' </summary>
    Private _v訂單明細V As EntityRef(Of VO訂單明細)
    Private _v工單編號 As EntityRef(Of B0C工單編號)
    ''' <summary>
    ''' Resets all three references to the empty EntityRef value, so HasLoadedOrAssignedValue starts
    ''' False and the key setters can be used before any parent is attached.
    ''' </summary>
    Public Sub New()
        Me._v訂單明細 = CType(Nothing, EntityRef(Of O2訂單明細))
        Me._v訂單明細V = CType(Nothing, EntityRef(Of VO訂單明細))
        Me._v工單編號 = CType(Nothing, EntityRef(Of B0C工單編號))
    End Sub
    ''' <summary>
    ''' One half of the composite primary key. The equality test comes first, so assigning the same
    ''' number again never throws, even with a parent attached.
    ''' </summary>
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2序號 = value) _
                        = False) Then
                ' Changing the key under a loaded parent would leave key and reference
                ' disagreeing, so the exception is thrown; change the key by assigning v訂單明細
                ' instead.
                If Me._v訂單明細.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", IsPrimaryKey:=True, CanBeNull:=false)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            ' String.Equals tolerates Nothing on either side and compares ordinally, so "A1" to
            ' "a1" counts as a change while Nothing to Nothing does not.
            If (String.Equals(Me._工單編號, value) = false) Then
                If Me._v工單編號.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    <Column(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality is by value, so replacing 1.5 with 1.5000 raises no events even
            ' though the scale differs.
            If ((Me._模數 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property
    <Column(Storage:="_製作數量", DbType:="Int NOT NULL")> _
    Public Property 製作數量() As Integer
        Get
            Return Me._製作數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._製作數量 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._製作數量 = value
                Me.SendPropertyChanged("製作數量")
            End If
        End Set
    End Property
    <Column(Storage:="_損耗數量", DbType:="Int NOT NULL")> _
    Public Property 損耗數量() As Integer
        Get
            Return Me._損耗數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._損耗數量 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._損耗數量 = value
                Me.SendPropertyChanged("損耗數量")
            End If
        End Set
    End Property
    <Column(Storage:="_入庫序號", DbType:="Int")> _
    Public Property 入庫序號() As Nullable(Of Integer)
        Get
            Return Me._入庫序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing versus 3 as
            ' different, so both clearing and setting the value notify.
            If (Me._入庫序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._入庫序號 = value
                Me.SendPropertyChanged("入庫序號")
            End If
        End Set
    End Property
    <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As Integer)
            If ((Me._出庫存 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    <Column(Storage:="_組", DbType:="Int NOT NULL")> _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set(ByVal value As Integer)
            If ((Me._組 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._組 = value
                Me.SendPropertyChanged("組")
            End If
        End Set
    End Property
    <Association(Name:="O2訂單明細_OW訂單製作", Storage:="_v訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=true)> _
    Public Property v訂單明細() As O2訂單明細
        Get
            Return Me._v訂單明細.Entity
        End Get
        Set(ByVal value As O2訂單明細)
            Dim previousValue As O2訂單明細 = Me._v訂單明細.Entity
            ' Runs on a real change, or when the reference was never loaded or assigned, so a
            ' first assignment, even of Nothing, still marks it assigned and rewrites the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v訂單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing the stored entity before Remove means that a call back into this
                    ' setter from the parent's collection sees no previous value and does nothing
                    ' more.
                    Me._v訂單明細.Entity = Nothing
                    previousValue.db訂單製作.Remove(Me)
                End If
                Me._v訂單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db訂單製作.Add(Me)
                    ' Writes the backing field instead of the O2序號 property, whose guard would
                    ' throw now that the reference holds a value.
                    Me._O2序號 = value.序號
                Else
                    ' Nothing for an Integer is 0, so detaching the parent leaves O2序號 at 0. With
                    ' DeleteOnNull set, LINQ to SQL deletes this row on submit instead of saving
                    ' the 0.
                    Me._O2序號 = Nothing
                End If
                Me.SendPropertyChanged("v訂單明細")
            End If
        End Set
    End Property
    <Association(Name:="VO訂單明細_OW訂單製作", Storage:="_v訂單明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
    Public Property v訂單明細V() As VO訂單明細
        Get
            Return Me._v訂單明細V.Entity
        End Get
        Set(ByVal value As VO訂單明細)
            Dim previousValue As VO訂單明細 = Me._v訂單明細V.Entity
            ' Same move as v訂單明細, but the key comes from the other row's O2序號 column rather than
            ' its 序號.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v訂單明細V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v訂單明細V.Entity = Nothing
                    previousValue.db訂單製作.Remove(Me)
                End If
                Me._v訂單明細V.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db訂單製作.Add(Me)
                    Me._O2序號 = value.O2序號
                Else
                    Me._O2序號 = Nothing
                End If
                Me.SendPropertyChanged("v訂單明細V")
            End If
        End Set
    End Property
    <Association(Name:="B0C工單編號_OW訂單製作", Storage:="_v工單編號", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=true)> _
    Public Property v工單編號() As B0C工單編號
        Get
            Return Me._v工單編號.Entity
        End Get
        Set(ByVal value As B0C工單編號)
            Dim previousValue As B0C工單編號 = Me._v工單編號.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v工單編號.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單編號.Entity = Nothing
                    previousValue.db訂單製作.Remove(Me)
                End If
                Me._v工單編號.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db訂單製作.Add(Me)
                    ' Copies the parent's 工單編號 straight into the field, bypassing the guard in the
                    ' 工單編號 setter; detaching leaves the key Nothing.
                    Me._工單編號 = value.工單編號
                Else
                    Me._工單編號 = Nothing
                End If
                Me.SendPropertyChanged("v工單編號")
            End If
        End Set
    End Property
#Region "INotifyPropertyChanging, INotifyPropertyChanged"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every PropertyChanging raise, so no allocation
    ''' is made per change; listeners cannot tell which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Called before each field write so the change tracker can record the original values first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()

        If (Me.PropertyChangingEvent IsNot Nothing) Then

            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)

        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)

        If (Me.PropertyChangedEvent IsNot Nothing) Then

            ' A new args object per call carries the property name, unlike the shared changing
            ' args.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))

        End If

    End Sub

#End Region

End Class
End Namespace
