' Maps each row of dbo.B4A印刷牌價 to a B4A印刷牌價 object for LINQ to SQL. Each setter that sees a real
' change raises PropertyChanging and then PropertyChanged, which the DataContext relies on to
' track edits. The row is a child of one B0A製程科目 through 製程序號. It is a parent of BYC牌價級數 and
' BXC成本級數 rows whose 價目序號 equals this row's 印刷序號. Changes to a link go through the vB0A製程科目 setter
' or the sets' attach/detach handlers, which update both ends and keep 製程序號 matched to the parent.
Namespace DC24
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4A印刷牌價")> _
Public Class B4A印刷牌價
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private _印刷序號 As Integer

    ''' <summary>
    ''' Filled from the database on insert; until then a new object holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 印刷序號() As Integer
        Get
            Return Me._印刷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._印刷序號 = value) _
                        = False) Then
                ' Changing before the write lets the tracker keep the old value.
                Me.SendPropertyChanging()
                Me._印刷序號 = value
                Me.SendPropertyChanged("印刷序號")
            End If
        End Set
    End Property

    Private _製程序號 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")> _
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._製程序號 = value) _
                        = False) Then
                ' A loaded or assigned parent owns this key, so changing the number directly
                ' throws. Use vB0A製程科目.
                If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    Private _紙張厚薄 As Byte

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set(ByVal value As Byte)
            If ((Me._紙張厚薄 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property

    Private _付印規格 As String

    ''' <summary>
    ''' Nullable, up to 14 characters; the length is not checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")> _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付印規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property

    Private _計價基數 As Integer

    ''' <summary>
    ''' Int NOT NULL, so a new object submits 0 unless set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")> _
    Public Property 計價基數() As Integer
        Get
            Return Me._計價基數
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價基數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價基數 = value
                Me.SendPropertyChanged("計價基數")
            End If
        End Set
    End Property

    Private _每令售價 As Decimal

    ''' <summary>
    ''' Money has four decimal places, while 底價 below is a whole-number Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Money NOT NULL")> _
    Public Property 每令售價() As Decimal
        Get
            Return Me._每令售價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._每令售價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._每令售價 = value
                Me.SendPropertyChanged("每令售價")
            End If
        End Set
    End Property

    Private _基本量 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")> _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set(ByVal value As Integer)
            If ((Me._基本量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property

    Private _底價 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底價", DbType:="Int NOT NULL")> _
    Public Property 底價() As Integer
        Get
            Return Me._底價
        End Get
        Set(ByVal value As Integer)
            If ((Me._底價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._底價 = value
                Me.SendPropertyChanged("底價")
            End If
        End Set
    End Property


    ''' <summary>
    ''' On Add, this points the child's vB4A印刷牌價 at this row.
    ''' </summary>
    Private Sub attach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging()
        entity.vB4A印刷牌價 = Me
    End Sub

    ''' <summary>
    ''' On Remove, this clears the child's vB4A印刷牌價.
    ''' </summary>
    Private Sub detach_BYC牌價級數(ByVal entity As BYC牌價級數)
        Me.SendPropertyChanging()
        entity.vB4A印刷牌價 = Nothing
    End Sub

    ''' <summary>
    ''' Wiring the handlers in keeps the child side in step with every change to the set.
    ''' </summary>
    Private _BYC牌價級數 As New Global.System.Data.Linq.EntitySet(Of BYC牌價級數)(AddressOf Me.attach_BYC牌價級數, AddressOf Me.detach_BYC牌價級數)


    Private Sub attach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging()
        entity.vB4A印刷牌價 = Me
    End Sub

    Private Sub detach_BXC成本級數(ByVal entity As BXC成本級數)
        Me.SendPropertyChanging()
        entity.vB4A印刷牌價 = Nothing
    End Sub

    Private _BXC成本級數 As New Global.System.Data.Linq.EntitySet(Of BXC成本級數)(AddressOf Me.attach_BXC成本級數, AddressOf Me.detach_BXC成本級數)


    ''' <summary>
    ''' Empty until loaded or assigned, and HasLoadedOrAssignedValue is False until then.
    ''' </summary>
    Private _B0A製程科目 As Global.System.Data.Linq.EntityRef(Of B0A製程科目)

    ''' <summary>
    ''' B2A面積牌價 maps the same 價目序號 column, so a BYC牌價級數 row with 價目序號 5 matches the B4A row with
    ''' 印刷序號 5 and the B2A row with 面積序號 5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_BYC牌價級數", Storage:="_BYC牌價級數", ThisKey:="印刷序號", OtherKey:="價目序號")> _
    Public Property dbBYC牌價級數() As Global.System.Data.Linq.EntitySet(Of BYC牌價級數)
        Get
            Return Me._BYC牌價級數
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of BYC牌價級數))
            ' Assign refills the existing set, so the handlers run for the rows moved in and out.
            Me._BYC牌價級數.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B4A印刷牌價_BXC成本級數", Storage:="_BXC成本級數", ThisKey:="印刷序號", OtherKey:="價目序號")> _
    Public Property dbBXC成本級數() As Global.System.Data.Linq.EntitySet(Of BXC成本級數)
        Get
            Return Me._BXC成本級數
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of BXC成本級數))
            Me._BXC成本級數.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Child side of the link; DeleteOnNull makes SubmitChanges delete the row once its parent is
    ''' cleared.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property vB0A製程科目() As B0A製程科目
        Get
            Return Me._B0A製程科目.Entity
        End Get
        Set(ByVal value As B0A製程科目)
            Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
            ' The first assignment always runs, even when it equals the empty current value.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Cleared before Remove so that a callback into this setter with Nothing finds
                    ' no change.
                    Me._B0A製程科目.Entity = Nothing
                    previousValue.dbB4A印刷牌價.Remove(Me)
                End If
                ' Stored before Add so that a callback setting this parent again does nothing.
                Me._B0A製程科目.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbB4A印刷牌價.Add(Me)
                    ' Written to the field, since the property setter throws once a parent is
                    ' assigned.
                    Me._製程序號 = value.製程序號
                Else
                    ' No parent leaves the key at 0.
                    Me._製程序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vB0A製程科目")
            End If
        End Set
    End Property


    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Shared, reused args with an empty property name for every PropertyChanging event.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' Starting empty keeps 製程序號 directly settable until a parent is attached.
        Me._B0A製程科目 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of B0A製程科目))
    End Sub

    Protected Overridable Sub SendPropertyChanging()
        ' Nothing when no handler is attached, and then no event is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each call builds args naming the property that changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
