' Maps each row of the East.Tb排程01裁切部到位 table to one LINQ to SQL entity object, with one property
' per column. Every property setter follows the same path: it compares the incoming value with its
' private field and acts only when they differ. In that case it calls SendPropertyChanging, writes
' the field, then calls SendPropertyChanged with the property's own name. Because each Column
' attribute names a Storage field, LINQ to SQL writes those fields directly when it loads rows, so
' loading raises no events and only later assignments through the properties are reported. The two
' notification helpers at the end of the class are the single place where both events are raised.
Namespace DC67
    ''' <summary>
    ''' The Name carries the East schema prefix, so a DataContext queries and updates that schema's
    ''' table.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.Tb排程01裁切部到位")> _
    Public Class Tb排程01裁切部到位
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        #Region "Entity Columns"
        ''' <summary>
        ''' Backing field for the primary key; a freshly constructed object holds 0 here until a
        ''' value is assigned or loaded.
        ''' </summary>
        Private _D39序號 As Integer

        ''' <summary>
        ''' Nullable because the SmallDateTime column allows NULL; Nothing here round-trips as a
        ''' database NULL.
        ''' </summary>
        Private _簽核日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' TinyInt maps to Byte, so both sides share the 0 to 255 range and no value can overflow
        ''' when saved.
        ''' </summary>
        Private _計價公式 As Byte

        Private _用版識別 As Byte

        ''' <summary>
        ''' String fields start as Nothing; this one backs a NOT NULL column, so it must be assigned
        ''' before a new row is inserted, or the insert fails in the database.
        ''' </summary>
        Private _工單編號 As String

        Private _工單組別 As Integer

        Private _製程名稱 As String

        Private _項目順序 As System.Nullable(Of Integer)

        Private _項目 As String

        Private _數量 As String

        ''' <summary>
        ''' Nullable(Of Char) stands for an NVarChar(1) column: either exactly one character or no
        ''' value at all.
        ''' </summary>
        Private _進度S As System.Nullable(Of Char)

        Private _進度 As Byte

        Private _磅數 As String

        Private _紙別名稱 As String

        Private _來紙尺寸 As String

        Private _張數 As Integer

        Private _採購序號 As Integer

        Private _裁切開數 As Integer

        Private _裁成張數 As System.Nullable(Of Integer)

        Private _付印尺寸 As String

        Private _出庫存 As Integer

        Private _採購量 As Integer

        Private _組數 As Integer

        Private _D13序號 As Integer

        Private _材料客供 As Boolean

        Private _預交日期 As System.Nullable(Of Date)

        Private _進度印刷用紙S As System.Nullable(Of Char)

        Private _工單日期 As Date

        #End Region

        ''' <summary>
        ''' Only calls the base constructor, so every column field keeps its type default (0, False,
        ''' Nothing) until it is set or loaded.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' IsPrimaryKey makes LINQ to SQL use this value to find the row for updates and deletes,
        ''' and to keep a single tracked object per key inside one DataContext.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                ' Value comparison on Integer; the block runs only on a real change, so assigning
                ' 5 over an existing 5 raises neither event.
                If ((Me._D39序號 = value)  _
                            = false) Then
                    ' Raised before the field is written so listeners still see the old value;
                    ' LINQ to SQL change tracking relies on this to copy the original state before
                    ' the first edit.
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    ' The string must match the property name exactly because listeners match on
                    ' it; renaming the property means editing this literal as well.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing against
                ' any date as different, so clearing a date that was set, or setting one that was
                ' cleared, raises both events.
                If (Me._簽核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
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
        ''' The setter does not enforce VarChar(12); a longer string is kept in memory, and only the
        ''' database column applies the limit when the row is saved.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals accepts Nothing on either side and compares ordinally with
                ' case, so changing "ab" to "AB" raises the events, and so does Nothing against
                ' any string.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                ' Same ordinal comparison as 工單編號; NVarChar(8) holds at most eight characters, and
                ' the setter leaves that check to the database.
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_項目", DbType:="NVarChar(10)")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_數量", DbType:="NVarChar(20)")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_進度S", DbType:="NVarChar(1)")> _
        Public Property 進度S() As System.Nullable(Of Char)
            Get
                Return Me._進度S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' Char equality is exact, so 'A' replaced by 'a' counts as a change, while two
                ' Nothing values compare equal and are skipped.
                If (Me._進度S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度S = value
                    Me.SendPropertyChanged("進度S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來紙尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL maps to a non-nullable Integer, so no database NULL can be represented
        ''' here; new objects start at 0.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_張數", DbType:="Int NOT NULL")> _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set(ByVal value As Integer)
                If ((Me._張數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_採購序號", DbType:="Int NOT NULL")> _
        Public Property 採購序號() As Integer
            Get
                Return Me._採購序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._採購序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購序號 = value
                    Me.SendPropertyChanged("採購序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_裁切開數", DbType:="Int NOT NULL")> _
        Public Property 裁切開數() As Integer
            Get
                Return Me._裁切開數
            End Get
            Set(ByVal value As Integer)
                If ((Me._裁切開數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable, unlike 裁切開數, so an absent value stays distinct from 0 in this column.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_裁成張數", DbType:="Int")> _
        Public Property 裁成張數() As System.Nullable(Of Integer)
            Get
                Return Me._裁成張數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._裁成張數.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._裁成張數 = value
                    Me.SendPropertyChanged("裁成張數")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
        Public Property 出庫存() As Integer
            Get
                Return Me._出庫存
            End Get
            Set(ByVal value As Integer)
                If ((Me._出庫存 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
        Public Property 採購量() As Integer
            Get
                Return Me._採購量
            End Get
            Set(ByVal value As Integer)
                If ((Me._採購量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購量 = value
                    Me.SendPropertyChanged("採購量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_組數", DbType:="Int NOT NULL")> _
        Public Property 組數() As Integer
            Get
                Return Me._組數
            End Get
            Set(ByVal value As Integer)
                If ((Me._組數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_D13序號", DbType:="Int NOT NULL")> _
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

        ''' <summary>
        ''' Bit NOT NULL maps to a plain Boolean; a new object starts with False.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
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

        ''' <summary>
        ''' The Date column keeps only the calendar day, so any time part held in this property is
        ''' not stored, and a reloaded value comes back at midnight.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_預交日期", DbType:="Date")> _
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

        <System.Data.Linq.Mapping.Column(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")> _
        Public Property 進度印刷用紙S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用紙S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度印刷用紙S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度印刷用紙S = value
                    Me.SendPropertyChanged("進度印刷用紙S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_工單日期", DbType:="Date NOT NULL")> _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                ' Date equality compares the full date and time, so assigning the same day with a
                ' different time still counts as a change, even though the Date column drops the
                ' time.
                If ((Me._工單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required by INotifyPropertyChanging; every setter raises it just before its field
        ''' changes.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Required by INotifyPropertyChanged; raised after each real change with the property
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Attachment Handlers"
#End Region
        ''' <summary>
        ''' A single shared instance with no property name serves every PropertyChanging call on
        ''' every object of this class, so nothing is allocated per change, but listeners cannot
        ''' learn from it which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field that VB creates for the event;
            ' the event is raised only when at least one handler is attached.
            If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Overridable so a derived class can add work per change; the name passed in reaches
        ''' listeners unchanged.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
                ' Unlike the changing event, this builds a new args object on each call, because
                ' each one carries a different property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
