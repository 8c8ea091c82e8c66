' Maps rows of dbo.B3C工單紙張明細 to LINQ to SQL objects, one field and one notifying property per
' column. Every setter skips unchanged values, raises PropertyChanging before writing, then raises
' PropertyChanged with its own name, which lets a DataContext record original values and a bound
' view refresh. The row hangs off a B9C工單明細 and a V9C工單明細 through a single key column B9C序號.
' Assigning either association rewrites that key and points the other entity's back-reference at
' this row. After the B9C工單明細 reference has been loaded or assigned, the raw key is locked, and
' the association property is the only way to move the row.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace A4工單
''' <summary>
''' Without this TableAttribute, attribute-based LINQ to SQL mapping would not recognise the class
''' as the table dbo.B3C工單紙張明細.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B3C工單紙張明細")> _
Public Class B3C工單紙張明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every PropertyChanging raised by any instance reuses this one argument object with an empty
    ''' name. Handlers cannot tell which property is about to change, only that this object is.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Primary key generated by the database; a new, unsaved object reads 0 until the insert writes
    ''' the identity back.
    ''' </summary>
    Private _序 As Integer
    
    ''' <summary>
    ''' Key to the parent row, written by the B9C序號 setter and directly by both association setters.
    ''' </summary>
    Private _B9C序號 As Integer
    
    Private _磅數 As String
    
    Private _紙別名稱 As String
    
    Private _來紙規格 As String
    
    Private _來紙尺寸 As String
    
    Private _張數 As Integer
    
    ''' <summary>
    ''' Bit NOT NULL maps to Boolean. Only a flip between True and False passes the setter's guard
    ''' and raises events.
    ''' </summary>
    Private _捲筒 As Boolean
    
    Private _基重 As String
    
    ''' <summary>
    ''' 令重 is Decimal(9,4), so the column keeps four decimal places; the field itself holds whatever
    ''' Decimal is assigned, with no rounding.
    ''' </summary>
    Private _令重 As Decimal
    
    Private _價別 As Byte
    
    Private _成本牌價1 As Decimal
    
    Private _成本牌價2 As Decimal
    
    Private _成本牌價3 As Decimal
    
    Private _參考牌價 As Decimal
    
    Private _實際牌價 As Decimal
    
    Private _折扣 As Integer
    
    ''' <summary>
    ''' Unlike the same-named String field on B2C工單面積明細, 單位 here is a Byte mapped to TinyInt.
    ''' </summary>
    Private _單位 As Byte
    
    Private _總長米數 As Integer
    
    Private _總平方米 As Decimal
    
    Private _採購序號 As Integer
    
    Private _裁切開數 As Integer
    
    Private _裁成張數 As Integer
    
    Private _付印尺寸 As String
    
    ''' <summary>
    ''' Reference to the parent B9C工單明細. Until this is loaded or assigned, B9C序號 can still be
    ''' changed by hand.
    ''' </summary>
    Private _v工單明細 As EntityRef(Of B9C工單明細)
    
    ''' <summary>
    ''' Reference to a V9C工單明細 keyed on the same B9C序號. No DeleteOnNull is declared, so setting it
    ''' to Nothing leaves this row in place.
    ''' </summary>
    Private _v工單明細V As EntityRef(Of V9C工單明細)
    
    ''' <summary>
    ''' The constructor creates both references, because the B9C序號 and association setters
    ''' dereference them on first use. A new EntityRef starts with nothing loaded or assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._v工單明細 = New EntityRef(Of B9C工單明細)
        Me._v工單明細V = New EntityRef(Of V9C工單明細)
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated keeps this column out of inserts. AutoSync.OnInsert reads the new identity
    ''' back into _序 once the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' The guard makes an assignment of the same number a no-op: no events fire, and the
            ' change tracker sees no edit. Each scalar setter below repeats it.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL")> _
    Public Property B9C序號() As Integer
        Get
            Return Me._B9C序號
        End Get
        Set
            If ((Me._B9C序號 = value)  _
                        = false) Then
                ' Changing the key while a parent object is loaded or assigned would make the key
                ' and the reference disagree, so ForeignKeyReferenceAlreadyHasValueException stops
                ' it. Assign v工單明細 instead, which updates both.
                If Me._v工單明細.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                ' The order matters: Changing fires while the field still holds the old value,
                ' then the write, then Changed.
                Me.SendPropertyChanging
                Me._B9C序號 = value
                Me.SendPropertyChanged("B9C序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            ' String.Equals is ordinal and handles Nothing: Nothing to Nothing is equal, while
            ' Nothing to an empty string is a change that raises both events.
            If (String.Equals(Me._磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set
            If (String.Equals(Me._紙別名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")> _
    Public Property 來紙規格() As String
        Get
            Return Me._來紙規格
        End Get
        Set
            If (String.Equals(Me._來紙規格, value) = false) Then
                Me.SendPropertyChanging
                Me._來紙規格 = value
                Me.SendPropertyChanged("來紙規格")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(18) is declared in the mapping only; this setter accepts any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
    Public Property 來紙尺寸() As String
        Get
            Return Me._來紙尺寸
        End Get
        Set
            If (String.Equals(Me._來紙尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._來紙尺寸 = value
                Me.SendPropertyChanged("來紙尺寸")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")> _
    Public Property 張數() As Integer
        Get
            Return Me._張數
        End Get
        Set
            If ((Me._張數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._張數 = value
                Me.SendPropertyChanged("張數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_捲筒", DbType:="Bit NOT NULL")> _
    Public Property 捲筒() As Boolean
        Get
            Return Me._捲筒
        End Get
        Set
            ' Booleans compare by value, so assigning True over True returns without raising
            ' anything.
            If ((Me._捲筒 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._捲筒 = value
                Me.SendPropertyChanged("捲筒")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")> _
    Public Property 基重() As String
        Get
            Return Me._基重
        End Get
        Set
            If (String.Equals(Me._基重, value) = false) Then
                Me.SendPropertyChanging
                Me._基重 = value
                Me.SendPropertyChanged("基重")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 令重() As Decimal
        Get
            Return Me._令重
        End Get
        Set
            ' Decimal comparison is by numeric value: with 令重 = 12.5, assigning 12.5000 is equal
            ' and skipped, while 12.5001 raises both events.
            If ((Me._令重 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._令重 = value
                Me.SendPropertyChanged("令重")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set
            If ((Me._價別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney is represented as Decimal; no range or precision check happens on assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價1() As Decimal
        Get
            Return Me._成本牌價1
        End Get
        Set
            If ((Me._成本牌價1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本牌價1 = value
                Me.SendPropertyChanged("成本牌價1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價2() As Decimal
        Get
            Return Me._成本牌價2
        End Get
        Set
            If ((Me._成本牌價2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本牌價2 = value
                Me.SendPropertyChanged("成本牌價2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本牌價3() As Decimal
        Get
            Return Me._成本牌價3
        End Get
        Set
            If ((Me._成本牌價3 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本牌價3 = value
                Me.SendPropertyChanged("成本牌價3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考牌價", DbType:="SmallMoney NOT NULL")> _
    Public Property 參考牌價() As Decimal
        Get
            Return Me._參考牌價
        End Get
        Set
            If ((Me._參考牌價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._參考牌價 = value
                Me.SendPropertyChanged("參考牌價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際牌價", DbType:="SmallMoney NOT NULL")> _
    Public Property 實際牌價() As Decimal
        Get
            Return Me._實際牌價
        End Get
        Set
            If ((Me._實際牌價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._實際牌價 = value
                Me.SendPropertyChanged("實際牌價")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL, so 折扣 defaults to 0 on a new object and can never be Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int NOT NULL")> _
    Public Property 折扣() As Integer
        Get
            Return Me._折扣
        End Get
        Set
            If ((Me._折扣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折扣 = value
                Me.SendPropertyChanged("折扣")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Byte spans 0 to 255, matching TinyInt, so any Byte assignment fits the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")> _
    Public Property 單位() As Byte
        Get
            Return Me._單位
        End Get
        Set
            If ((Me._單位 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總長米數", DbType:="Int NOT NULL")> _
    Public Property 總長米數() As Integer
        Get
            Return Me._總長米數
        End Get
        Set
            If ((Me._總長米數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._總長米數 = value
                Me.SendPropertyChanged("總長米數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")> _
    Public Property 總平方米() As Decimal
        Get
            Return Me._總平方米
        End Get
        Set
            ' 總平方米 maps to Decimal(15,2). Assigning 3.456 stores 3.456 in the field, because this
            ' setter does no rounding to two places.
            If ((Me._總平方米 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._總平方米 = value
                Me.SendPropertyChanged("總平方米")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Int column: the value is not tied to any association in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購序號", DbType:="Int NOT NULL")> _
    Public Property 採購序號() As Integer
        Get
            Return Me._採購序號
        End Get
        Set
            If ((Me._採購序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購序號 = value
                Me.SendPropertyChanged("採購序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL")> _
    Public Property 裁切開數() As Integer
        Get
            Return Me._裁切開數
        End Get
        Set
            If ((Me._裁切開數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裁切開數 = value
                Me.SendPropertyChanged("裁切開數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁成張數", DbType:="Int NOT NULL")> _
    Public Property 裁成張數() As Integer
        Get
            Return Me._裁成張數
        End Get
        Set
            If ((Me._裁成張數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裁成張數 = value
                Me.SendPropertyChanged("裁成張數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The length limit of the mapped column is not checked here, as with the other NVarChar
    ''' properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set
            If (String.Equals(Me._付印尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey B9C序號 joins to 序號 on B9C工單明細. DeleteOnNull means LINQ to SQL deletes this row at
    ''' SubmitChanges once the property is set to Nothing. DeleteRule CASCADE only matters when the
    ''' schema is generated from the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B3C工單紙張明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)> _
    Public Property v工單明細() As B9C工單明細
        Get
            Return Me._v工單明細.Entity
        End Get
        Set
            Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
            ' The body runs when the entity differs or the reference is still unloaded and
            ' unassigned. The first assignment of Nothing therefore also counts, setting
            ' HasLoadedOrAssignedValue and firing events.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v工單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' When detaching from a previous parent, this reference is emptied before db工單紙張明細
                ' on that parent is cleared.
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細.Entity = Nothing
                    ' If this assignment calls back into v工單明細 with Nothing, previousValue is
                    ' already Nothing and the reference counts as assigned, so the guard returns
                    ' without repeating the detach.
                    previousValue.db工單紙張明細 = Nothing
                End If
                Me._v工單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Link the new parent's back-reference to this row before copying its key.
                    value.db工單紙張明細 = Me
                    ' Goes straight to the field, because the B9C序號 setter would now throw. Only
                    ' the "v工單明細" name is reported to PropertyChanged, not "B9C序號".
                    Me._B9C序號 = value.序號
                Else
                    ' With no parent, the NOT NULL key falls back to 0, the default Integer.
                    Me._B9C序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("v工單明細")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second association over B9C序號, targeting V9C工單明細. It writes the same key field, so the key
    ''' follows whichever of the two references was assigned most recently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="V9C工單明細_B3C工單紙張明細", Storage:="_v工單明細V", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=true)> _
    Public Property v工單明細V() As V9C工單明細
        Get
            Return Me._v工單明細V.Entity
        End Get
        Set
            Dim previousValue As V9C工單明細 = Me._v工單明細V.Entity
            ' Uses the same first-assignment and inequality guard as v工單明細.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v工單明細V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細V.Entity = Nothing
                    ' The V9C工單明細 side keeps its link in db紙張明細, which is cleared on the old
                    ' entity and set on the new one.
                    previousValue.db紙張明細 = Nothing
                End If
                Me._v工單明細V.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db紙張明細 = Me
                    ' Copies the V9C工單明細 序號 into the shared key, which also changes the key that
                    ' v工單明細 is joined on.
                    Me._B9C序號 = value.序號
                Else
                    ' Clearing this reference zeroes the key shared with v工單明細.
                    Me._B9C序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("v工單明細V")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanging with the shared empty-name arguments, and only when a handler is
    ''' attached, so setters stay cheap when nothing listens.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Allocates a PropertyChangedEventArgs per call, naming the property that changed, and only
    ''' when a handler is attached to PropertyChanged.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
