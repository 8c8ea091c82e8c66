' Maps one row of dbo.X23廠商帳務, keyed by 廠商代號 together with 月份, as a LINQ to SQL entity that sits
' between a parent X21廠商資料 row and child VAP統籌付款 rows. The parent link is an EntityRef whose
' setter keeps three things consistent: the reference, the parent's db廠商帳務 collection and the 廠商代號
' key field. The child link is an EntitySet whose attach and detach callbacks point each VAP統籌付款
' back here. Mapped setters follow the same pattern as the parent entity: ignore equal values,
' raise PropertyChanging, store, then raise PropertyChanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A7帳款
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X23廠商帳務")> _
    Public Class X23廠商帳務
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        Private _月份 As String

        Private _備註 As String

        Private _關帳 As Boolean

        Private _沖銷 As Boolean

        Private _db統籌付款 As EntitySet(Of VAP統籌付款)

        ''' <summary>
        ''' Holds the parent row, either loaded by LINQ to SQL or assigned through v廠商資料.
        ''' HasLoadedOrAssignedValue records which of the two has happened.
        ''' </summary>
        Private _X21廠商資料 As EntityRef(Of X21廠商資料)

        Public Sub New()
            MyBase.New()
            Me._db統籌付款 = New EntitySet(Of VAP統籌付款)(AddressOf Me.attach_db統籌付款, AddressOf Me.detach_db統籌付款)
            Me._X21廠商資料 = New EntityRef(Of X21廠商資料)
        End Sub

        ''' <summary>
        ''' First part of the composite primary key, and also the foreign key to X21廠商資料.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    ' Once the parent reference is loaded or assigned, the key cannot be changed
                    ' directly, because it would then disagree with the referenced row. Change
                    ' v廠商資料 instead, which rewrites the field itself.
                    If Me._X21廠商資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second key part. Char(4) is fixed-length, so a value shorter than four characters is
        ''' padded with trailing spaces by the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 月份() As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._月份 = value
                    Me.SendPropertyChanged("月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._關帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return Me._沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._沖銷 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Composite link whose keys pair by position: 廠商代號 with 廠商代號, and 月份 with 應付月份 on VAP統籌付款.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X23廠商帳務_VAP統籌付款", Storage:="_db統籌付款", ThisKey:="廠商代號,月份", OtherKey:="廠商代號,應付月份")> _
        Public Property db統籌付款() As EntitySet(Of VAP統籌付款)
            Get
                Return Me._db統籌付款
            End Get
            Set(ByVal value As EntitySet(Of VAP統籌付款))
                Me._db統籌付款.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Foreign-key side of the parent link. With DeleteOnNull, setting this reference to
        ''' Nothing causes the row to be deleted on submit. DeleteRule CASCADE describes the
        ''' database constraint.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X21廠商資料_X23廠商帳務", Storage:="_X21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property v廠商資料() As X21廠商資料
            Get
                Return Me._X21廠商資料.Entity
            End Get
            Set(ByVal value As X21廠商資料)
                Dim previousValue As X21廠商資料 = Me._X21廠商資料.Entity
                ' The condition lets even an equal value through when the reference was never
                ' loaded or assigned. For example, assigning Nothing on a new entity still runs
                ' the body, which marks the reference as assigned and syncs 廠商代號.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X21廠商資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared before Remove. The detach callback then sets this property to
                        ' Nothing again, sees Nothing equal to Nothing with a value already
                        ' assigned, and returns without recursing.
                        Me._X21廠商資料.Entity = Nothing
                        previousValue.db廠商帳務.Remove(Me)
                    End If
                    ' Stored before Add for the same reason: the attach callback's reentrant
                    ' assignment finds an equal, assigned value and does nothing.
                    Me._X21廠商資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db廠商帳務.Add(Me)
                        ' Writes the field directly, skipping the 廠商代號 setter. That setter would
                        ' throw here, since the reference now has an assigned value, and it would
                        ' also raise its own change events.
                        Me._廠商代號 = value.廠商代號
                    Else
                        Me._廠商代號 = Nothing
                    End If
                    Me.SendPropertyChanged("v廠商資料")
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
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Invoked when a VAP統籌付款 is added to db統籌付款. It points the child's v廠商資料 reference at this
        ''' row.
        ''' </summary>
        Private Sub attach_db統籌付款(ByVal entity As VAP統籌付款)
            Me.SendPropertyChanging()
            entity.v廠商帳務 = Me
        End Sub

        ''' <summary>
        ''' Invoked when a child is removed from db統籌付款. It clears the child's back reference.
        ''' </summary>
        Private Sub detach_db統籌付款(ByVal entity As VAP統籌付款)
            Me.SendPropertyChanging()
            entity.v廠商帳務 = Nothing
        End Sub
    End Class

End Namespace
