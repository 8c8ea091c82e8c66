' A LINQ to SQL entity for table dbo.BXC成本級數, with four mapped columns and no associations. Each
' setter does nothing when the value is unchanged. Otherwise it raises PropertyChanging before
' writing the field and PropertyChanged after, so a DataContext can track original values.
Namespace DC24B
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.BXC成本級數")> _
Partial Public Class BXC成本級數
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
    Private _價目序號 As Integer
	
    Private _廠商代號 As String
	
    Private _起始數量 As Decimal
	
    Private _成本價 As Decimal
	
    Public Sub New()
        MyBase.New
    End Sub
	
    ''' <summary>
    ''' 價目序號, 廠商代號 and 起始數量 together form the primary key, so one row exists per combination of the
    ''' three.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價目序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 價目序號() As Integer
        Get
            Return Me._價目序號
        End Get
        Set
            If ((Me._價目序號 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._價目序號 = value
                Me.SendPropertyChanged("價目序號")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
            
        End Set
    End Property
	
    ''' <summary>
    ''' A Decimal key column compares by value in this setter, so 1.0 and 1.00 count as equal.
    ''' Decimal(14,4) keeps four places, so finer digits are rounded away when stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL", IsPrimaryKey:=true)> _
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set
            If ((Me._起始數量 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始數量 = value
                Me.SendPropertyChanged("起始數量")
            End If
            
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set
            If ((Me._成本價 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本價 = value
                Me.SendPropertyChanged("成本價")
            End If
            
        End Set
    End Property
	
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			' The shared empty-name args tell listeners only that the entity is changing, not
			' which property.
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
