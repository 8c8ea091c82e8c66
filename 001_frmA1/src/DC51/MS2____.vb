Namespace DC51
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.MS2安全存量")>  _
Public Class MS2安全存量
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for one half of the composite primary key; when the row is linked through
    ''' vM1商品材料, this value is copied from that entity's 序號.
    ''' </summary>
    Private _M1序號 As Integer
    
    Private _MS1序號 As Integer
    
    Private _安全存量 As Decimal
    
    Private _備註 As String
    
    Private _安存序號 As Integer
    
    ''' <summary>
    ''' Lazy references to the two parent rows; while either has a loaded or assigned value, the
    ''' matching key property refuses direct changes.
    ''' </summary>
    Private _vMS1倉庫 As System.Data.Linq.EntityRef(Of MS1倉庫)
    
    Private _vM1商品材料 As System.Data.Linq.EntityRef(Of M1商品材料)
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging notification, and its empty property name
    ''' signals that some property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        ' CType(Nothing, ...) yields the default EntityRef, meaning neither parent reference has
        ' been loaded or assigned yet.
        Me._vMS1倉庫 = CType(Nothing,System.Data.Linq.EntityRef(Of MS1倉庫))
        Me._vM1商品材料 = CType(Nothing,System.Data.Linq.EntityRef(Of M1商品材料))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            ' Acts only on a real change, so assigning the current value raises no notifications.
            If ((Me._M1序號 = value)  _
                        = false) Then
                ' Changing the raw key while a parent entity is loaded or assigned would leave the
                ' key and the reference disagreeing, so the setter throws instead.
                If Me._vM1商品材料.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                ' PropertyChanging is raised before the field is written so listeners can capture
                ' the old state first.
                Me.SendPropertyChanging
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set
            If ((Me._MS1序號 = value)  _
                        = false) Then
                If Me._vMS1倉庫.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Decimal(14,4) NOT NULL")>  _
    Public Property 安全存量() As Decimal
        Get
            Return Me._安全存量
        End Get
        Set
            If ((Me._安全存量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安全存量 = value
                Me.SendPropertyChanged("安全存量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, so going from Nothing to ""
            ' counts as a change.
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The database generates this identity column on insert, and AutoSync.Always makes LINQ to SQL
    ''' read the value back after each insert or update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true)>  _
    Public Property 安存序號() As Integer
        Get
            Return Me._安存序號
        End Get
        Set
            If ((Me._安存序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._安存序號 = value
                Me.SendPropertyChanged("安存序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="MS1倉庫_MS2安全存量", Storage:="_vMS1倉庫", ThisKey:="MS1序號", OtherKey:="序號", IsForeignKey:=true)>  _
    Public Property vMS1倉庫() As MS1倉庫
        Get
            Return Me._vMS1倉庫.Entity
        End Get
        Set
            ' Keeps both ends of the relation consistent by detaching from the old 倉庫's collection
            ' before attaching to the new one.
            Dim previousValue As MS1倉庫 = Me._vMS1倉庫.Entity
            ' The setter also proceeds when the value is unchanged but the reference was never
            ' loaded, so the first assignment, even of Nothing, marks it as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vMS1倉庫.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._vMS1倉庫.Entity = Nothing
                    previousValue.dbMS2安全存量.Remove(Me)
                End If
                Me._vMS1倉庫.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.dbMS2安全存量.Add(Me)
                    ' Writes the backing field directly because the MS1序號 setter would throw now
                    ' that the reference holds a value. For example, a 倉庫 with 序號 7 sets _MS1序號 to
                    ' 7 without raising an MS1序號 notification.
                    Me._MS1序號 = value.序號
                Else
                    ' Clearing the reference resets the key to 0, which is the Integer default and
                    ' not a loaded parent key.
                    Me._MS1序號 = 0
                End If
                Me.SendPropertyChanged("vMS1倉庫")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull tells LINQ to SQL that setting this reference to Nothing should delete the row
    ''' on submit rather than update it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="M1商品材料_MS2安全存量", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property vM1商品材料() As M1商品材料
        Get
            Return Me._vM1商品材料.Entity
        End Get
        Set
            Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._vM1商品材料.Entity = Nothing
                    previousValue.dbMS2安全存量.Remove(Me)
                End If
                Me._vM1商品材料.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.dbMS2安全存量.Add(Me)
                    ' Sets the other key half the same way as the 倉庫 side, bypassing the M1序號
                    ' setter's exception.
                    Me._M1序號 = value.序號
                Else
                    Me._M1序號 = 0
                End If
                Me.SendPropertyChanged("vM1商品材料")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so subclasses can change how notifications are raised; with no subscriber,
    ''' nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
        
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            ' Unlike the changing event, each changed event gets new arguments carrying the
            ' specific property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
        
    End Sub
End Class
End Namespace
