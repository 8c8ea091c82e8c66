' Maps one row of dbo.VCO工單訂單簡表 for LINQ to SQL, pairing a work-order number and its O2序號 line
' with a product link and quantity columns. Every column setter ignores an unchanged value, raises
' PropertyChanging, stores the value, then raises PropertyChanged, so a tracking DataContext can
' snapshot the old value before the edit. Two foreign-key associations sit on EntityRef fields.
' v工單 keeps 工單編號 and the parent's db訂單簡表 collection in step, while v產品資料 is keyed by AX42序號. The
' two read-only X42 properties read through v產品資料 for data binding and fall back to an empty
' string when no product key is set.
Namespace A4工單
''' <summary>
''' A row is identified by the three IsPrimaryKey columns together: 工單編號, O2序號 and 組.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VCO工單訂單簡表")> _
Public Class VCO工單訂單簡表
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' raise, so nothing is allocated per change, but a handler cannot learn from it which property
    ''' is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _工單編號 As String
    Private _O2序號 As Integer
    Private _品名 As String
    Private _客戶代號 As String
    ''' <summary>
    ''' Nullable key into X42產品資料. While it is empty, the X42 display properties return String.Empty
    ''' without touching v產品資料.
    ''' </summary>
    Private _AX42序號 As System.Nullable(Of Integer)
    ''' <summary>
    ''' Decimal(9,4) in the database, so a saved value keeps at most four decimal places and five
    ''' integer digits.
    ''' </summary>
    Private _模數 As Decimal
    Private _製作數量 As Integer
    Private _損耗數量 As Integer
    Private _出庫存 As Integer
    Private _入庫序號 As System.Nullable(Of Integer)
    Private _組 As Integer
    Private _完工率 As Integer
    Private _最近完工 As System.Nullable(Of Date)
    ''' <summary>
    ''' Deferred reference to the parent work-order row, with 工單編號 as its foreign key. The v工單
    ''' setter keeps the reference and the key in step.
    ''' </summary>
    Private _v工單 As Global.System.Data.Linq.EntityRef(Of VC1工單狀態)
    Private _v產品資料 As Global.System.Data.Linq.EntityRef(Of X42產品資料)

    Public Sub New()
        MyBase.New()
        ' Sets both references to an empty EntityRef, which holds no entity and reports
        ' HasLoadedOrAssignedValue as False until it is loaded or assigned.
        Me._v工單 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of VC1工單狀態))
        Me._v產品資料 = CType(Nothing, Global.System.Data.Linq.EntityRef(Of X42產品資料))
    End Sub

    ''' <summary>
    ''' First part of the composite key. VarChar(12) NOT NULL describes the column only; this setter
    ''' checks neither length nor null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                ' Once the work-order reference is loaded or assigned, the key cannot be edited
                ' directly, because it would then disagree with v工單. Change it by assigning v工單
                ' instead.
                If Me._v工單.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Raised before the field changes so that change tracking can record the original
                ' value first. Storing first would lose the old value.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
    Public Property AX42序號() As System.Nullable(Of Integer)
        Get
            Return Me._AX42序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal, so assigning Nothing over Nothing
            ' raises no events.
            If (Me._AX42序號.Equals(value) = False) Then
                ' Same rule as the work-order key: after v產品資料 is loaded or assigned, this key is
                ' locked and any differing value throws.
                If Me._v產品資料.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._AX42序號 = value
                Me.SendPropertyChanged("AX42序號")
            End If
        End Set
    End Property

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
    ''' Third key column. Rows that share 工單編號 and O2序號 differ only by 組.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工率", DbType:="Int NOT NULL")> _
    Public Property 完工率() As Integer
        Get
            Return Me._完工率
        End Get
        Set(ByVal value As Integer)
            If ((Me._完工率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._完工率 = value
                Me.SendPropertyChanged("完工率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only minute precision, so seconds in an assigned Date do not survive a
    ''' save.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近完工", DbType:="SmallDateTime")> _
    Public Property 最近完工() As System.Nullable(Of Date)
        Get
            Return Me._最近完工
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._最近完工.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._最近完工 = value
                Me.SendPropertyChanged("最近完工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ThisKey and OtherKey both name 工單編號, which links this row to the VC1工單狀態 row with the same
    ''' number. IsForeignKey marks this class as the child side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VCO工單訂單簡表", Storage:="_v工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=True)> _
    Public Property v工單() As VC1工單狀態
        Get
            Return Me._v工單.Entity
        End Get
        Set(ByVal value As VC1工單狀態)
            Dim previousValue As VC1工單狀態 = Me._v工單.Entity
            ' Proceeds on a real change, or on the first assignment to a reference that was never
            ' loaded. Even assigning Nothing in that case marks the reference as assigned and
            ' clears the key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v工單.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    ' The reference is cleared before this row leaves the old parent's collection.
                    ' If that removal calls back into this setter with Nothing, the check above
                    ' sees no change and stops.
                    Me._v工單.Entity = Nothing
                    previousValue.db訂單簡表.Remove(Me)
                End If
                Me._v工單.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    ' Joins the new parent's collection, then copies its 工單編號 straight into the
                    ' field. This bypasses the key setter, which would throw now that the
                    ' reference is assigned.
                    value.db訂單簡表.Add(Me)
                    Me._工單編號 = value.工單編號
                Else
                    Me._工單編號 = CType(Nothing, String)
                End If
                Me.SendPropertyChanged("v工單")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_VCO工單訂單簡表", Storage:="_v產品資料", ThisKey:="AX42序號", OtherKey:="序號", IsForeignKey:=True)> _
    Public Property v產品資料() As X42產品資料
        Get
            Return Me._v產品資料.Entity
        End Get
        Set(ByVal value As X42產品資料)
            ' Only the referenced entity is swapped. AX42序號 and any collection on X42產品資料 are left
            ' as they are, and only the v產品資料 change events fire.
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
    ''' Overridable so a subclass can intercept notifications. Every column setter calls this before
    ''' it stores a value and SendPropertyChanged after.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>工單列印備註</summary>
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property X42工單備註() As String
        Get
            ' The product row is read only when AX42序號 has a value. Its note then goes through
            ' Vic.VFunction.IsNull with an empty-string fallback. With no key, the result is
            ' String.Empty and v產品資料 is never loaded.
            If AX42序號.HasValue Then Return Vic.VFunction.IsNull(v產品資料.工單備註, "")
            Return String.Empty
        End Get
    End Property

    ''' <summary>產品分類</summary>
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property X42產品分類() As String
        Get
            ' Same path as X42工單備註, applied to the product's 產品分類 column.
            If AX42序號.HasValue Then Return Vic.VFunction.IsNull(v產品資料.產品分類, "")
            Return String.Empty
        End Get
    End Property
End Class
End Namespace
