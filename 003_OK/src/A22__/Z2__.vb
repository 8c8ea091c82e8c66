' Maps three database tables (dbo.VL1規格尺寸, dbo.VPP合版明細 and dbo.PAM製程對應) to LINQ to SQL entity
' classes that report their own changes. Each column setter compares the old and new value and
' acts only when they differ. It raises PropertyChanging before storing the new value and
' PropertyChanged with the property name after, so a change tracker can record the original state
' first. VPP明細 owns two EntitySet collections whose attach and detach callbacks set each child's
' back-reference. PAM製程對應 holds EntityRef back-references whose setters keep both sides in step
' and copy the parent's PP序號 into the child. Once a reference has been loaded or assigned, its
' foreign-key column can no longer be written directly.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A22價目
''' <summary>
''' Rows are identified by 規格 alone, so LINQ to SQL treats two instances with the same 規格 string as
''' the same tracked entity.
''' </summary>
<Table(Name:="dbo.VL1規格尺寸")>
Public Class VL1規格
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Each field is named as a Storage target, so LINQ to SQL writes it directly when it
    ''' materializes a row; that bypasses the setters, and loading raises no change events.
    ''' </summary>
    Private _規格 As String
    Private _尺寸 As String
    Private _長邊 As Nullable(Of Integer)
    Private _短邊 As Nullable(Of Integer)
    Private _面積 As Nullable(Of Long)
    Private _順序 As Nullable(Of Integer)
    Private _備註 As String

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' event, so listeners learn only that the object is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The column is NOT NULL, limited to 14 characters and is the key, but the setter enforces
    ''' none of this; a Nothing or longer value fails only when the change is submitted.
    ''' </summary>
    <Column(Storage:="_規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property 規格() As String
        Get
            Return Me._規格
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side, so Nothing over Nothing raises
            ' no events, while Nothing over an empty string counts as a change and raises both.
            If (String.Equals(Me._規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._規格 = value
                Me.SendPropertyChanged("規格")
            End If
        End Set
    End Property

    <Column(Storage:="_尺寸", DbType:="NVarChar(4000)")>
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._尺寸 = value
                Me.SendPropertyChanged("尺寸")
            End If
        End Set
    End Property

    <Column(Storage:="_長邊", DbType:="Int")>
    Public Property 長邊() As Nullable(Of Integer)
        Get
            Return Me._長邊
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable.Equals also compares HasValue, so writing 0 over Nothing counts as a change
            ' and raises both events; writing Nothing over Nothing raises none.
            If (Me._長邊.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._長邊 = value
                Me.SendPropertyChanged("長邊")
            End If
        End Set
    End Property

    <Column(Storage:="_短邊", DbType:="Int")>
    Public Property 短邊() As Nullable(Of Integer)
        Get
            Return Me._短邊
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._短邊.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._短邊 = value
                Me.SendPropertyChanged("短邊")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 面積 is its own BigInt column; the class never computes it from 長邊 and 短邊, so it holds
    ''' whatever the row or the caller supplies.
    ''' </summary>
    <Column(Storage:="_面積", DbType:="BigInt")>
    Public Property 面積() As Nullable(Of Long)
        Get
            Return Me._面積
        End Get
        Set(ByVal value As Nullable(Of Long))
            If (Me._面積.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._面積 = value
                Me.SendPropertyChanged("面積")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")>
    Public Property 順序() As Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(50)")>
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
    ''' Runs before the field is overwritten so a listener can still read the old value; subclasses
    ''' may override it to hook change tracking.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new args object carries the name of the property that has just changed, unlike the shared
    ''' empty one used for the changing event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Keyed by PP序號 alone; PA1PP is a plain NOT NULL integer that is not part of the key. The class is
''' the parent side of two one-to-many associations, both matched on PP序號.
''' </summary>
<Table(Name:="dbo.VPP合版明細")>
Public Class VPP明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _PA1PP As Integer
    Private _PP序號 As Integer
    Private _品名 As String
    Private _單位 As String
    Private _任意數量 As Boolean
    Private _價格表 As Byte
    Private _價格區分 As Byte
    Private _類型 As Byte
    Private _免運費 As Boolean
    Private _主說明 As String
    Private _點數 As Decimal
    Private _公版 As Boolean
    Private _大圖 As Boolean
    Private _檔名代號 As String
    Private _計價參考 As Byte
    Private _參考序號 As Nullable(Of Integer)
    Private _倍率金額 As Nullable(Of Decimal)
    Private _說明 As String
    Private _耗材費 As Nullable(Of Integer)
    Private _列印寬度 As String
    Private _M1序號 As Nullable(Of Integer)
    Private _價格位數 As Integer
    Private _價格取捨 As Byte
    Private _順序 As Nullable(Of Long)
    Private _免運費金額 As Integer
    Private _損耗寬度 As Nullable(Of Decimal)
    Private _額外選單 As String
    Private _預設廠商 As String
    ''' <summary>
    ''' Holds the child rows whose PP序號 equals this row's PP序號; it is created once in the
    ''' constructor and never replaced.
    ''' </summary>
    Private _db製程對應 As EntitySet(Of PAM製程對應)
    Private _db廠商成本 As EntitySet(Of PA7廠商成本)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' The callbacks bind each collection to this instance: adding an item runs the attach
        ' method and removing one runs the detach method. The sets must exist before any getter or
        ' Assign call, because those use the fields without a null check.
        Me._db製程對應 = New EntitySet(Of PAM製程對應)(AddressOf Me.attach_db製程對應, AddressOf Me.detach_db製程對應)
        Me._db廠商成本 = New EntitySet(Of PA7廠商成本)(AddressOf Me.attach_db廠商成本, AddressOf Me.detach_db廠商成本)
    End Sub

    <Column(Storage:="_PA1PP", DbType:="Int NOT NULL")>
    Public Property PA1PP() As Integer
        Get
            Return Me._PA1PP
        End Get
        Set(ByVal value As Integer)
            ' Comparing with = and then testing for False has the same effect as <>; events fire
            ' only when the value really changes.
            If ((Me._PA1PP = value) = False) Then
                Me.SendPropertyChanging()
                Me._PA1PP = value
                Me.SendPropertyChanged("PA1PP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' PP序號 is the key and the ThisKey of both associations, but this setter does not touch the
    ''' children already held in db製程對應 or db廠商成本.
    ''' </summary>
    <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._PP序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名", DbType:="NVarChar(MAX)")>
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False)>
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

    ''' <summary>
    ''' Boolean columns declared Bit NOT NULL default to False on a new instance until they are set
    ''' or loaded.
    ''' </summary>
    <Column(Storage:="_任意數量", DbType:="Bit NOT NULL")>
    Public Property 任意數量() As Boolean
        Get
            Return Me._任意數量
        End Get
        Set(ByVal value As Boolean)
            If ((Me._任意數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._任意數量 = value
                Me.SendPropertyChanged("任意數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 can be assigned; the codes stored in these Byte
    ''' columns are not interpreted anywhere here.
    ''' </summary>
    <Column(Storage:="_價格表", DbType:="TinyInt NOT NULL")>
    Public Property 價格表() As Byte
        Get
            Return Me._價格表
        End Get
        Set(ByVal value As Byte)
            If ((Me._價格表 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格表 = value
                Me.SendPropertyChanged("價格表")
            End If
        End Set
    End Property

    <Column(Storage:="_價格區分", DbType:="TinyInt NOT NULL")>
    Public Property 價格區分() As Byte
        Get
            Return Me._價格區分
        End Get
        Set(ByVal value As Byte)
            If ((Me._價格區分 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格區分 = value
                Me.SendPropertyChanged("價格區分")
            End If
        End Set
    End Property

    <Column(Storage:="_類型", DbType:="TinyInt NOT NULL")>
    Public Property 類型() As Byte
        Get
            Return Me._類型
        End Get
        Set(ByVal value As Byte)
            If ((Me._類型 = value) = False) Then
                Me.SendPropertyChanging()
                Me._類型 = value
                Me.SendPropertyChanged("類型")
            End If
        End Set
    End Property

    <Column(Storage:="_免運費", DbType:="Bit NOT NULL")>
    Public Property 免運費() As Boolean
        Get
            Return Me._免運費
        End Get
        Set(ByVal value As Boolean)
            If ((Me._免運費 = value) = False) Then
                Me.SendPropertyChanging()
                Me._免運費 = value
                Me.SendPropertyChanged("免運費")
            End If
        End Set
    End Property

    <Column(Storage:="_主說明", DbType:="NVarChar(MAX)")>
    Public Property 主說明() As String
        Get
            Return Me._主說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._主說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._主說明 = value
                Me.SendPropertyChanged("主說明")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,1) holds at most four integer digits and one decimal place; the setter neither
    ''' rounds nor range-checks, so such limits apply only when the value reaches the database.
    ''' </summary>
    <Column(Storage:="_點數", DbType:="Decimal(5,1) NOT NULL")>
    Public Property 點數() As Decimal
        Get
            Return Me._點數
        End Get
        Set(ByVal value As Decimal)
            If (Me._點數 <> value) Then
                Me.SendPropertyChanging()
                Me._點數 = value
                Me.SendPropertyChanged("點數")
            End If
        End Set
    End Property

    <Column(Storage:="_公版", DbType:="Bit NOT NULL")>
    Public Property 公版() As Boolean
        Get
            Return Me._公版
        End Get
        Set(ByVal value As Boolean)
            If ((Me._公版 = value) = False) Then
                Me.SendPropertyChanging()
                Me._公版 = value
                Me.SendPropertyChanged("公版")
            End If
        End Set
    End Property

    <Column(Storage:="_大圖", DbType:="Bit NOT NULL")>
    Public Property 大圖() As Boolean
        Get
            Return Me._大圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._大圖 = value) = False) Then
                Me.SendPropertyChanging()
                Me._大圖 = value
                Me.SendPropertyChanged("大圖")
            End If
        End Set
    End Property

    <Column(Storage:="_檔名代號", DbType:="NVarChar(30)")>
    Public Property 檔名代號() As String
        Get
            Return Me._檔名代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檔名代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._檔名代號 = value
                Me.SendPropertyChanged("檔名代號")
            End If
        End Set
    End Property

    <Column(Storage:="_計價參考", DbType:="TinyInt NOT NULL")>
    Public Property 計價參考() As Byte
        Get
            Return Me._計價參考
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價參考 = value) = False) Then
                Me.SendPropertyChanging()
                Me._計價參考 = value
                Me.SendPropertyChanged("計價參考")
            End If
        End Set
    End Property

    <Column(Storage:="_參考序號", DbType:="Int")>
    Public Property 參考序號() As Nullable(Of Integer)
        Get
            Return Me._參考序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._參考序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._參考序號 = value
                Me.SendPropertyChanged("參考序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney is mapped to Nullable(Of Decimal); the setter does not check SmallMoney's range
    ''' or its four-decimal scale.
    ''' </summary>
    <Column(Storage:="_倍率金額", DbType:="SmallMoney")>
    Public Property 倍率金額() As Nullable(Of Decimal)
        Get
            Return Me._倍率金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._倍率金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._倍率金額 = value
                Me.SendPropertyChanged("倍率金額")
            End If
        End Set
    End Property

    <Column(Storage:="_說明", DbType:="NVarChar(60)")>
    Public Property 說明() As String
        Get
            Return Me._說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._說明 = value
                Me.SendPropertyChanged("說明")
            End If
        End Set
    End Property

    <Column(Storage:="_耗材費", DbType:="Int")>
    Public Property 耗材費() As Nullable(Of Integer)
        Get
            Return Me._耗材費
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._耗材費.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._耗材費 = value
                Me.SendPropertyChanged("耗材費")
            End If
        End Set
    End Property

    <Column(Storage:="_列印寬度", DbType:="NVarChar(30)")>
    Public Property 列印寬度() As String
        Get
            Return Me._列印寬度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._列印寬度, value) = False) Then
                Me.SendPropertyChanging()
                Me._列印寬度 = value
                Me.SendPropertyChanged("列印寬度")
            End If
        End Set
    End Property

    <Column(Storage:="_M1序號", DbType:="Int")>
    Public Property M1序號() As Nullable(Of Integer)
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._M1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 價格位數 and 價格取捨 are stored as given; no rounding logic uses them in this class.
    ''' </summary>
    <Column(Storage:="_價格位數", DbType:="Int NOT NULL")>
    Public Property 價格位數() As Integer
        Get
            Return Me._價格位數
        End Get
        Set(ByVal value As Integer)
            If ((Me._價格位數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格位數 = value
                Me.SendPropertyChanged("價格位數")
            End If
        End Set
    End Property

    <Column(Storage:="_價格取捨", DbType:="TinyInt NOT NULL")>
    Public Property 價格取捨() As Byte
        Get
            Return Me._價格取捨
        End Get
        Set(ByVal value As Byte)
            If ((Me._價格取捨 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格取捨 = value
                Me.SendPropertyChanged("價格取捨")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="BigInt")>
    Public Property 順序() As Nullable(Of Long)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Nullable(Of Long))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the nullable columns, 免運費金額 is NOT NULL and starts at 0 on a new instance.
    ''' </summary>
    <Column(Storage:="_免運費金額", DbType:="Int NOT NULL")>
    Public Property 免運費金額() As Integer
        Get
            Return Me._免運費金額
        End Get
        Set(ByVal value As Integer)
            If ((Me._免運費金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._免運費金額 = value
                Me.SendPropertyChanged("免運費金額")
            End If
        End Set
    End Property

    <Column(Storage:="_損耗寬度", DbType:="Decimal(5,1)")>
    Public Property 損耗寬度() As Nullable(Of Decimal)
        Get
            Return Me._損耗寬度
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._損耗寬度.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._損耗寬度 = value
                Me.SendPropertyChanged("損耗寬度")
            End If
        End Set
    End Property

    <Column(Storage:="_額外選單", DbType:="NVarChar(500)")>
    Public Property 額外選單() As String
        Get
            Return Me._額外選單
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._額外選單, value) = False) Then
                Me.SendPropertyChanging()
                Me._額外選單 = value
                Me.SendPropertyChanged("額外選單")
            End If
        End Set
    End Property

    <Column(Storage:="_預設廠商", DbType:="VarChar(8)")>
    Public Property 預設廠商() As String
        Get
            Return Me._預設廠商
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._預設廠商, value) = False) Then
                Me.SendPropertyChanging()
                Me._預設廠商 = value
                Me.SendPropertyChanged("預設廠商")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No IsForeignKey flag here, so this is the parent end; PAM製程對應.PP序號 refers back to this row's
    ''' PP序號.
    ''' </summary>
    <Association(Name:="VPP明細_PAM製程對應", Storage:="_db製程對應", ThisKey:="PP序號", OtherKey:="PP序號")>
    Public Property db製程對應() As EntitySet(Of PAM製程對應)
        Get
            Return Me._db製程對應
        End Get
        Set(ByVal value As EntitySet(Of PAM製程對應))
            ' Assign refills the existing set from the given collection and never swaps the field,
            ' so the attach and detach callbacks stay wired to this instance.
            Me._db製程對應.Assign(value)
        End Set
    End Property

    <Association(Name:="VPP明細_PA7廠商成本", Storage:="_db廠商成本", ThisKey:="PP序號", OtherKey:="PP序號")>
    Public Property db廠商成本() As EntitySet(Of PA7廠商成本)
        Get
            Return Me._db廠商成本
        End Get
        Set(ByVal value As EntitySet(Of PA7廠商成本))
            ' Same pattern as db製程對應: the stored set object stays in place and only its contents
            ' come from value.
            Me._db廠商成本.Assign(value)
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Signals a pending change on this parent and then points the new child back at it. The
    ''' child's vPP明細 setter in turn adds the child to this set and copies this PP序號 into the child.
    ''' </summary>
    Private Sub attach_db製程對應(ByVal entity製程對應 As PAM製程對應)
        Me.SendPropertyChanging()
        entity製程對應.vPP明細 = Me
    End Sub
    ''' <summary>
    ''' Setting the child's reference to Nothing makes its setter zero the child's PP序號. If the
    ''' child has already cleared its own reference, the setter sees no change and returns at once.
    ''' </summary>
    Private Sub detach_db製程對應(ByVal entity製程對應 As PAM製程對應)
        Me.SendPropertyChanging()
        entity製程對應.vPP明細 = Nothing
    End Sub
    ''' <summary>
    ''' Only the back-reference on PA7廠商成本 is set here; whatever its setter does next is defined in
    ''' that class.
    ''' </summary>
    Private Sub attach_db廠商成本(ByVal entity廠商成本 As PA7廠商成本)
        Me.SendPropertyChanging()
        entity廠商成本.vPP明細 = Me
    End Sub
    Private Sub detach_db廠商成本(ByVal entity廠商成本 As PA7廠商成本)
        Me.SendPropertyChanging()
        entity廠商成本.vPP明細 = Nothing
    End Sub
End Class

''' <summary>
''' Composite key of PP序號 and CB序號. The row is the child end of three associations: PA2尾階 and VPP明細
''' both match on PP序號, and CB製程科目 matches CB序號 to its 序號.
''' </summary>
<Table(Name:="dbo.PAM製程對應")>
Public Class PAM製程對應
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _PP序號 As Integer
    Private _CB序號 As Integer
    Private _價格另計 As Boolean
    Private _PW序號 As Nullable(Of Integer)
    ''' <summary>
    ''' EntityRef fields hold each parent lazily; HasLoadedOrAssignedValue stays False until LINQ to
    ''' SQL loads the parent or a setter assigns one.
    ''' </summary>
    Private _vPA2尾階 As EntityRef(Of PA2尾階)
    Private _v製程科目 As EntityRef(Of CB製程科目)
    Private _vPP明細 As EntityRef(Of VPP明細)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' Casting Nothing gives each EntityRef its default empty state, with Entity set to Nothing
        ' and HasLoadedOrAssignedValue False.
        Me._vPA2尾階 = CType(Nothing, EntityRef(Of PA2尾階))
        Me._v製程科目 = CType(Nothing, EntityRef(Of CB製程科目))
        Me._vPP明細 = CType(Nothing, EntityRef(Of VPP明細))
    End Sub

    <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._PP序號 = value) = False) Then
                ' Once the vPA2尾階 reference has been loaded or assigned, PP序號 can change only by
                ' assigning another parent; writing the key directly throws
                ' ForeignKeyReferenceAlreadyHasValueException.
                If Me._vPA2尾階.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    <Column(Storage:="_CB序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property CB序號() As Integer
        Get
            Return Me._CB序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._CB序號 = value) = False) Then
                ' The same guard for CB序號: after v製程科目 is loaded or assigned, a direct write to
                ' the key throws.
                If Me._v製程科目.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CB序號 = value
                Me.SendPropertyChanged("CB序號")
            End If
        End Set
    End Property

    <Column(Storage:="_價格另計", DbType:="Bit NOT NULL")>
    Public Property 價格另計() As Boolean
        Get
            Return Me._價格另計
        End Get
        Set(ByVal value As Boolean)
            If ((Me._價格另計 = value) = False) Then
                Me.SendPropertyChanging()
                Me._價格另計 = value
                Me.SendPropertyChanged("價格另計")
            End If
        End Set
    End Property

    <Column(Storage:="_PW序號", DbType:="Int")>
    Public Property PW序號() As Nullable(Of Integer)
        Get
            Return Me._PW序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' PW序號 has no association in this class, so it can be changed freely without any
            ' reference check.
            If (Me._PW序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PW序號 = value
                Me.SendPropertyChanged("PW序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing and submitting deletes this row
    ''' instead of updating it. The CASCADE rule is only the declared database behaviour.
    ''' </summary>
    <Association(Name:="PA2尾階_PAM製程對應", Storage:="_vPA2尾階", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
    Public Property vPA2尾階() As PA2尾階
        Get
            Return Me._vPA2尾階.Entity
        End Get
        Set(ByVal value As PA2尾階)
            Dim previousValue As PA2尾階 = Me._vPA2尾階.Entity
            ' The second test lets the first assignment through even when it equals the current
            ' Nothing; for example, assigning Nothing to a fresh instance still zeroes PP序號 and
            ' marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._vPA2尾階.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before the old parent's collection is told to
                    ' remove this row, so any callback that clears the back-reference again finds
                    ' nothing left to change.
                    Me._vPA2尾階.Entity = Nothing
                    previousValue.db製程對應.Remove(Me)
                End If
                Me._vPA2尾階.Entity = value
                If ((value Is Nothing) = False) Then
                    value.db製程對應.Add(Me)
                    ' The key is copied straight into the field, bypassing the PP序號 setter and its
                    ' guard, so only the vPA2尾階 change is announced.
                    Me._PP序號 = value.PP序號
                Else
                    ' CType(Nothing, Integer) is 0, so a detached row keeps PP序號 = 0 until a new
                    ' parent is assigned.
                    Me._PP序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vPA2尾階")
            End If
        End Set
    End Property

    <Association(Name:="CB製程科目_PAM製程對應", Storage:="_v製程科目", ThisKey:="CB序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
    Public Property v製程科目() As CB製程科目
        Get
            Return Me._v製程科目.Entity
        End Get
        Set(ByVal value As CB製程科目)
            ' Unlike the other two reference setters, this one only swaps the entity. It neither
            ' updates a collection on CB製程科目 nor copies its 序號 into CB序號, and it has no
            ' first-assignment test.
            If (Object.Equals(Me._v製程科目.Entity, value) = False) Then
                Me.SendPropertyChanging()
                Me._v製程科目.Entity = value
                Me.SendPropertyChanged("v製程科目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' There is no DeleteOnNull here, so clearing this reference only zeroes PP序號. Both this setter
    ''' and vPA2尾階 write _PP序號, so the last assignment wins: parents with PP序號 5 and then 7 leave 7.
    ''' </summary>
    <Association(Name:="VPP明細_PAM製程對應", Storage:="_vPP明細", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=True)>
    Public Property vPP明細() As VPP明細
        Get
            Return Me._vPP明細.Entity
        End Get
        Set(ByVal value As VPP明細)
            Dim previousValue As VPP明細 = Me._vPP明細.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._vPP明細.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' VPP明細's detach callback sets this property to Nothing again; because the
                    ' entity is already Nothing and the reference counts as assigned, that nested
                    ' call does nothing.
                    Me._vPP明細.Entity = Nothing
                    previousValue.db製程對應.Remove(Me)
                End If
                Me._vPP明細.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Add runs VPP明細's attach callback, which assigns this property again; by then
                    ' the entity already equals value, so the nested call returns without raising
                    ' events or re-adding.
                    value.db製程對應.Add(Me)
                    Me._PP序號 = value.PP序號
                Else
                    Me._PP序號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("vPP明細")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before any field or reference changes, including from the association setters, so a
    ''' change tracker sees the state as it was before the change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Association setters pass the reference property's name, never the key's name, even though
    ''' the key field changes too.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
