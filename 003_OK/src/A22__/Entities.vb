' LINQ to SQL entity classes that DC價目DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A22價目

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B2A面積牌價")>  _
    Partial Public Class B2A面積牌價
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every instance of B2A面積牌價 shares this one argument object, and each setter reuses it for
        ''' PropertyChanging, so a change allocates nothing. Its property name is empty, so a
        ''' listener learns only that the object is about to change, not which column. A DataContext
        ''' that tracks the object uses this early event to copy the original values before any
        ''' field is overwritten.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These fields are the Storage targets named in the Column attributes. Rows read from
        ''' dbo.B2A面積牌價 are written straight into them, so the setters and their events do not run
        ''' while a row is loaded.
        ''' </summary>
        Private _面積序號 As Integer
        Private _製程序號 As Integer
        Private _工作類別 As String
        Private _價別 As Byte
        Private _單價依據 As Byte
        Private _銷售基價 As Decimal
        Private _基本價 As Decimal
        Private _基本面積 As Decimal
        ''' <summary>
        ''' This is nullable because the 順序 column is Int without NOT NULL. A row with no value
        ''' arrives here as Nothing, not 0.
        ''' </summary>
        Private _順序 As System.Nullable(Of Integer)
        Private _版費 As Integer

        ''' <summary>
        ''' Every field keeps its type default: numbers are 0, and strings and 順序 are Nothing. A new
        ''' object keeps 面積序號 at 0 until the database assigns it on insert.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' IsDbGenerated on an IDENTITY column keeps the key out of the INSERT. AutoSync OnInsert
        ''' then copies the generated value back into _面積序號 after SubmitChanges. UpdateCheck Never,
        ''' here and on every column in this file, leaves all columns out of the concurrency check.
        ''' Updates and deletes therefore find the row by primary key alone.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面積序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 面積序號() As Integer
            Get
                ' This returns the field as the last load or setter left it, with no conversion.
                Return Me._面積序號
            End Get
            Set
                ' The value is compared first, so assigning the current value raises no event. The
                ' context then has nothing to snapshot, and the row does not count as changed for
                ' it.
                If (Me._面積序號 = value) = False Then
                    ' This must run before the assignment so that the listener still sees the old
                    ' value. If it ran after, the original value would already be gone when the
                    ' context snapshots it.
                    Me.SendPropertyChanging
                    Me._面積序號 = value
                    ' The name passed here must match the property name exactly. Listeners that
                    ' look a property up by name find nothing under a misspelt one.
                    Me.SendPropertyChanged("面積序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The B0A製程科目 association setter in the second part of this class also writes this column.
        ''' It assigns _製程序號 directly, so no event names 製程序號 when that happens.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set
                If (Me._製程序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is NVarChar(100) and allows NULL, so the property may hold Nothing. This
        ''' class never checks the string's length against the declared 100.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                ' Object.Equals is used here because VB's string = treats Nothing and "" as equal.
                ' With Object.Equals, changing Nothing to "" counts as a change, and the column is
                ' saved as an empty string instead of staying NULL.
                If Object.Equals(Me._工作類別, value) = False Then
                    Me.SendPropertyChanging
                    Me._工作類別 = value
                    Me.SendPropertyChanged("工作類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so the range is 0 to 255. Converting a larger Integer, such as
        ''' 300, into this property throws an OverflowException before the setter runs.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set
                If (Me._價別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價依據() As Byte
            Get
                Return Me._單價依據
            End Get
            Set
                If (Me._單價依據 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價依據 = value
                    Me.SendPropertyChanged("單價依據")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(14,4) holds up to 10 digits before the point and 4 after, for example
        ''' 1234567890.1234. The Decimal property can hold more, so only the database enforces this
        ''' limit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售基價", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 銷售基價() As Decimal
            Get
                Return Me._銷售基價
            End Get
            Set
                If (Me._銷售基價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._銷售基價 = value
                    Me.SendPropertyChanged("銷售基價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本價() As Decimal
            Get
                Return Me._基本價
            End Get
            Set
                If (Me._基本價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本面積() As Decimal
            Get
                Return Me._基本面積
            End Get
            Set
                If (Me._基本面積 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本面積 = value
                    Me.SendPropertyChanged("基本面積")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 順序 is the only nullable column of this table.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                ' With Nullable values, VB's = yields Nothing when either side is Nothing, and If
                ' treats Nothing as False. A change from Nothing to 5 would therefore be skipped.
                ' Object.Equals compares the boxed values instead and treats two Nothings as
                ' equal.
                If Object.Equals(Me._順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版費", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版費() As Integer
            Get
                Return Me._版費
            End Get
            Set
                If (Me._版費 = value) = False Then
                    Me.SendPropertyChanging
                    Me._版費 = value
                    Me.SendPropertyChanged("版費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A tracking DataContext subscribes here. Handlers run synchronously, so a handler that
        ''' throws stops the setter before the field is assigned.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' This is raised after the field already holds the new value, so a handler reading the
        ''' getter sees the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' A derived class can override this to observe every column change in one place. An
        ''' override that skips RaiseEvent also hides the change from the tracking context.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new argument is built on each call because, unlike the changing event, it carries the
        ''' property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B3A紙張牌價")>  _
    Partial Public Class B3A紙張牌價
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' B3A紙張牌價 maps one row of dbo.B3A紙張牌價: fifteen columns, with the identity key 紙張序號 first.
        ''' It keeps the same property and event pattern as B2A面積牌價.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _紙張序號 As Integer
        Private _製程序號 As Integer
        ''' <summary>
        ''' 磅數 and 基重 are NVarChar(8) strings, not numbers. Callers must parse them before any
        ''' arithmetic, and both can be Nothing because their columns allow NULL.
        ''' </summary>
        Private _磅數 As String
        Private _紙別名稱 As String
        ''' <summary>
        ''' 來紙規格 and 來紙尺寸 differ in length, 14 and 18 characters, and both are nullable.
        ''' </summary>
        Private _來紙規格 As String
        Private _來紙尺寸 As String
        Private _裝訂紙類 As Byte
        ''' <summary>
        ''' Decimal(5,1) allows four digits before the point and one after, so 9999.9 is the largest
        ''' value the column accepts.
        ''' </summary>
        Private _條數 As Decimal
        Private _基重 As String
        ''' <summary>
        ''' Decimal(9,4) allows values up to 99999.9999.
        ''' </summary>
        Private _令重 As Decimal
        Private _價別 As Byte
        Private _單價 As Decimal
        ''' <summary>
        ''' 牌價 is nullable, but 單價 is NOT NULL. Code reading 牌價 must handle Nothing;
        ''' GetValueOrDefault, for example, turns it into 0.
        ''' </summary>
        Private _牌價 As System.Nullable(Of Decimal)
        Private _折扣比 As Integer
        Private _單位 As Byte

        ''' <summary>
        ''' The constructor sets nothing, so 單價 and 令重 start at 0 and 牌價 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The identity rules of 面積序號 apply here too: leave 紙張序號 at 0 on a new object and read the
        ''' assigned value after SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙張序號() As Integer
            Get
                Return Me._紙張序號
            End Get
            Set
                If (Me._紙張序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙張序號 = value
                    Me.SendPropertyChanged("紙張序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set
                If (Me._製程序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                ' This uses the same Object.Equals check as the other string columns, so Nothing
                ' and "" count as different values.
                If Object.Equals(Me._磅數, value) = False Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set
                If Object.Equals(Me._紙別名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set
                If Object.Equals(Me._來紙規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set
                If Object.Equals(Me._來紙尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂紙類() As Byte
            Get
                Return Me._裝訂紙類
            End Get
            Set
                If (Me._裝訂紙類 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂紙類 = value
                    Me.SendPropertyChanged("裝訂紙類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條數", DbType:="Decimal(5,1) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 條數() As Decimal
            Get
                Return Me._條數
            End Get
            Set
                If (Me._條數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._條數 = value
                    Me.SendPropertyChanged("條數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基重() As String
            Get
                Return Me._基重
            End Get
            Set
                If Object.Equals(Me._基重, value) = False Then
                    Me.SendPropertyChanging
                    Me._基重 = value
                    Me.SendPropertyChanged("基重")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 令重() As Decimal
            Get
                Return Me._令重
            End Get
            Set
                If (Me._令重 = value) = False Then
                    Me.SendPropertyChanging
                    Me._令重 = value
                    Me.SendPropertyChanged("令重")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set
                If (Me._價別 = value) = False Then
                    Me.SendPropertyChanging
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(19,4) allows 15 digits before the point and 4 after. That is wider than the
        ''' Decimal(14,4) columns of the other price tables.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Decimal(19,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set
                If (Me._單價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價", DbType:="Decimal(19,4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 牌價() As System.Nullable(Of Decimal)
            Get
                Return Me._牌價
            End Get
            Set
                ' Boxed decimals compare by numeric value, so changing 1.0 to 1.00 counts as no
                ' change and raises nothing.
                If Object.Equals(Me._牌價, value) = False Then
                    Me.SendPropertyChanging
                    Me._牌價 = value
                    Me.SendPropertyChanged("牌價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣比", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 折扣比() As Integer
            Get
                Return Me._折扣比
            End Get
            Set
                If (Me._折扣比 = value) = False Then
                    Me.SendPropertyChanging
                    Me._折扣比 = value
                    Me.SendPropertyChanged("折扣比")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set
                If (Me._單位 = value) = False Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raises the same event as in B2A面積牌價 and reuses the shared empty-name argument of
        ''' this class.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4A印刷基價")>  _
    Partial Public Class B4A印刷基價
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' B4A印刷基價 has a two-column primary key and no database-generated column. A new object must
        ''' have both 印刷序號 and 牌價等級 set by the caller before it is inserted.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _印刷序號 As Integer
        Private _牌價等級 As String
        ''' <summary>
        ''' 計價基數, 每令售價 and 基本量 also appear, under the same names and types, in B4A印刷牌價 below.
        ''' </summary>
        Private _計價基數 As Integer
        Private _每令售價 As Decimal
        Private _基本量 As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Here 印刷序號 is part of the key but is not IDENTITY, unlike the member of the same name in
        ''' B4A印刷牌價. It is inserted exactly as set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL", IsPrimaryKey:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷序號() As Integer
            Get
                Return Me._印刷序號
            End Get
            Set
                If (Me._印刷序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷序號 = value
                    Me.SendPropertyChanged("印刷序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The context identifies an instance by the pair 印刷序號 and 牌價等級, so rows that share 印刷序號
        ''' but differ in 牌價等級 are separate objects. LINQ to SQL rejects, at submit, a change to
        ''' either key member of an object it already tracks. CanBeNull False marks 牌價等級 as never
        ''' NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", IsPrimaryKey:=True, CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set
                ' String equality here is ordinal and case-sensitive, so changing "a" to "A"
                ' counts as a change even where the column's collation treats the two as equal.
                If Object.Equals(Me._牌價等級, value) = False Then
                    Me.SendPropertyChanging
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set
                If (Me._計價基數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Decimal and keeps four decimal places, so values are stored to the
        ''' ten-thousandth.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 每令售價() As Decimal
            Get
                Return Me._每令售價
            End Get
            Set
                If (Me._每令售價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._每令售價 = value
                    Me.SendPropertyChanged("每令售價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raises the shared empty-name argument, as every entity in this namespace does.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4A印刷牌價")>  _
    Partial Public Class B4A印刷牌價
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' B4A印刷牌價 maps dbo.B4A印刷牌價. Its key is an IDENTITY column, and it links to B0A製程科目 through
        ''' 製程序號 in the second part of the class further down.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _印刷序號 As Integer
        Private _製程序號 As Integer
        ''' <summary>
        ''' 紙張厚薄 is a TinyInt, so it holds 0 to 255.
        ''' </summary>
        Private _紙張厚薄 As Byte
        ''' <summary>
        ''' 付印規格 is the only nullable column of this table; every other member is NOT NULL.
        ''' </summary>
        Private _付印規格 As String
        Private _計價基數 As Integer
        Private _每令售價 As Decimal
        Private _基本量 As Integer
        ''' <summary>
        ''' 底價 is an Int, while 每令售價 is Money, so only 每令售價 keeps fractions.
        ''' </summary>
        Private _底價 As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The database assigns 印刷序號 on insert, and AutoSync copies it back after SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷序號() As Integer
            Get
                Return Me._印刷序號
            End Get
            Set
                If (Me._印刷序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷序號 = value
                    Me.SendPropertyChanged("印刷序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set
                If (Me._製程序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set
                If (Me._紙張厚薄 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set
                ' A value of Nothing is compared safely here; = would treat Nothing and "" as the
                ' same.
                If Object.Equals(Me._付印規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set
                If (Me._計價基數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 每令售價() As Decimal
            Get
                Return Me._每令售價
            End Get
            Set
                If (Me._每令售價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._每令售價 = value
                    Me.SendPropertyChanged("每令售價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set
                If (Me._基本量 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_底價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 底價() As Integer
            Get
                Return Me._底價
            End Get
            Set
                If (Me._底價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._底價 = value
                    Me.SendPropertyChanged("底價")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is the same overridable hook as in the other price entities.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5A裝訂牌價")>  _
    Partial Public Class B5A裝訂牌價
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' B5A裝訂牌價 maps dbo.B5A裝訂牌價. In the second part of the class, its association to B0A製程科目 is
        ''' exposed as vB0A製程科目.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _裝訂序號 As Integer
        Private _製程序號 As Integer
        Private _裝訂方式 As String
        Private _裝訂紙類 As Byte
        ''' <summary>
        ''' 每台售價 is Decimal(14,4), but 基本價 in this table is an Int. That differs from B2A面積牌價.基本價,
        ''' which is a Decimal.
        ''' </summary>
        Private _每台售價 As Decimal
        Private _基本價 As Integer
        ''' <summary>
        ''' A NULL 順序 arrives here as Nothing.
        ''' </summary>
        Private _順序 As System.Nullable(Of Integer)

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' This is an IDENTITY key: it is not sent on insert and is read back afterwards.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂序號() As Integer
            Get
                Return Me._裝訂序號
            End Get
            Set
                If (Me._裝訂序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂序號 = value
                    Me.SendPropertyChanged("裝訂序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set
                If (Me._製程序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set
                If Object.Equals(Me._裝訂方式, value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂紙類", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 裝訂紙類() As Byte
            Get
                Return Me._裝訂紙類
            End Get
            Set
                If (Me._裝訂紙類 = value) = False Then
                    Me.SendPropertyChanging
                    Me._裝訂紙類 = value
                    Me.SendPropertyChanged("裝訂紙類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每台售價", DbType:="Decimal(14,4) NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 每台售價() As Decimal
            Get
                Return Me._每台售價
            End Get
            Set
                If (Me._每台售價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._每台售價 = value
                    Me.SendPropertyChanged("每台售價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set
                If (Me._基本價 = value) = False Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                ' Object.Equals covers the Nothing cases, which VB's = on Nullable(Of Integer)
                ' would skip.
                If Object.Equals(Me._順序, value) = False Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every column setter of this class calls this before writing its field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>the product-tree nodes that are switched off (停用), view dbo.VPP階層停用</summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VPP階層停用")>  _
    Partial Public Class VPP階層停用
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' VPP階層停用 maps the view dbo.VPP階層停用. 序號 is declared as its primary key, which lets the
        ''' context identify and cache the rows.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _項目 As String
        ''' <summary>
        ''' Bit NOT NULL maps to Boolean, so 停用 is never Nothing and starts as False on a new
        ''' object.
        ''' </summary>
        Private _停用 As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序號 is not generated, and the association below matches it against PA2尾階.PP序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If (Me._序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False marks 項目 as never NULL; its column is NVarChar(30).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set
                If (Me._停用 = value) = False Then
                    Me.SendPropertyChanging
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The field is left at its default. Until the context loads it or the setter assigns it,
        ''' HasLoadedOrAssignedValue stays False.
        ''' </summary>
        Private _PA2尾階 As EntityRef(Of PA2尾階)

        ''' <summary>
        ''' IsUnique True makes this link one-to-one: a row has at most one PA2尾階 whose PP序號 equals
        ''' 序號. IsForeignKey False puts the key on the PA2尾階 side, so this setter never writes 序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP階層停用_PA2尾階", Storage:="_PA2尾階", ThisKey:="序號", OtherKey:="PP序號", IsUnique:=True, IsForeignKey:=False)>  _
        Public Property PA2尾階() As PA2尾階
            Get
                ' Reading Entity can query the database when the reference is still deferred. It
                ' returns Nothing when no PA2尾階 matches.
                Return Me._PA2尾階.Entity
            End Get
            Set
                ' The old partner is captured first, which also loads it if needed, so it can be
                ' unlinked below.
                Dim previousValue As PA2尾階 = Me._PA2尾階.Entity
                ' The OrElse lets the setter run even for an equal value while nothing is loaded
                ' or assigned. For example, assigning Nothing to an unloaded reference marks it as
                ' assigned, so a later read does not load it.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._PA2尾階.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    If ((previousValue Is Nothing) = False) Then
                        ' This side is cleared first, then the old partner's VPP階層停用. After both
                        ' steps neither object points at the other, and the old partner is only
                        ' unlinked, not deleted.
                        Me._PA2尾階.Entity = Nothing
                        previousValue.VPP階層停用 = Nothing
                    End If
                    ' The new partner is assigned only after the old link is gone. When value is
                    ' Nothing, only the change event follows.
                    Me._PA2尾階.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' This completes the pairing. For example, a.PA2尾階 = p sets p.VPP階層停用 to
                        ' a, and a previous partner q has already lost its link to a.
                        value.VPP階層停用 = Me
                    End If
                    ' A single event names the association. No column of this row changes, so no
                    ' column event is raised.
                    Me.SendPropertyChanged("PA2尾階")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class B2A面積牌價

        ''' <summary>
        ''' This second part of B2A面積牌價 links each row to its B0A製程科目 through 製程序號. The field stays
        ''' at its default until it is loaded or assigned.
        ''' </summary>
        Private _B0A製程科目 As System.Data.Linq.EntityRef(Of B0A製程科目)

        ''' <summary>
        ''' IsForeignKey True means this row holds the key, which is matched against B0A製程科目.製程序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B2A面積牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true)>  _
        Public Property B0A製程科目() As B0A製程科目
            Get
                ' If the reference has not been loaded, reading it can query dbo tables through
                ' the context.
                Return Me._B0A製程科目.Entity
            End Get
            Set
                ' An equal value still passes when the reference has never been loaded or
                ' assigned, so the reference becomes assigned.
                If ((Object.Equals(Me._B0A製程科目.Entity, value) = False) OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    ' Only this object's reference and its key field change; nothing on value is
                    ' written.
                    Me._B0A製程科目.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' The field is written directly, not through the 製程序號 property, so no
                        ' event names 製程序號. The PropertyChanging raised earlier has already let
                        ' the context snapshot the row, so the new key is still saved. For
                        ' example, assigning an object whose 製程序號 is 7 sets this row's 製程序號 to 7.
                        ' Assigning Nothing keeps the old number.
                        Me._製程序號 = value.製程序號
                    End If
                    ' The event names the association, not the column it copied.
                    Me.SendPropertyChanged("B0A製程科目")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B3A紙張牌價

        ''' <summary>
        ''' This is the same link for B3A紙張牌價: the paper price row points to its B0A製程科目 through
        ''' 製程序號.
        ''' </summary>
        Private _B0A製程科目 As System.Data.Linq.EntityRef(Of B0A製程科目)

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true)>  _
        Public Property B0A製程科目() As B0A製程科目
            Get
                Return Me._B0A製程科目.Entity
            End Get
            Set
                ' This follows the same rule as B2A面積牌價: it runs when the value differs or the
                ' reference was never loaded or assigned.
                If ((Object.Equals(Me._B0A製程科目.Entity, value) = False) OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._B0A製程科目.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' The key is copied into _製程序號 without a 製程序號 event. Setting the 製程序號
                        ' property directly afterwards does not update this reference in return.
                        Me._製程序號 = value.製程序號
                    End If
                    Me.SendPropertyChanged("B0A製程科目")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B4A印刷牌價

        ''' <summary>
        ''' This part links B4A印刷牌價 to B0A製程科目. B4A印刷基價 has no 製程序號 and gets no such link.
        ''' </summary>
        Private _B0A製程科目 As System.Data.Linq.EntityRef(Of B0A製程科目)

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true)>  _
        Public Property B0A製程科目() As B0A製程科目
            Get
                Return Me._B0A製程科目.Entity
            End Get
            Set
                ' An unloaded reference always lets the assignment through, so the reference is
                ' marked as assigned.
                If ((Object.Equals(Me._B0A製程科目.Entity, value) = False) OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._B0A製程科目.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' A non-Nothing value replaces 製程序號. Nothing clears only the reference and
                        ' leaves the number unchanged.
                        Me._製程序號 = value.製程序號
                    End If
                    Me.SendPropertyChanged("B0A製程科目")
                End If
            End Set
        End Property
    End Class

    Partial Public Class B5A裝訂牌價

        ''' <summary>
        ''' The storage field carries the same v prefix as the property, and the Storage argument
        ''' below must name it exactly.
        ''' </summary>
        Private _vB0A製程科目 As System.Data.Linq.EntityRef(Of B0A製程科目)

        ''' <summary>
        ''' This is the same foreign-key link as in the other price tables, exposed under the name
        ''' vB0A製程科目.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_vB0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true)>  _
        Public Property vB0A製程科目() As B0A製程科目
            Get
                Return Me._vB0A製程科目.Entity
            End Get
            Set
                If ((Object.Equals(Me._vB0A製程科目.Entity, value) = False) OrElse (Me._vB0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._vB0A製程科目.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' As in the other parts, the key is written to the field directly, so only
                        ' the association event below reports it.
                        Me._製程序號 = value.製程序號
                    End If
                    ' The event name includes the v prefix to match the property, so listeners
                    ' must look for "vB0A製程科目".
                    Me.SendPropertyChanged("vB0A製程科目")
                End If
            End Set
        End Property
    End Class
End Namespace
