' Maps rows of seven tables in the Account schema to classes that LINQ to SQL can load through a
' DataContext. Each property is tied to a column by its Column attribute and to a private field
' named in its Storage setting. The first three classes carry an identity key. They raise
' PropertyChanging before and PropertyChanged after any real change of value, so a tracking
' DataContext can record original values and send updates on SubmitChanges. The last four have no
' key, no events and a nullable amount, which leaves them usable only for reading query results.
' The only shared state is one reusable changing-args object per class.
Imports System.Data
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC37
    ''' <summary>
    ''' Each instance stands for one row of Account.M01營業費用. When loading rows, LINQ to SQL writes
    ''' the fields named in Storage directly, bypassing the setters, so no events fire while an
    ''' object is filled from the database.
    ''' </summary>
    <Table(Name:="Account.M01營業費用")> _
    Public Class M01營業費用
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' These are the backing fields that each Storage string names. Renaming one without
        ''' changing the matching Storage value breaks the mapping at run time, not at compile time.
        ''' </summary>
        Private _序號 As Integer
        Private _日期 As Date
        Private _科目名稱 As String
        Private _部門別 As String
        Private _金額 As Decimal
        Private _備註 As String
        Private _廠商代號 As String

        ''' <summary>
        ''' One args object with an empty property name is built per class and reused for every
        ''' changing notification, so nothing is allocated before each change. Listeners learn only
        ''' that some property of the row is about to change, not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' This is the identity key filled by the database. A new object keeps 0 until
        ''' SubmitChanges inserts it, and then AutoSync.OnInsert copies the generated number back
        ''' into _序號.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property 序號 As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' The equality check keeps a reassignment of the same number from raising events.
                ' Assigning 5 over 5 leaves the object unmarked, while assigning 6 over 5 raises
                ' both events.
                If ((Me._序號 = value) = False) Then
                    ' Changing has to fire before the field is written, so a tracking DataContext
                    ' can still read the old value. With the steps reversed, it would record the
                    ' new value as the original.
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so this member is never Nothing. The SQL date column type holds no
        ''' time of day.
        ''' </summary>
        <Column(Storage:="_日期", DbType:="Date NOT NULL")> Public Property 日期 As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                ' Comparing with = includes the time part. Two values on the same day but at
                ' different times therefore count as a change and raise both events.
                If ((Me._日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False matches the NOT NULL column, but nothing in the setter rejects Nothing.
        ''' The rule is declared here and in the database only.
        ''' </summary>
        <Column(Storage:="_科目名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 科目名稱 As String
            Get
                Return Me._科目名稱
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals treats two Nothing values as equal and compares
                ' ordinally with case. Changing "abc" to "ABC" counts as a change, Nothing to ""
                ' counts as a change, and Nothing to Nothing does not.
                If Not String.Equals(Me._科目名稱, value) Then
                    Me.SendPropertyChanging()
                    Me._科目名稱 = value
                    Me.SendPropertyChanged("科目名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_部門別", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 部門別 As String
            Get
                Return Me._部門別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._部門別, value) Then
                    Me.SendPropertyChanging()
                    Me._部門別 = value
                    Me.SendPropertyChanged("部門別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Money column maps to Decimal, so an amount such as 1234.50 is held exactly in memory
        ''' rather than as a binary fraction.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額 As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                ' Decimal = compares numeric value only, so replacing 1.0 with 1.00 raises no
                ' events even though the scale differs.
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column allows NULL, so Nothing is a valid stored value here. The 300-character
        ''' limit is declared only in DbType; the setter does not check or trim length.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(300)")> Public Property 備註 As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._備註, value) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar rather than NVarChar, with an 8-character limit that the setter does not check.
        ''' Nothing is a valid value because the column allows NULL.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A tracking DataContext subscribes to this event. Because of the empty-name args,
        ''' handlers must treat any firing as meaning that something in this row is about to change.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Overridable, so a derived class can add work before each change.
        ''' PropertyChangingEvent is the delegate field VB creates for the event, and it stays
        ''' Nothing until a handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing side, this builds fresh args per call that carry the property name,
        ''' so a bound control can refresh just that column. It is called only after the field
        ''' already holds the new value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same pattern as M01營業費用 for Account.M02固定費用, but without 日期. Rows here carry no
    ''' date and are identified only by the identity 序號.
    ''' </summary>
    <Table(Name:="Account.M02固定費用")> _
    Public Class M02固定費用
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private _序號 As Integer
        Private _科目名稱 As String
        Private _部門別 As String
        Private _金額 As Decimal
        Private _備註 As String
        Private _廠商代號 As String

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Like the other identity keys, this stays 0 on a new object until the insert runs and
        ''' AutoSync.OnInsert reads the database value back.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property 序號 As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_科目名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 科目名稱 As String
            Get
                Return Me._科目名稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._科目名稱, value) Then
                    Me.SendPropertyChanging()
                    Me._科目名稱 = value
                    Me.SendPropertyChanged("科目名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_部門別", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 部門別 As String
            Get
                Return Me._部門別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._部門別, value) Then
                    Me.SendPropertyChanging()
                    Me._部門別 = value
                    Me.SendPropertyChanged("部門別")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額 As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal comparison makes setting 150 over 150 a no-op. Setting 150 over 100
                ' raises Changing, stores 150, then raises Changed("金額").
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(300)")> Public Property 備註 As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._備註, value) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps Account.M01營業費用V with every column of M01營業費用 plus 年度, 月份 and 廠商簡稱. It has its own
    ''' identity key and full change events, so a DataContext tracks it like the first two classes.
    ''' </summary>
    <Table(Name:="Account.M01營業費用V")> _
    Public Class M01營業費用V
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private _序號 As Integer
        ''' <summary>
        ''' _年度, _月份 and _廠商簡稱 are the fields this class adds. The remaining fields mirror M01營業費用
        ''' one to one.
        ''' </summary>
        Private _年度 As String
        Private _月份 As String
        Private _日期 As Date
        Private _科目名稱 As String
        Private _部門別 As String
        Private _金額 As Decimal
        Private _備註 As String
        Private _廠商代號 As String
        Private _廠商簡稱 As String

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property 序號 As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 年度 and 月份 are strings, so ordering or comparing them is textual. For example, "10" sorts
        ''' before "9" when the text is not padded.
        ''' </summary>
        <Column(Storage:="_年度", DbType:="VarChar(8)")> Public Property 年度 As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年度, value) Then
                    Me.SendPropertyChanging()
                    Me._年度 = value
                    Me.SendPropertyChanged("年度")
                End If
            End Set
        End Property

        <Column(Storage:="_月份", DbType:="VarChar(10)")> Public Property 月份 As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._月份, value) Then
                    Me.SendPropertyChanging()
                    Me._月份 = value
                    Me.SendPropertyChanged("月份")
                End If
            End Set
        End Property

        <Column(Storage:="_日期", DbType:="Date NOT NULL")> Public Property 日期 As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                ' Same whole-value Date comparison as in M01營業費用, so a time-of-day difference
                ' alone raises both events.
                If ((Me._日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Column(Storage:="_科目名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 科目名稱 As String
            Get
                Return Me._科目名稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._科目名稱, value) Then
                    Me.SendPropertyChanging()
                    Me._科目名稱 = value
                    Me.SendPropertyChanged("科目名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_部門別", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 部門別 As String
            Get
                Return Me._部門別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._部門別, value) Then
                    Me.SendPropertyChanging()
                    Me._部門別 = value
                    Me.SendPropertyChanged("部門別")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額 As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(300)")> Public Property 備註 As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._備註, value) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12) sets the stored length, and nothing in this setter trims longer text before
        ''' saving.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商簡稱, value) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class


    ''' <summary>
    ''' Row shape for Account.M01科目月份, with an amount per 科目名稱 for each 年度 and 月份. With no
    ''' IsPrimaryKey column, LINQ to SQL can query these rows but cannot insert, update or delete
    ''' them through a DataContext. The setters raise no events and only affect objects changed in
    ''' code.
    ''' </summary>
    <Table(Name:="Account.M01科目月份")> _
    Public Class M01科目月份
        Private _年度 As String
        Private _月份 As String
        Private _科目名稱 As String
        ''' <summary>
        ''' The field is nullable because the Money column allows NULL. HasValue = False marks a
        ''' missing amount, which is distinct from an amount of 0.
        ''' </summary>
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_年度", DbType:="VarChar(8)")> Public Property 年度 As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                ' Without events, this equality check only skips a redundant assignment and has no
                ' other visible effect.
                If Not String.Equals(Me._年度, value) Then
                    Me._年度 = value
                End If
            End Set
        End Property
        <Column(Storage:="_月份", DbType:="VarChar(10)")> Public Property 月份 As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._月份, value) Then
                    Me._月份 = value
                End If
            End Set
        End Property
        <Column(Storage:="_科目名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 科目名稱 As String
            Get
                Return Me._科目名稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._科目名稱, value) Then
                    Me._科目名稱 = value
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額 As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Nullable Equals compares presence first, then value. Nothing equals Nothing,
                ' Nothing differs from 0, and 12.5 equals 12.50, so only a real change reaches the
                ' assignment.
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape and rules as M01科目月份, but with 部門別 in place of 科目名稱. It is equally keyless and
    ''' has no notifications.
    ''' </summary>
    <Table(Name:="Account.M01部門月份")> _
    Public Class M01部門月份
        Private _年度 As String
        Private _月份 As String
        Private _部門別 As String
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_年度", DbType:="VarChar(8)")> Public Property 年度 As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年度, value) Then
                    Me._年度 = value
                End If
            End Set
        End Property
        <Column(Storage:="_月份", DbType:="VarChar(10)")> Public Property 月份 As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._月份, value) Then
                    Me._月份 = value

                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike 年度 and 月份, this column is declared non-nullable in both DbType and CanBeNull.
        ''' </summary>
        <Column(Storage:="_部門別", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> Public Property 部門別 As String
            Get
                Return Me._部門別
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._部門別, value) Then
                    Me._部門別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額 As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Keyless row for Account.M01廠商月份 that pairs 廠商代號 with its 廠商簡稱 per 年度 and 月份. Both vendor
    ''' columns allow NULL, so an object may carry Nothing in either.
    ''' </summary>
    <Table(Name:="Account.M01廠商月份")> _
    Public Class M01廠商月份
        Private _年度 As String
        Private _月份 As String
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_年度", DbType:="VarChar(8)")> Public Property 年度 As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年度, value) Then
                    Me._年度 = value
                End If
            End Set
        End Property
        <Column(Storage:="_月份", DbType:="VarChar(10)")> Public Property 月份 As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._月份, value) Then
                    Me._月份 = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' VarChar(8), the same width and type as 廠商代號 in the tracked classes, so values read here
        ''' compare directly with those.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me._廠商代號 = value

                End If
            End Set
        End Property
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商簡稱, value) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same nullable comparison as the other keyless classes. A row whose amount column is NULL
        ''' loads with HasValue = False.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額 As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Keyless row for Account.M01廠商年度, shaped like M01廠商月份 without 月份. Each object carries one 金額
    ''' per 廠商代號 and 年度 as returned by the query.
    ''' </summary>
    <Table(Name:="Account.M01廠商年度")> _
    Public Class M01廠商年度
        Private _年度 As String
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_年度", DbType:="VarChar(8)")> Public Property 年度 As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年度, value) Then
                    Me._年度 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column allows NULL, so a query can return objects whose 廠商代號 is Nothing. Code
        ''' grouping or matching by this value must handle that case.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> Public Property 廠商代號 As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商代號, value) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱 As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._廠商簡稱, value) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable amount, read-only in practice like the other keyless rows. Assigning it only
        ''' changes the object in memory.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額 As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
    End Class
End Namespace
