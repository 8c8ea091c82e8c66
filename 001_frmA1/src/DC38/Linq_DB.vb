' Maps tables of the Tax schema to classes that LINQ to SQL reads and writes through Table and
' Column attributes, where each Storage names the private field the library fills directly when it
' loads a row. F11進項發票 is the only class here with a primary key and change notification. Its
' setters raise PropertyChanging before and PropertyChanged after each real change, so a
' DataContext can track edits and submit them, and the identity 序 is copied back after an insert.
' The To-prefixed classes hold a year and period string plus Int amounts and counts, with no key
' and no events, so a DataContext can query them but not insert, update or delete them. No class
' computes or checks relations between its amounts; each value is stored exactly as assigned or
' loaded.
Option Explicit On
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC38

''' <summary>
''' Setters must run after the object is attached or loaded for the tracker to notice edits, because
''' the tracker learns of changes only through the PropertyChanging event raised below.
''' </summary>
<Table(Name:="Tax.F11進項發票")> _
Public Class F11進項發票
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single instance is shared by every row and every setter, so raising PropertyChanging
    ''' allocates nothing. Its empty property name means a handler learns that some property is
    ''' about to change, not which one. LINQ to SQL only needs that signal to copy the original
    ''' values before the first edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Stays 0 on a new object until the database assigns the identity during SubmitChanges.
    ''' </summary>
    Private _序 As Integer

    Private _發票號碼 As String

    Private _發票狀態 As String

    ''' <summary>
    ''' Holds whatever time part the caller assigns, even though the mapped column keeps only the
    ''' date.
    ''' </summary>
    Private _發票日期 As Date

    Private _格式代號 As Integer

    ''' <summary>
    ''' Decimal(5,2) allows three digits before the point and two after, so the largest storable
    ''' magnitude is 999.99.
    ''' </summary>
    Private _稅率 As Decimal

    Private _檢查碼 As Integer

    Private _賣方統編 As String

    Private _銷售額 As Integer

    Private _營業稅 As Integer

    Private _總計 As Integer

    Private _課稅別 As String

    Private _免稅銷售額 As Integer

    Private _備註 As String

    Private _廠商代號 As String

    Private _發票抬頭 As String

    ''' <summary>
    ''' Every field starts at its type default: numbers at 0 and strings at Nothing. A new row
    ''' inserted without setting the NOT NULL string columns cannot be stored.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Because the column is IsDbGenerated, LINQ to SQL leaves it out of the INSERT.
    ''' AutoSync.OnInsert then reads the generated identity back into _序 after SubmitChanges. Since
    ''' Storage points at the field, that write-back bypasses this setter and raises no events.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Only a real change raises events. Re-assigning the current number does nothing, so
            ' the tracker takes no snapshot and listeners see no change.
            If ((Me._序 = value) _
                        = False) Then
                        ' Raised before the field is written, so a subscriber copying the object's
                        ' state records the old value. If this ran after the assignment, the
                        ' copied original would equal the new value, and the edit would not appear
                        ' as a change.
                        Me.SendPropertyChanging()
                        Me._序 = value
                        ' Raised after the assignment and carrying the property name, so a handler
                        ' that reads 序 in response already sees the new value.
                        Me.SendPropertyChanged("序")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar stores non-Unicode text. The NOT NULL column and CanBeNull False together mean
    ''' Nothing cannot be stored here.
    ''' </summary>
    <Column(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing. It
            ' compares ordinally and case-sensitively, so changing "ab" to "AB" counts as a
            ' change, and so does changing Nothing to an empty string.
            If (String.Equals(Me._發票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter checks no length. A value longer than four characters is rejected by the database
    ''' only when changes are submitted.
    ''' </summary>
    <Column(Storage:="_發票狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False)> _
    Public Property 發票狀態() As String
        Get
            Return Me._發票狀態
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票狀態, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票狀態 = value
                Me.SendPropertyChanged("發票狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Date column type drops the time of day, so a value that carries a time comes back from
    ''' the database as midnight of the same day.
    ''' </summary>
    <Column(Storage:="_發票日期", DbType:="Date NOT NULL")> _
    Public Property 發票日期() As Date
        Get
            Return Me._發票日期
        End Get
        Set(ByVal value As Date)
            ' Date.Equals compares ticks. Moving the value to another time on the same day
            ' therefore raises both events, even though the stored date does not change.
            If (Date.Equals(Me._發票日期, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票日期 = value
                Me.SendPropertyChanged("發票日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Being a non-nullable Integer over a NOT NULL column, an unset value is stored as 0 rather
    ''' than NULL.
    ''' </summary>
    <Column(Storage:="_格式代號", DbType:="Int NOT NULL")> _
    Public Property 格式代號() As Integer
        Get
            Return Me._格式代號
        End Get
        Set(ByVal value As Integer)
            If ((Me._格式代號 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._格式代號 = value
                        Me.SendPropertyChanged("格式代號")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' Read back through the Decimal(5,2) column, a value always has two decimal places.
    ''' </summary>
    <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Equals compares numeric value, not scale. Assigning 5.00 over 5.0 counts as
            ' no change and raises no events.
            If (Decimal.Equals(Me._稅率, value) = False) Then
                Me.SendPropertyChanging()
                Me._稅率 = value
                Me.SendPropertyChanged("稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_檢查碼", DbType:="Int NOT NULL")> _
    Public Property 檢查碼() As Integer
        Get
            Return Me._檢查碼
        End Get
        Set(ByVal value As Integer)
            If ((Me._檢查碼 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._檢查碼 = value
                        Me.SendPropertyChanged("檢查碼")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(20) stores non-Unicode text. CanBeNull False means Nothing cannot be stored.
    ''' </summary>
    <Column(Storage:="_賣方統編", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 賣方統編() As String
        Get
            Return Me._賣方統編
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._賣方統編, value) = False) Then
                Me.SendPropertyChanging()
                Me._賣方統編 = value
                Me.SendPropertyChanged("賣方統編")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 銷售額, 營業稅, 總計 and 免稅銷售額 are whole-number Int columns, so any fractional amount has to be
    ''' rounded by the caller before it is assigned.
    ''' </summary>
    <Column(Storage:="_銷售額", DbType:="Int NOT NULL")> _
    Public Property 銷售額() As Integer
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As Integer)
            If ((Me._銷售額 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._銷售額 = value
                        Me.SendPropertyChanged("銷售額")
                    End If
        End Set
    End Property

    <Column(Storage:="_營業稅", DbType:="Int NOT NULL")> _
    Public Property 營業稅() As Integer
        Get
            Return Me._營業稅
        End Get
        Set(ByVal value As Integer)
            If ((Me._營業稅 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._營業稅 = value
                        Me.SendPropertyChanged("營業稅")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' This setter does not derive 總計 from 銷售額 and 營業稅, and no other code here does either. Keeping
    ''' the three consistent is left to whoever sets them.
    ''' </summary>
    <Column(Storage:="_總計", DbType:="Int NOT NULL")> _
    Public Property 總計() As Integer
        Get
            Return Me._總計
        End Get
        Set(ByVal value As Integer)
            If ((Me._總計 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._總計 = value
                        Me.SendPropertyChanged("總計")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other NOT NULL text columns, this one has no default here, so it must be set before
    ''' an insert.
    ''' </summary>
    <Column(Storage:="_課稅別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 課稅別() As String
        Get
            Return Me._課稅別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._課稅別, value) = False) Then
                Me.SendPropertyChanging()
                Me._課稅別 = value
                Me.SendPropertyChanged("課稅別")
            End If
        End Set
    End Property

    <Column(Storage:="_免稅銷售額", DbType:="Int NOT NULL")> _
    Public Property 免稅銷售額() As Integer
        Get
            Return Me._免稅銷售額
        End Get
        Set(ByVal value As Integer)
            If ((Me._免稅銷售額 = value) _
                        = False) Then
                        Me.SendPropertyChanging()
                        Me._免稅銷售額 = value
                        Me.SendPropertyChanged("免稅銷售額")
                    End If
        End Set
    End Property

    ''' <summary>
    ''' No NOT NULL and no CanBeNull False, so Nothing is stored as NULL. Because String.Equals
    ''' treats Nothing and an empty string as different, switching between them raises events.
    ''' </summary>
    <Column(Storage:="_備註", DbType:="NVarChar(50)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Limited to eight non-Unicode characters, the same width as 客戶代號 in To銷折客戶月份.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable like 備註, so this column may be left unset on insert.
    ''' </summary>
    <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
    Public Property 發票抬頭() As String
        Get
            Return Me._發票抬頭
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票抬頭, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票抬頭 = value
                Me.SendPropertyChanged("發票抬頭")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raising an event that has no subscribers does nothing. A detached object therefore pays only
    ''' the equality checks in its setters.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter routes through this method, so a derived class that overrides it sees each
    ''' change before the field is written.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call builds new arguments so that handlers receive
    ''' the name of the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class

''' <summary>
''' No column is marked IsPrimaryKey and the class raises no change events. LINQ to SQL can read
''' these rows but refuses to insert, update or delete them through a DataContext.
''' </summary>
<Table(Name:="Tax.To進折月份")> _
Public Class To進折月份

    ''' <summary>
    ''' Char(4) is fixed-length. A shorter value comes back padded with trailing spaces, so "99"
    ''' reads back as "99  " and then differs from "99" under String.Equals.
    ''' </summary>
    Private _年度 As String

    Private _期別 As String

    ''' <summary>
    ''' Nullable so that a NULL in the column reads as Nothing instead of failing to load. Code that
    ''' sums these values must handle Nothing.
    ''' </summary>
    Private _折讓金額 As Nullable(Of Integer)

    Private _折讓稅額 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="Char(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            ' Without change events, this guard only skips rewriting an equal value; assigning
            ' always ends with the field equal to value.
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(7)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓金額", DbType:="Int")> _
    Public Property 折讓金額() As Nullable(Of Integer)
        Get
            Return Me._折讓金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing as different from 0.
            ' Changing Nothing to 0 does assign. Calling Equals on a Nothing value is safe because
            ' Nullable is a structure.
            If (Me._折讓金額.Equals(value) = False) Then
                Me._折讓金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓稅額", DbType:="Int")> _
    Public Property 折讓稅額() As Nullable(Of Integer)
        Get
            Return Me._折讓稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓稅額.Equals(value) = False) Then
                Me._折讓稅額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Same keyless, event-free pattern, here with 銷售額, 營業稅, 總計 and 筆數 columns beside the year and
''' period. 年度 is again Char(4), with the same padding on read.
''' </summary>
<Table(Name:="Tax.To進項月份")> _
Public Class To進項月份

    Private _年度 As String

    Private _期別 As String

    Private _銷售額 As Nullable(Of Integer)

    Private _營業稅 As Nullable(Of Integer)

    Private _總計 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="Char(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(7)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷售額", DbType:="Int")> _
    Public Property 銷售額() As Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷售額.Equals(value) = False) Then
                Me._銷售額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅", DbType:="Int")> _
    Public Property 營業稅() As Nullable(Of Integer)
        Get
            Return Me._營業稅
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._營業稅.Equals(value) = False) Then
                Me._營業稅 = value
            End If
        End Set
    End Property

    <Column(Storage:="_總計", DbType:="Int")> _
    Public Property 總計() As Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._總計.Equals(value) = False) Then
                Me._總計 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' The same members as To進折月份, but 年度 is NVarChar(4) and 期別 allows ten characters. A short year
''' here therefore comes back without padding.
''' </summary>
<Table(Name:="Tax.To銷折月份")> _
Public Class To銷折月份

    Private _年度 As String

    Private _期別 As String

    Private _折讓金額 As Nullable(Of Integer)

    Private _折讓稅額 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Variable-length, unlike the Char(4) year in To進折月份, so comparing years across these two
    ''' classes may require trimming the padded one first.
    ''' </summary>
    <Column(Storage:="_年度", DbType:="NVarChar(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓金額", DbType:="Int")> _
    Public Property 折讓金額() As Nullable(Of Integer)
        Get
            Return Me._折讓金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓金額.Equals(value) = False) Then
                Me._折讓金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓稅額", DbType:="Int")> _
    Public Property 折讓稅額() As Nullable(Of Integer)
        Get
            Return Me._折讓稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓稅額.Equals(value) = False) Then
                Me._折讓稅額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Same members as To進項月份, with the variable-length year and the ten-character period used by
''' To銷折月份.
''' </summary>
<Table(Name:="Tax.To銷項月份")> _
Public Class To銷項月份

    Private _年度 As String

    Private _期別 As String

    Private _銷售額 As Nullable(Of Integer)

    Private _營業稅 As Nullable(Of Integer)

    Private _總計 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="NVarChar(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷售額", DbType:="Int")> _
    Public Property 銷售額() As Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷售額.Equals(value) = False) Then
                Me._銷售額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅", DbType:="Int")> _
    Public Property 營業稅() As Nullable(Of Integer)
        Get
            Return Me._營業稅
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._營業稅.Equals(value) = False) Then
                Me._營業稅 = value
            End If
        End Set
    End Property

    <Column(Storage:="_總計", DbType:="Int")> _
    Public Property 總計() As Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._總計.Equals(value) = False) Then
                Me._總計 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Joins both sets of totals in one keyless row. Every 銷 column is nullable, every 進 column is a
''' non-nullable Integer, and 應繳稅額 is nullable.
''' </summary>
<Table(Name:="Tax.To總進銷月份全")> _
Public Class To總進銷月份全
    Private _年度 As String
    Private _期別 As String
    ''' <summary>
    ''' The six 銷 fields read as Nothing when their columns are NULL, so arithmetic on them must
    ''' handle the missing case.
    ''' </summary>
    Private _銷項總額 As Nullable(Of Integer)
    Private _銷項稅額 As Nullable(Of Integer)
    Private _銷項總計 As Nullable(Of Integer)
    Private _銷項筆數 As Nullable(Of Integer)
    Private _銷折金額 As Nullable(Of Integer)
    Private _銷折稅額 As Nullable(Of Integer)
    Private _銷折筆數 As Nullable(Of Integer)

    ''' <summary>
    ''' These fields are plain Integer over NOT NULL columns. If the table ever returns NULL here,
    ''' LINQ to SQL throws while loading the row, because NULL cannot be placed in an Integer.
    ''' </summary>
    Private _進項總額 As Integer
    Private _進項稅額 As Integer
    Private _進項總計 As Integer
    Private _進項筆數 As Integer
    Private _進折金額 As Integer
    Private _進折稅額 As Integer
    Private _進折筆數 As Integer
    ''' <summary>
    ''' Loaded as stored. Nothing in this class computes it from the 銷 and 進 totals.
    ''' </summary>
    Private _應繳稅額 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="NVarChar(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷項總額", DbType:="Int")> _
    Public Property 銷項總額() As Nullable(Of Integer)
        Get
            Return Me._銷項總額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷項總額.Equals(value) = False) Then
                Me._銷項總額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷項稅額", DbType:="Int")> _
    Public Property 銷項稅額() As Nullable(Of Integer)
        Get
            Return Me._銷項稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷項稅額.Equals(value) = False) Then
                Me._銷項稅額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷項總計", DbType:="Int")> _
    Public Property 銷項總計() As Nullable(Of Integer)
        Get
            Return Me._銷項總計
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷項總計.Equals(value) = False) Then
                Me._銷項總計 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷項筆數", DbType:="Int")> _
    Public Property 銷項筆數() As Nullable(Of Integer)
        Get
            Return Me._銷項筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷項筆數.Equals(value) = False) Then
                Me._銷項筆數 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷折金額", DbType:="Int")> _
    Public Property 銷折金額() As Nullable(Of Integer)
        Get
            Return Me._銷折金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷折金額.Equals(value) = False) Then
                Me._銷折金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷折稅額", DbType:="Int")> _
    Public Property 銷折稅額() As Nullable(Of Integer)
        Get
            Return Me._銷折稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷折稅額.Equals(value) = False) Then
                Me._銷折稅額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷折筆數", DbType:="Int")> _
    Public Property 銷折筆數() As Nullable(Of Integer)
        Get
            Return Me._銷折筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷折筆數.Equals(value) = False) Then
                Me._銷折筆數 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the 銷 properties above, the setters of the 進 properties compare with = on plain
    ''' Integers, since these values can never be Nothing.
    ''' </summary>
    <Column(Storage:="_進項總額", DbType:="Int NOT NULL")> _
    Public Property 進項總額() As Integer
        Get
            Return Me._進項總額
        End Get
        Set(ByVal value As Integer)
            If ((Me._進項總額 = value) _
                        = False) Then
                        Me._進項總額 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進項稅額", DbType:="Int NOT NULL")> _
    Public Property 進項稅額() As Integer
        Get
            Return Me._進項稅額
        End Get
        Set(ByVal value As Integer)
            If ((Me._進項稅額 = value) _
                        = False) Then
                        Me._進項稅額 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進項總計", DbType:="Int NOT NULL")> _
    Public Property 進項總計() As Integer
        Get
            Return Me._進項總計
        End Get
        Set(ByVal value As Integer)
            If ((Me._進項總計 = value) _
                        = False) Then
                        Me._進項總計 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進項筆數", DbType:="Int NOT NULL")> _
    Public Property 進項筆數() As Integer
        Get
            Return Me._進項筆數
        End Get
        Set(ByVal value As Integer)
            If ((Me._進項筆數 = value) _
                        = False) Then
                        Me._進項筆數 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進折金額", DbType:="Int NOT NULL")> _
    Public Property 進折金額() As Integer
        Get
            Return Me._進折金額
        End Get
        Set(ByVal value As Integer)
            If ((Me._進折金額 = value) _
                        = False) Then
                        Me._進折金額 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進折稅額", DbType:="Int NOT NULL")> _
    Public Property 進折稅額() As Integer
        Get
            Return Me._進折稅額
        End Get
        Set(ByVal value As Integer)
            If ((Me._進折稅額 = value) _
                        = False) Then
                        Me._進折稅額 = value
                    End If
        End Set
    End Property

    <Column(Storage:="_進折筆數", DbType:="Int NOT NULL")> _
    Public Property 進折筆數() As Integer
        Get
            Return Me._進折筆數
        End Get
        Set(ByVal value As Integer)
            If ((Me._進折筆數 = value) _
                        = False) Then
                        Me._進折筆數 = value
                    End If
        End Set
    End Property

    ''' <summary>
    ''' The only nullable column after the 進 block. Reading it through the property yields Nothing
    ''' when the column is NULL.
    ''' </summary>
    <Column(Storage:="_應繳稅額", DbType:="Int")> _
    Public Property 應繳稅額() As Nullable(Of Integer)
        Get
            Return Me._應繳稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._應繳稅額.Equals(value) = False) Then
                Me._應繳稅額 = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Combines the members of To進項月份 and To進折月份 in one row. 筆數 and 折讓筆數 are separate counts, and all
''' amounts are nullable.
''' </summary>
<Table(Name:="Tax.To進項月份全")> _
Public Class To進項月份全

    Private _年度 As String

    Private _期別 As String

    Private _銷售額 As Nullable(Of Integer)

    Private _營業稅 As Nullable(Of Integer)

    Private _總計 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Private _折讓金額 As Nullable(Of Integer)

    Private _折讓稅額 As Nullable(Of Integer)

    Private _折讓筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Char(4) like To進項月份, so values shorter than four characters read back padded.
    ''' </summary>
    <Column(Storage:="_年度", DbType:="Char(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(7)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷售額", DbType:="Int")> _
    Public Property 銷售額() As Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷售額.Equals(value) = False) Then
                Me._銷售額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅", DbType:="Int")> _
    Public Property 營業稅() As Nullable(Of Integer)
        Get
            Return Me._營業稅
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._營業稅.Equals(value) = False) Then
                Me._營業稅 = value
            End If
        End Set
    End Property

    <Column(Storage:="_總計", DbType:="Int")> _
    Public Property 總計() As Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._總計.Equals(value) = False) Then
                Me._總計 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓金額", DbType:="Int")> _
    Public Property 折讓金額() As Nullable(Of Integer)
        Get
            Return Me._折讓金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓金額.Equals(value) = False) Then
                Me._折讓金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓稅額", DbType:="Int")> _
    Public Property 折讓稅額() As Nullable(Of Integer)
        Get
            Return Me._折讓稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓稅額.Equals(value) = False) Then
                Me._折讓稅額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A count kept apart from 筆數, so the two may differ for the same year and period.
    ''' </summary>
    <Column(Storage:="_折讓筆數", DbType:="Int")> _
    Public Property 折讓筆數() As Nullable(Of Integer)
        Get
            Return Me._折讓筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓筆數.Equals(value) = False) Then
                Me._折讓筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Mirrors To進項月份全 with the variable-length year and the ten-character period used by the other 銷
''' classes.
''' </summary>
<Table(Name:="Tax.To銷項月份全")> _
Public Class To銷項月份全

    Private _年度 As String

    Private _期別 As String

    Private _銷售額 As Nullable(Of Integer)

    Private _營業稅 As Nullable(Of Integer)

    Private _總計 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Private _折讓金額 As Nullable(Of Integer)

    Private _折讓稅額 As Nullable(Of Integer)

    Private _折讓筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="NVarChar(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_銷售額", DbType:="Int")> _
    Public Property 銷售額() As Nullable(Of Integer)
        Get
            Return Me._銷售額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._銷售額.Equals(value) = False) Then
                Me._銷售額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_營業稅", DbType:="Int")> _
    Public Property 營業稅() As Nullable(Of Integer)
        Get
            Return Me._營業稅
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._營業稅.Equals(value) = False) Then
                Me._營業稅 = value
            End If
        End Set
    End Property

    <Column(Storage:="_總計", DbType:="Int")> _
    Public Property 總計() As Nullable(Of Integer)
        Get
            Return Me._總計
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._總計.Equals(value) = False) Then
                Me._總計 = value
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓金額", DbType:="Int")> _
    Public Property 折讓金額() As Nullable(Of Integer)
        Get
            Return Me._折讓金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓金額.Equals(value) = False) Then
                Me._折讓金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓稅額", DbType:="Int")> _
    Public Property 折讓稅額() As Nullable(Of Integer)
        Get
            Return Me._折讓稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓稅額.Equals(value) = False) Then
                Me._折讓稅額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓筆數", DbType:="Int")> _
    Public Property 折讓筆數() As Nullable(Of Integer)
        Get
            Return Me._折讓筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓筆數.Equals(value) = False) Then
                Me._折讓筆數 = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Adds 客戶代號, 客戶簡稱 and 折讓單狀態 to the year, period, amount and count columns, and is keyless and
''' event-free like the other To classes.
''' </summary>
<Table(Name:="Tax.To銷折客戶月份")> _
Public Class To銷折客戶月份

    Private _年度 As String

    Private _期別 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _折讓單狀態 As String

    Private _折讓金額 As Nullable(Of Integer)

    Private _折讓稅額 As Nullable(Of Integer)

    Private _筆數 As Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_年度", DbType:="NVarChar(4)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年度, value) = False) Then
                Me._年度 = value
            End If
        End Set
    End Property

    <Column(Storage:="_期別", DbType:="NVarChar(10)")> _
    Public Property 期別() As String
        Get
            Return Me._期別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._期別, value) = False) Then
                Me._期別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable text column; a NULL reads as Nothing.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8)")> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(12) stores Unicode text of up to twelve characters.
    ''' </summary>
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only NOT NULL column in this class. CanBeNull False tells LINQ to SQL that a loaded row
    ''' always has a value here.
    ''' </summary>
    <Column(Storage:="_折讓單狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=False)> _
    Public Property 折讓單狀態() As String
        Get
            Return Me._折讓單狀態
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._折讓單狀態, value) = False) Then
                Me._折讓單狀態 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓金額", DbType:="Int")> _
    Public Property 折讓金額() As Nullable(Of Integer)
        Get
            Return Me._折讓金額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓金額.Equals(value) = False) Then
                Me._折讓金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓稅額", DbType:="Int")> _
    Public Property 折讓稅額() As Nullable(Of Integer)
        Get
            Return Me._折讓稅額
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._折讓稅額.Equals(value) = False) Then
                Me._折讓稅額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable like the other counts, so a NULL loads as Nothing rather than 0.
    ''' </summary>
    <Column(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._筆數.Equals(value) = False) Then
                Me._筆數 = value
            End If
        End Set
    End Property

End Class

End Namespace
