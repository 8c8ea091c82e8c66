' Maps four SQL Server tables to LINQ to SQL entity classes: a sales group, a company, a company
' department and a login-record table. Each scalar column setter raises PropertyChanging before
' and PropertyChanged after a real change, and does nothing when the new value equals the old one,
' so a DataContext tracking these objects sees only actual edits. Parent and child are kept
' consistent from both sides. A parent's EntitySet callbacks set or clear the child's back
' reference, and the child's reference setter (see X92部門.v公司) moves itself between parent
' collections and copies the parent key. LS操作 has no associations.
Option Strict Off
Option Explicit On

Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC22
#Region " 業務組別 "
    ''' <summary>
    ''' Entity for a sales group, keyed by a single character, that owns a collection of X02分組人員
    ''' rows matched on the same 組別 column.
    ''' </summary>
    <Table(Name:="dbo.X03業務分組")> _
    Public Class X03業務分組
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance is reused for every PropertyChanging notification on every X03業務分組,
        ''' so raising the event allocates nothing; its empty property name tells listeners only
        ''' that some property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _組別 As Char

        Private _名稱 As String

        Private _X92序號 As Integer

        ''' <summary>
        ''' Child rows of this group; created in the constructor with callbacks so that adding or
        ''' removing a row also updates the row's own reference back to this group.
        ''' </summary>
        Private _dbX02分組人員 As EntitySet(Of X02分組人員)

        Public Sub New()
            MyBase.New()
            ' Wiring attach/detach here is what keeps both sides in step: db分組人員.Add(x) runs
            ' attach_dbX02分組人員, which sets x.v業務分組 to this group, and Remove runs
            ' detach_dbX02分組人員, which clears it.
            Me._dbX02分組人員 = New EntitySet(Of X02分組人員)(AddressOf Me.attach_dbX02分組人員, AddressOf Me.detach_dbX02分組人員)
        End Sub

        ''' <summary>
        ''' Storage names the backing field, so LINQ to SQL writes loaded column values straight
        ''' into _組別 without going through this setter and raises no change events while
        ''' materializing rows.
        ''' </summary>
        <Column(Storage:="_組別", DbType:="NChar(1) NOT NULL", IsPrimaryKey:=True)> _
        Public Property 組別() As Char
            Get
                Return Me._組別
            End Get
            Set(ByVal value As Char)
                ' Skipping equal values keeps the DataContext from marking the row as modified
                ' when a form writes back the same code.
                If (Me._組別 <> value) Then
                    Me.SendPropertyChanging()
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        <Column(Storage:="_名稱", DbType:="NVarChar(8)")> _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side without throwing and
                ' treats two Nothing values as equal; the comparison is ordinal and
                ' case-sensitive, so a change in letter case alone still counts as an edit.
                If (String.Equals(Me._名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_X92序號", DbType:="Int NOT NULL")> _
        Public Property X92序號() As Integer
            Get
                Return Me._X92序號
            End Get
            Set(ByVal value As Integer)
                If (Me._X92序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._X92序號 = value
                    Me.SendPropertyChanged("X92序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many link: every X02分組人員 whose 組別 equals this group's 組別 belongs to db分組人員.
        ''' </summary>
        <Association(Name:="X03業務分組_X02分組人員", Storage:="_dbX02分組人員", ThisKey:="組別", OtherKey:="組別")> _
        Public Property db分組人員() As EntitySet(Of X02分組人員)
            Get
                Return Me._dbX02分組人員
            End Get
            Set(ByVal value As EntitySet(Of X02分組人員))
                ' Assign keeps the existing EntitySet instance, with the callbacks given to it in
                ' the constructor, and replaces its contents with those of value instead of
                ' swapping in the caller's collection.
                Me._dbX02分組人員.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised before a field is overwritten so a change tracker can capture the original state
        ''' first; it is Overridable so a derived entity can add its own handling.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, X03業務分組.emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing event, a new args object is built per call because it carries the
        ''' name of the property that changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' The group itself raises PropertyChanging because its child collection is changing; the
        ''' child's back reference is then pointed at this group.
        ''' </summary>
        Private Sub attach_dbX02分組人員(ByVal entity As X02分組人員)
            Me.SendPropertyChanging()
            entity.v業務分組 = Me
        End Sub

        ''' <summary>
        ''' Clearing the child's back reference here mirrors attach_dbX02分組人員, so a removed row no
        ''' longer reports this group as its owner.
        ''' </summary>
        Private Sub detach_dbX02分組人員(ByVal entity As X02分組人員)
            Me.SendPropertyChanging()
            entity.v業務分組 = Nothing
        End Sub
    End Class
#End Region
#Region " 公司 "
    ''' <summary>
    ''' Company entity; its 序號 key is generated by the database and is referenced by X92部門.X91序號 for
    ''' the company's departments.
    ''' </summary>
    <Table(Name:="dbo.X91公司資料")> _
    Public Class X91公司
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer

        Private _名稱 As String

        Private _簡稱 As String

        Private _統一編號 As String

        Private _電話 As String

        Private _傳真 As String

        Private _郵遞區號 As String

        Private _縣市鄉鎮 As String

        Private _公司地址 As String

        Private _電子信箱 As String

        Private _FTP1 As String

        Private _FTP2 As String

        Private _備註 As String

        Private _停用 As Boolean

        Private _順序 As System.Nullable(Of Integer)

        Private _大圖位置 As String

        Private _X92部門 As EntitySet(Of X92部門)

        Public Sub New()
            MyBase.New()
            Me._X92部門 = New EntitySet(Of X92部門)(AddressOf Me.attach_X92部門, AddressOf Me.detach_X92部門)
        End Sub

        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert means the value is produced by the IDENTITY column
        ''' and read back into _序號 after the insert is submitted; on a new, unsaved company it is
        ''' still the Integer default of zero.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If (Me._序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_名稱", DbType:="NVarChar(40)")> _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other text columns here, 簡稱 is NOT NULL, so a company must have a short name
        ''' by the time it is saved.
        ''' </summary>
        <Column(Storage:="_簡稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_統一編號", DbType:="VarChar(20)")> _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._統一編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(24)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Column(Storage:="_公司地址", DbType:="NVarChar(60)")> _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._公司地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property

        <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電子信箱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        <Column(Storage:="_FTP1", DbType:="NVarChar(50)")> _
        Public Property FTP1() As String
            Get
                Return Me._FTP1
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._FTP1, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FTP1 = value
                    Me.SendPropertyChanged("FTP1")
                End If
            End Set
        End Property

        <Column(Storage:="_FTP2", DbType:="NVarChar(50)")> _
        Public Property FTP2() As String
            Get
                Return Me._FTP2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._FTP2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._FTP2 = value
                    Me.SendPropertyChanged("FTP2")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(100)")> _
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

        ''' <summary>
        ''' A new company starts with 停用 as False, the Boolean default, since the column cannot be
        ''' null.
        ''' </summary>
        <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set(ByVal value As Boolean)
                If (Me._停用 <> value) Then
                    Me.SendPropertyChanging()
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable values are compared with Equals rather than &lt;&gt;: in VB, &lt;&gt; with a
        ''' Nothing operand yields Nothing, which If treats as False. That would miss a change such
        ''' as Nothing to 5. With Equals, Nothing versus 5 is unequal, while Nothing versus Nothing
        ''' is equal and raises no events.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Column(Storage:="_大圖位置", DbType:="NVarChar(100)")> _
        Public Property 大圖位置() As String
            Get
                Return Me._大圖位置
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._大圖位置, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._大圖位置 = value
                    Me.SendPropertyChanged("大圖位置")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many link from company to departments: each X92部門 whose X91序號 equals this 序號
        ''' appears in db部門.
        ''' </summary>
        <Association(Name:="X91公司_X92部門", Storage:="_X92部門", ThisKey:="序號", OtherKey:="X91序號")> _
        Public Property db部門() As EntitySet(Of X92部門)
            Get
                Return Me._X92部門
            End Get
            Set(ByVal value As EntitySet(Of X92部門))
                Me._X92部門.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, X91公司.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Adding a department to db部門 sets its v公司 to this company; that setter then finds the
        ''' department already in the collection's target state and only updates the key.
        ''' </summary>
        Private Sub attach_X92部門(ByVal entity As X92部門)
            Me.SendPropertyChanging()
            entity.v公司 = Me
        End Sub

        ''' <summary>
        ''' Removing a department from db部門 sets its v公司 to Nothing. Because that association is
        ''' DeleteOnNull, the department is then scheduled for deletion rather than left without a
        ''' company.
        ''' </summary>
        Private Sub detach_X92部門(ByVal entity As X92部門)
            Me.SendPropertyChanging()
            entity.v公司 = Nothing
        End Sub
    End Class
    ''' <summary>
    ''' Department entity that belongs to one X91公司 through X91序號 and owns the X01人事 rows whose 部門
    ''' column holds this department's 序.
    ''' </summary>
    <Table(Name:="dbo.X92公司部門")> _
    Public Class X92部門
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _X91序號 As Integer

        Private _部門 As String

        Private _電話 As String

        Private _傳真 As String

        Private _順序 As System.Nullable(Of Integer)

        Private _X01人事資料 As EntitySet(Of X01人事)

        ''' <summary>
        ''' Holds the parent company once it has been loaded from the database or assigned through
        ''' v公司; X91序號 is the raw key behind it.
        ''' </summary>
        Private _X91公司 As EntityRef(Of X91公司)

        Public Sub New()
            MyBase.New()
            Me._X01人事資料 = New EntitySet(Of X01人事)(AddressOf Me.attach_X01人事資料, AddressOf Me.detach_X01人事資料)
            ' EntityRef is a structure, so this is its empty state: no entity and
            ' HasLoadedOrAssignedValue False, which lets X91序號 be set directly on a fresh
            ' department.
            Me._X91公司 = CType(Nothing, EntityRef(Of X91公司))
        End Sub

        ''' <summary>
        ''' Identity key generated by the database and copied back after insert; X01人事 rows refer to
        ''' it through their 部門 column.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_X91序號", DbType:="Int NOT NULL")> _
        Public Property X91序號() As Integer
            Get
                Return Me._X91序號
            End Get
            Set(ByVal value As Integer)
                ' The raw key may change only while no parent has been loaded or assigned, so the
                ' key and v公司 can never disagree. Example: a department whose v公司 was read as
                ' company 3 throws ForeignKeyReferenceAlreadyHasValueException when X91序號 is set
                ' to 5. A new department with no parent accepts X91序號 = 5. After loading, move a
                ' department by setting v公司.
                If ((Me._X91序號 = value) _
                            = False) Then
                    If Me._X91公司.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._X91序號 = value
                    Me.SendPropertyChanged("X91序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Department name is required because the column is NOT NULL.
        ''' </summary>
        <Column(Storage:="_部門", DbType:="NVarChar(6) NOT NULL", CanBeNull:=False)> _
        Public Property 部門() As String
            Get
                Return Me._部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._部門, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(24)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many link from department to personnel: ThisKey 序 on this side matches the 部門
        ''' column of X01人事.
        ''' </summary>
        <Association(Name:="X92部門_X01人事", Storage:="_X01人事資料", ThisKey:="序", OtherKey:="部門")> _
        Public Property db人事() As EntitySet(Of X01人事)
            Get
                Return Me._X01人事資料
            End Get
            Set(ByVal value As EntitySet(Of X01人事))
                Me._X01人事資料.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Child side of the company link. DeleteOnNull makes setting this reference to Nothing
        ''' delete the department on submit. DeleteRule records the database's CASCADE behaviour, so
        ''' deleting a company removes its departments.
        ''' </summary>
        <Association(Name:="X91公司_X92部門", Storage:="_X91公司", ThisKey:="X91序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property v公司() As X91公司
            Get
                Return Me._X91公司.Entity
            End Get
            Set(ByVal value As X91公司)
                Dim previousValue As X91公司 = Me._X91公司.Entity
                ' The second test lets the first assignment through even when both values are
                ' Nothing, so the reference becomes marked as assigned and later X91序號 edits are
                ' blocked.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X91公司.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before leaving the old company's collection. Remove
                    ' calls that company's detach_X92部門, which sets v公司 = Nothing again, and that
                    ' nested call now sees no change and returns immediately instead of looping.
                    If (Not previousValue Is Nothing) Then
                        Me._X91公司.Entity = Nothing
                        previousValue.db部門.Remove(Me)
                    End If
                    ' Add on the new company calls its attach_X92部門, which sets v公司 back to value.
                    ' Because _X91公司 already holds value, that nested call is also a no-op.
                    Me._X91公司.Entity = value
                    If (Not value Is Nothing) Then
                        value.db部門.Add(Me)
                        ' The key is written to the field directly, not through X91序號, whose
                        ' setter would throw now that the reference has an assigned value.
                        ' Example: assigning a company whose 序號 is 7 leaves X91序號 at 7.
                        Me._X91序號 = value.序號
                    Else
                        ' With no company the key falls back to zero, the Integer default, which
                        ' matches no identity value the database has issued.
                        Me._X91序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v公司")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, X92部門.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Adding a person to db人事 points that person's v部門 at this department, keeping both sides
        ''' consistent as in X91公司.attach_X92部門.
        ''' </summary>
        Private Sub attach_X01人事資料(ByVal entity As X01人事)
            Me.SendPropertyChanging()
            entity.v部門 = Me
        End Sub

        ''' <summary>
        ''' Removing a person from db人事 clears that person's v部門 so it no longer names this
        ''' department.
        ''' </summary>
        Private Sub detach_X01人事資料(ByVal entity As X01人事)
            Me.SendPropertyChanging()
            entity.v部門 = Nothing
        End Sub
    End Class
#End Region
#Region " LS操作 "
    ''' <summary>
    ''' Login/logout record entity with no associations, so it holds no EntitySet or EntityRef and
    ''' its constructor has nothing to wire.
    ''' </summary>
    <Table(Name:="dbo.LS操作")> _
    Public Class LS操作
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer

        Private _使用者 As System.Nullable(Of Integer)

        Private _電腦名稱 As String

        Private _登入時間 As Date

        Private _登出時間 As System.Nullable(Of Date)

        Private _備註 As String

        Private _帳號 As String

        Private _姓名 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Unlike the identity keys above, this primary key is not generated by the database, so
        ''' the caller must assign a unique 序 before inserting a record.
        ''' </summary>
        <Column(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable user number, compared with Equals so that changes to or from Nothing are
        ''' detected.
        ''' </summary>
        <Column(Storage:="_使用者", DbType:="Int")> _
        Public Property 使用者() As System.Nullable(Of Integer)
            Get
                Return Me._使用者
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._使用者.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._使用者 = value
                    Me.SendPropertyChanged("使用者")
                End If
            End Set
        End Property

        <Column(Storage:="_電腦名稱", DbType:="NVarChar(20)")> _
        Public Property 電腦名稱() As String
            Get
                Return Me._電腦名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電腦名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電腦名稱 = value
                    Me.SendPropertyChanged("電腦名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only whole minutes and covers a much narrower range than Date. A new
        ''' record whose 登入時間 is never set still holds Date.MinValue, which this column cannot
        ''' store, so the insert fails.
        ''' </summary>
        <Column(Storage:="_登入時間", DbType:="SmallDateTime NOT NULL")> _
        Public Property 登入時間() As Date
            Get
                Return Me._登入時間
            End Get
            Set(ByVal value As Date)
                If (Me._登入時間 <> value) Then
                    Me.SendPropertyChanging()
                    Me._登入時間 = value
                    Me.SendPropertyChanged("登入時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing means no logout time has been recorded; Equals is used so that filling it in
        ''' from Nothing raises the change events.
        ''' </summary>
        <Column(Storage:="_登出時間", DbType:="SmallDateTime")> _
        Public Property 登出時間() As System.Nullable(Of Date)
            Get
                Return Me._登出時間
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._登出時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._登出時間 = value
                    Me.SendPropertyChanged("登出時間")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(10)")> _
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

        ''' <summary>
        ''' Account name is required: the column is NOT NULL and CanBeNull is False.
        ''' </summary>
        <Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Person name is also required on every login record; 12 characters is the column limit.
        ''' </summary>
        <Column(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, LS操作.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region
End Namespace
