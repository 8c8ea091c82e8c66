' Maps rows of the East.X11圖檔 table for LINQ to SQL with the same shape as D11圖檔, minus the order
' number and with two image columns instead of ten. Each setter raises PropertyChanging before and
' PropertyChanged after writing its field, and does neither when the new value equals the old, so
' only real edits reach a change-tracking DataContext.
Namespace DC611
<System.Data.Linq.Mapping.Table(Name:="East.X11圖檔")> _
Public Class X11圖檔
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _客戶代號 As String

    Private _本圖1 As System.Data.Linq.Binary

    Private _本圖2 As System.Data.Linq.Binary

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The key is an identity column: it is omitted from INSERT and AutoSync.OnInsert copies the
    ''' generated value back after SubmitChanges, so code that needs the key of a new row must read
    ''' it after submitting.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_序", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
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

    ''' <summary>
    ''' The customer code is VarChar(8) and declared non-nullable, but the setter accepts any string
    ''' including Nothing; those constraints are left to the mapping and the database.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Binary image columns skip the UPDATE concurrency check, so a concurrent change limited to an
    ''' image is not reported as a conflict.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_本圖1", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖1() As System.Data.Linq.Binary
        Get
            Return Me._本圖1
        End Get
        Set
            If (Object.Equals(Me._本圖1, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖1 = value
                Me.SendPropertyChanged("本圖1")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖2", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖2() As System.Data.Linq.Binary
        Get
            Return Me._本圖2
        End Get
        Set
            If (Object.Equals(Me._本圖2, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖2 = value
                Me.SendPropertyChanged("本圖2")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    '''<summary>
    ''' A property changing event is about to be raised.
    '''</summary>
    Protected Overridable Sub SendPropertyChanging()
        ' The shared arguments carry an empty name, so handlers cannot tell which of the four
        ' properties is about to change.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    '''<summary>
    ''' A property value has been changed.
    '''</summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
