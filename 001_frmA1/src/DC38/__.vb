' Maps two database tables, Tax.F13銷項發票V and dbo.X11客戶資料, onto LINQ to SQL entity classes in which
' each mapped property wraps one column through the Storage field named in its Column attribute.
' Every mapped setter follows the same path: it compares the incoming value with the stored field,
' and only when they differ does it raise PropertyChanging, write the field and then raise
' PropertyChanged with the property's name. That order lets a DataContext change tracker or a
' bound control see the old value before it is overwritten and the new one afterwards. Each class
' owns its own pair of raise helpers and a shared, reusable PropertyChanging argument object. The
' two classes repeat column names such as 客戶代號, 客戶簡稱 and 發票抬頭, but no association is declared, so
' the classes are not linked automatically and any join has to be written in a query.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC38
    ''' <summary>
    ''' Because each Column attribute names a Storage field, LINQ to SQL writes loaded column values
    ''' straight into the private fields. Materializing a row therefore bypasses the setters and
    ''' raises no change events.
    ''' </summary>
    <Table(Name:="Tax.F13銷項發票V")> _
    Public Class F13銷項發票V
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single instance is shared by all objects of this class and reused for every
        ''' PropertyChanging raise. This works because the argument carries an empty property name,
        ''' so listeners learn only that something is about to change, not what.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        ''' <summary>
        ''' This is the only key field of the entity. On a new object it starts at 0 until it is
        ''' assigned.
        ''' </summary>
        Private _F13序號 As Integer
        
        Private _F31序號 As Integer
        
        Private _發票號碼 As String
        
        Private _發票狀態 As String
        
        Private _發票日期 As Date
        
        Private _檢查碼 As Integer
        
        Private _買方統編 As String
        
        Private _銷售額 As Integer
        
        Private _營業稅 As Integer
        
        Private _總計 As Integer
        
        Private _課稅別 As String
        
        Private _免稅銷售額 As Integer
        
        Private _格式代號 As System.Nullable(Of Integer)
        
        Private _稅率 As System.Nullable(Of Decimal)
        
        Private _備註 As String
        
        Private _客戶代號 As String
        
        Private _客戶簡稱 As String
        
        Private _年度 As String
        
        Private _期別 As String
        
        Private _年月 As String
        
        Private _發票抬頭 As String
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' IsPrimaryKey makes this value the row's identity for updates, deletes and the
        ''' DataContext identity cache. LINQ to SQL refuses a changed key on an object it already
        ''' tracks, so treat this value as fixed once the entity is loaded or attached.
        ''' </summary>
        <Column(Storage:="_F13序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property F13序號() As Integer
            Get
                Return Me._F13序號
            End Get
            Set
                ' The form (a = b) = false is plain inequality on Integer. Assigning the same
                ' number again therefore does nothing and raises no events.
                If ((Me._F13序號 = value)  _
                            = false) Then
                    ' Changing is raised before the field is written so that a tracker can capture
                    ' the original value. Raising it after the assignment would hide the old value
                    ' and the edit could be missed on submit.
                    Me.SendPropertyChanging
                    Me._F13序號 = value
                    Me.SendPropertyChanged("F13序號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_F31序號", DbType:="Int NOT NULL")>  _
        Public Property F31序號() As Integer
            Get
                Return Me._F31序號
            End Get
            Set
                If ((Me._F31序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._F31序號 = value
                    Me.SendPropertyChanged("F31序號")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CanBeNull:=false together with NOT NULL means a Nothing left here at insert or update is
        ''' rejected by the database. VarChar is non-Unicode, so characters outside the server code
        ''' page may not round-trip.
        ''' </summary>
        <Column(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 發票號碼() As String
            Get
                Return Me._發票號碼
            End Get
            Set
                ' The shared String.Equals is null-safe and ordinal. Two Nothing values count as
                ' equal, while Nothing and an empty string differ, so setting "" over Nothing
                ' raises both events and marks the entity changed.
                If (String.Equals(Me._發票號碼, value) = false) Then
                    Me.SendPropertyChanging
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property
        
        <Column(Storage:="_發票狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
        Public Property 發票狀態() As String
            Get
                Return Me._發票狀態
            End Get
            Set
                If (String.Equals(Me._發票狀態, value) = false) Then
                    Me.SendPropertyChanging
                    Me._發票狀態 = value
                    Me.SendPropertyChanged("發票狀態")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The column type is Date, so any time-of-day part set on this property is not kept by the
        ''' database. After a reload only the date remains.
        ''' </summary>
        <Column(Storage:="_發票日期", DbType:="Date NOT NULL")>  _
        Public Property 發票日期() As Date
            Get
                Return Me._發票日期
            End Get
            Set
                ' DateTime equality compares only ticks and ignores Kind. A value with the same
                ' instant but a different Kind is therefore treated as unchanged and raises
                ' nothing.
                If ((Me._發票日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._發票日期 = value
                    Me.SendPropertyChanged("發票日期")
                End If
            End Set
        End Property
        
        <Column(Storage:="_檢查碼", DbType:="Int NOT NULL")>  _
        Public Property 檢查碼() As Integer
            Get
                Return Me._檢查碼
            End Get
            Set
                If ((Me._檢查碼 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._檢查碼 = value
                    Me.SendPropertyChanged("檢查碼")
                End If
            End Set
        End Property
        
        <Column(Storage:="_買方統編", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 買方統編() As String
            Get
                Return Me._買方統編
            End Get
            Set
                If (String.Equals(Me._買方統編, value) = false) Then
                    Me.SendPropertyChanging
                    Me._買方統編 = value
                    Me.SendPropertyChanged("買方統編")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' 銷售額, 營業稅 and 總計 are stored independently, and no code here derives one from the others.
        ''' Setting 銷售額 leaves 總計 untouched, so keeping the three consistent is up to the caller.
        ''' </summary>
        <Column(Storage:="_銷售額", DbType:="Int NOT NULL")>  _
        Public Property 銷售額() As Integer
            Get
                Return Me._銷售額
            End Get
            Set
                ' This is an Integer comparison, so only whole-unit changes are possible. For
                ' example, setting 100 over 100 is a no-op.
                If ((Me._銷售額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._銷售額 = value
                    Me.SendPropertyChanged("銷售額")
                End If
            End Set
        End Property
        
        <Column(Storage:="_營業稅", DbType:="Int NOT NULL")>  _
        Public Property 營業稅() As Integer
            Get
                Return Me._營業稅
            End Get
            Set
                If ((Me._營業稅 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅 = value
                    Me.SendPropertyChanged("營業稅")
                End If
            End Set
        End Property
        
        <Column(Storage:="_總計", DbType:="Int NOT NULL")>  _
        Public Property 總計() As Integer
            Get
                Return Me._總計
            End Get
            Set
                If ((Me._總計 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總計 = value
                    Me.SendPropertyChanged("總計")
                End If
            End Set
        End Property
        
        <Column(Storage:="_課稅別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
        Public Property 課稅別() As String
            Get
                Return Me._課稅別
            End Get
            Set
                If (String.Equals(Me._課稅別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._課稅別 = value
                    Me.SendPropertyChanged("課稅別")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This column is a separate non-null Integer that defaults to 0 on a new object. No setter
        ''' adjusts it together with 銷售額.
        ''' </summary>
        <Column(Storage:="_免稅銷售額", DbType:="Int NOT NULL")>  _
        Public Property 免稅銷售額() As Integer
            Get
                Return Me._免稅銷售額
            End Get
            Set
                If ((Me._免稅銷售額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._免稅銷售額 = value
                    Me.SendPropertyChanged("免稅銷售額")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Int column: Nothing maps to SQL NULL, unlike the non-null Integer columns
        ''' above.
        ''' </summary>
        <Column(Storage:="_格式代號", DbType:="Int")>  _
        Public Property 格式代號() As System.Nullable(Of Integer)
            Get
                Return Me._格式代號
            End Get
            Set
                ' Nullable(Of T).Equals is called on a structure, so it works even when the field
                ' holds no value. Nothing equals Nothing, and Nothing compared with 5 is unequal
                ' and raises events.
                If (Me._格式代號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._格式代號 = value
                    Me.SendPropertyChanged("格式代號")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal(5,2) holds at most three integer digits and two decimals, so values of 1000 or
        ''' more, or with finer fractions, do not fit the column as given.
        ''' </summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2)")>  _
        Public Property 稅率() As System.Nullable(Of Decimal)
            Get
                Return Me._稅率
            End Get
            Set
                ' Decimal equality ignores scale, so changing 5.0 to 5.00 is treated as no change.
                ' A Nothing-to-0 change is still detected because HasValue differs.
                If (Me._稅率.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only nullable free-text column in this class. Up to 50 Unicode characters
        ''' fit, and Nothing is stored as NULL.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
        ''' Declared VarChar(8) here, whereas the same-named key in X11客戶資料 is NVarChar(8). Values
        ''' compared across the two tables are converted by the server.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
        
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' 年度, 期別 and 年月 are nullable with no CanBeNull restriction, so Nothing is a legal value
        ''' and is written as NULL.
        ''' </summary>
        <Column(Storage:="_年度", DbType:="NVarChar(4)")>  _
        Public Property 年度() As String
            Get
                Return Me._年度
            End Get
            Set
                If (String.Equals(Me._年度, value) = false) Then
                    Me.SendPropertyChanging
                    Me._年度 = value
                    Me.SendPropertyChanged("年度")
                End If
            End Set
        End Property
        
        <Column(Storage:="_期別", DbType:="NVarChar(10)")>  _
        Public Property 期別() As String
            Get
                Return Me._期別
            End Get
            Set
                If (String.Equals(Me._期別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._期別 = value
                    Me.SendPropertyChanged("期別")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Char(4) is fixed-length, so the server pads shorter values with spaces. For example,
        ''' "11" reads back as "11  ", and on the next load the setter's ordinal comparison sees
        ''' that as different from "11".
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me.SendPropertyChanging
                    Me._年月 = value
                    Me.SendPropertyChanged("年月")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is non-null here, while X11客戶資料.發票抬頭 allows NULL. Copying a Nothing from a customer
        ''' row into this property would fail on submit.
        ''' </summary>
        <Column(Storage:="_發票抬頭", DbType:="NVarChar(40) NOT NULL", CanBeNull:=false)>  _
        Public Property 發票抬頭() As String
            Get
                Return Me._發票抬頭
            End Get
            Set
                If (String.Equals(Me._發票抬頭, value) = false) Then
                    Me.SendPropertyChanging
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' LINQ to SQL builds entities through this parameterless constructor when materializing
        ''' query results, so it has to stay public and argument-free.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Overridable so that a derived class can add work around the notification. Every mapped
        ''' setter calls it just before writing its field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field Visual Basic creates for the
            ' PropertyChanging event. It is Nothing while no handler is attached, and in that case
            ' the raise is skipped.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        ''' <summary>
        ''' Called by every mapped setter after the field is written. The name passed is the
        ''' property name, not the Storage field name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' The subscriber check means a new PropertyChangedEventArgs is allocated only when
            ' someone is listening, so bulk assignments on untracked objects create no argument
            ' objects.
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' This property has no Column attribute, so it is never read from or written to the table.
        ''' Bindable and RefreshProperties.Repaint only affect design-time and binding metadata.
        ''' </summary>
        <RefreshPropertiesAttribute(RefreshProperties.Repaint), Bindable(true)>  _
        Public Property [選]() As Boolean
            Get
                ' The flag lives only in memory, so every object freshly loaded from the database
                ' starts with it False.
                Return m_check
            End Get
            Set
                ' Unlike the mapped setters, this one raises neither event. Change tracking never
                ' sees it, and bound controls are not told when code changes it.
                m_check = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a per-instance field initialised to False. It is separate for each object and is
        ''' not shared.
        ''' </summary>
        Private m_check As Boolean = false
        
    End Class
    
    ''' <summary>
    ''' This class maps dbo.X11客戶資料 and repeats the same compare, notify, write, notify pattern as
    ''' the class above, with its own event helpers.
    ''' </summary>
    <Table(Name:="dbo.X11客戶資料")>  _
    Public Class X11客戶資料
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a separate shared instance from the one in F13銷項發票V and is reused for every
        ''' PropertyChanging raise from any X11客戶資料 object.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _客戶代號 As String
        
        Private _客戶簡稱 As String
        
        Private _客戶寶號 As String
        
        Private _客戶分類 As String
        
        Private _發票抬頭 As String
        
        Private _統一編號 As String
        
        Private _負責人 As String
        
        Private _電話 As String
        
        Private _傳真 As String
        
        Private _接洽人員 As String
        
        Private _郵遞區號 As String
        
        Private _縣市鄉鎮 As String
        
        Private _公司地址 As String
        
        Private _公司網址 As String
        
        Private _電子信箱 As String
        
        Private _備註 As String
        
        Private _營業稅別 As Byte
        
        Private _帳款幣別 As Byte
        
        Private _營業稅率 As Decimal
        
        Private _暫停交易 As System.Nullable(Of Date)
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' 客戶代號 is this entity's identity, an NVarChar(8) that must not be Nothing. As with the
        ''' other key, it should not be changed on a tracked object.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                ' Null-safe, ordinal comparison, so a change of letter case, such as "a01"
                ' becoming "A01", counts as a change and raises events.
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property is required here, just as it is in F13銷項發票V. Both use NVarChar(12).
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶寶號", DbType:="NVarChar(40)")>  _
        Public Property 客戶寶號() As String
            Get
                Return Me._客戶寶號
            End Get
            Set
                If (String.Equals(Me._客戶寶號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶寶號 = value
                    Me.SendPropertyChanged("客戶寶號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶分類", DbType:="NVarChar(8)")>  _
        Public Property 客戶分類() As String
            Get
                Return Me._客戶分類
            End Get
            Set
                If (String.Equals(Me._客戶分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶分類 = value
                    Me.SendPropertyChanged("客戶分類")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is nullable here, which differs from the NOT NULL column of the same name in
        ''' F13銷項發票V.
        ''' </summary>
        <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
        Public Property 發票抬頭() As String
            Get
                Return Me._發票抬頭
            End Get
            Set
                If (String.Equals(Me._發票抬頭, value) = false) Then
                    Me.SendPropertyChanging
                    Me._發票抬頭 = value
                    Me.SendPropertyChanged("發票抬頭")
                End If
            End Set
        End Property
        
        <Column(Storage:="_統一編號", DbType:="NVarChar(20)")>  _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set
                If (String.Equals(Me._統一編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_負責人", DbType:="NVarChar(8)")>  _
        Public Property 負責人() As String
            Get
                Return Me._負責人
            End Get
            Set
                If (String.Equals(Me._負責人, value) = false) Then
                    Me.SendPropertyChanging
                    Me._負責人 = value
                    Me.SendPropertyChanged("負責人")
                End If
            End Set
        End Property
        
        <Column(Storage:="_電話", DbType:="NVarChar(32)")>  _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set
                If (String.Equals(Me._電話, value) = false) Then
                    Me.SendPropertyChanging
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property
        
        <Column(Storage:="_傳真", DbType:="NVarChar(24)")>  _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set
                If (String.Equals(Me._傳真, value) = false) Then
                    Me.SendPropertyChanging
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NVarChar(MAX) has no practical length limit, unlike the fixed-size text columns around
        ''' it.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set
                If (String.Equals(Me._接洽人員, value) = false) Then
                    Me.SendPropertyChanging
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property
        
        <Column(Storage:="_郵遞區號", DbType:="NVarChar(6)")>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If (String.Equals(Me._郵遞區號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If (String.Equals(Me._縣市鄉鎮, value) = false) Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property
        
        <Column(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
        Public Property 公司地址() As String
            Get
                Return Me._公司地址
            End Get
            Set
                If (String.Equals(Me._公司地址, value) = false) Then
                    Me.SendPropertyChanging
                    Me._公司地址 = value
                    Me.SendPropertyChanged("公司地址")
                End If
            End Set
        End Property
        
        <Column(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
        Public Property 公司網址() As String
            Get
                Return Me._公司網址
            End Get
            Set
                If (String.Equals(Me._公司網址, value) = false) Then
                    Me.SendPropertyChanging
                    Me._公司網址 = value
                    Me.SendPropertyChanged("公司網址")
                End If
            End Set
        End Property
        
        <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set
                If (String.Equals(Me._電子信箱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This uses NVarChar(MAX), whereas F13銷項發票V caps its 備註 at 50 characters, so a customer
        ''' note may not fit when copied there.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
        ''' TinyInt maps to Byte, so the range is 0 to 255, and a new object starts at 0.
        ''' </summary>
        <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set
                ' This is a Byte comparison, so reassigning the current code is a no-op.
                If ((Me._營業稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Also TinyInt/Byte and non-null, so it starts at 0 on a new object.
        ''' </summary>
        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set
                If ((Me._帳款幣別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is a non-null Decimal(5,2) that starts at 0 on a new object, unlike the nullable 稅率
        ''' in F13銷項發票V.
        ''' </summary>
        <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                ' Decimal equality ignores trailing zeros, so 5 and 5.00 count as the same value.
                If ((Me._營業稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date: Nothing is stored as NULL, and any time part of an assigned value is
        ''' dropped by the column.
        ''' </summary>
        <Column(Storage:="_暫停交易", DbType:="Date")>  _
        Public Property 暫停交易() As System.Nullable(Of Date)
            Get
                Return Me._暫停交易
            End Get
            Set
                ' Nullable(Of Date).Equals handles the Nothing case without throwing. Setting a
                ' date where there was none, or clearing an existing one, both raise the events.
                If (Me._暫停交易.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Parameterless constructor required for LINQ to SQL to materialize rows. All fields keep
        ''' their type defaults until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Overridable raise helper that every mapped setter in this class calls before assigning.
        ''' It reuses the shared empty-name argument.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after assignment with the property name. A new argument is created only when
        ''' PropertyChangedEvent has at least one handler.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
    End Class
    
    
End Namespace
