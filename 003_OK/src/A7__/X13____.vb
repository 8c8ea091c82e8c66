' Maps rows of dbo.X13客戶帳務 for LINQ to SQL, keyed by the three columns 客戶代號, 月份 and 結帳方式, with a
' link to X11客戶資料 through 客戶代號. Each setter writes only on a real change, raising PropertyChanging
' before the write and PropertyChanged after it. The link setter keeps X11's db客戶帳務 collection and
' this row's 客戶代號 in step, and once the link is loaded or assigned, 客戶代號 can change only through
' it.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace A7帳款
<Table(Name:="dbo.X13客戶帳務")> _
Public Class X13客戶帳務
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared, empty-named argument serves every pre-change notification, so none is allocated
    ''' per call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Private _客戶代號 As String

    Private _月份 As String

    Private _備註 As String

    Private _關帳 As Boolean

    Private _沖銷 As Boolean

    Private _結帳方式 As Byte

    ''' <summary>
    ''' No constructor initialises this field. Because EntityRef is a structure, its default value
    ''' already reads as empty and unassigned.
    ''' </summary>
    Private _v客戶資料 As EntityRef(Of X11客戶資料)

    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                ' Changing the key while the link holds an entity would leave the two disagreeing,
                ' so the change must go through v客戶資料 instead.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed-length, so a shorter value is stored space-padded and reads back with
    ''' trailing spaces, which String.Equals treats as different from the value first assigned.
    ''' </summary>
    <Column(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set(ByVal value As String)
            ' Unlike 客戶代號, this key column has no link to guard, so it changes freely.
            If (String.Equals(Me._月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
    Public Property 關帳() As Boolean
        Get
            Return Me._關帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._關帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._關帳 = value
                Me.SendPropertyChanged("關帳")
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
    Public Property 沖銷() As Boolean
        Get
            Return Me._沖銷
        End Get
        Set(ByVal value As Boolean)
            If ((Me._沖銷 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._沖銷 = value
                Me.SendPropertyChanged("沖銷")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Part of the key with 客戶代號 and 月份, so one customer and month can have one row per TinyInt
    ''' value from 0 to 255.
    ''' </summary>
    <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=True)> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._結帳方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Because of DeleteOnNull, setting this link to Nothing makes LINQ to SQL delete the row at
    ''' SubmitChanges. DeleteRule affects only a schema created from this mapping.
    ''' </summary>
    <Association(Name:="X11客戶資料_X13客戶帳務", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set(ByVal value As X11客戶資料)
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' Also runs for an equal value while the link is unassigned, so assigning Nothing to
            ' an untouched link still clears 客戶代號.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The link is cleared before the removal, so a callback that sets this
                    ' property to Nothing finds it already Nothing and does not recurse.
                    Me._v客戶資料.Entity = Nothing
                    previousValue.db客戶帳務.Remove(Me)
                End If
                Me._v客戶資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db客戶帳務.Add(Me)
                    ' Written to the backing field to skip the guard in 客戶代號, which would now
                    ' throw.
                    Me._客戶代號 = value.客戶代號
                Else
                    Me._客戶代號 = Nothing
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
