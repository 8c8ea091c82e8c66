' Maps one row of the Wag.W11薪資明細 table to the LINQ to SQL entity W11薪資明細. Its columns hold text
' keys, Boolean flags, Int amounts and minute counts, and SmallMoney or Money rates. Each mapped
' property reads and writes the private field named by its ColumnAttribute Storage. LINQ to SQL
' fills those fields directly when it loads a row, while a caller going through a setter raises
' PropertyChanging, stores the value, then raises PropertyChanged, and only when the value
' actually differs. A DataContext listens to the first event for change tracking and bound
' controls to the second. Three unmapped read-only properties at the end derive display values
' from the mapped ones and keep no state of their own.
Namespace DC36

    ''' <summary>
    ''' The table name carries the Wag schema prefix, so every query LINQ to SQL builds for this
    ''' type targets Wag.W11薪資明細 rather than a table of the same name in the default schema.
    ''' Bindable and RefreshProperties.Repaint apply to the class as a whole, so designer and
    ''' property-grid views treat the entity as bindable and redraw it when a property changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W11薪資明細")> _
    <Global.System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
    <Global.System.ComponentModel.BindableAttribute(True)> _
    Public Class W11薪資明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


        ''' <summary>
        ''' One shared PropertyChangingEventArgs with an empty property name is reused by every
        ''' setter on every row. A PropertyChanging handler therefore learns only that this row is
        ''' about to change, never which column. A DataContext uses that first notice to copy the
        ''' row's original values for change tracking. Sharing one instance across all rows works
        ''' because the args carry no per-row data.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the identity key. LINQ to SQL writes it directly after an insert
        ''' because of AutoSync.OnInsert, so on a new object it stays 0 until the insert has been
        ''' submitted.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Written by the caller; unlike _序 the database never fills it, so a new object keeps 0
        ''' here until it is assigned.
        ''' </summary>
        Private _X01序號 As Integer

        ''' <summary>
        ''' String fields start as Nothing after New, including those whose columns are NOT NULL:
        ''' 代號, 年度, 月份, 發薪別 and every C-suffixed label column. A new row must have each of them
        ''' assigned before it is submitted.
        ''' </summary>
        Private _代號 As String

        Private _姓名 As String

        Private _年度 As String

        Private _月份 As String

        Private _發薪別 As String

        ''' <summary>
        ''' Boolean fields default to False, which is also what a new row will store in its Bit
        ''' column unless a setter changes it.
        ''' </summary>
        Private _雇主 As Boolean

        Private _勞保投保金額 As Integer

        Private _勞保提撥退休金 As Integer

        Private _勞保自提退休金 As Integer

        ''' <summary>
        ''' Decimal fields default to 0 on a new instance. Their columns are SmallMoney or Money, so
        ''' once saved and read back they hold at most four decimal places.
        ''' </summary>
        Private _勞保普通費率 As Decimal

        Private _勞保普通個人負擔 As Integer

        Private _勞保普通公司負擔 As Integer

        Private _勞退提撥比率 As Decimal

        Private _就業保險費率 As Decimal

        Private _就業保險個人負擔 As Integer

        Private _就業保險公司負擔 As Integer

        Private _職災保險費率 As Decimal

        Private _職災公司負擔 As Integer

        Private _健保投保金額 As Integer

        Private _健保費率 As Decimal

        Private _健保平均眷口數 As Decimal

        Private _健保眷口數 As Integer

        Private _健保費個人負擔 As Integer

        Private _健保費公司負擔 As Integer

        Private _銀行名稱 As String

        Private _銀行帳號 As String

        Private _部門別 As String

        ''' <summary>
        ''' Held as a Byte to match the TinyInt column, range 0 to 255. 計薪別S turns it into text.
        ''' </summary>
        Private _計薪別 As Byte

        Private _薪資金 As Integer

        Private _津貼1 As Integer

        Private _津貼2 As Integer

        Private _津貼3 As Integer

        Private _津貼4 As Integer

        Private _津貼5 As Integer

        Private _津貼6 As Integer

        Private _津貼7 As Integer

        Private _津貼8 As Integer

        Private _扣所得稅 As Integer

        Private _扣借支 As Integer

        Private _扣勞保費 As Integer

        Private _扣健保費 As Integer

        Private _扣繳5 As Integer

        Private _扣繳6 As Integer

        Private _扣繳7 As Integer

        Private _扣繳8 As Integer

        Private _加班費率1 As Decimal

        Private _加班費率2 As Decimal

        Private _加班費率3 As Decimal

        Private _加班分鐘數1 As Integer

        Private _加班分鐘數2 As Integer

        Private _加班分鐘數3 As Integer

        Private _請假扣薪分鐘數 As Integer

        Private _請假半薪分鐘數 As Integer

        Private _請假給薪分鐘數 As Integer

        Private _遲到分鐘數 As Integer

        Private _早退分鐘數 As Integer

        Private _出勤分鐘數 As Integer

        Private _基本薪資 As Integer

        Private _全勤獎金 As Integer

        Private _總津貼 As Integer

        Private _總加班費 As Integer

        Private _扣請假 As Integer

        Private _扣遲到 As Integer

        Private _扣早退 As Integer

        Private _應領金額 As Integer

        Private _應扣金額 As Integer

        ''' <summary>
        ''' Held as given; nothing in this class recomputes it from the earning or deduction fields.
        ''' </summary>
        Private _實領金額 As Integer

        Private _公司負擔金額 As Integer

        Private _出勤日時數 As Decimal

        Private _已退休 As Boolean

        Private _加時費 As Integer

        Private _扣薪每日 As Decimal

        Private _津貼1C As String

        Private _津貼2C As String

        Private _津貼3C As String

        Private _津貼4C As String

        Private _津貼5A As Decimal

        Private _津貼5B As Decimal

        Private _津貼5C As String

        Private _津貼6A As Decimal

        Private _津貼6B As Decimal

        Private _津貼6C As String

        Private _津貼7A As Decimal

        Private _津貼7B As Decimal

        Private _津貼7C As String

        Private _津貼8A As Decimal

        Private _津貼8B As Decimal

        Private _津貼8C As String

        Private _扣繳5A As Decimal

        Private _扣繳5B As Decimal

        Private _扣繳5C As String

        Private _扣繳6A As Decimal

        Private _扣繳6B As Decimal

        Private _扣繳6C As String

        Private _扣繳7A As Decimal

        Private _扣繳7B As Decimal

        Private _扣繳7C As String

        Private _扣繳8A As Decimal

        Private _扣繳8B As Decimal

        Private _扣繳8C As String

        ''' <summary>
        ''' Minute counts such as this one are plain Integers with a default of 0; no field here
        ''' stores a computed total of minutes.
        ''' </summary>
        Private _曠職分鐘數 As Integer

        ''' <summary>
        ''' Held as free text, not a date type, so the class neither parses nor checks its format.
        ''' </summary>
        Private _曠職日期 As String

        ''' <summary>
        ''' The constructor sets nothing beyond the base Object. Every field holds its type default
        ''' (0, False or Nothing) until LINQ to SQL loads it or a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' Raises PropertyChanging with the shared empty-name args. The test reads
        ''' PropertyChangingEvent, the hidden delegate field VB creates for the event, so nothing is
        ''' raised while no handler is attached. Every setter calls this before writing its field,
        ''' which is the order a DataContext needs in order to capture the pre-change values. Being
        ''' Overridable, a subclass can add work around the notice.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                ' The type is spelled out as Global.frm.A1.DC36.W11薪資明細, so moving the class or
                ' changing the project's root namespace means updating this reference as well.
                RaiseEvent PropertyChanging(Me, Global.frm.A1.DC36.W11薪資明細.emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Builds a fresh PropertyChangedEventArgs naming the property just written. Bindings match
        ''' on this exact string, so each setter passes its own property name as a literal, and
        ''' renaming a property must also change that literal. As with the changing event, nothing
        ''' is raised when no handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Primary key generated by the database as Int IDENTITY. IsDbGenerated keeps LINQ to SQL
        ''' from sending a value on insert, and AutoSync.OnInsert reads the new identity back
        ''' afterward. Because Storage names _序, that read-back writes the field directly and raises
        ''' neither event.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                ' Getters return the backing field directly, with no lazy loading, conversion or
                ' events, so reading any mapped property has no side effects.
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Every setter follows this pattern: compare, and only if the value differs raise
                ' Changing, write, then raise Changed. Assigning an equal value does nothing and
                ' raises no events, so assigning 5 to a property already at 5 leaves the row
                ' unmarked as modified.
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    ' The write sits between the two notices. A Changing handler that reads the
                    ' getter still sees the old value, and a Changed handler sees the new one.
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain required Int column that is not a key and not generated. The caller supplies its
        ''' value, and nothing here checks it for uniqueness or sign.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")> _
         Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X01序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X01序號 = value
                    Me.SendPropertyChanged("X01序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL with CanBeNull:=False. The setter checks neither length nor
        ''' Nothing, so a value longer than 8 characters or a Nothing is refused only by SQL Server
        ''' when changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
         Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                ' Uses the shared String.Equals, which accepts Nothing on either side and compares
                ' ordinally. Nothing against Nothing is equal and raises no events. Nothing
                ' against an empty string is a change, and so is "a" against "A", which raises
                ' both events.
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(12), so Nothing is a valid value. A loaded row with a NULL name leaves
        ''' the field Nothing, and code reading 姓名 must allow for that.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")> _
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

        ''' <summary>
        ''' NChar(4) is fixed-width: SQL Server pads a shorter value with trailing spaces. A
        ''' two-character value saved here reads back as four characters, and the ordinal comparison
        ''' in the setter then treats the unpadded text as a change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NChar(4) NOT NULL", CanBeNull:=False)> _
         Public Property 年度() As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年度, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年度 = value
                    Me.SendPropertyChanged("年度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Fixed-width NChar(7) follows the same padding rule, so a value read from the database is
        ''' seven characters long. Code that compares 月份 with text built elsewhere must account for
        ''' the trailing spaces.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="NChar(7) NOT NULL", CanBeNull:=False)> _
         Public Property 月份() As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._月份 = value
                    Me.SendPropertyChanged("月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required NVarChar(10). Being variable-width, it reads back exactly as written, unlike 年度
        ''' and 月份.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發薪別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 發薪別() As String
            Get
                Return Me._發薪別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發薪別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發薪別 = value
                    Me.SendPropertyChanged("發薪別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to a non-nullable Boolean, so a new instance starts False. Because of
        ''' the equality test, assigning True over True raises nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雇主", DbType:="Bit NOT NULL")> _
         Public Property 雇主() As Boolean
            Get
                Return Me._雇主
            End Get
            Set(ByVal value As Boolean)
                If ((Me._雇主 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._雇主 = value
                    Me.SendPropertyChanged("雇主")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Integer amounts throughout the class map to Int NOT NULL, whose range matches Integer
        ''' exactly, so any Integer fits the column. Nothing here enforces a sign or an upper bound.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保投保金額", DbType:="Int NOT NULL")> _
         Public Property 勞保投保金額() As Integer
            Get
                Return Me._勞保投保金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._勞保投保金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保投保金額 = value
                    Me.SendPropertyChanged("勞保投保金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as given beside 勞保投保金額; the class does not derive one from the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保提撥退休金", DbType:="Int NOT NULL")> _
         Public Property 勞保提撥退休金() As Integer
            Get
                Return Me._勞保提撥退休金
            End Get
            Set(ByVal value As Integer)
                If ((Me._勞保提撥退休金 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保提撥退休金 = value
                    Me.SendPropertyChanged("勞保提撥退休金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Independent of 勞保提撥退休金; setting one raises events only for itself.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保自提退休金", DbType:="Int NOT NULL")> _
         Public Property 勞保自提退休金() As Integer
            Get
                Return Me._勞保自提退休金
            End Get
            Set(ByVal value As Integer)
                If ((Me._勞保自提退休金 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保自提退休金 = value
                    Me.SendPropertyChanged("勞保自提退休金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Rate columns use SmallMoney, which keeps four decimal places and a range of about
        ''' ±214,748.36. A Decimal such as 0.115 is stored unchanged, but 0.12345 is rounded by the
        ''' server to four places, so the value read back can differ from the one set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保普通費率", DbType:="SmallMoney NOT NULL")> _
         Public Property 勞保普通費率() As Decimal
            Get
                Return Me._勞保普通費率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores trailing zeros, so setting 0.1 over a stored 0.1000
                ' counts as no change and raises no events.
                If ((Me._勞保普通費率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保普通費率 = value
                    Me.SendPropertyChanged("勞保普通費率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored share amount. This class neither derives it from 勞保投保金額 and 勞保普通費率 nor checks it
        ''' against them, so whatever code computes it must keep these columns consistent.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保普通個人負擔", DbType:="Int NOT NULL")> _
         Public Property 勞保普通個人負擔() As Integer
            Get
                Return Me._勞保普通個人負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._勞保普通個人負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保普通個人負擔 = value
                    Me.SendPropertyChanged("勞保普通個人負擔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Recorded beside the personal share; the class does not add the two together anywhere.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞保普通公司負擔", DbType:="Int NOT NULL")> _
         Public Property 勞保普通公司負擔() As Integer
            Get
                Return Me._勞保普通公司負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._勞保普通公司負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞保普通公司負擔 = value
                    Me.SendPropertyChanged("勞保普通公司負擔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Held as SmallMoney like the other rates. The setter accepts any Decimal, and a value
        ''' outside the SmallMoney range fails only when the row is submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_勞退提撥比率", DbType:="SmallMoney NOT NULL")> _
         Public Property 勞退提撥比率() As Decimal
            Get
                Return Me._勞退提撥比率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._勞退提撥比率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._勞退提撥比率 = value
                    Me.SendPropertyChanged("勞退提撥比率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The rate and its two share columns below are separate stored values, with no
        ''' multiplication or rounding done in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_就業保險費率", DbType:="SmallMoney NOT NULL")> _
         Public Property 就業保險費率() As Decimal
            Get
                Return Me._就業保險費率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._就業保險費率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._就業保險費率 = value
                    Me.SendPropertyChanged("就業保險費率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Personal share kept as a whole Int; any fraction from rate arithmetic must be rounded by
        ''' the caller before assignment, because implicit narrowing from Decimal under VB's rules
        ''' rounds to the nearest even integer on a tie.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_就業保險個人負擔", DbType:="Int NOT NULL")> _
         Public Property 就業保險個人負擔() As Integer
            Get
                Return Me._就業保險個人負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._就業保險個人負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._就業保險個人負擔 = value
                    Me.SendPropertyChanged("就業保險個人負擔")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_就業保險公司負擔", DbType:="Int NOT NULL")> _
         Public Property 就業保險公司負擔() As Integer
            Get
                Return Me._就業保險公司負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._就業保險公司負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._就業保險公司負擔 = value
                    Me.SendPropertyChanged("就業保險公司負擔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney rate whose only companion amount is 職災公司負擔. Unlike the other insurance
        ''' groups, there is no personal-share column for it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職災保險費率", DbType:="SmallMoney NOT NULL")> _
         Public Property 職災保險費率() As Decimal
            Get
                Return Me._職災保險費率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._職災保險費率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._職災保險費率 = value
                    Me.SendPropertyChanged("職災保險費率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only share column for this rate; nothing here derives it from 職災保險費率.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職災公司負擔", DbType:="Int NOT NULL")> _
         Public Property 職災公司負擔() As Integer
            Get
                Return Me._職災公司負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._職災公司負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._職災公司負擔 = value
                    Me.SendPropertyChanged("職災公司負擔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored Int base amount, kept apart from 勞保投保金額; the class does not copy one into the
        ''' other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保投保金額", DbType:="Int NOT NULL")> _
         Public Property 健保投保金額() As Integer
            Get
                Return Me._健保投保金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._健保投保金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保投保金額 = value
                    Me.SendPropertyChanged("健保投保金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same SmallMoney storage and four-place rounding as the other rates.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保費率", DbType:="SmallMoney NOT NULL")> _
         Public Property 健保費率() As Decimal
            Get
                Return Me._健保費率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._健保費率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保費率 = value
                    Me.SendPropertyChanged("健保費率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Held as SmallMoney, so it can carry a fraction to four places, whereas 健保眷口數 below is a
        ''' whole-number Int. They are separate columns and nothing here ties one to the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保平均眷口數", DbType:="SmallMoney NOT NULL")> _
         Public Property 健保平均眷口數() As Decimal
            Get
                Return Me._健保平均眷口數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._健保平均眷口數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保平均眷口數 = value
                    Me.SendPropertyChanged("健保平均眷口數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Whole-number Int count. A negative value is not rejected by the setter or by the Int
        ''' column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保眷口數", DbType:="Int NOT NULL")> _
         Public Property 健保眷口數() As Integer
            Get
                Return Me._健保眷口數
            End Get
            Set(ByVal value As Integer)
                If ((Me._健保眷口數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保眷口數 = value
                    Me.SendPropertyChanged("健保眷口數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of 扣健保費; changing one does not touch or notify the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保費個人負擔", DbType:="Int NOT NULL")> _
         Public Property 健保費個人負擔() As Integer
            Get
                Return Me._健保費個人負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._健保費個人負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保費個人負擔 = value
                    Me.SendPropertyChanged("健保費個人負擔")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_健保費公司負擔", DbType:="Int NOT NULL")> _
         Public Property 健保費公司負擔() As Integer
            Get
                Return Me._健保費公司負擔
            End Get
            Set(ByVal value As Integer)
                If ((Me._健保費公司負擔 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._健保費公司負擔 = value
                    Me.SendPropertyChanged("健保費公司負擔")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 銀行名稱, 銀行帳號 and 部門別 are nullable NVarChar(50) columns. The setter treats Nothing and an
        ''' empty string as different values, and the database keeps NULL and empty text apart, so
        ''' each survives a round trip as written.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銀行名稱", DbType:="NVarChar(50)")> _
         Public Property 銀行名稱() As String
            Get
                Return Me._銀行名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._銀行名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._銀行名稱 = value
                    Me.SendPropertyChanged("銀行名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Account text is stored as entered, with no trimming or format check; leading zeros are
        ''' kept because the column is text, not a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銀行帳號", DbType:="NVarChar(50)")> _
         Public Property 銀行帳號() As String
            Get
                Return Me._銀行帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._銀行帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._銀行帳號 = value
                    Me.SendPropertyChanged("銀行帳號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門別", DbType:="NVarChar(50)")> _
         Public Property 部門別() As String
            Get
                Return Me._部門別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._部門別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._部門別 = value
                    Me.SendPropertyChanged("部門別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, range 0 to 255 on both sides. Code that converts a wider number
        ''' into this property with CType throws OverflowException for out-of-range values before
        ''' the setter runs. 計薪別S reads this value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計薪別", DbType:="TinyInt NOT NULL")> _
         Public Property 計薪別() As Byte
            Get
                Return Me._計薪別
            End Get
            Set(ByVal value As Byte)
                If ((Me._計薪別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計薪別 = value
                    Me.SendPropertyChanged("計薪別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored Int amount; this class does not compare it with 基本薪資 or derive either from the
        ''' other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_薪資金", DbType:="Int NOT NULL")> _
         Public Property 薪資金() As Integer
            Get
                Return Me._薪資金
            End Get
            Set(ByVal value As Integer)
                If ((Me._薪資金 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._薪資金 = value
                    Me.SendPropertyChanged("薪資金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 津貼1 through 津貼8 are eight parallel Int columns with identical setters. 津貼1 to 津貼4 pair
        ''' only with the text columns 津貼1C to 津貼4C. 津貼5 to 津貼8 each also have A and B SmallMoney
        ''' columns further down.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼1", DbType:="Int NOT NULL")> _
         Public Property 津貼1() As Integer
            Get
                Return Me._津貼1
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼1 = value
                    Me.SendPropertyChanged("津貼1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼2", DbType:="Int NOT NULL")> _
         Public Property 津貼2() As Integer
            Get
                Return Me._津貼2
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼2 = value
                    Me.SendPropertyChanged("津貼2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼3", DbType:="Int NOT NULL")> _
         Public Property 津貼3() As Integer
            Get
                Return Me._津貼3
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼3 = value
                    Me.SendPropertyChanged("津貼3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼4", DbType:="Int NOT NULL")> _
         Public Property 津貼4() As Integer
            Get
                Return Me._津貼4
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼4 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼4 = value
                    Me.SendPropertyChanged("津貼4")
                End If
            End Set
        End Property

        ''' <summary>
        ''' First of the allowances that have A, B and C companions. Their values do not feed into
        ''' this Int column anywhere in the class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼5", DbType:="Int NOT NULL")> _
         Public Property 津貼5() As Integer
            Get
                Return Me._津貼5
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼5 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼5 = value
                    Me.SendPropertyChanged("津貼5")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼6", DbType:="Int NOT NULL")> _
         Public Property 津貼6() As Integer
            Get
                Return Me._津貼6
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼6 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼6 = value
                    Me.SendPropertyChanged("津貼6")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼7", DbType:="Int NOT NULL")> _
         Public Property 津貼7() As Integer
            Get
                Return Me._津貼7
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼7 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼7 = value
                    Me.SendPropertyChanged("津貼7")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼8", DbType:="Int NOT NULL")> _
         Public Property 津貼8() As Integer
            Get
                Return Me._津貼8
            End Get
            Set(ByVal value As Integer)
                If ((Me._津貼8 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼8 = value
                    Me.SendPropertyChanged("津貼8")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The deduction columns split into four named ones (扣所得稅, 扣借支, 扣勞保費, 扣健保費) and four
        ''' numbered ones, 扣繳5 to 扣繳8. Like 津貼5 to 津貼8, the numbered ones have A, B and C companion
        ''' columns later in the class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣所得稅", DbType:="Int NOT NULL")> _
         Public Property 扣所得稅() As Integer
            Get
                Return Me._扣所得稅
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣所得稅 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣所得稅 = value
                    Me.SendPropertyChanged("扣所得稅")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored Int with no link to any other column here; zero is the default and the usual
        ''' value when nothing is owed.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣借支", DbType:="Int NOT NULL")> _
         Public Property 扣借支() As Integer
            Get
                Return Me._扣借支
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣借支 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣借支 = value
                    Me.SendPropertyChanged("扣借支")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of 勞保普通個人負擔 and 就業保險個人負擔. This class does not sum or copy between
        ''' them, so keeping them consistent falls to the code that sets them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣勞保費", DbType:="Int NOT NULL")> _
         Public Property 扣勞保費() As Integer
            Get
                Return Me._扣勞保費
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣勞保費 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣勞保費 = value
                    Me.SendPropertyChanged("扣勞保費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like 扣勞保費, a stored amount that 健保費個人負擔 does not update.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣健保費", DbType:="Int NOT NULL")> _
         Public Property 扣健保費() As Integer
            Get
                Return Me._扣健保費
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣健保費 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣健保費 = value
                    Me.SendPropertyChanged("扣健保費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Numbered deduction whose A, B and C companions sit among the later columns. Setting
        ''' those companions raises no event for this property.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳5", DbType:="Int NOT NULL")> _
         Public Property 扣繳5() As Integer
            Get
                Return Me._扣繳5
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣繳5 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳5 = value
                    Me.SendPropertyChanged("扣繳5")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳6", DbType:="Int NOT NULL")> _
         Public Property 扣繳6() As Integer
            Get
                Return Me._扣繳6
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣繳6 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳6 = value
                    Me.SendPropertyChanged("扣繳6")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳7", DbType:="Int NOT NULL")> _
         Public Property 扣繳7() As Integer
            Get
                Return Me._扣繳7
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣繳7 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳7 = value
                    Me.SendPropertyChanged("扣繳7")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳8", DbType:="Int NOT NULL")> _
         Public Property 扣繳8() As Integer
            Get
                Return Me._扣繳8
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣繳8 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳8 = value
                    Me.SendPropertyChanged("扣繳8")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three SmallMoney rates paired by number with 加班分鐘數1 to 加班分鐘數3. Nothing in this class
        ''' multiplies rate by minutes, and 總加班費 is a separate stored column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班費率1", DbType:="SmallMoney NOT NULL")> _
         Public Property 加班費率1() As Decimal
            Get
                Return Me._加班費率1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._加班費率1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班費率1 = value
                    Me.SendPropertyChanged("加班費率1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班費率2", DbType:="SmallMoney NOT NULL")> _
         Public Property 加班費率2() As Decimal
            Get
                Return Me._加班費率2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._加班費率2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班費率2 = value
                    Me.SendPropertyChanged("加班費率2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班費率3", DbType:="SmallMoney NOT NULL")> _
         Public Property 加班費率3() As Decimal
            Get
                Return Me._加班費率3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._加班費率3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班費率3 = value
                    Me.SendPropertyChanged("加班費率3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Minute counts are whole Int values. 加班 at the end adds 加班分鐘數1 and 加班分鐘數2 only.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數1", DbType:="Int NOT NULL")> _
         Public Property 加班分鐘數1() As Integer
            Get
                Return Me._加班分鐘數1
            End Get
            Set(ByVal value As Integer)
                If ((Me._加班分鐘數1 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班分鐘數1 = value
                    Me.SendPropertyChanged("加班分鐘數1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數2", DbType:="Int NOT NULL")> _
         Public Property 加班分鐘數2() As Integer
            Get
                Return Me._加班分鐘數2
            End Get
            Set(ByVal value As Integer)
                If ((Me._加班分鐘數2 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班分鐘數2 = value
                    Me.SendPropertyChanged("加班分鐘數2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not part of the 加班 sum, so changes here never alter what 加班 returns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數3", DbType:="Int NOT NULL")> _
         Public Property 加班分鐘數3() As Integer
            Get
                Return Me._加班分鐘數3
            End Get
            Set(ByVal value As Integer)
                If ((Me._加班分鐘數3 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加班分鐘數3 = value
                    Me.SendPropertyChanged("加班分鐘數3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Leave minutes are kept in three columns. 請假 at the end sums this one and 請假半薪分鐘數 and
        ''' leaves 請假給薪分鐘數 out.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假扣薪分鐘數", DbType:="Int NOT NULL")> _
         Public Property 請假扣薪分鐘數() As Integer
            Get
                Return Me._請假扣薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假扣薪分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._請假扣薪分鐘數 = value
                    Me.SendPropertyChanged("請假扣薪分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Counted in 請假 together with 請假扣薪分鐘數. Setting it raises PropertyChanged only under its
        ''' own name, not under 請假.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假半薪分鐘數", DbType:="Int NOT NULL")> _
         Public Property 請假半薪分鐘數() As Integer
            Get
                Return Me._請假半薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假半薪分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._請假半薪分鐘數 = value
                    Me.SendPropertyChanged("請假半薪分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not part of the 請假 total below, so changes here never affect it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假給薪分鐘數", DbType:="Int NOT NULL")> _
         Public Property 請假給薪分鐘數() As Integer
            Get
                Return Me._請假給薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假給薪分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._請假給薪分鐘數 = value
                    Me.SendPropertyChanged("請假給薪分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Late and early-leave minutes have matching amount columns, 扣遲到 and 扣早退, which are stored
        ''' separately and not computed from these counts.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_遲到分鐘數", DbType:="Int NOT NULL")> _
         Public Property 遲到分鐘數() As Integer
            Get
                Return Me._遲到分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._遲到分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._遲到分鐘數 = value
                    Me.SendPropertyChanged("遲到分鐘數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早退分鐘數", DbType:="Int NOT NULL")> _
         Public Property 早退分鐘數() As Integer
            Get
                Return Me._早退分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._早退分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._早退分鐘數 = value
                    Me.SendPropertyChanged("早退分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A whole-minute Int, kept apart from 出勤日時數, which is a Money column; neither is derived
        ''' from the other here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出勤分鐘數", DbType:="Int NOT NULL")> _
         Public Property 出勤分鐘數() As Integer
            Get
                Return Me._出勤分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._出勤分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出勤分鐘數 = value
                    Me.SendPropertyChanged("出勤分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored Int that this class does not recompute from 薪資金, 計薪別 or attendance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本薪資", DbType:="Int NOT NULL")> _
         Public Property 基本薪資() As Integer
            Get
                Return Me._基本薪資
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本薪資 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本薪資 = value
                    Me.SendPropertyChanged("基本薪資")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain stored amount. Nothing here clears it when 遲到分鐘數, 早退分鐘數 or leave minutes are
        ''' non-zero.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全勤獎金", DbType:="Int NOT NULL")> _
         Public Property 全勤獎金() As Integer
            Get
                Return Me._全勤獎金
            End Get
            Set(ByVal value As Integer)
                If ((Me._全勤獎金 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._全勤獎金 = value
                    Me.SendPropertyChanged("全勤獎金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A stored total. Nothing here recomputes it when 津貼1 to 津貼8 change, and setting one
        ''' allowance raises PropertyChanged for that allowance only, not for 總津貼.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總津貼", DbType:="Int NOT NULL")> _
         Public Property 總津貼() As Integer
            Get
                Return Me._總津貼
            End Get
            Set(ByVal value As Integer)
                If ((Me._總津貼 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總津貼 = value
                    Me.SendPropertyChanged("總津貼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from 加時費 and from the overtime rates and minutes; none of them updates
        ''' it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總加班費", DbType:="Int NOT NULL")> _
         Public Property 總加班費() As Integer
            Get
                Return Me._總加班費
            End Get
            Set(ByVal value As Integer)
                If ((Me._總加班費 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總加班費 = value
                    Me.SendPropertyChanged("總加班費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored amount, unlinked to the leave minute columns or to 請假.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣請假", DbType:="Int NOT NULL")> _
         Public Property 扣請假() As Integer
            Get
                Return Me._扣請假
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣請假 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣請假 = value
                    Me.SendPropertyChanged("扣請假")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣遲到", DbType:="Int NOT NULL")> _
         Public Property 扣遲到() As Integer
            Get
                Return Me._扣遲到
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣遲到 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣遲到 = value
                    Me.SendPropertyChanged("扣遲到")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣早退", DbType:="Int NOT NULL")> _
         Public Property 扣早退() As Integer
            Get
                Return Me._扣早退
            End Get
            Set(ByVal value As Integer)
                If ((Me._扣早退 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣早退 = value
                    Me.SendPropertyChanged("扣早退")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 應領金額, 應扣金額 and 實領金額 are three independent Int columns, and the class enforces no
        ''' relation among them. Setting 應領金額 to 30000 and 應扣金額 to 2000 leaves 實領金額 at whatever it
        ''' held before, not 28000.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應領金額", DbType:="Int NOT NULL")> _
         Public Property 應領金額() As Integer
            Get
                Return Me._應領金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._應領金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應領金額 = value
                    Me.SendPropertyChanged("應領金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應扣金額", DbType:="Int NOT NULL")> _
         Public Property 應扣金額() As Integer
            Get
                Return Me._應扣金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._應扣金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應扣金額 = value
                    Me.SendPropertyChanged("應扣金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Must be set explicitly by the code that computes pay. A new instance holds 0 here until
        ''' then.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實領金額", DbType:="Int NOT NULL")> _
         Public Property 實領金額() As Integer
            Get
                Return Me._實領金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._實領金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._實領金額 = value
                    Me.SendPropertyChanged("實領金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from the individual company-share columns; this class does not add
        ''' them up.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司負擔金額", DbType:="Int NOT NULL")> _
         Public Property 公司負擔金額() As Integer
            Get
                Return Me._公司負擔金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._公司負擔金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._公司負擔金額 = value
                    Me.SendPropertyChanged("公司負擔金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses Money rather than SmallMoney. It still keeps four decimal places, but its range
        ''' goes far beyond SmallMoney's roughly ±214,748, so larger values are accepted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出勤日時數", DbType:="Money NOT NULL")> _
         Public Property 出勤日時數() As Decimal
            Get
                Return Me._出勤日時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._出勤日時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出勤日時數 = value
                    Me.SendPropertyChanged("出勤日時數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL flag, False on a new instance. No other property here reads it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已退休", DbType:="Bit NOT NULL")> _
         Public Property 已退休() As Boolean
            Get
                Return Me._已退休
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已退休 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已退休 = value
                    Me.SendPropertyChanged("已退休")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int amount kept apart from 總加班費; the class never adds one into the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加時費", DbType:="Int NOT NULL")> _
         Public Property 加時費() As Integer
            Get
                Return Me._加時費
            End Get
            Set(ByVal value As Integer)
                If ((Me._加時費 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加時費 = value
                    Me.SendPropertyChanged("加時費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money column like 出勤日時數, so four decimal places survive storage. Nothing in this class
        ''' applies it to any leave or lateness count.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣薪每日", DbType:="Money NOT NULL")> _
         Public Property 扣薪每日() As Decimal
            Get
                Return Me._扣薪每日
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣薪每日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣薪每日 = value
                    Me.SendPropertyChanged("扣薪每日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required NVarChar(10). Like the other C-suffixed columns, it starts as Nothing after
        ''' New, so each must be set, even to an empty string, before an insert reaches its NOT NULL
        ''' column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼1C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼1C() As String
            Get
                Return Me._津貼1C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼1C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼1C = value
                    Me.SendPropertyChanged("津貼1C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼2C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼2C() As String
            Get
                Return Me._津貼2C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼2C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼2C = value
                    Me.SendPropertyChanged("津貼2C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼3C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼3C() As String
            Get
                Return Me._津貼3C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼3C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼3C = value
                    Me.SendPropertyChanged("津貼3C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼4C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼4C() As String
            Get
                Return Me._津貼4C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼4C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼4C = value
                    Me.SendPropertyChanged("津貼4C")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney pair 津貼5A and 津貼5B, with the text 津貼5C. The same three-column shape repeats
        ''' for 津貼6 to 津貼8 and for 扣繳5 to 扣繳8. This class stores them without using them to derive
        ''' 津貼5 or any other amount.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼5A", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼5A() As Decimal
            Get
                Return Me._津貼5A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼5A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼5A = value
                    Me.SendPropertyChanged("津貼5A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼5B", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼5B() As Decimal
            Get
                Return Me._津貼5B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼5B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼5B = value
                    Me.SendPropertyChanged("津貼5B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required text, up to 10 characters; values beyond that length are refused only by the
        ''' server at submit time.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼5C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼5C() As String
            Get
                Return Me._津貼5C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼5C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼5C = value
                    Me.SendPropertyChanged("津貼5C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼6A", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼6A() As Decimal
            Get
                Return Me._津貼6A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼6A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼6A = value
                    Me.SendPropertyChanged("津貼6A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼6B", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼6B() As Decimal
            Get
                Return Me._津貼6B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼6B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼6B = value
                    Me.SendPropertyChanged("津貼6B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼6C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼6C() As String
            Get
                Return Me._津貼6C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼6C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼6C = value
                    Me.SendPropertyChanged("津貼6C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼7A", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼7A() As Decimal
            Get
                Return Me._津貼7A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼7A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼7A = value
                    Me.SendPropertyChanged("津貼7A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼7B", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼7B() As Decimal
            Get
                Return Me._津貼7B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼7B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼7B = value
                    Me.SendPropertyChanged("津貼7B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼7C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼7C() As String
            Get
                Return Me._津貼7C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼7C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼7C = value
                    Me.SendPropertyChanged("津貼7C")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last allowance group with the A, B, C shape. As with the earlier groups, its A and B
        ''' rates are rounded to four places once stored as SmallMoney.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼8A", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼8A() As Decimal
            Get
                Return Me._津貼8A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼8A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼8A = value
                    Me.SendPropertyChanged("津貼8A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼8B", DbType:="SmallMoney NOT NULL")> _
         Public Property 津貼8B() As Decimal
            Get
                Return Me._津貼8B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._津貼8B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼8B = value
                    Me.SendPropertyChanged("津貼8B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_津貼8C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 津貼8C() As String
            Get
                Return Me._津貼8C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._津貼8C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._津貼8C = value
                    Me.SendPropertyChanged("津貼8C")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Deduction groups repeat the allowance shape exactly: two SmallMoney values and one
        ''' required NVarChar(10) label per number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳5A", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳5A() As Decimal
            Get
                Return Me._扣繳5A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳5A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳5A = value
                    Me.SendPropertyChanged("扣繳5A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳5B", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳5B() As Decimal
            Get
                Return Me._扣繳5B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳5B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳5B = value
                    Me.SendPropertyChanged("扣繳5B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NOT NULL rule as the allowance labels: it is Nothing after New and must be assigned
        ''' before insert.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳5C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 扣繳5C() As String
            Get
                Return Me._扣繳5C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._扣繳5C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳5C = value
                    Me.SendPropertyChanged("扣繳5C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳6A", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳6A() As Decimal
            Get
                Return Me._扣繳6A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳6A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳6A = value
                    Me.SendPropertyChanged("扣繳6A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳6B", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳6B() As Decimal
            Get
                Return Me._扣繳6B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳6B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳6B = value
                    Me.SendPropertyChanged("扣繳6B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳6C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 扣繳6C() As String
            Get
                Return Me._扣繳6C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._扣繳6C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳6C = value
                    Me.SendPropertyChanged("扣繳6C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳7A", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳7A() As Decimal
            Get
                Return Me._扣繳7A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳7A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳7A = value
                    Me.SendPropertyChanged("扣繳7A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳7B", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳7B() As Decimal
            Get
                Return Me._扣繳7B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳7B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳7B = value
                    Me.SendPropertyChanged("扣繳7B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳7C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 扣繳7C() As String
            Get
                Return Me._扣繳7C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._扣繳7C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳7C = value
                    Me.SendPropertyChanged("扣繳7C")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳8A", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳8A() As Decimal
            Get
                Return Me._扣繳8A
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳8A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳8A = value
                    Me.SendPropertyChanged("扣繳8A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳8B", DbType:="SmallMoney NOT NULL")> _
         Public Property 扣繳8B() As Decimal
            Get
                Return Me._扣繳8B
            End Get
            Set(ByVal value As Decimal)
                If ((Me._扣繳8B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳8B = value
                    Me.SendPropertyChanged("扣繳8B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last of the C label columns. Every one of them uses the same null-tolerant, ordinal
        ''' String.Equals test before raising events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣繳8C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
         Public Property 扣繳8C() As String
            Get
                Return Me._扣繳8C
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._扣繳8C, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._扣繳8C = value
                    Me.SendPropertyChanged("扣繳8C")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Declared after the A, B, C groups, this Int minute count is included in neither 請假 nor
        ''' 加班.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_曠職分鐘數", DbType:="Int NOT NULL")> _
         Public Property 曠職分鐘數() As Integer
            Get
                Return Me._曠職分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._曠職分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._曠職分鐘數 = value
                    Me.SendPropertyChanged("曠職分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(20) text, so Nothing is valid. A string over 20 characters passes the
        ''' setter and is refused when changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_曠職日期", DbType:="NVarChar(20)")> _
         Public Property 曠職日期() As String
            Get
                Return Me._曠職日期
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._曠職日期, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._曠職日期 = value
                    Me.SendPropertyChanged("曠職日期")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Implements INotifyPropertyChanged. SendPropertyChanged raises it after every effective
        ''' change to a mapped property, and never for the three derived properties below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Implements INotifyPropertyChanging. A DataContext subscribes to it to learn when a
        ''' tracked row is first about to change.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging


#Region "自訂加入欄位"

        ''' <summary>
        ''' Unmapped: with no ColumnAttribute, LINQ to SQL neither loads nor saves it, and it cannot
        ''' be used in a query translated to SQL. Bindable and Repaint let data-bound views show it
        ''' beside the mapped columns.
        ''' </summary>
        <Global.System.ComponentModel.BindableAttribute(True)> _
        <Global.System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 計薪別S() As String
            Get
                ' Converts the stored byte with CType to E36_計薪別 and formats it. For an enum, a
                ' byte that matches a defined member yields that member's name, while one with no
                ' matching member yields its digits, so 9 becomes "9". String.Format with "{0}"
                ' returns that text unchanged.
                Return String.Format("{0}", CType(計薪別, E36_計薪別).ToString)
            End Get
        End Property

        ''' <summary>
        ''' Unmapped and computed on each read. Setting either input raises PropertyChanged under
        ''' the input's name, not "請假", so a binding on 請假 updates only when something re-reads it.
        ''' </summary>
        <Global.System.ComponentModel.BindableAttribute(True)> _
        <Global.System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 請假() As Integer
            Get
                ' Sums the two leave columns named here. For example, 請假半薪分鐘數 = 90 and 請假扣薪分鐘數 =
                ' 30 give 120, whatever 請假給薪分鐘數 and 曠職分鐘數 hold. Under VB's default checked
                ' arithmetic, a sum past Integer.MaxValue throws OverflowException.
                Return 請假半薪分鐘數 + 請假扣薪分鐘數
            End Get
        End Property

        ''' <summary>
        ''' Unmapped like 請假, and likewise never named in a PropertyChanged event, so bound views
        ''' must re-read it after its inputs change.
        ''' </summary>
        <Global.System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint)> _
        <Global.System.ComponentModel.BindableAttribute(True)> _
        Public ReadOnly Property 加班() As Integer
            Get
                ' Adds 加班分鐘數1 and 加班分鐘數2. For example, 60 and 45 give 105, while 加班分鐘數3 is ignored
                ' even when non-zero. An Integer overflow throws as in 請假.
                Return 加班分鐘數1 + 加班分鐘數2
            End Get
        End Property


#End Region

    End Class

End Namespace
