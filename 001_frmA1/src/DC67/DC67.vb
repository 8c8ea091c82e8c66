' Maps two East-schema SQL Server tables to LINQ to SQL entity classes, Tb排程03倉庫部到位 and
' Tb排程04上光部到位. The first class has five more mapped columns than the second: 計價公式, D13序號, 配件型別,
' X42序號B and ID. Each mapped property keeps its value in the private field its ColumnAttribute
' names as Storage. Each setter raises PropertyChanging, writes the field, then raises
' PropertyChanged with its own name, so listeners see only edits that alter the value. Unmapped
' read-only properties (代號, 廠商, and 制程 in the first class only) compute display values from the
' stored fields on every read.
Imports System.ComponentModel

Namespace DC67
    ''' <summary>
    ''' 排程03倉庫部到位
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.Tb排程03倉庫部到位")> _
    Public Class Tb排程03倉庫部到位
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A single PropertyChanging args object with an empty property name is shared by all
        ''' instances and all setters, so announcing a pending change allocates nothing; a listener
        ''' learns only that this entity is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL writes these fields directly when it loads a row, because each
        ''' ColumnAttribute names one as Storage; that bypasses the setters, so loading raises no
        ''' events. No column sets UpdateCheck and none is a version column, so by LINQ to SQL's
        ''' default every mapped column's original value goes into the UPDATE's WHERE clause as a
        ''' concurrency check.
        ''' </summary>
        Private _D39序號 As Integer

        ''' <summary>
        ''' TinyInt columns map to Byte; both span 0 to 255, so any stored value fits this field.
        ''' </summary>
        Private _計價公式 As Byte

        ''' <summary>
        ''' Nullable because the SmallDateTime column allows NULL; that column type keeps only whole
        ''' minutes, so seconds set here are rounded away once the row is saved.
        ''' </summary>
        Private _簽核日期 As System.Nullable(Of Date)

        Private _用版識別 As Byte

        ''' <summary>
        ''' The column is NOT NULL, but this field starts as Nothing on a newly constructed object
        ''' until a value is assigned.
        ''' </summary>
        Private _製程名稱 As String

        Private _材料客供 As Boolean

        Private _D13序號 As Integer

        Private _轉發外 As Boolean

        ''' <summary>
        ''' VarChar is non-Unicode, unlike the NVarChar text columns here, so characters outside the
        ''' column's code page may not survive a save.
        ''' </summary>
        Private _工單編號 As String

        Private _工單組別 As Integer

        ''' <summary>
        ''' Nullable(Of Integer) mirrors a column without NOT NULL; Nothing here is written as SQL
        ''' NULL.
        ''' </summary>
        Private _項目順序 As System.Nullable(Of Integer)

        Private _項目 As String

        Private _製程大綱 As Byte

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _摘要 As String

        ''' <summary>
        ''' Quantity is kept as text, matching its NVarChar(20) column, so any arithmetic needs
        ''' parsing by the caller.
        ''' </summary>
        Private _數量 As String

        Private _刀模編號 As String

        Private _進度 As Byte

        Private _到位 As Byte

        ''' <summary>
        ''' A one-character NVarChar column held as Nullable(Of Char): one character or NULL.
        ''' </summary>
        Private _進度S As System.Nullable(Of Char)

        Private _到位S As System.Nullable(Of Char)

        Private _配件型別 As System.Nullable(Of Byte)

        Private _X42序號B As System.Nullable(Of Integer)

        Private _ID As System.Nullable(Of Integer)

        Private _預交日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' The Date column holds only a calendar day, so any time of day on this field is not
        ''' stored.
        ''' </summary>
        Private _工單日期 As Date
  
        ''' <summary>
        ''' LINQ to SQL creates objects through this parameterless constructor when it loads rows;
        ''' the fields start at their type defaults (0, False, Nothing) and are then filled through
        ''' Storage.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' D39序號 is the only primary-key column, so LINQ to SQL uses it as this entity's identity
        ''' within a DataContext: a second query returning the same key yields the object already
        ''' tracked.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                ' Value-type columns compare with "=". Example: field 5, set to 5, and nothing
                ' happens; set to 6, and PropertyChanging is raised while 5 is still in the field,
                ' then 6 is stored, then PropertyChanged("D39序號") is raised.
                If ((Me._D39序號 = value)  _
                            = false) Then
                    ' Raising PropertyChanging before the assignment lets a listener still read
                    ' the old value; LINQ to SQL's change tracking relies on this to keep the
                    ' original for its UPDATE.
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    ' The literal must equal the property name exactly, because bound controls
                    ' match on it; renaming the property means changing this string too.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價公式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other date columns, this one is SmallDateTime, so it accepts a time of day,
        ''' but only to the minute.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing versus a
                ' date as unequal, so clearing an already empty field raises nothing, while giving
                ' an empty field a date raises both events.
                If (Me._簽核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
        Public Property 用版識別() As Byte
            Get
                Return Me._用版識別
            End Get
            Set(ByVal value As Byte)
                If ((Me._用版識別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._用版識別 = value
                    Me.SendPropertyChanged("用版識別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Both the mapping and the column say NOT NULL, yet this setter accepts Nothing and raises
        ''' events as for any other value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals compares ordinally and copes with Nothing on either side.
                ' Nothing and "" count as different, so replacing Nothing with "" raises both
                ' events and stores "".
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
        Public Property 材料客供() As Boolean
            Get
                Return Me._材料客供
            End Get
            Set(ByVal value As Boolean)
                If ((Me._材料客供 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")> _
        Public Property D13序號() As Integer
            Get
                Return Me._D13序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D13序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit NOT NULL")> _
        Public Property 轉發外() As Boolean
            Get
                Return Me._轉發外
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉發外 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter checks no length; the 12-character limit is enforced only by the column when
        ''' the row is saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Example: field Nothing, set to 3; Equals is False because only one side has a
                ' value, so both events fire and 3 is stored.
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If ((Me._製程大綱 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The vendor code and short name are the inputs of the unmapped 代號 and 廠商 properties
        ''' below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The 160-character limit belongs to the column only; nothing here truncates or rejects
        ''' longer text.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 進度 and 到位 are NOT NULL bytes that default to 0 on a new object, whereas the
        ''' one-character 進度S and 到位S columns below can be NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到位", DbType:="TinyInt NOT NULL")> _
        Public Property 到位() As Byte
            Get
                Return Me._到位
            End Get
            Set(ByVal value As Byte)
                If ((Me._到位 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._到位 = value
                    Me.SendPropertyChanged("到位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度S", DbType:="NVarChar(1)")> _
        Public Property 進度S() As System.Nullable(Of Char)
            Get
                Return Me._進度S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' Nullable(Of Char).Equals follows the same rule as the other nullable fields:
                ' equal when both are Nothing or both hold the same character.
                If (Me._進度S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度S = value
                    Me.SendPropertyChanged("進度S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到位S", DbType:="NVarChar(1)")> _
        Public Property 到位S() As System.Nullable(Of Char)
            Get
                Return Me._到位S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._到位S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._到位S = value
                    Me.SendPropertyChanged("到位S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件型別", DbType:="TinyInt")> _
        Public Property 配件型別() As System.Nullable(Of Byte)
            Get
                Return Me._配件型別
            End Get
            Set(ByVal value As System.Nullable(Of Byte))
                If (Me._配件型別.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._配件型別 = value
                    Me.SendPropertyChanged("配件型別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int")> _
        Public Property X42序號B() As System.Nullable(Of Integer)
            Get
                Return Me._X42序號B
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._X42序號B.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Although named ID, this nullable column is not the key; identity comes from D39序號 alone.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._預交日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the nullable date columns, this one is NOT NULL, so a new object starts with the
        ''' default Date value unless one is assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")> _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                ' Date "=" compares ticks only and ignores Kind, so assigning the same instant
                ' with a different Kind raises no events and keeps the old Kind.
                If ((Me._工單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VB declares a hidden delegate field, PropertyChangingEvent, behind this event;
        ''' SendPropertyChanging tests that field.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' All setters in this class route their pre-change notification through here; a derived
        ''' class can override it to alter or suppress the event.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' The event is raised only when a handler is attached; on a detached object nothing
            ' subscribes and the call does nothing.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new args object carries the property name for each raise, and it is built only
                ' when a subscriber exists, so an unobserved setter allocates nothing.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub


        ''' <summary>
        ''' 代號 has no ColumnAttribute, so LINQ to SQL neither loads nor saves it. Bindable(True)
        ''' offers it to data binding, and RefreshProperties.Repaint asks a designer or property
        ''' grid to repaint when it changes.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 代號 As String
            Get
                ' Recomputed on each read from the current _廠商代號 by Data_東莞.Data_東莞_廠商代號_X;
                ' nothing is cached here.
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 廠商 As String
            Get
                ' Both stored vendor fields go to Data_東莞.Data_東莞_廠商簡稱_X, so the shown text
                ' depends on that method and on the code and short name together.
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        ''' <summary>
        ''' Display-only and unmapped, like 代號 and 廠商; the second class has no such property.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 制程 As String
            Get
                ' Example: 用版識別 = 10 returns "胶片" whatever 製程名稱 holds; 用版識別 = 3 returns 製程名稱 as
                ' stored, Nothing included.
                If Me._用版識別 = 10 Then
                    Return "胶片"
                Else
                    Return Me._製程名稱
                End If

            End Get
        End Property
    End Class
    ''' <summary>
    ''' 排程04上光部到位
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.Tb排程04上光部到位")> _
    Public Class Tb排程04上光部到位
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The second class repeats the first one's mapping and notification pattern for its own
        ''' table but has 22 mapped columns instead of 27, and no 制程 property, so 用版識別 gets no
        ''' display substitution here.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Primary key here as well; LINQ to SQL tracks these objects by this value within a
        ''' DataContext.
        ''' </summary>
        Private _D39序號 As Integer

        Private _簽核日期 As System.Nullable(Of Date)

        Private _用版識別 As Byte

        Private _轉發外 As Boolean

        Private _工單編號 As String

        Private _工單組別 As Integer

        Private _項目順序 As System.Nullable(Of Integer)

        Private _項目 As String

        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _摘要 As String

        Private _數量 As String

        Private _刀模編號 As String

        Private _進度 As Byte

        Private _到位 As Byte

        Private _進度S As System.Nullable(Of Char)

        Private _到位S As System.Nullable(Of Char)

        Private _材料客供 As Boolean

        Private _預交日期 As System.Nullable(Of Date)

        Private _工單日期 As Date

        ''' <summary>
        ''' Used by LINQ to SQL to create objects for loaded rows; fields start at type defaults,
        ''' and NOT NULL strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                ' Same "=" test as in the first class: an equal value leaves the field unchanged
                ' and raises no events.
                If ((Me._D39序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Two Nothing values are equal here, so clearing an empty approval date raises
                ' nothing.
                If (Me._簽核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
        Public Property 用版識別() As Byte
            Get
                Return Me._用版識別
            End Get
            Set(ByVal value As Byte)
                If ((Me._用版識別 = value)  _
                            = false) Then
                    ' Changing is raised before the write so a tracker can record the old byte.
                    Me.SendPropertyChanging()
                    Me._用版識別 = value
                    Me.SendPropertyChanged("用版識別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit NOT NULL")> _
        Public Property 轉發外() As Boolean
            Get
                Return Me._轉發外
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉發外 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' Ordinal, Nothing-aware comparison: Nothing and "" differ and so trigger both
                ' events.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals: both Nothing counts as equal; one Nothing and one
                ' number does not.
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If ((Me._製程大綱 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declaration order does not affect the mapping: LINQ to SQL matches each column by the
        ''' ColumnAttribute, whose name defaults to the property name.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The code and short name stored here feed the unmapped 代號 and 廠商 properties below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Quantity stays text (NVarChar(20)) in this table too; callers must parse it before doing
        ''' arithmetic.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模編號, value) = false) Then
                    Me.SendPropertyChanging()
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到位", DbType:="TinyInt NOT NULL")> _
        Public Property 到位() As Byte
            Get
                Return Me._到位
            End Get
            Set(ByVal value As Byte)
                If ((Me._到位 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._到位 = value
                    Me.SendPropertyChanged("到位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度S", DbType:="NVarChar(1)")> _
        Public Property 進度S() As System.Nullable(Of Char)
            Get
                Return Me._進度S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' One character or NULL; two Nothing values compare equal, so no events fire.
                If (Me._進度S.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._進度S = value
                    Me.SendPropertyChanged("進度S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到位S", DbType:="NVarChar(1)")> _
        Public Property 到位S() As System.Nullable(Of Char)
            Get
                Return Me._到位S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._到位S.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._到位S = value
                    Me.SendPropertyChanged("到位S")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to Boolean; a new object starts at False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
        Public Property 材料客供() As Boolean
            Get
                Return Me._材料客供
            End Get
            Set(ByVal value As Boolean)
                If ((Me._材料客供 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' The Date column holds only a day, so a time part set here is not stored,
                ' although changing only the time still raises both events.
                If (Me._預交日期.Equals(value) = false) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")> _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                ' "=" on Date compares ticks and ignores Kind.
                If ((Me._工單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging()
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter here calls this before writing; with no subscriber it does nothing.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Builds the args with the given name only when a handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Unmapped and recomputed on each read from _廠商代號 through Data_東莞.Data_東莞_廠商代號_X.
        ''' </summary>
        <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 代號 As String
            Get
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 廠商 As String
            Get
                ' Recomputed on each read from both stored vendor fields through
                ' Data_東莞.Data_東莞_廠商簡稱_X; nothing is cached on the entity.
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property
    End Class

End Namespace
