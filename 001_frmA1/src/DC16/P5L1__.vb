' Maps rows of PWork.P5L1刀模 to a LINQ to SQL entity using the same notification pattern. Each
' setter raises PropertyChanging, stores the new value, and raises PropertyChanged with the
' property's name, but only when the value actually differs. A tracking DataContext needs the
' changing event before the write so it can capture original values for updates. 序 is the identity
' primary key the database fills on insert, while the other five columns are NOT NULL and must be
' supplied by the caller.
Namespace DC16
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.P5L1刀模")>  _
Public Class P5L1刀模
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Reused for every PropertyChanging raised by any instance, since that notification always
    ''' carries an empty property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer

    Private _廠商代號 As String

    Private _順序 As Integer

    Private _起始才 As Decimal

    Private _單模價 As Integer

    Private _每模加 As Integer

    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' The database generates this identity key, and AutoSync.OnInsert copies it into _序 once
    ''' SubmitChanges has inserted the row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Assigning the value already held raises nothing, so the object is not marked as
            ' changed.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            ' String.Equals tolerates Nothing on either side. The setter does not enforce the
            ' 8-character limit, which is only met when the database accepts the row.
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set
            If ((Me._順序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney keeps four decimal places within -214,748.3648 to 214,748.3647. The setter
    ''' accepts any Decimal, so a value outside that range is only rejected when the row is
    ''' submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始才", DbType:="SmallMoney NOT NULL")>  _
    Public Property 起始才() As Decimal
        Get
            Return Me._起始才
        End Get
        Set
            If ((Me._起始才 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始才 = value
                Me.SendPropertyChanged("起始才")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單模價", DbType:="Int NOT NULL")>  _
    Public Property 單模價() As Integer
        Get
            Return Me._單模價
        End Get
        Set
            If ((Me._單模價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單模價 = value
                Me.SendPropertyChanged("單模價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每模加", DbType:="Int NOT NULL")>  _
    Public Property 每模加() As Integer
        Get
            Return Me._每模加
        End Get
        Set
            If ((Me._每模加 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._每模加 = value
                Me.SendPropertyChanged("每模加")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Runs before each backing field is overwritten; the Nothing check skips raising when no
    ''' handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Runs after the write, passing the changed property's name in a new args object for each
    ''' call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
