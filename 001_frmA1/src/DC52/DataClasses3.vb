' Maps Gra.D14擱置 to a LINQ to SQL entity whose key is D11序號, so a DataContext tracks at most one
' object per D11序號 value. Each object carries two optional reason texts of up to 50 characters.
' Its setters raise no event for an unchanged value, raise PropertyChanging before the write, and
' raise PropertyChanged with the name after it.
Namespace DC52
    ''' <summary>
    ''' Here D11序號 is the key itself, not a plain column as in D15傳出V and D16配件V.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D14擱置")> _
    Public Class D14擱置
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _D11序號 As Integer
        Private _擱置原因 As String
        Private _作廢原因 As String

        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Independent of 作廢原因; nothing here requires either reason to be set, and both start as
        ''' Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_擱置原因", DbType:="NVarChar(50)")> _
        Public Property 擱置原因() As String
            Get
                Return Me._擱置原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._擱置原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._擱置原因 = value
                    Me.SendPropertyChanged("擱置原因")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_作廢原因", DbType:="NVarChar(50)")> _
        Public Property 作廢原因() As String
            Get
                Return Me._作廢原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._作廢原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._作廢原因 = value
                    Me.SendPropertyChanged("作廢原因")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Uses the shared empty-name args, so a listener cannot tell which reason is about to
        ''' change until PropertyChanged names it.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
