' Maps accounting tables onto LINQ to SQL entity classes. 應付票據 points one-to-one at a 付款明細 row
' through 付款序號. VPD付款明細 owns a set of 應付沖帳 rows and computes its remaining 餘額 from them. Both
' classes raise PropertyChanging before each real change and PropertyChanged after it, so a
' DataContext can track edits, and their setters keep both ends of each association in step.
' VAN付款月結餘額 and VPA應付對帳 are flat column holders with plain setters, no notifications and no
' primary key, so they are only read through LINQ to SQL.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A7帳款

''' <summary>
''' Maps Account.應付票據. 付款序號 is both the primary key and the foreign key to 付款明細.序號, so each row
''' refers to one 付款明細, and no two rows here can refer to the same one.
''' </summary>
<Table(Name:="Account.應付票據")> _
Public Class 應付票據
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing key. The 付款序號 setter writes it when no reference is held, and the v付款明細 setter
    ''' writes it directly.
    ''' </summary>
    Private _付款序號 As Integer
    Private _支票號碼 As String
    Private _到期日 As Date
    Private _付款銀行 As String
    ''' <summary>
    ''' Holds the referenced 付款明細. The EntityRef lets LINQ to SQL defer loading it until the v付款明細
    ''' getter reads Entity.
    ''' </summary>
    Private _v付款明細 As EntityRef(Of 付款明細)

    <Column(Storage:="_付款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 付款序號() As Integer
        Get
            Return Me._付款序號
        End Get
        Set(value As Integer)
            ' The key may only change while nothing is loaded or assigned in the EntityRef;
            ' otherwise the raw key and the referenced entity would disagree. To repoint the row,
            ' set v付款明細, which rewrites the key itself.
            If ((Me._付款序號 = value) _
                        = False) Then
                If Me._v付款明細.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Changing is raised before the field is written, so a tracking DataContext can
                ' capture the original value first; Changed follows with the property name for
                ' bindings. Every notifying setter below keeps this same order.
                Me.SendPropertyChanging()
                Me._付款序號 = value
                Me.SendPropertyChanged("付款序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(12). String.Equals treats Nothing and an empty string as different, so
    ''' switching between them still raises both events.
    ''' </summary>
    <Column(Storage:="_支票號碼", DbType:="NVarChar(12)")> _
    Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._支票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._支票號碼 = value
                Me.SendPropertyChanged("支票號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL column mapped to a non-nullable Date, so a new instance carries the default Date
    ''' value until it is set or loaded.
    ''' </summary>
    <Column(Storage:="_到期日", DbType:="Date NOT NULL")> _
    Public Property 到期日() As Date
        Get
            Return Me._到期日
        End Get
        Set(value As Date)
            If ((Me._到期日 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._到期日 = value
                Me.SendPropertyChanged("到期日")
            End If
        End Set
    End Property

    <Column(Storage:="_付款銀行", DbType:="NVarChar(50)")> _
    Public Property 付款銀行() As String
        Get
            Return Me._付款銀行
        End Get
        Set(value As String)
            If (String.Equals(Me._付款銀行, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款銀行 = value
                Me.SendPropertyChanged("付款銀行")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-one link where 付款序號 equals 付款明細.序號. DeleteOnNull makes LINQ to SQL delete this row on
    ''' SubmitChanges once the reference is set to Nothing; DeleteRule only affects a schema
    ''' generated from the mapping.
    ''' </summary>
    <Association(Name:="付款明細_應付票據", Storage:="_v付款明細", ThisKey:="付款序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
    Public Property v付款明細() As 付款明細
        Get
            ' Reading Entity is the point where LINQ to SQL loads the referenced row if it is
            ' still deferred.
            Return Me._v付款明細.Entity
        End Get
        Set(value As 付款明細)
            Dim previousValue As 付款明細 = Me._v付款明細.Entity
            ' Proceeds when the target differs, or when nothing has been loaded or assigned yet.
            ' That way the first assignment, even of Nothing, still marks the reference as
            ' assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v付款明細.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Detaches the old 付款明細 first by clearing its v應付票據, so after the switch no
                ' previous parent still points back at this row.
                If (Not (previousValue) Is Nothing) Then
                    Me._v付款明細.Entity = Nothing
                    previousValue.v應付票據 = Nothing
                End If
                Me._v付款明細.Entity = value
                ' Copies the parent's 序號 straight into the field and bypasses the 付款序號 setter,
                ' whose guard would throw now that a value is assigned. Example: assigning a 付款明細
                ' whose 序號 is 57 leaves 付款序號 at 57.
                If (Not (value) Is Nothing) Then
                    value.v應付票據 = Me
                    Me._付款序號 = value.序號
                Else
                    ' Nothing converts to 0 for an Integer, so clearing the reference leaves 付款序號
                    ' at 0.
                    Me._付款序號 = Nothing
                End If
                Me.SendPropertyChanged("v付款明細")
            End If
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' The EntityRef starts with nothing loaded or assigned. Because of that, 付款序號 can be set
        ' on a new instance before any reference is attached.
        Me._v付款明細 = New EntityRef(Of 付款明細)()
        Return
    End Sub

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Shared because every change sends the same args with an empty name, so PropertyChanging
    ''' listeners learn that the object is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate VB generates for the event; testing it
        ' skips raising when no handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Avoids allocating PropertyChangedEventArgs when nothing subscribes.
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class



''' <summary>
''' Maps Account.VPD付款明細, keyed by 序號. It is the parent side of the 應付沖帳 rows whose 付款序號 equals this
''' 序號.
''' </summary>
<Table(Name:="Account.VPD付款明細")> _
Public Class VPD付款明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _序號 As Integer
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _電話 As String
    Private _接洽人員 As String
    Private _付款日期 As Date
    Private _支付方式 As String
    Private _款項類別 As Byte
    Private _金額 As Decimal
    Private _備註 As String
    ''' <summary>
    ''' Nullable, unlike 應付票據.到期日, because this column is Date without NOT NULL.
    ''' </summary>
    Private _到期日 As Date?
    Private _支票號碼 As String
    Private _帳款幣別 As Byte
    Private _付款銀行 As String
    ''' <summary>
    ''' Child 應付沖帳 rows. The EntitySet loads them lazily and runs the attach and detach callbacks as
    ''' rows are added or removed.
    ''' </summary>
    Private _db應付沖帳 As EntitySet(Of 應付沖帳)


    <Column(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            ' Unlike 應付票據.付款序號, this key has no guard, and changing it does not touch the 付款序號 of
            ' rows already in db應付沖帳.
            If ((Me._序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks the column as rejecting Nothing; VarChar(8) caps the value at 8
    ''' characters.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set(value As String)
            If (String.Equals(Me._電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set(value As String)
            If (String.Equals(Me._接洽人員, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
    Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(value As Date)
            If ((Me._付款日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._付款日期 = value
                Me.SendPropertyChanged("付款日期")
            End If
        End Set
    End Property

    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(value As String)
            If (String.Equals(Me._支付方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so the stored value ranges from 0 to 255.
    ''' </summary>
    <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")> _
    Public Property 款項類別() As Byte
        Get
            Return Me._款項類別
        End Get
        Set(value As Byte)
            If ((Me._款項類別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._款項類別 = value
                Me.SendPropertyChanged("款項類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money amount of the payment; 餘額 subtracts the attached 應付沖帳 amounts from it.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(value As Decimal)
            If ((Me._金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(300)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到期日", DbType:="Date")> _
    Public Property 到期日() As Global.System.Nullable(Of Date)
        Get
            Return Me._到期日
        End Get
        Set(ByVal value As Date?)
            ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing against a
            ' date as unequal, so clearing a set date still raises both events.
            If (Me._到期日.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到期日 = value
                Me.SendPropertyChanged("到期日")
            End If
        End Set
    End Property


    <Column(Storage:="_支票號碼", DbType:="NVarChar(12)")> _
    Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._支票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._支票號碼 = value
                Me.SendPropertyChanged("支票號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as a byte; 幣別E passes this same byte to Vic.Func.EnumParse to obtain an frm.A1.E0_幣別.
    ''' </summary>
    <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set(value As Byte)
            If ((Me._帳款幣別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    <Column(Storage:="_付款銀行", DbType:="NVarChar(50)")> _
    Public Property 付款銀行() As String
        Get
            Return Me._付款銀行
        End Get
        Set(value As String)
            If (String.Equals(Me._付款銀行, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款銀行 = value
                Me.SendPropertyChanged("付款銀行")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Not a foreign key on this side. The key lives in 應付沖帳.付款序號, and each child links back
    ''' through its v付款明細V property.
    ''' </summary>
    <Association(Name:="VPD付款明細_應付沖帳", Storage:="_db應付沖帳", ThisKey:="序號", OtherKey:="付款序號")> _
    Public Property db應付沖帳() As EntitySet(Of 應付沖帳)
        Get
            Return Me._db應付沖帳
        End Get
        Set(value As EntitySet(Of 應付沖帳))
            ' Assign replaces the contents of the existing EntitySet instead of swapping the
            ' instance, so the callbacks wired in the constructor stay in effect.
            Me._db應付沖帳.Assign(value)
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Wires the callbacks so that adding an 應付沖帳 to db應付沖帳 points its v付款明細V at this object,
        ' and removing one sets it to Nothing.
        Me._db應付沖帳 = New EntitySet(Of 應付沖帳)(New Action(Of 應付沖帳)(AddressOf Me.attach_db應付沖帳), New Action(Of 應付沖帳)(AddressOf Me.detach_db應付沖帳))
        Return
    End Sub

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_db應付沖帳(ByVal entity As 應付沖帳)
        ' Signals a change on this parent before the child is relinked, in the same order the
        ' property setters use.
        Me.SendPropertyChanging()
        entity.v付款明細V = Me
    End Sub

    Private Sub detach_db應付沖帳(ByVal entity As 應付沖帳)
        ' Mirror of attach: the change is signalled first, then the removed child's back-reference
        ' is cleared.
        Me.SendPropertyChanging()
        entity.v付款明細V = Nothing
    End Sub

    ''' <summary>
    ''' Bindable, with RefreshProperties.All, so binding and designer tooling re-query every
    ''' property when this one is refreshed.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.All)> _
    Public ReadOnly Property 餘額 As Decimal
        Get
            ' Remaining amount is 金額 minus the 金額 of every attached 應付沖帳. Example: 金額 10000 with
            ' rows of 3000 and 2500 gives 4500, and with no rows it gives 10000, which is what Sum
            ' over an empty set would also yield. Count enumerates the set, so the first read can
            ' load the rows from the database. No PropertyChanged is sent under this name.
            Return If(_db應付沖帳.Count = 0, _金額,
                _金額 - _db應付沖帳.Sum(Function(r) r.金額))
        End Get
    End Property

    Public ReadOnly Property 幣別E As frm.A1.E0_幣別
        Get
            ' Converts the raw 帳款幣別 byte on every read; nothing is cached.
            Return Vic.Func.EnumParse(Of frm.A1.E0_幣別)(Me._帳款幣別)
        End Get
    End Property

End Class

''' <summary>
''' Maps Account.VAN付款月結餘額 with plain fields. Having no change notifications and no IsPrimaryKey
''' column, LINQ to SQL can read these rows but cannot submit changes for them.
''' </summary>
<Table(Name:="Account.VAN付款月結餘額")> _
Public Class VAN付款月結餘額

    Private _序號 As Integer
    Private _付款日期 As Date
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _餘額 As Decimal
    Private _沖銷筆數 As Integer


    <Column(Storage:="_序號", DbType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            ' The comparison only guards the assignment; this class raises no events, so skipping
            ' equal values has no other effect.
            If ((Me._序號 = value) = False) Then
                Me._序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
    Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(value As Date)
            If ((Me._付款日期 = value) = False) Then
                Me._付款日期 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored balance read from the table, unlike VPD付款明細.餘額, which is computed in memory from
    ''' child rows.
    ''' </summary>
    <Column(Storage:="_餘額", DbType:="Money NOT NULL")> _
    Public Property 餘額() As Decimal
        Get
            Return Me._餘額
        End Get
        Set(value As Decimal)
            If ((Me._餘額 = value) = False) Then
                Me._餘額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer count column, NOT NULL, so it is never Nothing.
    ''' </summary>
    <Column(Storage:="_沖銷筆數", DbType:="Int NOT NULL")> _
    Public Property 沖銷筆數() As Integer
        Get
            Return Me._沖銷筆數
        End Get
        Set(value As Integer)
            If ((Me._沖銷筆數 = value) = False) Then
                Me._沖銷筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Maps Account.VPA應付對帳 in the same read-only style: plain setters, no notifications and no primary
''' key.
''' </summary>
<Table(Name:="Account.VPA應付對帳")> _
Public Class VPA應付對帳

    ''' <summary>
    ''' Nullable SmallDateTime, which SQL Server stores to the minute, so seconds read back as zero.
    ''' </summary>
    Private _日期 As Date?
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _營業稅別 As Byte
    Private _發包方式 As Byte
    Private _摘要 As String
    Private _工單編號 As String
    Private _客戶簡稱 As String
    Private _工單名稱 As String
    Private _項目 As String
    Private _工作說明 As String
    ''' <summary>
    ''' 數量 is text (NVarChar(20)), not a number, so any arithmetic on it has to parse it first.
    ''' </summary>
    Private _數量 As String
    Private _單價 As Decimal
    ''' <summary>
    ''' Nullable Money, while 單價 and the 成本單價 columns are NOT NULL and never Nothing.
    ''' </summary>
    Private _金額 As Decimal?
    Private _備註 As String
    ''' <summary>
    ''' Char(4) is fixed length, so SQL Server pads shorter values with trailing spaces and they
    ''' come back padded.
    ''' </summary>
    Private _應付月份 As String
    ''' <summary>
    ''' Nullable Int. Nullable.Equals treats two Nothing values as equal when deciding whether to
    ''' assign.
    ''' </summary>
    Private _沖銷 As Integer?
    Private _製程名稱 As String
    Private _成本單價1 As Decimal
    Private _成本單價2 As Decimal
    Private _成本單價3 As Decimal
    Private _序號 As Integer
    Private _計價方式 As Integer
    Private _磅價 As Decimal
    Private _色 As Decimal

    <Column(Storage:="_日期", DbType:="SmallDateTime")> _
    Public Property 日期() As Date?
        Get
            Return Me._日期
        End Get
        Set(value As Date?)
            If (Me._日期.Equals(value) = False) Then
                Me._日期 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

   ''' <summary>
   ''' TinyInt NOT NULL, mapped to Byte with range 0 to 255.
   ''' </summary>
   <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(value As Byte)
            If ((Me._營業稅別 = value) = False) Then
                Me._營業稅別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(value As Byte)
            If ((Me._發包方式 = value) = False) Then
                Me._發包方式 = value
            End If
        End Set
    End Property

  <Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me._摘要 = value
            End If
        End Set
    End Property

    <Column(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me._工單編號 = value
            End If
        End Set
    End Property

 <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

 <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(value As String)
            If (String.Equals(Me._工單名稱, value) = False) Then
                Me._工單名稱 = value
            End If
        End Set
    End Property

 <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(value As String)
            If (String.Equals(Me._項目, value) = False) Then
                Me._項目 = value
            End If
        End Set
    End Property

 <Column(Storage:="_工作說明", DbType:="NVarChar(100)")> _
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set(value As String)
            If (String.Equals(Me._工作說明, value) = False) Then
                Me._工作說明 = value
            End If
        End Set
    End Property

 <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
    Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set(value As String)
            If (String.Equals(Me._數量, value) = False) Then
                Me._數量 = value
            End If
        End Set
    End Property

 <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(value As Decimal)
            If ((Me._單價 = value) = False) Then
                Me._單價 = value
            End If
        End Set
    End Property

  <Column(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As Decimal?
        Get
            Return Me._金額
        End Get
        Set(value As Decimal?)
            If (Me._金額.Equals(value) = False) Then
                Me._金額 = value
            End If
        End Set
    End Property

 <Column(Storage:="_備註", DbType:="NVarChar(100)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me._備註 = value
            End If
        End Set
    End Property

    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me._應付月份 = value
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷", DbType:="Int")> _
    Public Property 沖銷() As Integer?
        Get
            Return Me._沖銷
        End Get
        Set(value As Integer?)
            If (Me._沖銷.Equals(value) = False) Then
                Me._沖銷 = value
            End If
        End Set
    End Property

  ''' <summary>
  ''' NOT NULL with CanBeNull:=False, so rows always carry a value here.
  ''' </summary>
  <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me._製程名稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_成本單價1", DbType:="Money NOT NULL")> _
    Public Property 成本單價1() As Decimal
        Get
            Return Me._成本單價1
        End Get
        Set(value As Decimal)
            If ((Me._成本單價1 = value) = False) Then
                Me._成本單價1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_成本單價2", DbType:="Money NOT NULL")> _
    Public Property 成本單價2() As Decimal
        Get
            Return Me._成本單價2
        End Get
        Set(value As Decimal)
            If ((Me._成本單價2 = value) = False) Then
                Me._成本單價2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_成本單價3", DbType:="Money NOT NULL")> _
    Public Property 成本單價3() As Decimal
        Get
            Return Me._成本單價3
        End Get
        Set(value As Decimal)
            If ((Me._成本單價3 = value) = False) Then
                Me._成本單價3 = value
            End If
        End Set
    End Property

    <Column(Storage:="_序號", DbType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            If ((Me._序號 = value) = False) Then
                Me._序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_計價方式", DbType:="Int NOT NULL")> _
    Public Property 計價方式() As Integer
        Get
            Return Me._計價方式
        End Get
        Set(value As Integer)
            If ((Me._計價方式 = value) = False) Then
                Me._計價方式 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney holds four decimal places and a range of about plus or minus 214,748.3647.
    ''' </summary>
    <Column(Storage:="_磅價", DbType:="SmallMoney NOT NULL")> _
    Public Property 磅價() As Decimal
        Get
            Return Me._磅價
        End Get
        Set(value As Decimal)
            ' In VB the first = compares the two decimals and the second compares that Boolean
            ' with False, so this behaves like the other setters.
            If (Me._磅價 = value = False) Then
                Me._磅價 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,4) keeps 4 decimal places and 5 integer digits, so the largest storable value is
    ''' 99999.9999.
    ''' </summary>
    <Column(Storage:="_色", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 色() As Decimal
        Get
            Return Me._色
        End Get
        Set(value As Decimal)
            If (Me._色 = value = False) Then
                Me._色 = value
            End If
        End Set
    End Property

End Class

End Namespace
