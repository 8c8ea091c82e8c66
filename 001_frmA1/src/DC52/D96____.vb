' Maps rows of the Gra.D96電腦檔名 table to objects for LINQ to SQL: a database-generated key 序, a
' Date 日期 and two nullable strings, 電腦 and 檔名. Each setter skips equal values. Otherwise it
' brackets the field write with PropertyChanging and PropertyChanged, so a DataContext can track
' the edit and bindings can refresh.
Imports System.Data.Linq.Mapping

Namespace DC52
<Global.System.Data.Linq.Mapping.Table(Name:="Gra.D96電腦檔名")>  _
Public Class D96電腦檔名
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _日期 As Date

    Private _電腦 As String

    Private _檔名 As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Not sent on insert; after SubmitChanges, AutoSync.OnInsert copies the server's identity
    ''' value here, so a new object reads 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL date keeps only the day, so any time of day set here is not stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_日期", DbType:="Date NOT NULL")> _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(value As Date)
            If ((Me._日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(50). Longer text is not checked here and fails on submit. The comparison
    ''' is ordinal and case-sensitive, so changing only letter case raises both events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_電腦", DbType:="NVarChar(50)")> _
    Public Property 電腦() As String
        Get
            Return Me._電腦
        End Get
        Set(value As String)
            If (String.Equals(Me._電腦, value) = false) Then
                Me.SendPropertyChanging
                Me._電腦 = value
                Me.SendPropertyChanged("電腦")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same rules as 電腦, with a limit of 200 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_檔名", DbType:="NVarChar(200)")> _
    Public Property 檔名() As String
        Get
            Return Me._檔名
        End Get
        Set(value As String)
            If (String.Equals(Me._檔名, value) = false) Then
                Me.SendPropertyChanging
                Me._檔名 = value
                Me.SendPropertyChanged("檔名")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called before each write with the shared args, so a tracking DataContext can keep the
    ''' original values before they are replaced.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, D96電腦檔名.emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

End Namespace
