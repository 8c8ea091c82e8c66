' Maps rows of the East.X42圖檔 table for LINQ to SQL, with the same columns and rules as M1圖檔: a
' caller-assigned key, one image and three nullable 500-character text fields. Changes flow
' through each setter's compare, notify-before, write, notify-after sequence into the two
' protected Send helpers, which subclasses may override to add behavior around every notification.
Namespace DC611
<System.Data.Linq.Mapping.Table(Name:="East.X42圖檔")> _
Public Class X42圖檔
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _X42序號 As Integer

    Private _本圖 As System.Data.Linq.Binary

    Private _下載網址1 As String

    Private _下載網址2 As String

    Private _重傳備註 As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' This primary key is not database generated, so it must be set to a unique value before the
    ''' object is inserted; nothing in this class assigns it.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set
            If ((Me._X42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Object.Equals treats two Nothing values as equal and otherwise compares Binary contents;
    ''' UpdateCheck.Never keeps the image out of concurrency WHERE clauses.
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

    <System.Data.Linq.Mapping.Column(Storage:="_下載網址1", DbType:="NVarChar(500)")> _
    Public Property 下載網址1() As String
        Get
            Return Me._下載網址1
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, so a URL differing only in letter case
            ' counts as a change and raises both events.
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

    ''' <summary>
    ''' The remark column, like the two URL columns, is nullable NVarChar(500); the setter neither
    ''' checks nor trims longer text.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_重傳備註", DbType:="NVarChar(500)")> _
    Public Property 重傳備註() As String
        Get
            Return Me._重傳備註
        End Get
        Set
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
        ' PropertyChangedEvent is Nothing while no handler is attached, in which case no argument
        ' object is built at all.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
