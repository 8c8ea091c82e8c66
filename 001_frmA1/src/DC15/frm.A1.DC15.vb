' Three LINQ to SQL entity classes map the tables dbo.LX441產品材積, dbo.X451預設工單 and dbo.X452預設製程,
' one class per table, with each Column attribute tying a property to its backing field and SQL
' type. Every property setter follows the same path: compare the new value with the stored one,
' raise PropertyChanging, store the value, then raise PropertyChanged with the property's name.
' That order lets a LINQ to SQL change tracker capture the old state before a write and lets bound
' controls refresh after it. X42序號 is the primary key in the first two tables, while the third
' uses a database-generated 序號 key and keeps X42序號 as an ordinary column.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC15

    <Table(Name:="dbo.LX441產品材積")> _
Partial Public Class LX441產品材積
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' Backing field for the primary key column; the key is not database-generated here, so the
        ''' caller must assign it before the row is inserted.
        ''' </summary>
        Private _X42序號 As Integer

        Private _產品編號 As String

        Private _產品品名 As String

        Private _產品分類 As String

        Private _產品型式 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _單模尺寸 As String

        ''' <summary>
        ''' Decimal fields mapped to SmallMoney hold at most four fractional digits in the database;
        ''' the setter accepts any Decimal, and the column type is applied only when the value is
        ''' written.
        ''' </summary>
        Private _單模重量 As Decimal

        Private _面紙厚度 As Decimal

        Private _浪紙厚度 As Decimal

        Private _誤差參數 As Decimal

        Private _每件數量 As Integer

        Private _每件材積 As Decimal

        Private _成本單價 As Decimal

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' One shared instance serves every PropertyChanging notification from every object of this
        ''' class, because its property name is always empty; listeners learn that something is
        ''' changing but not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Fields keep their type defaults after construction: numbers are 0 and strings are
        ''' Nothing, so NOT NULL string columns such as 產品編號 and 客戶代號 need values before the row is
        ''' submitted.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Storage names the private field, so LINQ to SQL fills _X42序號 directly when loading a
        ''' row; the setter is bypassed and no change events fire during materialization.
        ''' </summary>
        <Column(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(value As Integer)
                ' Assigning the value already held raises no events, so the object is not reported
                ' as changed; setting 7 when 7 is stored does nothing.
                If ((Me._X42序號 = value)  _
                            = false) Then
                    ' PropertyChanging must fire before the field is overwritten so a listener can
                    ' still read the old value; swapping these lines would hide the original from
                    ' it.
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' CanBeNull false and NOT NULL both forbid Nothing for this column, but the setter itself
        ''' accepts Nothing or any length; the 50-character limit exists only in the mapping.
        ''' </summary>
        <Column(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(value As String)
                ' The shared String.Equals compares ordinally and handles Nothing on either side:
                ' Nothing against Nothing counts as equal, while Nothing against "" or "a" against
                ' "A" counts as a change and raises both events.
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If

            End Set
        End Property

        <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set(value As String)
                If (String.Equals(Me._產品品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                End If

            End Set
        End Property

        <Column(Storage:="_產品分類", DbType:="NVarChar(16)")> _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set(value As String)
                If (String.Equals(Me._產品分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                End If

            End Set
        End Property

        <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(value As String)
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If

            End Set
        End Property

        ''' <summary>
        ''' VarChar rather than NVarChar, so this 8-character column is non-Unicode in the database,
        ''' unlike the neighbouring NVarChar columns.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(value As String)
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If

            End Set
        End Property

        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(value As String)
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If

            End Set
        End Property

        <Column(Storage:="_單模尺寸", DbType:="NVarChar(18)")> _
        Public Property 單模尺寸() As String
            Get
                Return Me._單模尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._單模尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._單模尺寸 = value
                    Me.SendPropertyChanged("單模尺寸")
                End If

            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL maps to a non-nullable Decimal, so an unset weight is stored as 0
        ''' rather than NULL.
        ''' </summary>
        <Column(Storage:="_單模重量", DbType:="SmallMoney NOT NULL")> _
        Public Property 單模重量() As Decimal
            Get
                Return Me._單模重量
            End Get
            Set(value As Decimal)
                ' Decimal equality is numeric, not textual: if 1.0 is stored, assigning 1.00
                ' compares equal and raises no events, even though the scale differs.
                If ((Me._單模重量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單模重量 = value
                    Me.SendPropertyChanged("單模重量")
                End If

            End Set
        End Property

        <Column(Storage:="_面紙厚度", DbType:="SmallMoney NOT NULL")> _
        Public Property 面紙厚度() As Decimal
            Get
                Return Me._面紙厚度
            End Get
            Set(value As Decimal)
                If ((Me._面紙厚度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._面紙厚度 = value
                    Me.SendPropertyChanged("面紙厚度")
                End If

            End Set
        End Property

        <Column(Storage:="_浪紙厚度", DbType:="SmallMoney NOT NULL")> _
        Public Property 浪紙厚度() As Decimal
            Get
                Return Me._浪紙厚度
            End Get
            Set(value As Decimal)
                If ((Me._浪紙厚度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._浪紙厚度 = value
                    Me.SendPropertyChanged("浪紙厚度")
                End If

            End Set
        End Property

        <Column(Storage:="_誤差參數", DbType:="SmallMoney NOT NULL")> _
        Public Property 誤差參數() As Decimal
            Get
                Return Me._誤差參數
            End Get
            Set(value As Decimal)
                If ((Me._誤差參數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._誤差參數 = value
                    Me.SendPropertyChanged("誤差參數")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL maps to a non-nullable Integer, which starts at 0 on a new object.
        ''' </summary>
        <Column(Storage:="_每件數量", DbType:="Int NOT NULL")> _
        Public Property 每件數量() As Integer
            Get
                Return Me._每件數量
            End Get
            Set(value As Integer)
                If ((Me._每件數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._每件數量 = value
                    Me.SendPropertyChanged("每件數量")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Another SmallMoney column, so per-item values are held to four fractional digits once
        ''' written.
        ''' </summary>
        <Column(Storage:="_每件材積", DbType:="SmallMoney NOT NULL")> _
        Public Property 每件材積() As Decimal
            Get
                Return Me._每件材積
            End Get
            Set(value As Decimal)
                If ((Me._每件材積 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._每件材積 = value
                    Me.SendPropertyChanged("每件材積")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Money, unlike the SmallMoney columns above, allows a much wider range while keeping four
        ''' fractional digits.
        ''' </summary>
        <Column(Storage:="_成本單價", DbType:="Money NOT NULL")> _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(value As Decimal)
                If ((Me._成本單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Checks the event's backing delegate field, PropertyChangingEvent, which Visual Basic
        ''' declares for each event; with no subscriber the call does nothing.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                ' Passes the shared empty-name args rather than creating new ones, so each setter
                ' call raises the changing event without allocating.
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Called by every setter after the field is updated; the name string passed in must match
        ''' the property name exactly, or bindings listening for that name will not refresh.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                ' A fresh PropertyChangedEventArgs is built per call because, unlike the changing
                ' event, this one carries the specific property name.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

    End Class

    <Table(Name:="dbo.X451預設工單")> _
Partial Public Class X451預設工單
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Primary key of this table as well, supplied by the caller instead of being generated by
        ''' the database.
        ''' </summary>
        Private _X42序號 As Integer

        ''' <summary>
        ''' The only string column in this class; it has no NOT NULL, so Nothing is a valid stored
        ''' value.
        ''' </summary>
        Private _裝訂方式 As String

        ''' <summary>
        ''' These four page-count fields map to Int NOT NULL columns and default to 0 on a new
        ''' object.
        ''' </summary>
        Private _封面頁數 As Integer

        Private _彩色頁數 As Integer

        Private _雙色頁數 As Integer

        Private _單色頁數 As Integer

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same shared empty-name args pattern as the first class; each class keeps its own Shared
        ''' instance.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Storage again points at the private field, so rows loaded from the database set _X42序號
        ''' without raising events.
        ''' </summary>
        <Column(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(value As Integer)
                ' The equality guard keeps a repeated assignment from marking the object as
                ' modified.
                If ((Me._X42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' NVarChar(50) length is declared only in the mapping; the setter does not trim or check
        ''' it.
        ''' </summary>
        <Column(Storage:="_裝訂方式", DbType:="NVarChar(50)")> _
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set(value As String)
                ' Ordinal, Nothing-aware comparison: changing Nothing to "" counts as a change and
                ' raises both events.
                If (String.Equals(Me._裝訂方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If

            End Set
        End Property

        <Column(Storage:="_封面頁數", DbType:="Int NOT NULL")> _
        Public Property 封面頁數() As Integer
            Get
                Return Me._封面頁數
            End Get
            Set(value As Integer)
                ' Integer comparison: assigning 0 to a new object whose field is already 0 raises
                ' nothing.
                If ((Me._封面頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._封面頁數 = value
                    Me.SendPropertyChanged("封面頁數")
                End If

            End Set
        End Property

        <Column(Storage:="_彩色頁數", DbType:="Int NOT NULL")> _
        Public Property 彩色頁數() As Integer
            Get
                Return Me._彩色頁數
            End Get
            Set(value As Integer)
                If ((Me._彩色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._彩色頁數 = value
                    Me.SendPropertyChanged("彩色頁數")
                End If

            End Set
        End Property

        <Column(Storage:="_雙色頁數", DbType:="Int NOT NULL")> _
        Public Property 雙色頁數() As Integer
            Get
                Return Me._雙色頁數
            End Get
            Set(value As Integer)
                If ((Me._雙色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._雙色頁數 = value
                    Me.SendPropertyChanged("雙色頁數")
                End If

            End Set
        End Property

        <Column(Storage:="_單色頁數", DbType:="Int NOT NULL")> _
        Public Property 單色頁數() As Integer
            Get
                Return Me._單色頁數
            End Get
            Set(value As Integer)
                If ((Me._單色頁數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Raises PropertyChanging only when at least one handler is attached to the event's
        ''' backing delegate.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Notifies listeners after the field holds the new value, naming the property that
        ''' changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

    End Class

    <Table(Name:="dbo.X452預設製程")> _
Partial Public Class X452預設製程
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for the identity key; it stays 0 on a new object until the database
        ''' assigns a value.
        ''' </summary>
        Private _序號 As Integer

        ''' <summary>
        ''' Not a key in this table, so the mapping puts no uniqueness rule on it and several rows
        ''' can carry the same X42序號.
        ''' </summary>
        Private _X42序號 As Integer

        Private _製程名稱 As String

        Private _價目序號 As Integer

        Private _項目 As String

        Private _廠商代號 As String

        Private _工作類別 As String

        Private _工作說明 As String

        Private _磅數 As String

        Private _紙別名稱 As String

        ''' <summary>
        ''' Byte fields map to TinyInt, so only 0 to 255 can be held; a larger Integer cannot be
        ''' assigned without a conversion error.
        ''' </summary>
        Private _紙張厚薄 As Byte

        Private _付印規格 As String

        Private _付印尺寸 As String

        Private _印刷名稱 As String

        Private _印刷方式 As Byte

        ''' <summary>
        ''' Decimal fields keep the SQL precision from their mapping only when stored: Decimal(9,4)
        ''' allows five integer digits and four fractional ones, so 12345.6789 fits but 123456 does
        ''' not.
        ''' </summary>
        Private _計價色數 As Decimal

        ''' <summary>
        ''' Decimal(9,3) leaves six integer digits and three fractional ones, so 123456.789 is the
        ''' widest value this column takes.
        ''' </summary>
        Private _總台數 As Decimal

        Private _總組數 As Integer

        Private _總版數 As Integer

        Private _前版數 As Integer

        Private _後版數 As Integer

        ''' <summary>
        ''' Maps to Bit NOT NULL and defaults to False on a new object.
        ''' </summary>
        Private _數量固定 As Boolean

        ''' <summary>
        ''' Money column held as Decimal, with four fractional digits in the database.
        ''' </summary>
        Private _數量倍率 As Decimal

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared across every object of this class, so no changing-event args are allocated per
        ''' property write.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert means the database assigns this identity value and
        ''' LINQ to SQL copies it back into _序號 after the insert; a new object reads 0 before submit
        ''' and, for example, 42 after, if the database assigns 42.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(value As Integer)
                If ((Me._序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If

            End Set
        End Property

        <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(value As Integer)
                ' Assigning the same number again is ignored, so re-pointing a row at its current
                ' X42序號 does not mark it dirty.
                If ((Me._X42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' NOT NULL and CanBeNull false: this name must be set before insert, and the 8-character
        ''' limit applies only at the database.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If

            End Set
        End Property

        <Column(Storage:="_價目序號", DbType:="Int NOT NULL")> _
        Public Property 價目序號() As Integer
            Get
                Return Me._價目序號
            End Get
            Set(value As Integer)
                If ((Me._價目序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._價目序號 = value
                    Me.SendPropertyChanged("價目序號")
                End If

            End Set
        End Property

        <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(value As String)
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If

            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If

            End Set
        End Property

        <Column(Storage:="_工作類別", DbType:="NVarChar(100)")> _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set(value As String)
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工作類別 = value
                    Me.SendPropertyChanged("工作類別")
                End If

            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(100)")> _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set(value As String)
                If (String.Equals(Me._工作說明, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If

            End Set
        End Property

        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(value As String)
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If

            End Set
        End Property

        <Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._紙別名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Byte comparison in the guard: writing the stored TinyInt value again raises no events.
        ''' </summary>
        <Column(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set(value As Byte)
                If ((Me._紙張厚薄 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If

            End Set
        End Property

        <Column(Storage:="_付印規格", DbType:="NVarChar(14)")> _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set(value As String)
                If (String.Equals(Me._付印規格, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If

            End Set
        End Property

        <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._付印尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Second required string column of this class; like 製程名稱 it cannot be Nothing when the row
        ''' is saved.
        ''' </summary>
        <Column(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._印刷名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If

            End Set
        End Property

        <Column(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")> _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set(value As Byte)
                If ((Me._印刷方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Decimal equality ignores trailing zeros, so 2.5 and 2.5000 count as the same value and
        ''' raise nothing.
        ''' </summary>
        <Column(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL")> _
        Public Property 計價色數() As Decimal
            Get
                Return Me._計價色數
            End Get
            Set(value As Decimal)
                If ((Me._計價色數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If

            End Set
        End Property

        <Column(Storage:="_總台數", DbType:="Decimal(9,3) NOT NULL")> _
        Public Property 總台數() As Decimal
            Get
                Return Me._總台數
            End Get
            Set(value As Decimal)
                If ((Me._總台數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總台數 = value
                    Me.SendPropertyChanged("總台數")
                End If

            End Set
        End Property

        ''' <summary>
        ''' The three Int NOT NULL counts below start at 0 and change only through their setters or
        ''' when a row is loaded.
        ''' </summary>
        <Column(Storage:="_總組數", DbType:="Int NOT NULL")> _
        Public Property 總組數() As Integer
            Get
                Return Me._總組數
            End Get
            Set(value As Integer)
                If ((Me._總組數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總組數 = value
                    Me.SendPropertyChanged("總組數")
                End If

            End Set
        End Property

        <Column(Storage:="_總版數", DbType:="Int NOT NULL")> _
        Public Property 總版數() As Integer
            Get
                Return Me._總版數
            End Get
            Set(value As Integer)
                If ((Me._總版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總版數 = value
                    Me.SendPropertyChanged("總版數")
                End If

            End Set
        End Property

        <Column(Storage:="_前版數", DbType:="Int NOT NULL")> _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set(value As Integer)
                If ((Me._前版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If

            End Set
        End Property

        <Column(Storage:="_後版數", DbType:="Int NOT NULL")> _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set(value As Integer)
                If ((Me._後版數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If

            End Set
        End Property

        <Column(Storage:="_數量固定", DbType:="Bit NOT NULL")> _
        Public Property 數量固定() As Boolean
            Get
                Return Me._數量固定
            End Get
            Set(value As Boolean)
                ' Boolean guard: toggling from False to True raises both events, while setting
                ' False again does nothing.
                If ((Me._數量固定 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._數量固定 = value
                    Me.SendPropertyChanged("數量固定")
                End If

            End Set
        End Property

        <Column(Storage:="_數量倍率", DbType:="Money NOT NULL")> _
        Public Property 數量倍率() As Decimal
            Get
                Return Me._數量倍率
            End Get
            Set(value As Decimal)
                ' Money decimal compared numerically; 1 and 1.0000 are equal, so no change is
                ' reported.
                If ((Me._數量倍率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._數量倍率 = value
                    Me.SendPropertyChanged("數量倍率")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Same subscriber check as the other classes; derived classes may override it, because it
        ''' is Overridable.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Every setter of this class routes its after-change notification here, passing its own
        ''' property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

    End Class

End Namespace
