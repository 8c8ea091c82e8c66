' Maps two database tables to LINQ to SQL entity classes, B2C工單面積明細 and B3C工單紙張明細. Each row hangs
' off one B9C工單明細 row through the integer key B9C序號. Every mapped property follows one pattern:
' compare the new value with the stored field, and only if it differs raise PropertyChanging,
' write the field, then raise PropertyChanged with the property name, so the LINQ to SQL change
' tracker and any data binding see edits. The v工單明細 association keeps the object link, the
' parent's back reference and the key field in step. Once the association has been loaded or
' assigned, the key can no longer be set directly.
Imports System.Data.Linq.Mapping
Namespace DC26
''' <summary>
''' Each instance stands for one row of dbo.B2C工單面積明細. The association's ThisKey names the B9C序號
''' property by string, so renaming that property means updating the attribute as well.
''' </summary>
<Table(Name:="dbo.B2C工單面積明細")> _
Public Class B2C工單面積明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' event of every instance, so listeners learn that something is about to change but not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer
    Private _B9C序號 As Integer
    Private _工作類別 As String
    Private _面積尺寸 As String
    Private _價別 As Byte
    Private _單價依據 As Byte
    Private _成本基價1 As Decimal
    Private _成本基價2 As Decimal
    Private _成本基價3 As Decimal
    Private _參考基價 As Decimal
    Private _基本價 As Decimal
    Private _基本面積 As Decimal
    Private _開單數量 As System.Nullable(Of Integer)
    Private _單位 As String
    Private _MO序號 As Integer
    Private _M1序號 As Integer
    ''' <summary>
    ''' Holds the parent row together with a flag for whether it has been loaded or assigned; both
    ''' the B9C序號 setter and the v工單明細 setter read that flag.
    ''' </summary>
    Private _v工單明細 As System.Data.Linq.EntityRef(Of B9C工單明細)
    Public Sub New()
        MyBase.New()
        ' EntityRef is a structure, so assigning Nothing resets it to its default: no entity and
        ' HasLoadedOrAssignedValue False, which leaves B9C序號 free to be set directly until the
        ' association is touched.
        Me._v工單明細 = Nothing
    End Sub
    ''' <summary>
    ''' Identity primary key: the database generates the value and AutoSync.OnInsert copies it back
    ''' into _序 after the insert, so a value set before submitting is replaced by the generated one.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' The equality test means reassigning the current value raises no events, so the
            ' change tracker is not told of an edit that did not happen.
            If ((Me._序 = value) _
                        = False) Then
                ' PropertyChanging must fire before the field is written; LINQ to SQL uses it to
                ' copy the original values, and writing first would lose them.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    <Column(Storage:="_B9C序號", DbType:="Int NOT NULL")> _
    Public Property B9C序號() As Integer
        Get
            Return Me._B9C序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._B9C序號 = value) _
                        = False) Then
                ' Once v工單明細 has been loaded or assigned, the key belongs to the association. For
                ' example, after linking a parent whose 序號 is 42, setting B9C序號 to 43 throws here,
                ' while setting 42 again is skipped by the equality test above and does not throw.
                If Me._v工單明細.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._B9C序號 = value
                Me.SendPropertyChanged("B9C序號")
            End If
        End Set
    End Property
    <Column(Storage:="_工作類別", DbType:="NVarChar(100)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            ' String.Equals treats two Nothing values as equal but Nothing and an empty string as
            ' different, so switching between those two still raises both events.
            If (System.String.Equals(Me._工作類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property
    <Column(Storage:="_面積尺寸", DbType:="NVarChar(18)")> _
    Public Property 面積尺寸() As String
        Get
            Return Me._面積尺寸
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._面積尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._面積尺寸 = value
                Me.SendPropertyChanged("面積尺寸")
            End If
        End Set
    End Property
    <Column(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    <Column(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set(ByVal value As Byte)
            If ((Me._單價依據 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property
    <Column(Storage:="_成本基價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價1() As Decimal
        Get
            Return Me._成本基價1
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本基價1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本基價1 = value
                Me.SendPropertyChanged("成本基價1")
            End If
        End Set
    End Property
    <Column(Storage:="_成本基價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價2() As Decimal
        Get
            Return Me._成本基價2
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本基價2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本基價2 = value
                Me.SendPropertyChanged("成本基價2")
            End If
        End Set
    End Property
    <Column(Storage:="_成本基價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價3() As Decimal
        Get
            Return Me._成本基價3
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本基價3 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本基價3 = value
                Me.SendPropertyChanged("成本基價3")
            End If
        End Set
    End Property
    <Column(Storage:="_參考基價", DbType:="SmallMoney NOT NULL")> _
    Public Property 參考基價() As Decimal
        Get
            Return Me._參考基價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._參考基價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._參考基價 = value
                Me.SendPropertyChanged("參考基價")
            End If
        End Set
    End Property
    <Column(Storage:="_基本價", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價() As Decimal
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._基本價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column keeps four decimal places, while SmallMoney columns above hold the price fields.
    ''' </summary>
    <Column(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 基本面積() As Decimal
        Get
            Return Me._基本面積
        End Get
        Set(ByVal value As Decimal)
            If ((Me._基本面積 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本面積 = value
                Me.SendPropertyChanged("基本面積")
            End If
        End Set
    End Property
    <Column(Storage:="_開單數量", DbType:="Int")> _
    Public Property 開單數量() As System.Nullable(Of Integer)
        Get
            Return Me._開單數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: Nothing against Nothing is equal, but Nothing against 0 is not, so
            ' clearing a count of 0 to Nothing counts as a change.
            If (Me._開單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開單數量 = value
                Me.SendPropertyChanged("開單數量")
            End If
        End Set
    End Property
    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    <Column(Storage:="_MO序號", DbType:="Int NOT NULL")> _
    Public Property MO序號() As Integer
        Get
            Return Me._MO序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._MO序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._MO序號 = value
                Me.SendPropertyChanged("MO序號")
            End If
        End Set
    End Property
    <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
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
    ''' <summary>
    ''' Links this row to its parent: ThisKey B9C序號 matches the parent's 序號. DeleteOnNull means that
    ''' setting this property to Nothing marks the row for deletion on the next submit instead of
    ''' saving it without a parent, and the mapping declares cascade delete from the parent.
    ''' </summary>
    <Association(Name:="B9C工單明細_B2C工單面積明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property v工單明細() As B9C工單明細
        Get
            ' Reading Entity may load the parent on demand when the reference has not been loaded
            ' yet.
            Return Me._v工單明細.Entity
        End Get
        Set(ByVal value As B9C工單明細)
            Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
            ' Runs when the parent changes, or when the reference has never been loaded or
            ' assigned. That makes even a first assignment equal to the current empty value go
            ' through and mark the reference assigned, after which B9C序號 can no longer be set
            ' directly.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._v工單明細.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Detach from the old parent first: clear this side, then the parent's back
                ' reference, so the old parent no longer points at this row before the new one is
                ' attached.
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細.Entity = Nothing
                    previousValue.db工單面積明細 = Nothing
                End If
                Me._v工單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The parent keeps a single reference of this type rather than a collection,
                    ' so attaching makes this row the parent's one area detail.
                    value.db工單面積明細 = Me
                    ' The key field is written directly, bypassing the B9C序號 setter, which would
                    ' throw now that the reference is assigned; no separate change event is raised
                    ' for B9C序號.
                    Me._B9C序號 = value.序號
                Else
                    ' With no parent the key falls back to 0, the Integer default.
                    Me._B9C序號 = CType(Nothing, Integer)
                End If
                ' The single PropertyChanged named v工單明細 covers both the link change and the key
                ' change.
                Me.SendPropertyChanged("v工單明細")
            End If
        End Set
    End Property
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Overridable so a subclass can hook the pre-change notification; nothing is raised when no
    ''' handler is subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Builds a fresh args object on each call carrying the property name, unlike the shared empty
    ''' one used for PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
''' <summary>
''' Same pattern as B2C工單面積明細, but for rows of dbo.B3C工單紙張明細, with paper columns instead of area
''' columns and its own back reference on the parent, db工單紙張明細.
''' </summary>
<Table(Name:="dbo.B3C工單紙張明細")> _
Public Class B3C工單紙張明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Shared within this class only, and separate from the first class's field of the same name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Private _序 As Integer
    Private _B9C序號 As Integer
    Private _磅數 As String
    Private _紙別名稱 As String
    Private _來紙規格 As String
    Private _來紙尺寸 As String
    Private _張數 As Integer
    Private _捲筒 As Boolean
    Private _基重 As String
    Private _令重 As Decimal
    Private _價別 As Byte
    Private _總長米數 As Integer
    Private _總平方米 As Decimal
    Private _成本牌價1 As Decimal
    Private _成本牌價2 As Decimal
    Private _成本牌價3 As Decimal
    Private _參考牌價 As Decimal
    Private _實際牌價 As Decimal
    Private _折扣 As Integer
    Private _單位 As Byte
    Private _採購序號 As Integer
    Private _裁切開數 As Integer
    Private _裁成張數 As Integer
    Private _付印尺寸 As String
    ''' <summary>
    ''' Parent reference with the same loaded-or-assigned rule: once it is set, B9C序號 is locked.
    ''' </summary>
    Private _v工單明細 As System.Data.Linq.EntityRef(Of B9C工單明細)
    Public Sub New()
        MyBase.New()
        ' Resets the structure to its default, so the key stays directly settable until the
        ' association is used.
        Me._v工單明細 = Nothing
    End Sub
    ''' <summary>
    ''' As in the first class, _序 is generated by the database and filled in after insert.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    <Column(Storage:="_B9C序號", DbType:="Int NOT NULL")> _
    Public Property B9C序號() As Integer
        Get
            Return Me._B9C序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._B9C序號 = value) _
                        = False) Then
                ' Same lock as the area detail: after the parent is linked, the key can change
                ' only through v工單明細.
                If Me._v工單明細.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._B9C序號 = value
                Me.SendPropertyChanged("B9C序號")
            End If
        End Set
    End Property
    <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string compare unequal here too, so moving between them raises
            ' events.
            If (System.String.Equals(Me._磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property
    <Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._紙別名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property
    <Column(Storage:="_來紙規格", DbType:="NVarChar(14)")> _
    Public Property 來紙規格() As String
        Get
            Return Me._來紙規格
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._來紙規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._來紙規格 = value
                Me.SendPropertyChanged("來紙規格")
            End If
        End Set
    End Property
    <Column(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
    Public Property 來紙尺寸() As String
        Get
            Return Me._來紙尺寸
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._來紙尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._來紙尺寸 = value
                Me.SendPropertyChanged("來紙尺寸")
            End If
        End Set
    End Property
    <Column(Storage:="_張數", DbType:="Int NOT NULL")> _
    Public Property 張數() As Integer
        Get
            Return Me._張數
        End Get
        Set(ByVal value As Integer)
            If ((Me._張數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._張數 = value
                Me.SendPropertyChanged("張數")
            End If
        End Set
    End Property
    <Column(Storage:="_捲筒", DbType:="Bit NOT NULL")> _
    Public Property 捲筒() As Boolean
        Get
            Return Me._捲筒
        End Get
        Set(ByVal value As Boolean)
            ' Only a real flip from False to True, or back, raises the events.
            If ((Me._捲筒 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._捲筒 = value
                Me.SendPropertyChanged("捲筒")
            End If
        End Set
    End Property
    <Column(Storage:="_基重", DbType:="NVarChar(8)")> _
    Public Property 基重() As String
        Get
            Return Me._基重
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._基重, value) = False) Then
                Me.SendPropertyChanging()
                Me._基重 = value
                Me.SendPropertyChanged("基重")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column keeps four decimal places.
    ''' </summary>
    <Column(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 令重() As Decimal
        Get
            Return Me._令重
        End Get
        Set(ByVal value As Decimal)
            If ((Me._令重 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._令重 = value
                Me.SendPropertyChanged("令重")
            End If
        End Set
    End Property
    <Column(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    <Column(Storage:="_總長米數", DbType:="Int NOT NULL")> _
    Public Property 總長米數() As Integer
        Get
            Return Me._總長米數
        End Get
        Set(ByVal value As Integer)
            If ((Me._總長米數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._總長米數 = value
                Me.SendPropertyChanged("總長米數")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column keeps two decimal places.
    ''' </summary>
    <Column(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")> _
    Public Property 總平方米() As Decimal
        Get
            Return Me._總平方米
        End Get
        Set(ByVal value As Decimal)
            If ((Me._總平方米 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._總平方米 = value
                Me.SendPropertyChanged("總平方米")
            End If
        End Set
    End Property
    <Column(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價1() As Decimal
        Get
            Return Me._成本牌價1
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本牌價1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本牌價1 = value
                Me.SendPropertyChanged("成本牌價1")
            End If
        End Set
    End Property
    <Column(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價2() As Decimal
        Get
            Return Me._成本牌價2
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本牌價2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本牌價2 = value
                Me.SendPropertyChanged("成本牌價2")
            End If
        End Set
    End Property
    <Column(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價3() As Decimal
        Get
            Return Me._成本牌價3
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本牌價3 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本牌價3 = value
                Me.SendPropertyChanged("成本牌價3")
            End If
        End Set
    End Property
    <Column(Storage:="_參考牌價", DbType:="SmallMoney NOT NULL")> _
    Public Property 參考牌價() As Decimal
        Get
            Return Me._參考牌價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._參考牌價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._參考牌價 = value
                Me.SendPropertyChanged("參考牌價")
            End If
        End Set
    End Property
    <Column(Storage:="_實際牌價", DbType:="SmallMoney NOT NULL")> _
    Public Property 實際牌價() As Decimal
        Get
            Return Me._實際牌價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._實際牌價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._實際牌價 = value
                Me.SendPropertyChanged("實際牌價")
            End If
        End Set
    End Property
    <Column(Storage:="_折扣", DbType:="Int NOT NULL")> _
    Public Property 折扣() As Integer
        Get
            Return Me._折扣
        End Get
        Set(ByVal value As Integer)
            If ((Me._折扣 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._折扣 = value
                Me.SendPropertyChanged("折扣")
            End If
        End Set
    End Property
    <Column(Storage:="_單位", DbType:="TinyInt NOT NULL")> _
    Public Property 單位() As Byte
        Get
            Return Me._單位
        End Get
        Set(ByVal value As Byte)
            If ((Me._單位 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    <Column(Storage:="_採購序號", DbType:="Int NOT NULL")> _
    Public Property 採購序號() As Integer
        Get
            Return Me._採購序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._採購序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._採購序號 = value
                Me.SendPropertyChanged("採購序號")
            End If
        End Set
    End Property
    <Column(Storage:="_裁切開數", DbType:="Int NOT NULL")> _
    Public Property 裁切開數() As Integer
        Get
            Return Me._裁切開數
        End Get
        Set(ByVal value As Integer)
            If ((Me._裁切開數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._裁切開數 = value
                Me.SendPropertyChanged("裁切開數")
            End If
        End Set
    End Property
    <Column(Storage:="_裁成張數", DbType:="Int NOT NULL")> _
    Public Property 裁成張數() As Integer
        Get
            Return Me._裁成張數
        End Get
        Set(ByVal value As Integer)
            If ((Me._裁成張數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._裁成張數 = value
                Me.SendPropertyChanged("裁成張數")
            End If
        End Set
    End Property
    <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set(ByVal value As String)
            If (System.String.Equals(Me._付印尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same behaviour as the first class's association: setting it to Nothing deletes this row on
    ''' submit through DeleteOnNull, and the key is copied from the parent's 序號.
    ''' </summary>
    <Association(Name:="B9C工單明細_B3C工單紙張明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property v工單明細() As B9C工單明細
        Get
            Return Me._v工單明細.Entity
        End Get
        Set(ByVal value As B9C工單明細)
            Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
            ' Taken when the parent changes, or when the reference is still neither loaded nor
            ' assigned.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._v工單明細.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old parent's db工單紙張明細 is cleared so that it no longer points here.
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細.Entity = Nothing
                    previousValue.db工單紙張明細 = Nothing
                End If
                Me._v工單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db工單紙張明細 = Me
                    ' Written to the field to get past the lock in the B9C序號 setter. For example,
                    ' linking a parent whose 序號 is 7 sets B9C序號 to 7 without a B9C序號 change event.
                    Me._B9C序號 = value.序號
                Else
                    ' No parent leaves the key at 0, the Integer default.
                    Me._B9C序號 = CType(Nothing, Integer)
                End If
                ' One PropertyChanged, named v工單明細, covers both the link and the key change.
                Me.SendPropertyChanged("v工單明細")
            End If
        End Set
    End Property
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Same empty-name args as the first class, so handlers cannot tell which property is
            ' about to change.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object per call carries the actual property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

End Namespace
