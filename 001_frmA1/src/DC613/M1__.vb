' Maps rows of the Stock.M1商品材料 table through LINQ to SQL, with a database-generated identity key
' and a two-character text column. Each setter compares the new value first and, only on a real
' change, raises PropertyChanging before storing and PropertyChanged after, so a change tracker
' can note the old value before it is overwritten.
Imports System.ComponentModel

Namespace DC613
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.M1商品材料")>
Public Class M1高图
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every instance; changing notifications carry an empty property name, so one args
    ''' object serves all setters.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _高图 As String


    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this key on insert, and AutoSync copies the generated value back into
    ''' the object afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序號 As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2) NOT NULL", CanBeNull:=False)>
    Public Property 高图 As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side, so setting the same text or
            ' Nothing twice raises no events.
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property


    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
