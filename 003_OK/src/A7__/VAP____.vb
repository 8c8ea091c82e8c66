Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace A7帳款
    <Table(Name:="Account.VAP統籌付款")> _
    Public Class VAP統籌付款
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared, empty-named PropertyChanging argument is reused for every pre-change
        ''' notification in all instances, so setters allocate nothing for it. Listeners learn only
        ''' that some property is about to change, not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' This is the sole primary key column. The mapping sets no IsDbGenerated flag, so whatever
        ''' value this field holds when the row is inserted is the value sent to the database.
        ''' </summary>
        Private _序號 As Integer

        ''' <summary>
        ''' Half of the composite key to X23廠商帳務 and the whole key to X21廠商資料. The v廠商帳務 setter
        ''' writes this field directly, which bypasses the guard in the 廠商代號 property.
        ''' </summary>
        Private _廠商代號 As String

        ''' <summary>
        ''' Matched against 月份 on X23廠商帳務, paired with 廠商代號.
        ''' </summary>
        Private _應付月份 As String

        ''' <summary>
        ''' Nullable, so a NULL SmallDateTime column reads back as Nothing rather than a default
        ''' date.
        ''' </summary>
        Private _日期 As System.Nullable(Of Date)

        Private _金額 As System.Nullable(Of Decimal)

        Private _營業稅別 As Byte

        Private _摘要 As String

        ''' <summary>
        ''' Held as text, up to 20 characters, unlike the Decimal 完成數量; this class never parses it
        ''' as a number.
        ''' </summary>
        Private _數量 As String

        Private _單價 As Decimal

        Private _備註 As String

        Private _工單編號 As String

        Private _客戶代號 As String

        Private _工單名稱 As String

        Private _業務 As Integer

        Private _計價方式 As Integer

        Private _工作說明 As String

        Private _成本單價1 As Decimal

        Private _成本單價2 As Decimal

        Private _成本單價3 As Decimal

        Private _營業稅率 As Decimal

        ''' <summary>
        ''' Nullable Integer, so a row can leave this column NULL, unlike the NOT NULL Int columns
        ''' around it.
        ''' </summary>
        Private _記帳 As System.Nullable(Of Integer)

        Private _簽核人員 As Integer

        Private _簽核時間 As System.Nullable(Of Date)

        Private _報價姓名 As String

        Private _已對 As Boolean

        Private _色 As Decimal

        Private _完成數量 As Decimal

        ''' <summary>
        ''' Lazily loadable link to the X23廠商帳務 row. Its HasLoadedOrAssignedValue flag decides
        ''' whether the 廠商代號 and 應付月份 setters may run.
        ''' </summary>
        Private _v廠商帳務 As EntityRef(Of X23廠商帳務)

        Private _v廠商 As EntityRef(Of X21廠商資料)

        ''' <summary>
        ''' Starts both links empty and unassigned, so HasLoadedOrAssignedValue is False. The key
        ''' properties can be set freely until a query loads a link or code assigns one.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me._v廠商帳務 = New EntityRef(Of X23廠商帳務)
            Me._v廠商 = New EntityRef(Of X21廠商資料)
        End Sub

        <Column(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                ' Value types are compared with =, so assigning the current value again raises no
                ' events and leaves any change tracker untouched.
                If ((Me._序號 = value)  _
                            = false) Then
                    ' PropertyChanging is raised before the field is written so that a listener,
                    ' such as a DataContext tracking this entity, can still read the original
                    ' value.
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                ' String.Equals is ordinal and case-sensitive, and it treats two Nothing values as
                ' equal; changing "a" to "A" therefore counts as a change.
                If (String.Equals(Me._廠商代號, value) = false) Then
                    ' Once the X23 link holds a value, changing half of its key here would leave
                    ' the link and the key out of step, so the change must go through v廠商帳務. Only
                    ' that link is checked; a loaded v廠商 does not block this setter.
                    If Me._v廠商帳務.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Column(Storage:="_應付月份", DbType:="VarChar(8)")>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If (String.Equals(Me._應付月份, value) = false) Then
                    If Me._v廠商帳務.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Column(Storage:="_日期", DbType:="SmallDateTime")>  _
        Public Property 日期() As System.Nullable(Of Date)
            Get
                Return Me._日期
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing versus a
                ' date as different, so clearing a set date raises both events.
                If (Me._日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set
                ' TinyInt NOT NULL, so only Byte values from 0 to 255 fit.
                If ((Me._營業稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Column(Storage:="_摘要", DbType:="NVarChar(80)")>  _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="NVarChar(20)")>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_單價", DbType:="Money NOT NULL")>  _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set
                If ((Me._單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(100)")>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If (String.Equals(Me._備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does not reject Nothing, so the NOT NULL rule on this column is enforced only
        ''' when the row reaches the database.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set
                If (String.Equals(Me._工單名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_業務", DbType:="Int NOT NULL")>  _
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set
                If ((Me._業務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        <Column(Storage:="_計價方式", DbType:="Int NOT NULL")>  _
        Public Property 計價方式() As Integer
            Get
                Return Me._計價方式
            End Get
            Set
                If ((Me._計價方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價方式 = value
                    Me.SendPropertyChanged("計價方式")
                End If
            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(100)")>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If (String.Equals(Me._工作說明, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價1", DbType:="Money NOT NULL")>  _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set
                If ((Me._成本單價1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價2", DbType:="Money NOT NULL")>  _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set
                If ((Me._成本單價2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價3", DbType:="Money NOT NULL")>  _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set
                If ((Me._成本單價3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) holds two decimal places and at most three integer digits, so values up to
        ''' 999.99 fit.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                If ((Me._營業稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_記帳", DbType:="Int")>  _
        Public Property 記帳() As System.Nullable(Of Integer)
            Get
                Return Me._記帳
            End Get
            Set
                If (Me._記帳.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._記帳 = value
                    Me.SendPropertyChanged("記帳")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set
                If ((Me._簽核人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        <Column(Storage:="_簽核時間", DbType:="SmallDateTime")>  _
        Public Property 簽核時間() As System.Nullable(Of Date)
            Get
                Return Me._簽核時間
            End Get
            Set
                If (Me._簽核時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核時間 = value
                    Me.SendPropertyChanged("簽核時間")
                End If
            End Set
        End Property

        <Column(Storage:="_報價姓名", DbType:="NVarChar(14)")>  _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set
                If (String.Equals(Me._報價姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_已對", DbType:="Bit NOT NULL")>  _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set
                If ((Me._已對 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as Decimal(9,4): four decimal places and at most five integer digits.
        ''' </summary>
        <Column(Storage:="_色", DbType:="Decimal(9,4) NOT NULL")>  _
        Public Property 色() As Decimal
            Get
                Return Me._色
            End Get
            Set
                If ((Me._色 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._色 = value
                    Me.SendPropertyChanged("色")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4): four decimal places and at most ten integer digits.
        ''' </summary>
        <Column(Storage:="_完成數量", DbType:="Decimal(14,4) NOT NULL")>  _
        Public Property 完成數量() As Decimal
            Get
                Return Me._完成數量
            End Get
            Set
                If ((Me._完成數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Links the pair (廠商代號, 應付月份) to 廠商代號 and 月份 on X23廠商帳務. IsForeignKey marks this class as
        ''' the child side holding the key.
        ''' </summary>
        <Association(Name:="X23廠商帳務_VAP統籌付款", Storage:="_v廠商帳務", ThisKey:="廠商代號,應付月份", OtherKey:="廠商代號,月份", IsForeignKey:=true)>  _
        Public Property v廠商帳務() As X23廠商帳務
            Get
                Return Me._v廠商帳務.Entity
            End Get
            Set
                Dim previousValue As X23廠商帳務 = Me._v廠商帳務.Entity
                ' Also runs when the value equals the current one but the link was never loaded or
                ' assigned. Assigning Nothing to an untouched link therefore still marks it
                ' assigned and clears both key fields.
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._v廠商帳務.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        ' The link is cleared before this row is removed from the old parent's
                        ' collection. If that removal sets this property back to Nothing, the
                        ' check above finds Nothing already stored with the link assigned, and the
                        ' setter exits instead of recursing.
                        Me._v廠商帳務.Entity = CType(Nothing,X23廠商帳務)
                        previousValue.db統籌付款.Remove(Me)
                    End If
                    Me._v廠商帳務.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Adding the row to the new parent's db統籌付款 keeps both sides in step.
                        value.db統籌付款.Add(Me)
                        ' The keys are copied straight into the backing fields, which skips the
                        ' guard in the key setters (it would throw now that the link is assigned)
                        ' and skips their events. For example, a parent with 廠商代號 "V1" and 月份 "M1"
                        ' leaves this row with 廠商代號 "V1" and 應付月份 "M1".
                        Me._廠商代號 = value.廠商代號
                        Me._應付月份 = value.月份
                    Else
                        ' With no parent, both key fields become Nothing.
                        Me._廠商代號 = CType(Nothing,String)
                        Me._應付月份 = CType(Nothing,String)
                    End If
                    ' Only one PropertyChanged is raised, for v廠商帳務, even though 廠商代號 and 應付月份 may
                    ' also have changed.
                    Me.SendPropertyChanged("v廠商帳務")
                End If
            End Set
        End Property

        <Association(Name:="X21廠商資料_VAP統籌付款", Storage:="_v廠商", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=true)>  _
        Public Property v廠商() As X21廠商資料
            Get
                Return Me._v廠商.Entity
            End Get
            Set
                ' Unlike v廠商帳務, this setter only swaps the linked entity. It does not copy 廠商代號
                ' from the entity, it touches no collection on X21廠商資料, and it skips an equal
                ' value even if the link was never loaded.
                If (Object.Equals(Me._v廠商.Entity, value) = false) Then
                    Me.SendPropertyChanging
                    Me._v廠商.Entity = value
                    Me.SendPropertyChanged("v廠商")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a subclass can add work. The Nothing test on the generated
        ''' PropertyChangingEvent field skips raising when no handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new argument is built on each call because it carries the changed property's name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The class implements neither notification interface, and its setters raise no events. No
    ''' column is marked as primary key, so LINQ to SQL can read these rows but will not insert,
    ''' update or delete them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="")>  _
    Public Class VPB前期未付

        Private _廠商代號 As String

        Private _前期未付 As Decimal

        Private _預付餘額 As Decimal

        ''' <summary>
        ''' Has no DbType, so the column type is inferred from String. The two Decimal columns below
        ''' are value types and cannot hold Nothing.
        ''' </summary>
        <Column(Storage:="_廠商代號", CanBeNull:=false)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                ' Writes only on a change, but with no events, since nothing is listening through
                ' an interface here.
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_前期未付")>  _
        Public Property 前期未付() As Decimal
            Get
                Return Me._前期未付
            End Get
            Set
                If ((Me._前期未付 = value)  _
                            = false) Then
                    Me._前期未付 = value
                End If
            End Set
        End Property

        <Column(Storage:="_預付餘額")>  _
        Public Property 預付餘額() As Decimal
            Get
                Return Me._預付餘額
            End Get
            Set
                If ((Me._預付餘額 = value)  _
                            = false) Then
                    Me._預付餘額 = value
                End If
            End Set
        End Property
    End Class

End Namespace
