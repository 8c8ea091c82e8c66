' Maps one row of the dbo.X25東莞其他 table for LINQ to SQL and links it to its X21廠商資料 row through
' the shared 廠商代號 key. Each column property setter compares the new value with the stored one. On
' a real change it calls the partial Changing hook, raises PropertyChanging, stores the value,
' raises PropertyChanged and calls the Changed hook. The vX21廠商資料 property keeps both ends of the
' link in step, and it writes 廠商代號 straight into the backing field.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace DC13
<Table(Name:="dbo.X25東莞其他")> _
Public Class X25東莞其他
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise, so
    ''' listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _廠商代號 As String

    Private _結帳政策 As Byte

    Private _對帳日 As String

    Private _付款日 As String

    Private _簽核人員 As Integer

    Private _簽核日期 As System.Nullable(Of Date)

    Private _圖檔 As Boolean

    ''' <summary>
    ''' Holds the linked X21廠商資料 row; its HasLoadedOrAssignedValue flag decides whether 廠商代號 may
    ''' still be set directly.
    ''' </summary>
    Private _vX21廠商資料 As EntityRef(Of X21廠商資料)

#Region "可延伸性方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub On廠商代號Changing(ByVal value As String)
    End Sub
    Partial Private Sub On廠商代號Changed()
    End Sub
    Partial Private Sub On結帳政策Changing(ByVal value As Byte)
    End Sub
    Partial Private Sub On結帳政策Changed()
    End Sub
    Partial Private Sub On對帳日Changing(ByVal value As String)
    End Sub
    Partial Private Sub On對帳日Changed()
    End Sub
    Partial Private Sub On付款日Changing(ByVal value As String)
    End Sub
    Partial Private Sub On付款日Changed()
    End Sub
    Partial Private Sub On簽核人員Changing(ByVal value As Integer)
    End Sub
    Partial Private Sub On簽核人員Changed()
    End Sub
    Partial Private Sub On簽核日期Changing(ByVal value As System.Nullable(Of Date))
    End Sub
    Partial Private Sub On簽核日期Changed()
    End Sub
    Partial Private Sub On圖檔Changing(ByVal value As Boolean)
    End Sub
    Partial Private Sub On圖檔Changed()
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        ' Resets the reference to its empty default before OnCreated runs, so the hook sees a link
        ' that is neither loaded nor assigned.
        Me._vX21廠商資料 = CType(Nothing, EntityRef(Of X21廠商資料))
        OnCreated()
    End Sub

    ''' <summary>
    ''' Primary key, and also the key matched against X21廠商資料.廠商代號 by the association below.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                ' Once the linked row is loaded or assigned, the link owns the key, so changing it
                ' here throws; change it by assigning vX21廠商資料 instead.
                If Me._vX21廠商資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.On廠商代號Changing(value)
                ' PropertyChanging is raised before the field is overwritten, so a change tracker
                ' listening to it can still read the old value.
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
                Me.On廠商代號Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_結帳政策", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳政策() As Byte
        Get
            Return Me._結帳政策
        End Get
        Set(ByVal value As Byte)
            ' Assigning the same byte, e.g. 3 over 3, skips the hooks and both events.
            If ((Me._結帳政策 = value) _
                        = False) Then
                Me.On結帳政策Changing(value)
                Me.SendPropertyChanging()
                Me._結帳政策 = value
                Me.SendPropertyChanged("結帳政策")
                Me.On結帳政策Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_對帳日", DbType:="NVarChar(20)")> _
    Public Property 對帳日() As String
        Get
            Return Me._對帳日
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side: Nothing over Nothing counts
            ' as no change, while "" over Nothing counts as a change.
            If (String.Equals(Me._對帳日, value) = False) Then
                Me.On對帳日Changing(value)
                Me.SendPropertyChanging()
                Me._對帳日 = value
                Me.SendPropertyChanged("對帳日")
                Me.On對帳日Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_付款日", DbType:="NVarChar(20)")> _
    Public Property 付款日() As String
        Get
            Return Me._付款日
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款日, value) = False) Then
                Me.On付款日Changing(value)
                Me.SendPropertyChanging()
                Me._付款日 = value
                Me.SendPropertyChanged("付款日")
                Me.On付款日Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) _
                        = False) Then
                Me.On簽核人員Changing(value)
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
                Me.On簽核人員Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and an empty value against a date
            ' as different, so clearing an already empty date raises nothing.
            If (Me._簽核日期.Equals(value) = False) Then
                Me.On簽核日期Changing(value)
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
                Me.On簽核日期Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_圖檔", DbType:="Bit NOT NULL")> _
    Public Property 圖檔() As Boolean
        Get
            Return Me._圖檔
        End Get
        Set(ByVal value As Boolean)
            If ((Me._圖檔 = value) _
                        = False) Then
                Me.On圖檔Changing(value)
                Me.SendPropertyChanging()
                Me._圖檔 = value
                Me.SendPropertyChanged("圖檔")
                Me.On圖檔Changed()
            End If
        End Set
    End Property

    <Association(Name:="X21廠商資料_X25東莞其他", Storage:="_vX21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True)> _
    Public Property vX21廠商資料() As X21廠商資料
        Get
            Return Me._vX21廠商資料.Entity
        End Get
        Set(ByVal value As X21廠商資料)
            Dim previousValue As X21廠商資料 = Me._vX21廠商資料.Entity
            ' Also runs when the same row is assigned while the reference is still unset, so that
            ' the first assignment marks it as assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._vX21廠商資料.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old row's back reference is cleared first, so it no longer points at this
                ' row before the new link is made.
                If (Not (previousValue) Is Nothing) Then
                    Me._vX21廠商資料.Entity = Nothing
                    previousValue.dbX25東莞其他 = Nothing
                End If
                Me._vX21廠商資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbX25東莞其他 = Me
                    ' Copies the key directly, bypassing the 廠商代號 setter: no exception is thrown,
                    ' and only a vX21廠商資料 change is announced.
                    Me._廠商代號 = value.廠商代號
                Else
                    ' Assigning Nothing also clears the key field to Nothing.
                    Me._廠商代號 = Nothing
                End If
                Me.SendPropertyChanged("vX21廠商資料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden backing field of the event, and it is Nothing while
        ' no handler is attached, so nothing is raised then.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing event, each raise builds new arguments that carry the name of
            ' the changed property.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
