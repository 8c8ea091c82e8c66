' Maps five database tables to LINQ to SQL entity classes. Each class uses Table and Column
' attributes to name its table, storage field and SQL type: LINQ to SQL fills the private fields
' directly through Storage, while application code goes through the property setters. Four of the
' classes implement the change-notification pair, raising PropertyChanging before and
' PropertyChanged after each real change so a DataContext can track edits; X01員工L raises nothing.
' Tot特休_年度 adds unmapped read-only properties that convert minute counts into eight-hour days and
' query a DataContext for 年資. W02眷屬資料 derives an age text from its birth date.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC36

    ''' <summary>
    ''' Each instance is one row of Wag.W02調薪記錄, keyed by the identity column 序. X01序號 is a plain
    ''' Int column, and no Association attribute ties it to another entity in this class.
    ''' </summary>
    <Table(Name:="Wag.W02調薪記錄")>
    Public Class W02調薪記錄
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared by every instance: one PropertyChangingEventArgs with an empty property name is
        ''' reused for all PropertyChanging events, so handlers learn that something is about to
        ''' change but not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing fields named by each Column's Storage. LINQ to SQL writes these directly when it
        ''' materializes rows, so loading from the database raises no change events.
        ''' </summary>
        Private _序 As Integer
        Private _X01序號 As Integer
        Private _調薪日期 As Date
        Private _調薪備註 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Identity primary key. Because IsDbGenerated is set, LINQ to SQL leaves this column out
        ''' of the INSERT. Per AutoSync.OnInsert, it reads the generated value back into _序 after
        ''' the insert, so a new instance holds its default 0 until changes are submitted.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                ' The guard skips both events when the new value equals the current one, so
                ' assigning the same value again does not mark the entity as modified.
                If ((Me._序 = value) = False) Then
                    ' PropertyChanging must fire before the field is overwritten, because a
                    ' tracking DataContext uses it to capture the original values; fired after the
                    ' assignment, that snapshot would already hold the new value.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(value As Integer)
                If ((Me._X01序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X01序號 = value
                    Me.SendPropertyChanged("X01序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The = comparison uses the full Date value, time part included, so two values on the same
        ''' day but with different times count as a change, although the column stores only the
        ''' date.
        ''' </summary>
        <Column(Storage:="_調薪日期", DbType:="Date NOT NULL")>
        Public Property 調薪日期() As Date
            Get
                Return Me._調薪日期
            End Get
            Set(value As Date)
                If ((Me._調薪日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._調薪日期 = value
                    Me.SendPropertyChanged("調薪日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable NVarChar(200), so the property may hold Nothing. No length check is made
        ''' here; the 200-character limit applies only at the database.
        ''' </summary>
        <Column(Storage:="_調薪備註", DbType:="NVarChar(200)")>
        Public Property 調薪備註() As String
            Get
                Return Me._調薪備註
            End Get
            Set(value As String)
                ' Shared String.Equals accepts Nothing on either side without throwing. Nothing
                ' and an empty string count as different, so switching between them raises both
                ' events.
                If (String.Equals(Me._調薪備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._調薪備註 = value
                    Me.SendPropertyChanged("調薪備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Both events are raised only from the two Send helpers below, which every mapped setter
        ''' in this class calls around its assignment.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so a derived class can hook or suppress notifications. Every mapped setter
        ''' calls this before assigning.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Allocates fresh event args carrying the property name, unlike SendPropertyChanging,
        ''' which reuses the shared empty-name instance.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Maps Wag.W05特休假 with the same notification pattern as W02調薪記錄: an identity key 序 plus two
    ''' value columns, 滿年 and 日數.
    ''' </summary>
    <Table(Name:="Wag.W05特休假")>
    Public Class W05特休假
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _滿年 As Decimal
        Private _日數 As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL is held as Decimal, so fractional 滿年 values keep exact decimal digits, up
        ''' to the four places Money stores.
        ''' </summary>
        <Column(Storage:="_滿年", DbType:="Money NOT NULL")>
        Public Property 滿年() As Decimal
            Get
                Return Me._滿年
            End Get
            Set(value As Decimal)
                ' Decimal equality compares numeric value, so assigning 1.50 over 1.5 is treated
                ' as no change and raises no events.
                If ((Me._滿年 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._滿年 = value
                    Me.SendPropertyChanged("滿年")
                End If
            End Set
        End Property

        <Column(Storage:="_日數", DbType:="Int NOT NULL")>
        Public Property 日數() As Integer
            Get
                Return Me._日數
            End Get
            Set(value As Integer)
                If ((Me._日數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._日數 = value
                    Me.SendPropertyChanged("日數")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Bindable and RefreshProperties.Repaint are designer and binding hints: a property grid
    ''' showing this object repaints every value when one changes. Its key W06序 is not
    ''' database-generated, so the value assigned in code is the one sent on insert.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint), Table(Name:="Wag.Tot特休_年度"), Bindable(True)>
    Public Class Tot特休_年度
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _W06序 As Integer
        Private _X01序號 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _部門 As String
        Private _到職日期 As Date
        Private _特休開始 As System.Nullable(Of Date)
        Private _特休結束 As System.Nullable(Of Date)
        Private _特休分鐘數 As Integer
        Private _已休分鐘數 As System.Nullable(Of Integer)
        Private _未休分鐘數 As System.Nullable(Of Integer)
        Private _年度 As Integer
        Private _年資算法 As Integer
        Private _離職日期 As System.Nullable(Of Date)
        Private _計薪別 As Byte

        ''' <summary>
        ''' The constructor does nothing, so every field starts at its type default: 0, Nothing, or
        ''' an empty Nullable.
        ''' </summary>
        Sub New()
        End Sub

        ''' <summary>
        ''' Primary key without IsDbGenerated or AutoSync. LINQ to SQL uses the value held here to
        ''' identify the row for updates and deletes.
        ''' </summary>
        <Column(Storage:="_W06序", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property W06序() As Integer
            Get
                Return Me._W06序
            End Get
            Set(value As Integer)
                If ((Me._W06序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._W06序 = value
                    Me.SendPropertyChanged("W06序")
                End If
            End Set
        End Property

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(value As Integer)
                If ((Me._X01序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X01序號 = value
                    Me.SendPropertyChanged("X01序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False declares the column non-nullable, but the setter itself does not check
        ''' for Nothing; the NOT NULL constraint applies at the database.
        ''' </summary>
        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(value As String)
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_部門", DbType:="NVarChar(50)")>
        Public Property 部門() As String
            Get
                Return Me._部門
            End Get
            Set(value As String)
                If (String.Equals(Me._部門, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime NOT NULL is held in a Date, but the database keeps only minute precision,
        ''' so seconds set here are rounded to the nearest minute in storage.
        ''' </summary>
        <Column(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL")>
        Public Property 到職日期() As Date
            Get
                Return Me._到職日期
            End Get
            Set(value As Date)
                If ((Me._到職日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._到職日期 = value
                    Me.SendPropertyChanged("到職日期")
                End If
            End Set
        End Property

        <Column(Storage:="_特休開始", DbType:="Date")>
        Public Property 特休開始() As System.Nullable(Of Date)
            Get
                Return Me._特休開始
            End Get
            Set(value As System.Nullable(Of Date))
                ' Nullable Equals treats two empty values as equal and an empty value versus a set
                ' one as different. Setting or clearing the date raises events, but assigning
                ' Nothing twice does not.
                If (Me._特休開始.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特休開始 = value
                    Me.SendPropertyChanged("特休開始")
                End If
            End Set
        End Property

        <Column(Storage:="_特休結束", DbType:="Date")>
        Public Property 特休結束() As System.Nullable(Of Date)
            Get
                Return Me._特休結束
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._特休結束.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特休結束 = value
                    Me.SendPropertyChanged("特休結束")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored in minutes. The read-only 特休日數 below converts it to days of eight hours.
        ''' </summary>
        <Column(Storage:="_特休分鐘數", DbType:="Int NOT NULL")>
        Public Property 特休分鐘數() As Integer
            Get
                Return Me._特休分鐘數
            End Get
            Set(value As Integer)
                If ((Me._特休分鐘數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._特休分鐘數 = value
                    Me.SendPropertyChanged("特休分鐘數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable minutes. 已休日數 reports 0 when this is empty, so through that property an empty
        ''' value and zero look the same.
        ''' </summary>
        <Column(Storage:="_已休分鐘數", DbType:="Int")>
        Public Property 已休分鐘數() As System.Nullable(Of Integer)
            Get
                Return Me._已休分鐘數
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._已休分鐘數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已休分鐘數 = value
                    Me.SendPropertyChanged("已休分鐘數")
                End If
            End Set
        End Property

        <Column(Storage:="_未休分鐘數", DbType:="Int")>
        Public Property 未休分鐘數() As System.Nullable(Of Integer)
            Get
                Return Me._未休分鐘數
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._未休分鐘數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未休分鐘數 = value
                    Me.SendPropertyChanged("未休分鐘數")
                End If
            End Set
        End Property

        <Column(Storage:="_年度", DbType:="Int NOT NULL")>
        Public Property 年度() As Integer
            Get
                Return Me._年度
            End Get
            Set(value As Integer)
                If ((Me._年度 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年度 = value
                    Me.SendPropertyChanged("年度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored and passed through only; none of the derived properties in this class read it.
        ''' </summary>
        <Column(Storage:="_年資算法", DbType:="Int NOT NULL")>
        Public Property 年資算法() As Integer
            Get
                Return Me._年資算法
            End Get
            Set(value As Integer)
                If ((Me._年資算法 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._年資算法 = value
                    Me.SendPropertyChanged("年資算法")
                End If
            End Set
        End Property

        <Column(Storage:="_離職日期", DbType:="SmallDateTime")>
        Public Property 離職日期() As System.Nullable(Of Date)
            Get
                Return Me._離職日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._離職日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._離職日期 = value
                    Me.SendPropertyChanged("離職日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so only 0 through 255 can be assigned.
        ''' </summary>
        <Column(Storage:="_計薪別", DbType:="TinyInt NOT NULL")>
        Public Property 計薪別() As Byte
            Get
                Return Me._計薪別
            End Get
            Set(value As Byte)
                If ((Me._計薪別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計薪別 = value
                    Me.SendPropertyChanged("計薪別")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Not mapped (no Column attribute), so LINQ to SQL neither loads nor saves it. It is
        ''' recomputed from _特休分鐘數 on every read.
        ''' </summary>
        ReadOnly Property 特休日數() As Decimal
            Get
                ' Integer / Integer in Visual Basic yields a Double, which is rounded to 4 places
                ' with halves away from zero and then converted to Decimal. For example, 1000
                ' minutes gives 1000/480 = 2.08333…, returned as 2.0833, and 720 gives exactly
                ' 1.5.
                Return Math.Round(_特休分鐘數 / (8 * 60), 4, MidpointRounding.AwayFromZero)
            End Get
        End Property

        ReadOnly Property 已休日數() As Decimal
            Get
                ' An empty _已休分鐘數 returns 0 instead of throwing on .Value. With 90 minutes, the
                ' result is 90/480 = 0.1875.
                If _已休分鐘數.HasValue Then
                    Return Math.Round(_已休分鐘數.Value / (8 * 60), 4, MidpointRounding.AwayFromZero)
                Else
                    Return 0
                End If
            End Get
        End Property

        ReadOnly Property 未休日數() As Decimal
            Get
                ' Same conversion for _未休分鐘數. A negative count stays negative (-240 gives -0.5),
                ' and an empty value gives 0.
                If _未休分鐘數.HasValue Then
                    Return Math.Round(_未休分鐘數.Value / (8 * 60), 4, MidpointRounding.AwayFromZero)
                Else
                    Return 0
                End If
            End Get
        End Property

        ''' <summary>
        ''' Every read opens a new DC36薪資刷卡DataContext on Pridania.VFunction.ConnString and calls
        ''' Take_特休年資 with the current _年度 and _X01序號. The value is therefore fetched afresh each
        ''' time, costs a database round trip, and reflects the field values at that moment.
        ''' </summary>
        ReadOnly Property 年資() As Decimal
            Get
                Dim R As Decimal = 0
                ' The Using block disposes the context once the call returns, even when Take_特休年資
                ' throws; the exception then propagates out of the getter.
                Using dc = New DC36薪資刷卡DataContext(Pridania.VFunction.ConnString)
                    R = dc.Take_特休年資(_年度, _X01序號)
                End Using
                Return R
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Maps dbo.X01員工L without the notification interfaces, so the setters raise no events and a
    ''' tracking DataContext must detect edits by comparing against its own copy of the original
    ''' values. No column in this class is marked IsPrimaryKey.
    ''' </summary>
    <Table(Name:="dbo.X01員工L")>
    Public Class X01員工L

        Private _序 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _權限 As Integer
        Private _到職日期 As Date
        Private _離職日期 As System.Nullable(Of Date)
        Private _職稱 As String
        Private _帳號 As String
        Private _密碼 As String
        Private _部門 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' AutoSync.Always makes LINQ to SQL refresh _序 from the database after both inserts and
        ''' updates, not only after inserts as with the other identity keys in this document.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                ' With no events to suppress, the equality guard here only skips a redundant
                ' assignment.
                If ((Me._序 = value) = False) Then
                    Me._序 = value
                End If
            End Set
        End Property

        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(value As String)
                If (String.Equals(Me._代號, value) = False) Then
                    Me._代號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me._姓名 = value
                End If
            End Set
        End Property

        <Column(Storage:="_權限", DbType:="Int NOT NULL")>
        Public Property 權限() As Integer
            Get
                Return Me._權限
            End Get
            Set(value As Integer)
                If ((Me._權限 = value) = False) Then
                    Me._權限 = value
                End If
            End Set
        End Property

        <Column(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL")>
        Public Property 到職日期() As Date
            Get
                Return Me._到職日期
            End Get
            Set(value As Date)
                If ((Me._到職日期 = value) = False) Then
                    Me._到職日期 = value
                End If
            End Set
        End Property

        <Column(Storage:="_離職日期", DbType:="SmallDateTime")>
        Public Property 離職日期() As System.Nullable(Of Date)
            Get
                Return Me._離職日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._離職日期.Equals(value) = False) Then
                    Me._離職日期 = value
                End If
            End Set
        End Property

        <Column(Storage:="_職稱", DbType:="NVarChar(50)")>
        Public Property 職稱() As String
            Get
                Return Me._職稱
            End Get
            Set(value As String)
                If (String.Equals(Me._職稱, value) = False) Then
                    Me._職稱 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar rather than NVarChar, so 帳號 and 密碼 are stored as non-Unicode text of at most 16
        ''' characters. Neither setter checks length or characters.
        ''' </summary>
        <Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me._帳號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
        Public Property 密碼() As String
            Get
                Return Me._密碼
            End Get
            Set(value As String)
                If (String.Equals(Me._密碼, value) = False) Then
                    Me._密碼 = value
                End If
            End Set
        End Property

        <Column(Storage:="_部門", DbType:="NVarChar(50)")>
        Public Property 部門() As String
            Get
                Return Me._部門
            End Get
            Set(value As String)
                If (String.Equals(Me._部門, value) = False) Then
                    Me._部門 = value
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Maps Wag.W02眷屬資料 with the same notification pattern and designer hints as Tot特休_年度. It is
    ''' keyed by an identity 序, carries an X01序號 column plus mostly nullable detail columns, and
    ''' derives 年紀S from 出生日期.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint), Table(Name:="Wag.W02眷屬資料")>
    Public Class W02眷屬資料
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        Private _X01序號 As Integer
        Private _健保投保日期 As System.Nullable(Of Date)
        Private _健保退保日期 As System.Nullable(Of Date)
        Private _姓名 As String
        Private _身分證號 As String
        Private _出生日期 As System.Nullable(Of Date)
        Private _性別 As System.Nullable(Of Boolean)
        Private _連絡人關係 As String
        Private _備註 As String
        Private _免健保費 As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(value As Integer)
                If ((Me._X01序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X01序號 = value
                    Me.SendPropertyChanged("X01序號")
                End If
            End Set
        End Property

        <Column(Storage:="_健保投保日期", DbType:="Date")>
        Public Property 健保投保日期() As System.Nullable(Of Date)
            Get
                Return Me._健保投保日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._健保投保日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._健保投保日期 = value
                    Me.SendPropertyChanged("健保投保日期")
                End If
            End Set
        End Property

        <Column(Storage:="_健保退保日期", DbType:="Date")>
        Public Property 健保退保日期() As System.Nullable(Of Date)
            Get
                Return Me._健保退保日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._健保退保日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._健保退保日期 = value
                    Me.SendPropertyChanged("健保退保日期")
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_身分證號", DbType:="NVarChar(20)")>
        Public Property 身分證號() As String
            Get
                Return Me._身分證號
            End Get
            Set(value As String)
                If (String.Equals(Me._身分證號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._身分證號 = value
                    Me.SendPropertyChanged("身分證號")
                End If
            End Set
        End Property

        <Column(Storage:="_出生日期", DbType:="Date")>
        Public Property 出生日期() As System.Nullable(Of Date)
            Get
                Return Me._出生日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._出生日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出生日期 = value
                    Me.SendPropertyChanged("出生日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable(Of Boolean) over a nullable Bit gives three states: True, False and empty.
        ''' Equals treats each as distinct, so moving from False to empty raises events.
        ''' </summary>
        <Column(Storage:="_性別", DbType:="Bit")>
        Public Property 性別() As System.Nullable(Of Boolean)
            Get
                Return Me._性別
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._性別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._性別 = value
                    Me.SendPropertyChanged("性別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(4) holds only four characters in the database; the setter does not check
        ''' length.
        ''' </summary>
        <Column(Storage:="_連絡人關係", DbType:="NVarChar(4)")>
        Public Property 連絡人關係() As String
            Get
                Return Me._連絡人關係
            End Get
            Set(value As String)
                If (String.Equals(Me._連絡人關係, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._連絡人關係 = value
                    Me.SendPropertyChanged("連絡人關係")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(50)")>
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

        ''' <summary>
        ''' Bit NOT NULL maps to a plain Boolean, so unlike 性別 this column always has a value, and
        ''' it is False in a new instance.
        ''' </summary>
        <Column(Storage:="_免健保費", DbType:="Bit NOT NULL")>
        Public Property 免健保費() As Boolean
            Get
                Return Me._免健保費
            End Get
            Set(value As Boolean)
                If ((Me._免健保費 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._免健保費 = value
                    Me.SendPropertyChanged("免健保費")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Unmapped and recomputed on every read from 出生日期 and the time returned by
        ''' Pridania.Mai_Module.Mai_現在時間. An empty birth date yields an empty string.
        ''' </summary>
        ReadOnly Property 年紀S() As String
            Get
                Dim Tmp As String = "", Y As Long, M As Integer
                If Not 出生日期.HasValue Then Return Tmp
                ' DateDiff with DateInterval.Month counts calendar-month boundaries between the
                ' two dates and ignores the day of month, so a birth late in one month and a
                ' current date early in the next already count as one month. Both sides are cut to
                ' .Date first.
                Y = DateDiff(DateInterval.Month, 出生日期.Value.Date, Pridania.Mai_Module.Mai_現在時間().Date)
                ' Splits the month total into years and remaining months. 27 months gives M = 3
                ' and Y = 27 \ 12 = 2, producing "2歲3個月"; 12 gives "1歲"; 5 gives "5個月"; 0 gives an
                ' empty string.
                M = Y Mod 12
                ' Integer division truncates toward zero. A future birth date makes the total
                ' negative, for example -27 gives M = -3 and Y = -2, so neither positive test
                ' passes and the result is empty.
                Y \= 12
                ' Each part is appended only when positive, so a whole number of years omits the
                ' month part and an age under one year omits the year part.
                If Y > 0 Then Tmp = String.Format("{0}歲", Y)
                If M > 0 Then Tmp &= String.Format("{0}個月", M)
                Return Tmp
            End Get
        End Property

    End Class

End Namespace
