' Maps a row of Account.VX2客戶未收款, the unpaid amount per customer code and checkout method, and
' ties it to the owning X11客戶資料. Setters notify before and after each write so the change can be
' tracked. Assigning v客戶資料 removes the row from the old customer's db未收款, adds it to the new one
' and rewrites the customer code. A direct code change is refused once that link has a value.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VX2客戶未收款")> _
Public Class VX2客戶未收款
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _客戶代號 As String

    Private _結帳方式 As Byte

    Private _未收款 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' EntityRef to the customer; its HasLoadedOrAssignedValue flag decides whether the code may
    ''' still be edited directly.
    ''' </summary>
    Private _v客戶資料 As EntityRef(Of X11客戶資料)
#Region "無變更"
    Public Sub New()
        MyBase.New()
        Me._v客戶資料 = CType(Nothing, EntityRef(Of X11客戶資料))
    End Sub

    ''' <summary>
    ''' With IsPrimaryKey, the code and 結帳方式 together identify a row, and CanBeNull false marks the
    ''' code as required.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                ' Throws ForeignKeyReferenceAlreadyHasValueException rather than let the key drift
                ' from the linked customer; change the customer through v客戶資料 instead.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                ' PropertyChanging fires before the write, so a listener can still read the old
                ' value.
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._結帳方式 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收款", DbType:="Money")> _
    Public Property 未收款() As System.Nullable(Of Decimal)
        Get
            Return Me._未收款
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nothing equals Nothing here, so clearing an amount that is already NULL raises no
            ' events.
            If (Me._未收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未收款 = value
                Me.SendPropertyChanged("未收款")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VX2客戶未收款", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)> _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set(ByVal value As X11客戶資料)
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' Continues when the customer differs, or when the link was never loaded even if the
            ' values match, so the first assignment is always recorded.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v客戶資料.Entity = Nothing
                    previousValue.db未收款.Remove(Me)
                End If
                Me._v客戶資料.Entity = value
                ' With a customer, the row joins that customer's db未收款 and takes its code; with
                ' Nothing, the code is cleared too.
                If (Not (value) Is Nothing) Then
                    value.db未收款.Add(Me)
                    Me._客戶代號 = value.客戶代號
                Else
                    Me._客戶代號 = Nothing
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "自動產生"
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate VB generates behind the event; Nothing means no
        ' handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
#End Region
End Class

End Namespace
