' Defines LINQ to SQL entity classes for three tables in the Stock schema, plus extra computed
' properties on the first class. M1商品材料 is the parent side: it owns three EntitySet collections
' joined from its identity key 序號 to each child's M1序號, and its attach/detach callbacks set or
' clear the child's vM1商品材料 back-reference. M2廠商材料 is one of those children and holds the matching
' EntityRef, whose setter keeps both sides and the M1序號 key in step. Every scalar column setter
' raises PropertyChanging before the write and PropertyChanged after it, and only when the value
' differs, which is what the DataContext change tracker relies on. LMS3材料庫存 stands alone with a
' two-column key and no associations.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace DC62
''' <summary>
''' Maps the class to Stock.M1商品材料; its identity key 序號 is the value the three child sets are joined
''' on.
''' </summary>
<Table(Name:="Stock.M1商品材料")> _
Public Class M1商品材料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name is passed on every PropertyChanging, so
    ''' raising it allocates nothing; listeners learn only that this object is about to change, not
    ''' which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer
    Private _料號 As String
    Private _品名規格 As String
    Private _分類 As String
    Private _分類2 As String
    Private _單位 As String
    Private _備註 As String
    Private _領料部門 As String
    Private _停用 As Boolean
    Private _可採購 As Boolean
    Private _可庫存 As Boolean
    Private _條碼 As String
    Private _品圖 As Boolean
    Private _簽核人員 As Integer
    Private _簽核日期 As System.Nullable(Of Date)
    Private _高图 As String

    ''' <summary>
    ''' These collections are created in the constructor, so the fields are never Nothing for an
    ''' instance built through New.
    ''' </summary>
    Private _dbMS2安全存量 As EntitySet(Of MS2安全存量)
    Private _dbM2廠商材料 As EntitySet(Of M2廠商材料)
    Private _dbMO材料採購 As EntitySet(Of MO材料採購)

    ''' <summary>
    ''' Each EntitySet is given attach and detach callbacks, so adding or removing a child through a
    ''' collection also sets or clears that child's vM1商品材料 back-reference.
    ''' </summary>
    Public Sub New()
        _dbMS2安全存量 = New EntitySet(Of MS2安全存量)(AddressOf attach_dbMS2安全存量, AddressOf detach_dbMS2安全存量)
        _dbM2廠商材料 = New EntitySet(Of M2廠商材料)(AddressOf attach_dbM2廠商材料, AddressOf detach_dbM2廠商材料)
        _dbMO材料採購 = New EntitySet(Of MO材料採購)(AddressOf attach_dbMO材料採購, AddressOf detach_dbMO材料採購)
    End Sub

    ''' <summary>
    ''' The database assigns 序號 on insert, and AutoSync.OnInsert copies it back after SubmitChanges;
    ''' a newly constructed object holds 0 until then.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' Events fire only when the value really differs, so assigning the same value again
            ' does not mark the entity as modified.
            If ((Me._序號 = value) _
                        = False) Then
                ' PropertyChanging must come before the field write so the change tracker can
                ' snapshot the original values; raising it after the write would lose the old
                ' value.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False marks the column as non-nullable, so 料號 must be given a value before the
    ''' entity is inserted; a new object starts with Nothing.
    ''' </summary>
    <Column(Storage:="_料號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal and compares ordinally,
            ' so changing only the letter case still counts as a change.
            If (String.Equals(Me._料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名規格", DbType:="NVarChar(100)")> _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property

    <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property

    <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類2, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類2 = value
                Me.SendPropertyChanged("分類2")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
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

    <Column(Storage:="_領料部門", DbType:="NVarChar(20)")> _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._領料部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._領料部門 = value
                Me.SendPropertyChanged("領料部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, which is False on a newly constructed object.
    ''' </summary>
    <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    <Column(Storage:="_可採購", DbType:="Bit NOT NULL")> _
    Public Property 可採購() As Boolean
        Get
            Return Me._可採購
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可採購 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._可採購 = value
                Me.SendPropertyChanged("可採購")
            End If
        End Set
    End Property

    <Column(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
    Public Property 可庫存() As Boolean
        Get
            Return Me._可庫存
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可庫存 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 條碼 is non-Unicode VarChar and is the input that Code128 below encodes.
    ''' </summary>
    <Column(Storage:="_條碼", DbType:="VarChar(50)")> _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._條碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    <Column(Storage:="_品圖", DbType:="Bit NOT NULL")> _
    Public Property 品圖() As Boolean
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._品圖 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int NOT NULL column that holds 0 on a new object; the 簽核 property below reads only 簽核日期,
    ''' not this value.
    ''' </summary>
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and an empty value as different
            ' from any date; SmallDateTime stores minute precision, so a value read back can
            ' differ from the one set by its seconds.
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 高图 is NOT NULL with CanBeNull False, so a new object, which starts with Nothing here, must
    ''' have it set before insert.
    ''' </summary>
    <Column(Storage:="_高图", DbType:="NVarChar(2) NOT NULL", CanBeNull:=False)> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association name matches the one on M2廠商材料.vM1商品材料, which is how LINQ to SQL pairs the
    ''' collection with that back-reference.
    ''' </summary>
    <Association(Name:="M1商品材料_MS2安全存量", Storage:="_dbMS2安全存量", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property dbMS2安全存量() As EntitySet(Of MS2安全存量)
        Get
            Return Me._dbMS2安全存量
        End Get
        Set(ByVal value As EntitySet(Of MS2安全存量))
            ' Assign replaces the contents rather than the set object, so the field keeps the
            ' instance wired with callbacks in the constructor and attach/detach run per item.
            Me._dbMS2安全存量.Assign(value)
        End Set
    End Property

    <Association(Name:="M1商品材料_M2廠商材料", Storage:="_dbM2廠商材料", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property dbM2廠商材料() As EntitySet(Of M2廠商材料)
        Get
            Return Me._dbM2廠商材料
        End Get
        Set(ByVal value As EntitySet(Of M2廠商材料))
            Me._dbM2廠商材料.Assign(value)
        End Set
    End Property

    <Association(Name:="M1商品材料_MO材料採購", Storage:="_dbMO材料採購", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property dbMO材料採購() As EntitySet(Of MO材料採購)
        Get
            Return Me._dbMO材料採購
        End Get
        Set(ByVal value As EntitySet(Of MO材料採購))
            Me._dbMO材料採購.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Overridable so a derived class can intercept change notification; the same shared empty-name
    ''' args object is sent on every call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, M1商品材料.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' The parent's PropertyChanging is raised first so this entity is marked as changing, and then
    ''' the child's back-reference is pointed at this object.
    ''' </summary>
    Private Sub attach_dbMS2安全存量(ByVal entity As MS2安全存量)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Me
    End Sub

    Private Sub detach_dbMS2安全存量(ByVal entity As MS2安全存量)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Nothing
    End Sub

    ''' <summary>
    ''' For M2廠商材料 the back-reference setter also copies this 序號 into the child's M1序號 and calls Add
    ''' on this set; by then the EntityRef already equals this object, so that nested call does not
    ''' recurse.
    ''' </summary>
    Private Sub attach_dbM2廠商材料(ByVal entity As M2廠商材料)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Me
    End Sub

    ''' <summary>
    ''' Setting the child's parent to Nothing clears its M1序號 to 0; DeleteOnNull on that association
    ''' means the child is deleted on submit rather than left without a parent.
    ''' </summary>
    Private Sub detach_dbM2廠商材料(ByVal entity As M2廠商材料)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Nothing
    End Sub

    Private Sub attach_dbMO材料採購(ByVal entity As MO材料採購)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Me
    End Sub

    Private Sub detach_dbMO材料採購(ByVal entity As MO材料採購)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Nothing
    End Sub
#Region "Extend"

    ''' <summary>
    ''' Recomputed on every read with a new FontEncoder and the current 條碼; nothing is cached, so a
    ''' changed 條碼 shows up on the next read.
    ''' </summary>
    Public ReadOnly Property Code128() As String
        Get
            Dim A As FontEncoder = New FontEncoder
            Return A.Code128(條碼, 0, False)
        End Get
    End Property

    ''' <summary>
    ''' Counting the child set may load it first, so reading this on an entity attached to a context
    ''' can cause a query.
    ''' </summary>
    Public ReadOnly Property 廠商數() As Integer
        Get
            Return Me.dbM2廠商材料.Count
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 是否本圖() As Boolean
        Get
            ' Each read opens its own context with the connection string, so every bound read goes
            ' to the database; SingleOrDefault throws if more than one row shares this M1序號.
            Using db As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
                Dim v = db.M1圖檔.SingleOrDefault(Function(r) r.M1序號 = Me._序號)
                If v Is Nothing Then Return False
                ' True only when a row exists and its 本圖 is not null; a missing row and a row with
                ' a null image both give False.
                Return Not v.本圖 Is Nothing
            End Using
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
   Public Property 本圖() As System.Data.Linq.Binary
        Get
            ' Same lookup as 是否本圖; returning Nothing for both a missing row and a null image means
            ' callers cannot tell the two apart here.
            Using db As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
                Dim v = db.M1圖檔.SingleOrDefault(Function(r) r.M1序號 = Me._序號)

                If v Is Nothing Then Return Nothing
                Return v.本圖
            End Using
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' The write commits immediately through its own context, separately from this entity's
            ' pending changes; on an unsaved entity 序號 is still 0, so the image row would be keyed
            ' 0.
            Using db As New DC611組件圖檔DataContext(Vic.VFunction.ConnString_圖庫)
                Dim qq = db.M1圖檔.SingleOrDefault(Function(r) r.M1序號 = Me._序號)
                ' Acts as an upsert: when there is no row for this 序號 one is created and queued,
                ' so the same SubmitChanges inserts it.
                If qq Is Nothing Then
                    qq = New frm.A1.DC611.M1圖檔 With {.M1序號 = Me._序號}
                    db.M1圖檔.InsertOnSubmit(qq)
                End If
                ' Assigning Nothing stores a null image but keeps the row, so afterwards 是否本圖
                ' returns False and the getter returns Nothing.
                qq.本圖 = value
                db.SubmitChanges()
            End Using

        End Set
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 品圖S() As String
        Get
            ' Display text derived from the 品圖 flag: "◎" when it is True and "無" otherwise.
            If Me.品圖 Then
                Return "◎"
            End If
            Return "無"
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 簽核() As Boolean
        Get
            ' Derived only from whether 簽核日期 has a value; 簽核人員 plays no part, so clearing the date
            ' reports False even if 簽核人員 is non-zero.
            Return Me.簽核日期.HasValue
        End Get
    End Property
#End Region

End Class

''' <summary>
''' Maps Stock.M2廠商材料 with a composite key of 廠商代號 plus M1序號, so each pair identifies one row.
''' </summary>
<Table(Name:="Stock.M2廠商材料")> _
Public Class M2廠商材料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _廠商代號 As String
    Private _M1序號 As Integer
    Private _品名規格 As String
    Private _編號 As String
    Private _單價 As Decimal

    ''' <summary>
    ''' Holds the parent side of the association; created empty in the constructor, so
    ''' HasLoadedOrAssignedValue is False until it is loaded or set.
    ''' </summary>
    Private _vM1商品材料 As EntityRef(Of M1商品材料)

    Public Sub New()
        _vM1商品材料 = New EntityRef(Of M1商品材料)
    End Sub

    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) _
                        = False) Then
                ' Once the parent reference is loaded or assigned, changing the key directly
                ' throws; change the parent through vM1商品材料 instead so the key and the reference
                ' cannot disagree.
                If Me._vM1商品材料.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名規格", DbType:="NVarChar(100)")> _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property

    <Column(Storage:="_編號", DbType:="NVarChar(100)")> _
    Public Property 編號() As String
        Get
            Return Me._編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._編號 = value
                Me.SendPropertyChanged("編號")
            End If
        End Set
    End Property

    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this as the child side; DeleteOnNull True makes the row be deleted on
    ''' submit when its parent is set to Nothing.
    ''' </summary>
    <Association(Name:="M1商品材料_M2廠商材料", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
    Public Property vM1商品材料() As M1商品材料
        Get
            Return Me._vM1商品材料.Entity
        End Get
        Set(ByVal value As M1商品材料)
            Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
            ' The OrElse lets the body run the first time even if the value equals the current
            ' Nothing, so an initial assignment still marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((Not (previousValue) Is Nothing) _
                            = True) Then
                    ' The reference is cleared before Remove, so the detach callback's nested call
                    ' to this setter finds Nothing equal to Nothing and returns without recursing.
                    Me._vM1商品材料.Entity = Nothing
                    previousValue.dbM2廠商材料.Remove(Me)
                End If
                ' The reference is set before Add for the same reason: the attach callback's
                ' nested call finds the value already equal and does nothing.
                Me._vM1商品材料.Entity = value
                If ((Not (value) Is Nothing) _
                            = True) Then
                    value.dbM2廠商材料.Add(Me)
                    ' Copies the parent's key at assignment time; with an unsaved parent this is
                    ' 0.
                    Me._M1序號 = value.序號
                Else
                    ' Nothing converted to Integer is 0, so a child with no parent carries M1序號 0.
                    Me._M1序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vM1商品材料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, M2廠商材料.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

''' <summary>
''' Maps Stock.LMS3材料庫存 with a composite key of M1序號 plus MS1序號 and no associations, so no
''' constructor is needed.
''' </summary>
<Table(Name:="Stock.LMS3材料庫存")> _
Public Class LMS3材料庫存
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _M1序號 As Integer
    Private _MS1序號 As Integer
    Private _庫存量 As System.Nullable(Of Decimal)

    <Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    <Column(Storage:="_MS1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._MS1序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable, so a row with no quantity is distinct from one holding 0; the column keeps four
    ''' decimal places.
    ''' </summary>
    <Column(Storage:="_庫存量", DbType:="Decimal(38,4)")> _
    Public Property 庫存量() As System.Nullable(Of Decimal)
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals compares the empty state too, so going from no value to 0 counts as
            ' a change.
            If (Me._庫存量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Same notification pattern as the other classes: the shared empty-name args are raised only
    ''' when a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, LMS3材料庫存.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

End Namespace
