' Maps accounting tables and one statistics row shape onto LINQ to SQL entities: one plain
' read-style row type, one summary row with change events, and two linked payment entities. The
' summary and payment types raise PropertyChanging before and PropertyChanged after each real
' change, which is how a DataContext tracks edits. 付款明細 and 應付沖帳 form a one-to-many pair whose
' setters keep both ends in step: the parent's EntitySet callbacks set the child's reference, and
' the child's reference setter adds itself to the parent's set and copies the parent's generated
' key.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports Vic.Func
Imports Vic.Data

Namespace A7帳款

    ''' <summary>
    ''' No member carries IsPrimaryKey, so LINQ to SQL can query this table but rejects inserts,
    ''' updates and deletes through it. Setters raise no events, so a DataContext cannot see edits
    ''' made to loaded rows.
    ''' </summary>
    <Table(Name:="Account.VCA代工帳款")> Public Class VCA代工帳款

        Private _客戶代號 As String
        <Column(Storage:="_客戶代號", DbType:="VarChar(8)")> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side, so a null backing field
                ' never throws here. With no events, the check only skips a same-value write.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        Private _出貨日期 As System.Nullable(Of Date)
        <Column(Storage:="_出貨日期", DbType:="Date")> Public Property 出貨日期() As System.Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._出貨日期.Equals(value) = False) Then
                    Me._出貨日期 = value
                End If
            End Set
        End Property

        Private _工單編號 As String
        ''' <summary>
        ''' Mapped as non-nullable, like 製程名稱 and the Money, SmallMoney and Int columns; the Decimal
        ''' and Integer members cannot hold Nothing anyway and read as 0 until set.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me._工單編號 = value
                End If
            End Set
        End Property

        Private _工單名稱 As String
        <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單名稱, value) = False) Then
                    Me._工單名稱 = value
                End If
            End Set
        End Property

        Private _應收月份 As String
        ''' <summary>
        ''' Char(4) is fixed length, so SQL Server pads a shorter value with trailing spaces when
        ''' storing it; compare read-back values with that in mind.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)")> Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me._應收月份 = value
                End If
            End Set
        End Property

        Private _未稅總額 As Decimal
        <Column(Storage:="_未稅總額", DbType:="Money NOT NULL")> Public Property 未稅總額() As Decimal
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._未稅總額 = value) _
                                = False) Then
                    Me._未稅總額 = value
                End If
            End Set
        End Property

        Private _稅額 As System.Nullable(Of Decimal)
        ''' <summary>
        ''' Nullable.Equals is True when both sides are Nothing, and Decimal equality ignores scale.
        ''' Setting 1.00 over a stored 1.0 therefore keeps 1.0 unchanged.
        ''' </summary>
        <Column(Storage:="_稅額", DbType:="Decimal(25,6)")> Public Property 稅額() As System.Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._稅額.Equals(value) = False) Then
                    Me._稅額 = value
                End If
            End Set
        End Property

        Private _製程名稱 As String
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property

        Private _摘要 As String
        <Column(Storage:="_摘要", DbType:="NVarChar(60)")> Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me._摘要 = value
                End If
            End Set
        End Property

        Private _數量 As String
        ''' <summary>
        ''' Held as text of up to 20 characters, not as a number, so any arithmetic needs the caller
        ''' to parse it first.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="NVarChar(20)")> Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = False) Then
                    Me._數量 = value
                End If
            End Set
        End Property

        Private _實際單價 As Decimal
        ''' <summary>
        ''' SmallMoney covers roughly ±214,748.3648 with four decimal places. The Decimal property
        ''' accepts larger values, which the database then refuses.
        ''' </summary>
        <Column(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")> Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._實際單價 = value) _
                                = False) Then
                    Me._實際單價 = value
                End If
            End Set
        End Property

        Private _實際金額 As Decimal
        <Column(Storage:="_實際金額", DbType:="Money NOT NULL")> Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._實際金額 = value) _
                                = False) Then
                    Me._實際金額 = value
                End If
            End Set
        End Property

        Private _磅數 As String
        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me._磅數 = value
                End If
            End Set
        End Property

        Private _紙別名稱 As String
        <Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別名稱, value) = False) Then
                    Me._紙別名稱 = value
                End If
            End Set
        End Property

        Private _製程順序 As Integer
        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程順序 = value) _
                                = False) Then
                    Me._製程順序 = value
                End If
            End Set
        End Property

        Private _項目順序 As System.Nullable(Of Integer)
        <Column(Storage:="_項目順序", DbType:="Int")> Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._項目順序.Equals(value) = False) Then
                    Me._項目順序 = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps a summary row per 客戶代號 and 結帳方式, the two members marked IsPrimaryKey, which together
    ''' identify a row for tracking. No Column gives a DbType, so the property types alone decide
    ''' the mapping.
    ''' </summary>
    <Table(Name:="")> Public Class VA應收統計
        Implements INotifyPropertyChanged, INotifyPropertyChanging

        ''' <summary>
        ''' One shared args object, built with an empty property name, is reused by every
        ''' PropertyChanging raised by any instance, so handlers cannot tell from it which property
        ''' is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As _
            PropertyChangingEventArgs = _
            New PropertyChangingEventArgs(String.Empty)

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _未稅應收 As System.Nullable(Of Decimal)

        Private _稅額 As System.Nullable(Of Decimal)

        Private _折讓金額 As System.Nullable(Of Decimal)

        Private _已收款 As Decimal

        Private _結帳方式 As Int32

        Private _帳款幣別 As Byte

        Private _未收款 As System.Nullable(Of Decimal)

        Private _含稅總額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Nothing is set up here: there are no associations, and every field starts at its type
        ''' default (Nothing or 0) until LINQ to SQL or a caller fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_客戶代號", IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' Changing-then-assign-then-changed is the order LINQ to SQL needs to snapshot the
                ' old value before it is overwritten; an equal value raises neither event.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶簡稱", CanBeNull:=False)> _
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

        <Column(Storage:="_未稅應收")> _
        Public Property 未稅應收() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅應收
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅應收.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅應收 = value
                    Me.SendPropertyChanged("未稅應收")
                End If
            End Set
        End Property

        <Column(Storage:="_稅額")> _
        Public Property 稅額() As System.Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._稅額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If
            End Set
        End Property

        <Column(Storage:="_折讓金額")> _
        Public Property 折讓金額() As System.Nullable(Of Decimal)
            Get
                Return Me._折讓金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._折讓金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓金額 = value
                    Me.SendPropertyChanged("折讓金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 已收款 is a plain Decimal while the other amounts here are Nullable, so it reads as 0
        ''' rather than Nothing when never assigned.
        ''' </summary>
        <Column(Storage:="_已收款")> _
        Public Property 已收款() As Decimal
            Get
                Return Me._已收款
            End Get
            Set(ByVal value As Decimal)
                If ((Me._已收款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已收款 = value
                    Me.SendPropertyChanged("已收款")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second half of the composite key; with 客戶代號 it must be unique per row for identity
        ''' tracking to keep rows apart.
        ''' </summary>
        <Column(Storage:="_結帳方式", IsPrimaryKey:=True)> _
        Public Property 結帳方式() As Int32
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Int32)
                If ((Me._結帳方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as a Byte, so only 0 to 255 fit; 幣別E reads the same field as an enum.
        ''' </summary>
        <Column(Storage:="_帳款幣別")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Column(Storage:="_未收款")> _
        Public Property 未收款() As System.Nullable(Of Decimal)
            Get
                Return Me._未收款
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未收款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未收款 = value
                    Me.SendPropertyChanged("未收款")
                End If
            End Set
        End Property

        <Column(Storage:="_含稅總額")> _
        Public Property 含稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._含稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._含稅總額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._含稅總額 = value
                    Me.SendPropertyChanged("含稅總額")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            ' In VB, Is binds tighter than Not, so this tests that PropertyChangingEvent, the
            ' hidden delegate field behind the event, is not Nothing before raising.
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                            = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                            = True) Then
                ' Unlike the changing side, each call builds new args carrying the property name,
                ' so listeners learn which member changed.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' Not a mapped column, and it reads _帳款幣別 directly through EnumParse; setting 帳款幣別 raises
        ''' PropertyChanged only for "帳款幣別", never for "幣別E", so bindings on 幣別E are not told to
        ''' refresh.
        ''' </summary>
        Public ReadOnly Property 幣別E As frm.A1.E0_幣別
            Get
                Return EnumParse(Of frm.A1.E0_幣別)(_帳款幣別)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as 幣別E, over _結帳方式; it raises no event of its own when 結帳方式 changes.
        ''' </summary>
        Public ReadOnly Property 結帳方式E As frm.A1.E0_結帳方式
            Get
                Return EnumParse(Of frm.A1.E0_結帳方式)(_結帳方式)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Parent row of the payment pair. 序號 is its database-generated key, 應付沖帳 rows hang off it
    ''' through 付款序號, and it also points to one X21廠商資料 via 廠商代號 and to one 應付票據.
    ''' </summary>
    <Table(Name:="Account.付款明細")>
    Public Class 付款明細
        Implements INotifyPropertyChanged, INotifyPropertyChanging

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _序號 As Int32
        Private _廠商代號 As String
        Private _付款日期 As Date
        Private _支付方式 As String
        Private _款項類別 As Byte
        Private _金額 As Decimal
        Private _備註 As String
        ''' <summary>
        ''' Child collection; its attach and detach callbacks keep each child's v付款明細 pointing back
        ''' here.
        ''' </summary>
        Private _db應付沖帳 As EntitySet(Of 應付沖帳)
        Private _db應付票據 As EntityRef(Of 應付票據)
        ''' <summary>
        ''' Holds the loaded or assigned vendor entity. While it holds one, 廠商代號 cannot be set
        ''' directly.
        ''' </summary>
        Private _X21廠商資料 As EntityRef(Of X21廠商資料)

        Public Sub New()
            ' The EntitySet must be built with both callbacks before anything adds to it, or
            ' children added later would not get their back-reference set.
            Me._db應付沖帳 = New EntitySet(Of 應付沖帳)(AddressOf Me.attach_db應付沖帳, AddressOf Me.detach_db應付沖帳)
            Me._db應付票據 = New EntityRef(Of 應付票據)
            Me._X21廠商資料 = New EntityRef(Of X21廠商資料)
        End Sub
        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert means the value is read back after insert; before
        ''' that a new row holds 0, and any child that copied it also holds 0.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True)> _
        Public Property 序號() As Int32
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Int32)
                If ((Me._序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    ' Once the vendor reference is loaded or assigned, the key must change through
                    ' X21廠商資料 instead, which writes _廠商代號 itself. This throw keeps the key and
                    ' entity from disagreeing.
                    If Me._X21廠商資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property
        <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
        Public Property 付款日期() As Date
            Get
                Return Me._付款日期
            End Get
            Set(ByVal value As Date)
                If ((Me._付款日期 = value) _
                            = False) Then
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
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property
        <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")> _
        Public Property 款項類別() As Byte
            Get
                Return Me._款項類別
            End Get
            Set(ByVal value As Byte)
                If ((Me._款項類別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._款項類別 = value
                    Me.SendPropertyChanged("款項類別")
                End If
            End Set
        End Property
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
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
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Association(Name:="付款明細_應付沖帳", Storage:="_db應付沖帳", ThisKey:="序號", OtherKey:="付款序號")>
        Public Property db應付沖帳() As EntitySet(Of 應付沖帳)
            Get
                Return Me._db應付沖帳
            End Get
            Set(ByVal value As EntitySet(Of 應付沖帳))
                ' Assign fills the existing set instead of swapping the field, so the attach and
                ' detach callbacks stay wired to whatever is added or removed.
                Me._db應付沖帳.Assign(value)
            End Set
        End Property
        ''' <summary>
        ''' IsForeignKey False: the key lives on 應付票據 (its 付款序號 matched to this 序號), so this side
        ''' only mirrors the pairing and writes no key of its own.
        ''' </summary>
        <Association(Name:="付款明細_應付票據", Storage:="_db應付票據", ThisKey:="序號", OtherKey:="付款序號", IsUnique:=True, IsForeignKey:=False)>
        Public Property v應付票據() As 應付票據
            Get
                Return Me._db應付票據.Entity
            End Get
            Set(ByVal value As 應付票據)
                Dim previousValue As 應付票據 = Me._db應付票據.Entity
                ' Even an equal value is applied when nothing was loaded or assigned yet.
                ' Assigning marks the reference as set, so deferred loading will not overwrite it
                ' later.
                If Not Object.Equals(previousValue, value) OrElse Me._db應付票據.HasLoadedOrAssignedValue = False Then
                    Me.SendPropertyChanging()
                    If Not previousValue Is Nothing Then
                        Me._db應付票據.Entity = Nothing
                        ' The old partner is unlinked before the new one is set, so it does not
                        ' keep pointing back at this row.
                        previousValue.v付款明細 = Nothing
                    End If
                    Me._db應付票據.Entity = value
                    If Not value Is Nothing Then
                        ' Sets the back-reference on the new 應付票據 so both ends agree without a
                        ' second assignment by the caller.
                        value.v付款明細 = Me
                    End If
                    Me.SendPropertyChanged("v應付票據")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Foreign-key side: 廠商代號 here must match X21廠商資料.廠商代號, and the setter below keeps the two
        ''' equal.
        ''' </summary>
        <Association(Name:="X21廠商資料_付款明細", Storage:="_X21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=True)>
        Public Property X21廠商資料() As X21廠商資料
            Get
                Return Me._X21廠商資料.Entity
            End Get
            Set(ByVal value As X21廠商資料)
                Dim previousValue As X21廠商資料 = Me._X21廠商資料.Entity
                If Not Object.Equals(previousValue, value) OrElse Me._X21廠商資料.HasLoadedOrAssignedValue = False Then
                    Me.SendPropertyChanging()
                    If Not previousValue Is Nothing Then
                        Me._X21廠商資料.Entity = Nothing
                        ' Removing from the old vendor's 付款明細 collection, then adding to the new
                        ' one's below, keeps both vendors' collections consistent with this
                        ' reference.
                        previousValue.付款明細.Remove(Me)
                    End If
                    Me._X21廠商資料.Entity = value
                    If Not value Is Nothing Then
                        value.付款明細.Add(Me)
                        ' The backing field is written directly to skip the 廠商代號 setter, which
                        ' would throw now that the reference has a value. No separate change event
                        ' fires for 廠商代號.
                        Me._廠商代號 = value.廠商代號
                    Else
                        ' Clearing the vendor also clears the key string to Nothing.
                        Me._廠商代號 = Nothing
                    End If
                    Me.SendPropertyChanged("X21廠商資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same shared empty-name args pattern as in VA應收統計.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, 付款明細.emptyChangingEventArgs)
            End If
        End Sub
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Runs when a child joins db應付沖帳. Setting the child's reference makes its setter call Add
        ''' on this set again, which the EntitySet ignores for an entity it already holds, so the
        ''' two setters do not loop.
        ''' </summary>
        Private Sub attach_db應付沖帳(ByVal entity As 應付沖帳)
            Me.SendPropertyChanging()
            entity.v付款明細 = Me
        End Sub

        ''' <summary>
        ''' Runs when a child leaves the set. Setting its reference to Nothing also zeroes its 付款序號
        ''' and, through DeleteOnNull on that association, marks the child for deletion.
        ''' </summary>
        Private Sub detach_db應付沖帳(ByVal entity As 應付沖帳)
            Me.SendPropertyChanging()
            entity.v付款明細 = Nothing
        End Sub

    End Class

    ''' <summary>
    ''' Child row of 付款明細, keyed by 付款序號 plus 沖銷年月, so one payment can have one row per 沖銷年月 value.
    ''' </summary>
    <Table(Name:="Account.應付沖帳")>
    Public Class 應付沖帳
        Implements INotifyPropertyChanged, INotifyPropertyChanging

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _付款序號 As Int32
        Private _沖銷年月 As String
        Private _金額 As Decimal
        Private _折讓 As Decimal
        Private _折讓原因 As String
        Private _備註 As String
        Private _v付款明細 As EntityRef(Of 付款明細)
        ''' <summary>
        ''' Second reference over the same 付款序號 key, to VPD付款明細. Either association's setter writes
        ''' the shared key field, so the last one assigned decides 付款序號.
        ''' </summary>
        Private _v付款明細V As EntityRef(Of VPD付款明細)

        Public Sub New()
            Me._v付款明細 = New EntityRef(Of 付款明細)
            Me._v付款明細V = New EntityRef(Of VPD付款明細)
        End Sub
        ''' <summary>
        ''' Part of the composite key and also the foreign key for both associations below.
        ''' </summary>
        <Column(Storage:="_付款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 付款序號() As Int32
            Get
                Return Me._付款序號
            End Get
            Set(ByVal value As Int32)
                If ((Me._付款序號 = value) _
                            = False) Then
                    ' Only the v付款明細 reference is checked here. Once it is loaded or assigned, the
                    ' key must change through that property.
                    If Me._v付款明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._付款序號 = value
                    Me.SendPropertyChanged("付款序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NChar(4) is fixed length, and as half of the key it pairs with 付款序號 to make each row
        ''' unique.
        ''' </summary>
        <Column(Storage:="_沖銷年月", DbType:="NChar(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 沖銷年月() As String
            Get
                Return Me._沖銷年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._沖銷年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷年月 = value
                    Me.SendPropertyChanged("沖銷年月")
                End If
            End Set
        End Property
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property
        <Column(Storage:="_折讓", DbType:="Money NOT NULL")> _
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set(ByVal value As Decimal)
                If ((Me._折讓 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property
        <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._折讓原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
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

        ''' <summary>
        ''' DeleteOnNull means that setting this reference to Nothing and submitting deletes the row
        ''' rather than leaving it orphaned. DeleteRule only describes the database rule and is not
        ''' applied by this class.
        ''' </summary>
        <Association(Name:="付款明細_應付沖帳", Storage:="_v付款明細", ThisKey:="付款序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property v付款明細() As 付款明細
            Get
                Return Me._v付款明細.Entity
            End Get
            Set(ByVal value As 付款明細)
                Dim previousValue As 付款明細 = Me._v付款明細.Entity
                If Not Object.Equals(previousValue, value) OrElse Me._v付款明細.HasLoadedOrAssignedValue = False Then
                    Me.SendPropertyChanging()
                    If Not previousValue Is Nothing Then
                        Me._v付款明細.Entity = Nothing
                        previousValue.db應付沖帳.Remove(Me)
                    End If
                    Me._v付款明細.Entity = value
                    If Not value Is Nothing Then
                        value.db應付沖帳.Add(Me)
                        ' The parent's current 序號 is copied. For a parent not yet inserted that is
                        ' 0, the identity default.
                        Me._付款序號 = value.序號
                    Else
                        ' Nothing on an Int32 field stores 0, so a detached child reads 付款序號 = 0.
                        Me._付款序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v付款明細")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Mirrors v付款明細 without DeleteOnNull, so clearing this reference alone zeroes the key but
        ''' does not mark the row for deletion.
        ''' </summary>
        <Association(Name:="VPD付款明細_應付沖帳", Storage:="_v付款明細V", ThisKey:="付款序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property v付款明細V() As VPD付款明細
            Get
                Return Me._v付款明細V.Entity
            End Get
            Set(ByVal value As VPD付款明細)
                Dim previousValue As VPD付款明細 = Me._v付款明細V.Entity
                If Not Object.Equals(previousValue, value) OrElse Me._v付款明細V.HasLoadedOrAssignedValue = False Then
                    Me.SendPropertyChanging()
                    If Not previousValue Is Nothing Then
                        Me._v付款明細V.Entity = Nothing
                        previousValue.db應付沖帳.Remove(Me)
                    End If
                    Me._v付款明細V.Entity = value
                    If Not value Is Nothing Then
                        value.db應付沖帳.Add(Me)
                        ' Overwrites the same _付款序號 that v付款明細 sets, with the 序號 of the VPD付款明細
                        ' entity.
                        Me._付款序號 = value.序號
                    Else
                        Me._付款序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v付款明細V")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                ' Reuses this class's own shared empty-name args, so changing events carry no
                ' property name.
                RaiseEvent PropertyChanging(Me, 應付沖帳.emptyChangingEventArgs)
            End If
        End Sub
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                ' New args carrying the member name on every real change, matching the names
                ' passed by each setter above.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
