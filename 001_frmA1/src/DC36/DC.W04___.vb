' Maps one row of the Wag.W04班別週 table for LINQ to SQL: a database-generated integer key, a
' nullable string of up to 20 characters, and seven day groups numbered 0 to 6. Each day group
' holds two times, an integer count of minutes, a decimal value, two time-and-rate pairs and a
' bit. A weekly decimal value and a bit flag follow. Each public property reads and writes its
' private field, and the Storage names in the ColumnAttribute let LINQ to SQL fill those fields
' directly when rows are loaded, so loading raises no events. Every setter compares the new value
' with the stored one, calls SendPropertyChanging, assigns, then calls SendPropertyChanged with
' its own name. No property derives its value from another, so every value stays whatever was last
' assigned or loaded.
Namespace DC36
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W04班別週")> _
    Partial Public Class W04班別週
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared argument object with an empty property name is reused for every
        ''' PropertyChanging notification from every instance, which avoids allocating per change.
        ''' The cost is that a PropertyChanging handler cannot tell which property is about to
        ''' change; only PropertyChanged carries the name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the identity key; on a new object it stays 0 until an insert succeeds
        ''' and the generated number is copied back in.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Starts as Nothing on a new object, which maps to NULL because this column is declared
        ''' without NOT NULL.
        ''' </summary>
        Private _週班別 As String

        ''' <summary>
        ''' The nine fields from here through _週0工作日 form the group for day 0. Days 1 to 6 repeat
        ''' the same nine types in the same order, so a change to one day's layout has to be copied
        ''' to the other six, along with their properties and column attributes.
        ''' </summary>
        Private _週0上班時間 As System.TimeSpan

        Private _週0下班時間 As System.TimeSpan

        ''' <summary>
        ''' Whole minutes as an Integer; nothing in this class checks its sign or relates it to the
        ''' two TimeSpan values of the same day.
        ''' </summary>
        Private _週0中間休息分鐘數 As Integer

        ''' <summary>
        ''' Kept apart from the times and minutes and never recalculated from them. Code that edits
        ''' those fields must set this one too if it relies on the values matching.
        ''' </summary>
        Private _週0時數 As Decimal

        Private _週0加班時段1起點 As System.TimeSpan

        Private _週0加班時段1倍率 As Decimal

        Private _週0加班時段2起點 As System.TimeSpan

        Private _週0加班時段2倍率 As Decimal

        ''' <summary>
        ''' Like every Boolean field here, it defaults to False, so a new object starts with this
        ''' day's flag cleared.
        ''' </summary>
        Private _週0工作日 As Boolean

        ''' <summary>
        ''' Day 1 group. Each TimeSpan field defaults to TimeSpan.Zero, which the Time column stores
        ''' as 00:00:00, so an unset time cannot be told apart from an explicit midnight.
        ''' </summary>
        Private _週1上班時間 As System.TimeSpan

        Private _週1下班時間 As System.TimeSpan

        Private _週1中間休息分鐘數 As Integer

        Private _週1時數 As Decimal

        Private _週1加班時段1起點 As System.TimeSpan

        Private _週1加班時段1倍率 As Decimal

        Private _週1加班時段2起點 As System.TimeSpan

        Private _週1加班時段2倍率 As Decimal

        Private _週1工作日 As Boolean

        ''' <summary>
        ''' Day 2 group. A TimeSpan of one day or more, or a negative one, cannot be stored, because
        ''' the SQL time type only covers 00:00:00 up to just under 24 hours.
        ''' </summary>
        Private _週2上班時間 As System.TimeSpan

        Private _週2下班時間 As System.TimeSpan

        Private _週2中間休息分鐘數 As Integer

        Private _週2時數 As Decimal

        Private _週2加班時段1起點 As System.TimeSpan

        Private _週2加班時段1倍率 As Decimal

        Private _週2加班時段2起點 As System.TimeSpan

        Private _週2加班時段2倍率 As Decimal

        Private _週2工作日 As Boolean

        ''' <summary>
        ''' Day 3 group. Its Decimal fields map to SmallMoney, which keeps four decimal places and a
        ''' range of about plus or minus 214,748, far narrower than Decimal itself.
        ''' </summary>
        Private _週3上班時間 As System.TimeSpan

        Private _週3下班時間 As System.TimeSpan

        Private _週3中間休息分鐘數 As Integer

        Private _週3時數 As Decimal

        Private _週3加班時段1起點 As System.TimeSpan

        Private _週3加班時段1倍率 As Decimal

        Private _週3加班時段2起點 As System.TimeSpan

        Private _週3加班時段2倍率 As Decimal

        Private _週3工作日 As Boolean

        ''' <summary>
        ''' Day 4 group, same layout and same column types as day 0.
        ''' </summary>
        Private _週4上班時間 As System.TimeSpan

        Private _週4下班時間 As System.TimeSpan

        Private _週4中間休息分鐘數 As Integer

        Private _週4時數 As Decimal

        Private _週4加班時段1起點 As System.TimeSpan

        Private _週4加班時段1倍率 As Decimal

        Private _週4加班時段2起點 As System.TimeSpan

        Private _週4加班時段2倍率 As Decimal

        Private _週4工作日 As Boolean

        ''' <summary>
        ''' Day 5 group, same layout; its defaults on a new object are zero times, zero minutes,
        ''' zero decimals and a False flag.
        ''' </summary>
        Private _週5上班時間 As System.TimeSpan

        Private _週5下班時間 As System.TimeSpan

        Private _週5中間休息分鐘數 As Integer

        Private _週5時數 As Decimal

        Private _週5加班時段1起點 As System.TimeSpan

        Private _週5加班時段1倍率 As Decimal

        Private _週5加班時段2起點 As System.TimeSpan

        Private _週5加班時段2倍率 As Decimal

        Private _週5工作日 As Boolean

        ''' <summary>
        ''' Day 6 group, the last of the seven; it closes the repeated nine-field pattern.
        ''' </summary>
        Private _週6上班時間 As System.TimeSpan

        Private _週6下班時間 As System.TimeSpan

        Private _週6中間休息分鐘數 As Integer

        Private _週6時數 As Decimal

        Private _週6加班時段1起點 As System.TimeSpan

        Private _週6加班時段1倍率 As Decimal

        Private _週6加班時段2起點 As System.TimeSpan

        Private _週6加班時段2倍率 As Decimal

        Private _週6工作日 As Boolean

        ''' <summary>
        ''' Weekly decimal value. No code here sums the seven daily 時數 fields into it, so after
        ''' editing a day the caller decides whether to update it.
        ''' </summary>
        Private _週時數 As Decimal

        ''' <summary>
        ''' Bit flag that defaults to False; this class only stores and reports it, and no other
        ''' member reads it.
        ''' </summary>
        Private _停用 As Boolean

        ''' <summary>
        ''' Raised before a field changes. When a tracked entity implements this interface, LINQ to
        ''' SQL uses the event to take its copy of the original values, so a setter that skipped the
        ''' call would leave its edit unnoticed at submit time.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised after the field holds its new value, with the property name, for data binding and
        ''' any other listener.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identity primary key. IsDbGenerated leaves the value to the database on insert, and
        ''' AutoSync.OnInsert copies the generated number back into _序 after SubmitChanges inserts
        ''' the row, so code that reads 序 before then sees 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' If the values are equal the setter returns without any event, so assigning the
                ' current value neither notifies listeners nor marks the entity changed; setting 5
                ' when the key is already 5 does nothing.
                If ((Me._序 = value) _
                            = False) Then
                    ' Called before the assignment so listeners still see the old value. If it
                    ' came afterwards, a tracker copying originals at this point would record the
                    ' new value as the original and see no difference.
                    Me.SendPropertyChanging()
                    Me._序 = value

                    ' Raised only after the field is updated, so a handler that reads 序 gets the
                    ' new value.
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(20). The setter neither trims nor checks length, so a string longer
        ''' than 20 characters is accepted here and only meets the column limit when the change is
        ''' sent to the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週班別", DbType:="NVarChar(20)")> _
        Public Property 週班別() As String
            Get
                Return Me._週班別
            End Get
            Set(ByVal value As String)
                ' String.Equals(String, String) compares ordinally and accepts Nothing on either
                ' side. Nothing replaced by Nothing raises no events, while Nothing to an empty
                ' string, or "ab" to "AB", counts as a change.
                If (String.Equals(Me._週班別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._週班別 = value

                    Me.SendPropertyChanged("週班別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Time NOT NULL columns map to a plain TimeSpan. The setter accepts any TimeSpan, so
        ''' keeping values inside the column's 24-hour range is left to callers.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0上班時間", DbType:="Time NOT NULL")> _
        Public Property 週0上班時間() As System.TimeSpan
            Get
                Return Me._週0上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                ' TimeSpan equality compares ticks, so 08:00 assigned again as
                ' TimeSpan.FromMinutes(480) is the same value and raises nothing.
                If ((Me._週0上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0上班時間 = value

                    Me.SendPropertyChanged("週0上班時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read and written independently of 週0上班時間; nothing here orders the two, so either may
        ''' hold the earlier time.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0下班時間", DbType:="Time NOT NULL")> _
        Public Property 週0下班時間() As System.TimeSpan
            Get
                Return Me._週0下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週0下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0下班時間 = value

                    Me.SendPropertyChanged("週0下班時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL maps to a non-nullable Integer, so there is no way to express "no value"
        ''' here; an unset value is simply 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週0中間休息分鐘數() As Integer
            Get
                Return Me._週0中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週0中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0中間休息分鐘數 = value

                    Me.SendPropertyChanged("週0中間休息分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney keeps four decimal places, so a value such as 7.33333 holds more precision in
        ''' memory than the column can. Only 序 is synced back after a write, so the object keeps
        ''' exactly what was assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週0時數() As Decimal
            Get
                Return Me._週0時數
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores trailing zeros: assigning 8.00 when the field holds 8.0
                ' counts as no change, raises no events and leaves the field at 8.0.
                If ((Me._週0時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0時數 = value

                    Me.SendPropertyChanged("週0時數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' First time value of the pair that ends with 週0加班時段1倍率; the two are set separately, and
        ''' each raises its own pair of events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週0加班時段1起點() As System.TimeSpan
            Get
                Return Me._週0加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週0加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0加班時段1起點 = value

                    Me.SendPropertyChanged("週0加班時段1起點")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney rate for the first pair; there is no range check, so zero or negative rates
        ''' are accepted and stored as given.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週0加班時段1倍率() As Decimal
            Get
                Return Me._週0加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週0加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0加班時段1倍率 = value

                    Me.SendPropertyChanged("週0加班時段1倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second time value of day 0; nothing here requires it to come after 週0加班時段1起點.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週0加班時段2起點() As System.TimeSpan
            Get
                Return Me._週0加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週0加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0加班時段2起點 = value

                    Me.SendPropertyChanged("週0加班時段2起點")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Rate paired with 週0加班時段2起點, set and reported on its own.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週0加班時段2倍率() As Decimal
            Get
                Return Me._週0加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週0加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0加班時段2倍率 = value

                    Me.SendPropertyChanged("週0加班時段2倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, so this flag is always True or False, never NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0工作日", DbType:="Bit NOT NULL")> _
        Public Property 週0工作日() As Boolean
            Get
                Return Me._週0工作日
            End Get
            Set(ByVal value As Boolean)
                ' Only a real flip raises events; setting False on a new object, whose field
                ' already defaults to False, does nothing.
                If ((Me._週0工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週0工作日 = value

                    Me.SendPropertyChanged("週0工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 1 properties mirror day 0 exactly: same column types and the same compare, notify,
        ''' assign, notify sequence. Only the field and the name string differ.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1上班時間", DbType:="Time NOT NULL")> _
        Public Property 週1上班時間() As System.TimeSpan
            Get
                Return Me._週1上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週1上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1上班時間 = value

                    ' The name string has to match the property name exactly; listeners that react
                    ' by name would otherwise refresh the wrong property or none.
                    Me.SendPropertyChanged("週1上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1下班時間", DbType:="Time NOT NULL")> _
        Public Property 週1下班時間() As System.TimeSpan
            Get
                Return Me._週1下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週1下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1下班時間 = value

                    Me.SendPropertyChanged("週1下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週1中間休息分鐘數() As Integer
            Get
                Return Me._週1中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週1中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1中間休息分鐘數 = value

                    Me.SendPropertyChanged("週1中間休息分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 1 decimal value, SmallMoney like day 0; 週時數 is not updated from here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週1時數() As Decimal
            Get
                Return Me._週1時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週1時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1時數 = value

                    Me.SendPropertyChanged("週1時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週1加班時段1起點() As System.TimeSpan
            Get
                Return Me._週1加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週1加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1加班時段1起點 = value

                    Me.SendPropertyChanged("週1加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週1加班時段1倍率() As Decimal
            Get
                Return Me._週1加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週1加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1加班時段1倍率 = value

                    Me.SendPropertyChanged("週1加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週1加班時段2起點() As System.TimeSpan
            Get
                Return Me._週1加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週1加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1加班時段2起點 = value

                    Me.SendPropertyChanged("週1加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週1加班時段2倍率() As Decimal
            Get
                Return Me._週1加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週1加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1加班時段2倍率 = value

                    Me.SendPropertyChanged("週1加班時段2倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 1 bit flag; as with every setter in this class, setting it to its current value
        ''' raises neither event.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1工作日", DbType:="Bit NOT NULL")> _
        Public Property 週1工作日() As Boolean
            Get
                Return Me._週1工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週1工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週1工作日 = value

                    Me.SendPropertyChanged("週1工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 2 starts here. The Storage name, the field and the string passed to
        ''' SendPropertyChanged must all carry the day 2 prefix; a Storage name with no matching
        ''' field stops LINQ to SQL from building the mapping.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2上班時間", DbType:="Time NOT NULL")> _
        Public Property 週2上班時間() As System.TimeSpan
            Get
                Return Me._週2上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週2上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2上班時間 = value

                    Me.SendPropertyChanged("週2上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2下班時間", DbType:="Time NOT NULL")> _
        Public Property 週2下班時間() As System.TimeSpan
            Get
                Return Me._週2下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週2下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2下班時間 = value

                    Me.SendPropertyChanged("週2下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週2中間休息分鐘數() As Integer
            Get
                Return Me._週2中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週2中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2中間休息分鐘數 = value

                    Me.SendPropertyChanged("週2中間休息分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 2 decimal value, subject to the same four-decimal SmallMoney limit as the other
        ''' days.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週2時數() As Decimal
            Get
                Return Me._週2時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週2時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2時數 = value

                    Me.SendPropertyChanged("週2時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週2加班時段1起點() As System.TimeSpan
            Get
                Return Me._週2加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週2加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2加班時段1起點 = value

                    Me.SendPropertyChanged("週2加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週2加班時段1倍率() As Decimal
            Get
                Return Me._週2加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週2加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2加班時段1倍率 = value

                    Me.SendPropertyChanged("週2加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週2加班時段2起點() As System.TimeSpan
            Get
                Return Me._週2加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週2加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2加班時段2起點 = value

                    Me.SendPropertyChanged("週2加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週2加班時段2倍率() As Decimal
            Get
                Return Me._週2加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週2加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2加班時段2倍率 = value

                    Me.SendPropertyChanged("週2加班時段2倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2工作日", DbType:="Bit NOT NULL")> _
        Public Property 週2工作日() As Boolean
            Get
                Return Me._週2工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週2工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週2工作日 = value

                    Me.SendPropertyChanged("週2工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 3 starts here, with the same nine properties in the same order as day 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3上班時間", DbType:="Time NOT NULL")> _
        Public Property 週3上班時間() As System.TimeSpan
            Get
                Return Me._週3上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週3上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3上班時間 = value

                    Me.SendPropertyChanged("週3上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3下班時間", DbType:="Time NOT NULL")> _
        Public Property 週3下班時間() As System.TimeSpan
            Get
                Return Me._週3下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週3下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3下班時間 = value

                    Me.SendPropertyChanged("週3下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週3中間休息分鐘數() As Integer
            Get
                Return Me._週3中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週3中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3中間休息分鐘數 = value

                    Me.SendPropertyChanged("週3中間休息分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 3 decimal value; like the others, it is independent of the day's times and minutes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週3時數() As Decimal
            Get
                Return Me._週3時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週3時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3時數 = value

                    Me.SendPropertyChanged("週3時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週3加班時段1起點() As System.TimeSpan
            Get
                Return Me._週3加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週3加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3加班時段1起點 = value

                    Me.SendPropertyChanged("週3加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週3加班時段1倍率() As Decimal
            Get
                Return Me._週3加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週3加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3加班時段1倍率 = value

                    Me.SendPropertyChanged("週3加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週3加班時段2起點() As System.TimeSpan
            Get
                Return Me._週3加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週3加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3加班時段2起點 = value

                    Me.SendPropertyChanged("週3加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週3加班時段2倍率() As Decimal
            Get
                Return Me._週3加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週3加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3加班時段2倍率 = value

                    Me.SendPropertyChanged("週3加班時段2倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3工作日", DbType:="Bit NOT NULL")> _
        Public Property 週3工作日() As Boolean
            Get
                Return Me._週3工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週3工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週3工作日 = value

                    Me.SendPropertyChanged("週3工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 4 starts here; its times share the 24-hour limit of the Time column type.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4上班時間", DbType:="Time NOT NULL")> _
        Public Property 週4上班時間() As System.TimeSpan
            Get
                Return Me._週4上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週4上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4上班時間 = value

                    Me.SendPropertyChanged("週4上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4下班時間", DbType:="Time NOT NULL")> _
        Public Property 週4下班時間() As System.TimeSpan
            Get
                Return Me._週4下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週4下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4下班時間 = value

                    Me.SendPropertyChanged("週4下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週4中間休息分鐘數() As Integer
            Get
                Return Me._週4中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週4中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4中間休息分鐘數 = value

                    Me.SendPropertyChanged("週4中間休息分鐘數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週4時數() As Decimal
            Get
                Return Me._週4時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週4時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4時數 = value

                    Me.SendPropertyChanged("週4時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週4加班時段1起點() As System.TimeSpan
            Get
                Return Me._週4加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週4加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4加班時段1起點 = value

                    Me.SendPropertyChanged("週4加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週4加班時段1倍率() As Decimal
            Get
                Return Me._週4加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週4加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4加班時段1倍率 = value

                    Me.SendPropertyChanged("週4加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週4加班時段2起點() As System.TimeSpan
            Get
                Return Me._週4加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週4加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4加班時段2起點 = value

                    Me.SendPropertyChanged("週4加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週4加班時段2倍率() As Decimal
            Get
                Return Me._週4加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週4加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4加班時段2倍率 = value

                    Me.SendPropertyChanged("週4加班時段2倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 4 bit flag, always True or False because the column is NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4工作日", DbType:="Bit NOT NULL")> _
        Public Property 週4工作日() As Boolean
            Get
                Return Me._週4工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週4工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週4工作日 = value

                    Me.SendPropertyChanged("週4工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 5 starts here and follows the same per-property sequence as every earlier day.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5上班時間", DbType:="Time NOT NULL")> _
        Public Property 週5上班時間() As System.TimeSpan
            Get
                Return Me._週5上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週5上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5上班時間 = value

                    Me.SendPropertyChanged("週5上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5下班時間", DbType:="Time NOT NULL")> _
        Public Property 週5下班時間() As System.TimeSpan
            Get
                Return Me._週5下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週5下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5下班時間 = value

                    Me.SendPropertyChanged("週5下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週5中間休息分鐘數() As Integer
            Get
                Return Me._週5中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週5中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5中間休息分鐘數 = value

                    Me.SendPropertyChanged("週5中間休息分鐘數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週5時數() As Decimal
            Get
                Return Me._週5時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週5時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5時數 = value

                    Me.SendPropertyChanged("週5時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週5加班時段1起點() As System.TimeSpan
            Get
                Return Me._週5加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週5加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5加班時段1起點 = value

                    Me.SendPropertyChanged("週5加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週5加班時段1倍率() As Decimal
            Get
                Return Me._週5加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週5加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5加班時段1倍率 = value

                    Me.SendPropertyChanged("週5加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週5加班時段2起點() As System.TimeSpan
            Get
                Return Me._週5加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週5加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5加班時段2起點 = value

                    Me.SendPropertyChanged("週5加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週5加班時段2倍率() As Decimal
            Get
                Return Me._週5加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週5加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5加班時段2倍率 = value

                    Me.SendPropertyChanged("週5加班時段2倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 5 bit flag; a real change raises PropertyChanging with an empty name, then
        ''' PropertyChanged with "週5工作日".
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5工作日", DbType:="Bit NOT NULL")> _
        Public Property 週5工作日() As Boolean
            Get
                Return Me._週5工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週5工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週5工作日 = value

                    Me.SendPropertyChanged("週5工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 6 starts here; it is the last day group before the weekly value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6上班時間", DbType:="Time NOT NULL")> _
        Public Property 週6上班時間() As System.TimeSpan
            Get
                Return Me._週6上班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週6上班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6上班時間 = value

                    Me.SendPropertyChanged("週6上班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6下班時間", DbType:="Time NOT NULL")> _
        Public Property 週6下班時間() As System.TimeSpan
            Get
                Return Me._週6下班時間
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週6下班時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6下班時間 = value

                    Me.SendPropertyChanged("週6下班時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 週6中間休息分鐘數() As Integer
            Get
                Return Me._週6中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._週6中間休息分鐘數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6中間休息分鐘數 = value

                    Me.SendPropertyChanged("週6中間休息分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 6 decimal value, SmallMoney, not summed into 週時數 by this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週6時數() As Decimal
            Get
                Return Me._週6時數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週6時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6時數 = value

                    Me.SendPropertyChanged("週6時數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 週6加班時段1起點() As System.TimeSpan
            Get
                Return Me._週6加班時段1起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週6加班時段1起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6加班時段1起點 = value

                    Me.SendPropertyChanged("週6加班時段1起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週6加班時段1倍率() As Decimal
            Get
                Return Me._週6加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週6加班時段1倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6加班時段1倍率 = value

                    Me.SendPropertyChanged("週6加班時段1倍率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 週6加班時段2起點() As System.TimeSpan
            Get
                Return Me._週6加班時段2起點
            End Get
            Set(ByVal value As System.TimeSpan)
                If ((Me._週6加班時段2起點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6加班時段2起點 = value

                    Me.SendPropertyChanged("週6加班時段2起點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 週6加班時段2倍率() As Decimal
            Get
                Return Me._週6加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._週6加班時段2倍率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6加班時段2倍率 = value

                    Me.SendPropertyChanged("週6加班時段2倍率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day 6 bit flag, the last of the seven per-day flags.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6工作日", DbType:="Bit NOT NULL")> _
        Public Property 週6工作日() As Boolean
            Get
                Return Me._週6工作日
            End Get
            Set(ByVal value As Boolean)
                If ((Me._週6工作日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週6工作日 = value

                    Me.SendPropertyChanged("週6工作日")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL weekly value. With four decimal places, a caller storing the sum of
        ''' seven days of 8.3333 would get 58.3331 rather than an exact 58⅓.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 週時數() As Decimal
            Get
                Return Me._週時數
            End Get
            Set(ByVal value As Decimal)
                ' Same Decimal comparison as the daily values, so 40 and 40.00 count as equal and
                ' raise no events.
                If ((Me._週時數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._週時數 = value

                    Me.SendPropertyChanged("週時數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL flag mapped to Boolean; it defaults to False on a new object.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")> _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set(ByVal value As Boolean)
                ' Events are raised only when the flag actually flips between True and False.
                If ((Me._停用 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._停用 = value

                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Called by every setter before its assignment; it is Protected Overridable, so a derived
        ''' class can replace or extend the notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Not binds more loosely than Is in Visual Basic, so this tests that the hidden event
            ' field is not Nothing, meaning at least one handler is attached; with none attached,
            ' nothing happens.
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then

                ' Passes the shared empty-name arguments, so every PropertyChanging carries an
                ' empty property name, whichever setter called it.
                RaiseEvent PropertyChanging(Me, W04班別週.emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called by every setter after its assignment, with that setter's property name; it is
        ''' also Overridable for derived classes.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' With no handlers attached the method does nothing, so changes on an object with no
            ' listeners cost only the comparison and the assignment.
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then

                ' A new arguments object is built on each call because each notification carries a
                ' different property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
