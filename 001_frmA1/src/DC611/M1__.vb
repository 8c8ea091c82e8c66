' Maps rows of the East.M1圖檔 table for LINQ to SQL: a caller-assigned integer key, one binary
' image column and three optional text columns of up to 500 characters. Setters compare the new
' value with the stored one and, only on a difference, raise PropertyChanging with shared
' empty-name arguments, write the field, and raise PropertyChanged with the property name, which
' lets a DataContext track edits.
Namespace DC611
<System.Data.Linq.Mapping.Table(Name:="East.M1圖檔")> _
Public Class M1圖檔
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _M1序號 As Integer

    Private _本圖 As System.Data.Linq.Binary

    Private _下載網址1 As String

    Private _下載網址2 As String

    Private _重傳備註 As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Unlike the identity keys of D11圖檔, this key is not generated by the database and has no
    ''' AutoSync, so the caller must set a unique value before inserting; a new object holds 0, and
    ''' two unsaved objects left at 0 collide on the same key.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The image is excluded from optimistic-concurrency checks by UpdateCheck.Never, and
    ''' Object.Equals on Binary compares contents, so reassigning identical bytes raises no events.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_本圖", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖() As System.Data.Linq.Binary
        Get
            Return Me._本圖
        End Get
        Set
            If (Object.Equals(Me._本圖, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖 = value
                Me.SendPropertyChanged("本圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DbType has no NOT NULL and CanBeNull is not set, so Nothing is stored as NULL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_下載網址1", DbType:="NVarChar(500)")> _
    Public Property 下載網址1() As String
        Get
            Return Me._下載網址1
        End Get
        Set
            If (String.Equals(Me._下載網址1, value) = false) Then
                Me.SendPropertyChanging
                Me._下載網址1 = value
                Me.SendPropertyChanged("下載網址1")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_下載網址2", DbType:="NVarChar(500)")> _
    Public Property 下載網址2() As String
        Get
            Return Me._下載網址2
        End Get
        Set
            If (String.Equals(Me._下載網址2, value) = false) Then
                Me.SendPropertyChanging
                Me._下載網址2 = value
                Me.SendPropertyChanged("下載網址2")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_重傳備註", DbType:="NVarChar(500)")> _
    Public Property 重傳備註() As String
        Get
            Return Me._重傳備註
        End Get
        Set
            ' As with the other string setters, Nothing and an empty string count as different
            ' values, so switching between them is recorded as a change.
            If (String.Equals(Me._重傳備註, value) = false) Then
                Me.SendPropertyChanging
                Me._重傳備註 = value
                Me.SendPropertyChanged("重傳備註")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    '''<summary>
    ''' A property changing event is about to be raised.
    '''</summary>
    Protected Overridable Sub SendPropertyChanging()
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
