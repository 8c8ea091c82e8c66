' Maps rows of the dbo.LO1訂單總表預交 table to LINQ to SQL entities, each holding a nullable integer
' key and a nullable date. Each setter first compares the new value with the stored field. Only on
' a real change does it raise PropertyChanging, write the field, then raise PropertyChanged with
' the property name. That order lets a listening DataContext record the old value before the edit.
Imports System.Data.Linq.Mapping

Namespace DC27
<Table(Name:="dbo.LO1訂單總表預交")> _
Public Class LO1訂單總表預交
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _O1序號 As System.Nullable(Of Integer)
    Private _預交日期 As System.Nullable(Of Date)

    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The Storage mapping lets LINQ to SQL fill _O1序號 directly when loading rows, so loading
    ''' raises no change events. Only assignments made through this property notify listeners.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int", IsPrimaryKey:=True)> _
    Public Property O1序號() As System.Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so assigning Nothing over
            ' Nothing is skipped. Assigning Nothing over 5, or 5 over Nothing, raises both events.
            If (Me._O1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期() As System.Nullable(Of Date)
        Get
            Return Me._預交日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._預交日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

#Region "INotifyPropertyChanging, INotifyPropertyChanged"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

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
End Class

End Namespace
