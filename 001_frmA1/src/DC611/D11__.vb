' Maps each row of the East.D11圖檔 table to an object for LINQ to SQL: an identity key, a customer
' code, an order number and ten binary image columns, 本圖1 through 本圖A. Every setter follows one
' sequence: compare the incoming value with the stored field and, only when they differ, raise
' PropertyChanging, write the field, then raise PropertyChanged with the property's name. A
' change-tracking DataContext relies on the first event to snapshot original values, so edits must
' go through the properties rather than the fields.
Namespace DC611
''' <summary>
''' The mapping names a schema-qualified table, so the DataContext issues SQL against East.D11圖檔
''' rather than a table in the default schema.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="East.D11圖檔")> _
Public Class D11圖檔
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification on
    ''' every D11圖檔 object, so a PropertyChanging subscriber learns that an object is about to
    ''' change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _客戶代號 As String

    Private _訂單號碼 As String

    ''' <summary>
    ''' Each of the ten 本圖 fields holds one VarBinary(MAX) column and starts as Nothing, which maps
    ''' to SQL NULL since none of these columns is declared NOT NULL.
    ''' </summary>
    Private _本圖1 As System.Data.Linq.Binary

    Private _本圖2 As System.Data.Linq.Binary

    Private _本圖3 As System.Data.Linq.Binary

    Private _本圖4 As System.Data.Linq.Binary

    Private _本圖5 As System.Data.Linq.Binary

    Private _本圖6 As System.Data.Linq.Binary

    Private _本圖7 As System.Data.Linq.Binary

    Private _本圖8 As System.Data.Linq.Binary

    Private _本圖9 As System.Data.Linq.Binary

    Private _本圖A As System.Data.Linq.Binary

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The database assigns this identity value: IsDbGenerated leaves the column out of the INSERT,
    ''' and AutoSync.OnInsert reads the generated number back into _序 after SubmitChanges, so a new
    ''' object holds 0 until then.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_序", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Integer equality decides whether anything happens: assigning the current value, such
            ' as 5 over 5, raises neither event and leaves the object unmodified in the change
            ' tracker.
            If ((Me._序 = value)  _
                        = false) Then
                ' PropertyChanging must come before the field write so the tracker can snapshot
                ' the old value; PropertyChanged follows it so listeners reading the property see
                ' the new one.
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is non-Unicode, at most eight characters and non-nullable, but the setter itself
    ''' checks neither length nor Nothing, so these limits are left to the mapping and the database.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            ' Shared String.Equals compares ordinally and case-sensitively, treats two Nothing
            ' values as equal, and treats Nothing and an empty string as different, so replacing
            ' Nothing with "" does raise both events.
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set
            If (String.Equals(Me._訂單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never keeps this image out of the WHERE clause LINQ to SQL builds for optimistic
    ''' concurrency, so large binaries are not resent just to detect conflicts, and concurrent edits
    ''' to it go unnoticed.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_本圖1", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖1() As System.Data.Linq.Binary
        Get
            Return Me._本圖1
        End Get
        Set
            ' Object.Equals returns True when both are Nothing, False when only one is, and
            ' otherwise defers to Binary's Equals, which compares byte contents, so assigning a
            ' new Binary with identical bytes raises no events.
            If (Object.Equals(Me._本圖1, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖1 = value
                Me.SendPropertyChanged("本圖1")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖2", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖2() As System.Data.Linq.Binary
        Get
            Return Me._本圖2
        End Get
        Set
            If (Object.Equals(Me._本圖2, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖2 = value
                Me.SendPropertyChanged("本圖2")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖3", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖3() As System.Data.Linq.Binary
        Get
            Return Me._本圖3
        End Get
        Set
            If (Object.Equals(Me._本圖3, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖3 = value
                Me.SendPropertyChanged("本圖3")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖4", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖4() As System.Data.Linq.Binary
        Get
            Return Me._本圖4
        End Get
        Set
            If (Object.Equals(Me._本圖4, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖4 = value
                Me.SendPropertyChanged("本圖4")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖5", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖5() As System.Data.Linq.Binary
        Get
            Return Me._本圖5
        End Get
        Set
            If (Object.Equals(Me._本圖5, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖5 = value
                Me.SendPropertyChanged("本圖5")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖6", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖6() As System.Data.Linq.Binary
        Get
            Return Me._本圖6
        End Get
        Set
            If (Object.Equals(Me._本圖6, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖6 = value
                Me.SendPropertyChanged("本圖6")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖7", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖7() As System.Data.Linq.Binary
        Get
            Return Me._本圖7
        End Get
        Set
            If (Object.Equals(Me._本圖7, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖7 = value
                Me.SendPropertyChanged("本圖7")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖8", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖8() As System.Data.Linq.Binary
        Get
            Return Me._本圖8
        End Get
        Set
            If (Object.Equals(Me._本圖8, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖8 = value
                Me.SendPropertyChanged("本圖8")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖9", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖9() As System.Data.Linq.Binary
        Get
            Return Me._本圖9
        End Get
        Set
            If (Object.Equals(Me._本圖9, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖9 = value
                Me.SendPropertyChanged("本圖9")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_本圖A", DbType:="VarBinary(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property 本圖A() As System.Data.Linq.Binary
        Get
            Return Me._本圖A
        End Get
        Set
            If (Object.Equals(Me._本圖A, value) = false) Then
                Me.SendPropertyChanging
                Me._本圖A = value
                Me.SendPropertyChanged("本圖A")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    '''<summary>
    ''' A property changing event is about to be raised.
    '''</summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic generates for the
        ' PropertyChanging event; it stays Nothing until a handler, such as a tracking
        ' DataContext, subscribes.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    '''<summary>
    ''' A property value has been changed.
    '''</summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' A new argument object is built per call because, unlike the changing event, each
        ' notification names its property.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
