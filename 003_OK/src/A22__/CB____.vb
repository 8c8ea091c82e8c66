' Maps the dbo.CB製程科目 table to an entity with a database-generated identity key and two nullable
' columns, an NVarChar(8) text and an Int order. Each setter skips equal values and otherwise
' raises PropertyChanging, stores the value, then raises PropertyChanged with the property name,
' so a tracking DataContext records original values before edits.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace A22價目
<Table(Name:="dbo.CB製程科目")>
Public Class CB製程科目
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs =
        New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
    End Sub

    Private _序號 As Integer

    ''' <summary>
    ''' The key is assigned by the database on insert and written back into the field afterwards; a
    ''' new object holds 0 until then.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert,
        DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    Private _製程 As String

    <Column(Storage:="_製程", DbType:="NVarChar(8)")>
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set(ByVal value As String)
            ' Two Nothing values compare equal and raise nothing, but Nothing and an empty string
            ' count as a change.
            If (String.Equals(Me._製程, value) = false) Then
                Me.SendPropertyChanging
                Me._製程 = value
                Me.SendPropertyChanged("製程")
            End If
        End Set
    End Property

    Private _順序 As System.Nullable(Of Integer)

    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing and 0 are different values here, so clearing the order from 0 still raises
            ' both events.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property


    ''' <summary>
    ''' The PropertyChangingEvent backing field stays Nothing until a handler subscribes;
    ''' SendPropertyChanging tests it before raising.
    ''' </summary>
    Public Event PropertyChanging( _
                    ByVal sender As Object, _
                    ByVal e As PropertyChangingEventArgs _
                    ) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged( _
                    ByVal sender As Object, _
                    ByVal e As System.ComponentModel.PropertyChangedEventArgs _
                    ) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
End Namespace
