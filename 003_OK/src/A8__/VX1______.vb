' Maps a row of Account.VX1客戶沖銷餘額, keyed by customer code plus checkout method and holding the
' current balance, and links it to its X11客戶資料 customer. Every setter raises PropertyChanging
' before a write and PropertyChanged after it, so a DataContext can track the edit. The v客戶資料
' setter keeps both sides in step: it moves this row between customers' db沖銷餘額 collections and
' copies the customer's code into the key. Once that link is loaded or assigned, the code can no
' longer be set directly.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VX1客戶沖銷餘額")> _
Public Class VX1客戶沖銷餘額
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object is reused for every changing notice, so an edit allocates nothing for
    ''' it.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _客戶代號 As String

    Private _目前餘額 As System.Nullable(Of Decimal)

    Private _結帳方式 As Byte

    Private _v客戶資料 As EntityRef(Of X11客戶資料)
#Region "無變更"
    Public Sub New()
        MyBase.New()
        ' A default EntityRef holds no entity and reports HasLoadedOrAssignedValue as False until
        ' a load or an assignment.
        Me._v客戶資料 = CType(Nothing, EntityRef(Of X11客戶資料))
    End Sub

    ''' <summary>
    ''' Half of a composite primary key, together with 結帳方式.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)", IsPrimaryKey:=true)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                ' Once the customer link is loaded or assigned, the key must follow that entity;
                ' changing it here would split the two, so the setter throws instead.
                If Me._v客戶資料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目前餘額", DbType:="Money")> _
    Public Property 目前餘額() As System.Nullable(Of Decimal)
        Get
            Return Me._目前餘額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._目前餘額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._目前餘額 = value
                Me.SendPropertyChanged("目前餘額")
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

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VX1客戶沖銷餘額", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)> _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set(ByVal value As X11客戶資料)
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            ' Proceeds on a different customer or on a link never loaded, so even assigning
            ' Nothing to an untouched link marks it as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The entity is cleared before Remove, so if the removal calls back into this
                ' setter with Nothing, the equality check finds nothing to do.
                If (Not (previousValue) Is Nothing) Then
                    Me._v客戶資料.Entity = Nothing
                    previousValue.db沖銷餘額.Remove(Me)
                End If
                Me._v客戶資料.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db沖銷餘額.Add(Me)
                    ' Copies the new customer's code straight into the key field, bypassing the
                    ' key setter and its foreign-key check.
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
