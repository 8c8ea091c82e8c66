' Maps rows of the dbo.X31郵遞區號縣市 table onto X31縣市 objects for LINQ to SQL, with an identity key 序
' and one required text column 縣市. The TableAttribute name, not the class name, picks the table.
' Both setters act only on a real change, raising PropertyChanging before the write and
' PropertyChanged after it.
Imports OK.A00系統
Namespace A00系統
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X31郵遞區號縣市")>  _
Partial Public Class X31縣市
    
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Reused by every instance; its empty name means PropertyChanging identifies no property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _縣市 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The database assigns 序, and AutoSync.OnInsert copies it back after insert; until then a new
    ''' object holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = Value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 縣市() As String
        Get
            Return Me._縣市
        End Get
        Set
            ' The column is NOT NULL and holds at most 10 characters, but the setter checks
            ' neither rule; setting the same text again raises no events.
            If (String.Equals(Me._縣市, Value) = false) Then
                Me.SendPropertyChanging
                Me._縣市 = Value
                Me.SendPropertyChanged("縣市")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
End Class
End Namespace
