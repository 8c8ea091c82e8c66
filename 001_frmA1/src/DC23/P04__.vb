' Maps one row of PWork.P04班別 for LINQ to SQL: a database-generated key, a short required text and
' two SmallDateTime values. Each setter ignores an unchanged value. Otherwise it raises
' PropertyChanging, stores the value and raises PropertyChanged with the property's name, the
' order a DataContext relies on to keep the old value for its update.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC23
<Table(Name:="PWork.P04班別")> _
Public Class P04班別
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer

    Private _班別 As String

    Private _上班時間 As Date

    Private _下班時間 As Date
    ''' <summary>
    ''' After an insert, AutoSync.OnInsert reads the IDENTITY value the database generated back into
    ''' this property.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column allows at most four characters and no null, but the setter enforces neither.
    ''' </summary>
    <Column(Storage:="_班別", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
    Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._班別, value) = false) Then
                Me.SendPropertyChanging
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores only whole minutes in a range far narrower than Date's. Seconds are
    ''' rounded on save, and an unset Date, whose default lies before that range, cannot be saved.
    ''' </summary>
    <Column(Storage:="_上班時間", DbType:="SmallDateTime NOT NULL")> _
    Public Property 上班時間() As Date
        Get
            Return Me._上班時間
        End Get
        Set(ByVal value As Date)
            If ((Me._上班時間 = value) _
                      = False) Then
                Me.SendPropertyChanging
                Me._上班時間 = value
                Me.SendPropertyChanged("上班時間")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each time is compared only with its own old value; nothing checks that 下班時間 falls after
    ''' 上班時間.
    ''' </summary>
    <Column(Storage:="_下班時間", DbType:="SmallDateTime NOT NULL")> _
    Public Property 下班時間() As Date
        Get
            Return Me._下班時間
        End Get
        Set(ByVal value As Date)
            If ((Me._下班時間 = value) _
                      = False) Then
                Me.SendPropertyChanging
                Me._下班時間 = value
                Me.SendPropertyChanged("下班時間")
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

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
