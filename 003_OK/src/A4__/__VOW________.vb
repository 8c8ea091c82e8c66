' Maps one row of dbo.VOW工單製作來源 for LINQ to SQL. Each row combines a work-order line with its
' order, customer, sales staff, delivery and quantity columns. Every column setter ignores an
' unchanged value, raises PropertyChanging, stores the value and then raises PropertyChanged,
' which is what lets a DataContext track edits. v工單 keeps 工單編號 synchronized with the parent
' VC1工單狀態 and its db工單製作來源 collection, and AX42序號 is locked once v產品資料 is loaded or assigned.
' After the mapped members come unmapped bound properties: one derives the stocked quantity from
' 製作數量 and 損耗數量, one holds a stock-confirmation flag, and others format product details read
' through v產品資料.
Namespace A4工單
''' <summary>
''' A row is identified by 工單編號, O2序號 and 組 together, the three IsPrimaryKey columns.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VOW工單製作來源")> _
Public Class VOW工單製作來源
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared PropertyChangingEventArgs with an empty name serves every property. Listeners
    ''' learn that something is changing, not what.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _工單編號 As String
    Private _O2序號 As Integer
    ''' <summary>
    ''' Nullable value with no association declared on it, so it is a plain column here and can be
    ''' changed freely.
    ''' </summary>
    Private _O1序號 As System.Nullable(Of Integer)
    Private _訂單號碼 As String
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _AX42序號 As System.Nullable(Of Integer)
    Private _產品編號 As String
    Private _品名 As String
    Private _數量 As Integer
    ''' <summary>
    ''' TinyInt maps to Byte, so 進度 is limited to 0 through 255.
    ''' </summary>
    Private _進度 As Byte
    Private _O2狀態 As Integer
    Private _模數 As Decimal
    Private _製作數量 As Integer
    Private _損耗數量 As Integer
    Private _出庫存 As Integer
    Private _入庫序號 As System.Nullable(Of Integer)
    Private _服務業務 As Integer
    Private _助理業務 As Integer
    Private _預交日期 As System.Nullable(Of Date)
    Private _業務姓名 As String
    Private _助理姓名 As String
    ''' <summary>
    ''' Money NOT NULL in the database, which stores four decimal places, mapped to Decimal here.
    ''' </summary>
    Private _損耗率 As Decimal
    Private _組 As Integer
    Private _送貨名稱 As String
    ''' <summary>
    ''' Nullable TinyInt, so an empty value is allowed alongside 0 through 255.
    ''' </summary>
    Private _送貨地點 As System.Nullable(Of Byte)
    Private _v工單 As Global.System.Data.Linq.EntityRef(Of VC1工單狀態)
    Private _v產品資料 As Global.System.Data.Linq.EntityRef(Of X42產品資料)

    ''' <summary>
    ''' Unmapped field backing 入庫確認. Because it is not a column, LINQ to SQL neither loads nor saves
    ''' it, and it exists only on this object.
    ''' </summary>
    Dim m_stockCheck As Boolean = _入庫序號.HasValue

    Public Sub New()
        MyBase.New()
        ' Both references start as empty EntityRef values, with nothing loaded or assigned.
        Me._v工單 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of VC1工單狀態))
        Me._v產品資料 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of X42產品資料))
    End Sub

    ''' <summary>
    ''' First part of the composite key. VarChar(12) NOT NULL describes the column; the setter
    ''' checks only equality and the association lock.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                ' With the work-order reference already loaded or assigned, editing the key
                ' directly throws. Assign v工單 instead, which rewrites this key itself.
                If Me._v工單.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Notification comes before the store so the change tracker can capture the
                ' original value.
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")> _
    Public Property O1序號() As System.Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal, so clearing an already empty value
            ' raises no events.
            If (Me._O1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(30) NOT NULL, and CanBeNull False marks the member as non-nullable in the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar holds Unicode text, up to 12 characters for the short customer name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign key for v產品資料, compared with Nullable Equals so that an empty value matches an empty
    ''' value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
    Public Property AX42序號() As System.Nullable(Of Integer)
        Get
            Return Me._AX42序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AX42序號.Equals(value) = False) Then
                ' Once v產品資料 is loaded or assigned, changing this key throws
                ' ForeignKeyReferenceAlreadyHasValueException.
                If Me._v產品資料.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._AX42序號 = value
                Me.SendPropertyChanged("AX42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(50), stored as its own column next to AX42序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2狀態", DbType:="Int NOT NULL")> _
    Public Property O2狀態() As Integer
        Get
            Return Me._O2狀態
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2狀態 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._O2狀態 = value
                Me.SendPropertyChanged("O2狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,4): a saved value keeps up to five integer digits and four decimals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._模數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._模數 = value
                Me.SendPropertyChanged("模數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL")> _
    Public Property 製作數量() As Integer
        Get
            Return Me._製作數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._製作數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._製作數量 = value
                Me.SendPropertyChanged("製作數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗數量", DbType:="Int NOT NULL")> _
    Public Property 損耗數量() As Integer
        Get
            Return Me._損耗數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._損耗數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._損耗數量 = value
                Me.SendPropertyChanged("損耗數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")> _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As Integer)
            If ((Me._出庫存 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫序號", DbType:="Int")> _
    Public Property 入庫序號() As System.Nullable(Of Integer)
        Get
            Return Me._入庫序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._入庫序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._入庫序號 = value
                Me.SendPropertyChanged("入庫序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 服務業務 and 助理業務 are Int NOT NULL columns. The matching names 業務姓名 and 助理姓名 are separate mapped
    ''' columns, not looked up through an association.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._助理業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date keeps only the calendar day, so any time part of an assigned value is dropped on save.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期() As System.Nullable(Of Date)
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._預交日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._業務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._助理姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column that keeps four decimal places. Nothing in this class derives it from 製作數量 or
    ''' 損耗數量.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗率", DbType:="Money NOT NULL")> _
    Public Property 損耗率() As Decimal
        Get
            Return Me._損耗率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._損耗率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._損耗率 = value
                Me.SendPropertyChanged("損耗率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third composite-key column and, unlike 工單編號, not locked by any association.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set(ByVal value As Integer)
            If ((Me._組 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._組 = value
                Me.SendPropertyChanged("組")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
    Public Property 送貨名稱() As String
        Get
            Return Me._送貨名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨名稱 = value
                Me.SendPropertyChanged("送貨名稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt")> _
    Public Property 送貨地點() As System.Nullable(Of Byte)
        Get
            Return Me._送貨地點
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._送貨地點.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links to VC1工單狀態 on matching 工單編號 values. This class is the foreign-key side, and the parent
    ''' exposes the rows as db工單製作來源.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VOW工單製作來源", Storage:="_v工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=True)> _
    Public Property v工單() As VC1工單狀態
        Get
            Return Me._v工單.Entity
        End Get
        Set(ByVal value As VC1工單狀態)
            Dim previousValue As VC1工單狀態 = Me._v工單.Entity
            ' Runs on a real change, or the first time a never-loaded reference is assigned, even
            ' with Nothing.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v工單.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    ' The reference is cleared before removal from the old parent's collection.
                    ' Any callback into this setter with Nothing then sees no change and returns.
                    Me._v工單.Entity = Nothing
                    previousValue.db工單製作來源.Remove(Me)
                End If
                Me._v工單.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    ' Adds this row to the new parent's collection and writes the parent's 工單編號
                    ' straight to the field. The 工單編號 setter would throw here because the
                    ' reference is now assigned.
                    value.db工單製作來源.Add(Me)
                    Me._工單編號 = value.工單編號
                Else
                    ' Without a parent, the key field is emptied directly along with the
                    ' reference.
                    Me._工單編號 = CType(Nothing, String)
                End If
                Me.SendPropertyChanged("v工單")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_VOW工單製作來源", Storage:="_v產品資料", ThisKey:="AX42序號", OtherKey:="序號", IsForeignKey:=True)> _
    Public Property v產品資料() As X42產品資料
        Get
            Return Me._v產品資料.Entity
        End Get
        Set(ByVal value As X42產品資料)
            ' Swaps only the referenced entity. AX42序號 is not rewritten here, and no collection on
            ' X42產品資料 is updated.
            If (Object.Equals(Me._v產品資料.Entity, value) = False) Then
                Me.SendPropertyChanging()
                Me._v產品資料.Entity = value
                Me.SendPropertyChanged("v產品資料")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable hook. Every mapped setter calls it, then stores the value, then calls
    ''' SendPropertyChanged with the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' RefreshProperties.All tells bound property views to requery every property after this one
    ''' changes. Setting it alters 損耗數量, which also moves 已入庫.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.All)> _
    <System.ComponentModel.Bindable(True)> _
    Public Property 入庫量() As Integer
        Get
            ' Stocked quantity is the amount made minus the loss: 製作數量 100 and 損耗數量 5 give 95. The
            ' setter inverts this through the 損耗數量 property, so change events fire. With 製作數量 100,
            ' assigning 90 sets 損耗數量 to 10.
            Return _製作數量 - _損耗數量
        End Get
        Set(ByVal value As Integer)
            損耗數量 = _製作數量 - value
        End Set
    End Property

    ''' <summary>
    ''' Read-only and derived, so it changes only when 入庫序號, 製作數量 or 損耗數量 change. Repaint only asks
    ''' bound views to redraw.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 已入庫() As Integer
        Get
            ' Counts the stock only once 入庫序號 has a value. With 製作數量 100 and 損耗數量 5, the result is
            ' 95 if 入庫序號 is set and 0 if it is not.
            If _入庫序號.HasValue Then Return _製作數量 - _損耗數量
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Bindable flag that is not a database column, backed by m_stockCheck.
    ''' </summary>
    <System.ComponentModel.Bindable(True)> _
    Public Property 入庫確認() As Boolean
        Get
            Return m_stockCheck
        End Get
        Set(ByVal value As Boolean)
            ' If 入庫序號 has a value, the flag is forced to True whatever is assigned; otherwise it
            ' takes the assigned value. No change events are raised for it.
            m_stockCheck = If(_入庫序號.HasValue OrElse value, True, False)
        End Set
    End Property

    ''' <summary>
    ''' Unmapped text of the product's three dimensions, read through v產品資料.
    ''' </summary>
    Public ReadOnly Property X42長寬高() As String
        Get
            ' With no product key, v產品資料 is not touched and the result is String.Empty.
            If AX42序號.HasValue Then
                With v產品資料
                    ' Each dimension is printed with up to four decimals and trailing zeros
                    ' dropped. For example, 120.5, 80 and 30.25 become 120.5x80x30.25.
                    Return String.Format("{0:0.####}x{1:0.####}x{2:0.####}", .長mm, .寬mm, .高mm)
                End With
            End If
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property 產品型式() As String
        Get
            ' v產品資料 is read only when AX42序號 is set, and its 產品型式 is returned as stored.
            If AX42序號.HasValue Then Return v產品資料.產品型式
            Return String.Empty
        End Get
    End Property

End Class
End Namespace
