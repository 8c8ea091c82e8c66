' Maps one row of table Wag.W01薪資設定 to an object that LINQ to SQL can load, track and write back.
' Each column is a private field paired with a public property whose ColumnAttribute gives the SQL
' type and whether NULL is allowed. Each setter follows the same order: return if the value is
' unchanged, call SendPropertyChanging, assign the field, then call SendPropertyChanged with the
' property's name. A DataContext listens to those two events to learn which objects were edited,
' so code that writes the private fields directly raises no events.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC36
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W01薪資設定")> _
Public Class W01薪資設定
    Implements System.ComponentModel.INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Primary key without IsDbGenerated, so the database does not supply it. The caller must set a
    ''' value unique in the table before the row is inserted.
    ''' </summary>
    Private _X01序號 As Integer

    Private _雇主 As Boolean

    ''' <summary>
    ''' Non-nullable Date for a NOT NULL column. If it is never set, it keeps Date's default of 1
    ''' January of year 1, and that value is written.
    ''' </summary>
    Private _勞保投保日期 As Date

    ''' <summary>
    ''' Nullable(Of Date) because the column allows NULL. Nothing is written as NULL, and a NULL
    ''' that is read back becomes Nothing.
    ''' </summary>
    Private _勞保退保日期 As System.Nullable(Of Date)

    Private _勞保投保金額 As Integer

    ''' <summary>
    ''' SmallMoney holds four decimal places and a range of about ±214,748. A value such as 0.00123
    ''' is stored as 0.0012. A value outside the range is refused by the server when changes are
    ''' submitted, not by this class.
    ''' </summary>
    Private _職災保險費率 As Decimal

    Private _健保投保日期 As System.Nullable(Of Date)

    Private _健保退保日期 As System.Nullable(Of Date)

    Private _健保投保金額 As Integer

    Private _健保眷口數 As Integer

    ''' <summary>
    ''' This field and the next two are nullable strings limited to 50 characters by their
    ''' NVarChar(50) columns. The setter does not check length, so a longer value fails only when
    ''' changes are submitted.
    ''' </summary>
    Private _銀行名稱 As String

    Private _銀行帳號 As String

    Private _部門別 As String

    ''' <summary>
    ''' Byte matches TinyInt, so only 0 to 255 can reach this field.
    ''' </summary>
    Private _計薪別 As Byte

    ''' <summary>
    ''' This field and the other Integer amounts map to Int NOT NULL columns. They cannot hold
    ''' Nothing, and on a new object they start at 0 until set.
    ''' </summary>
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

    ''' <summary>
    ''' Nullable string capped at 200 characters by its column; the length is not checked here.
    ''' </summary>
    Private _備註 As String

    Private _勞保自提退休金 As Integer

    Private _已退休 As Boolean

    Private _加時費 As Integer

    ''' <summary>
    ''' Decimal stored in a Money NOT NULL column, which keeps four decimal places like SmallMoney
    ''' but has a far wider range.
    ''' </summary>
    Private _扣薪每日 As Decimal

    ''' <summary>
    ''' This field and the seven string fields after it map to NOT NULL columns with CanBeNull set
    ''' to False, yet a new object starts with them at Nothing. Each needs a value, even an empty
    ''' string, at most 10 characters long, before the row is inserted.
    ''' </summary>
    Private _津貼5C As String

    Private _津貼6C As String

    Private _津貼7C As String

    Private _津貼8C As String

    Private _扣繳5C As String

    Private _扣繳6C As String

    Private _扣繳7C As String

    Private _扣繳8C As String

    Private _年資算法 As Integer

    ''' <summary>
    ''' Raised before a field changes. Its compiler-made backing field PropertyChangingEvent is what
    ''' SendPropertyChanging tests for subscribers.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a field changes, carrying the property name; its backing field is
    ''' PropertyChangedEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging call,
    ''' so no object is allocated per change. Listeners therefore cannot tell from this event which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Storage points LINQ to SQL at the private field, so rows read from the database fill fields
    ''' without calling this setter and raise no events. Only assignments made through the property
    ''' are seen as edits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property X01序號() As Integer
        Get
            Return _X01序號
        End Get
        Set(ByVal value As Integer)
            ' (a = b) = False is a plain not-equal test. Assigning the value already held returns
            ' without events, so the object is not reported as changed.
            If ((_X01序號 = value) _
                        = False) Then
                ' PropertyChanging is raised while the field still holds the old value, so a
                ' listener can keep the original before it is overwritten. Moving this call after
                ' the assignment would hand the listener the new value instead.
                Me.SendPropertyChanging()
                _X01序號 = value
                ' The string must match the property name exactly, because listeners use it to
                ' find the changed property. Renaming the property without editing this string
                ' breaks that link.
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_雇主", DbType:="Bit NOT NULL")> _
    Public Property 雇主() As Boolean
        Get
            Return _雇主
        End Get
        Set(ByVal value As Boolean)
            If ((_雇主 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _雇主 = value
                Me.SendPropertyChanged("雇主")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_勞保投保日期", DbType:="Date NOT NULL")> _
    Public Property 勞保投保日期() As Date
        Get
            Return _勞保投保日期
        End Get
        Set(ByVal value As Date)
            ' Date equality compares full ticks, so a value at midnight and the same day at noon
            ' count as different. That raises change events even though the Date column keeps only
            ' the day.
            If ((_勞保投保日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _勞保投保日期 = value
                Me.SendPropertyChanged("勞保投保日期")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_勞保退保日期", DbType:="Date")> _
    Public Property 勞保退保日期() As System.Nullable(Of Date)
        Get
            Return _勞保退保日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Equals is used instead of = because in VB, comparing a Nullable that is Nothing with
            ' = yields Nothing, which If treats as False. That would skip real changes such as
            ' Nothing to a date. With Equals, two Nothings are equal, while Nothing and a date are
            ' not.
            If (_勞保退保日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _勞保退保日期 = value
                Me.SendPropertyChanged("勞保退保日期")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_勞保投保金額", DbType:="Int NOT NULL")> _
    Public Property 勞保投保金額() As Integer
        Get
            Return _勞保投保金額
        End Get
        Set(ByVal value As Integer)
            If ((_勞保投保金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _勞保投保金額 = value
                Me.SendPropertyChanged("勞保投保金額")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_職災保險費率", DbType:="SmallMoney NOT NULL")> _
    Public Property 職災保險費率() As Decimal
        Get
            Return _職災保險費率
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores trailing zeros, so changing 1.0 to 1.00 counts as no change
            ' and raises nothing.
            If ((_職災保險費率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _職災保險費率 = value
                Me.SendPropertyChanged("職災保險費率")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_健保投保日期", DbType:="Date")> _
    Public Property 健保投保日期() As System.Nullable(Of Date)
        Get
            Return _健保投保日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Same Nullable.Equals rule as above: going from a date back to Nothing is detected
            ' and raises both events.
            If (_健保投保日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _健保投保日期 = value
                Me.SendPropertyChanged("健保投保日期")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_健保退保日期", DbType:="Date")> _
    Public Property 健保退保日期() As System.Nullable(Of Date)
        Get
            Return _健保退保日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (_健保退保日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _健保退保日期 = value
                Me.SendPropertyChanged("健保退保日期")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_健保投保金額", DbType:="Int NOT NULL")> _
    Public Property 健保投保金額() As Integer
        Get
            Return _健保投保金額
        End Get
        Set(ByVal value As Integer)
            If ((_健保投保金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _健保投保金額 = value
                Me.SendPropertyChanged("健保投保金額")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_健保眷口數", DbType:="Int NOT NULL")> _
    Public Property 健保眷口數() As Integer
        Get
            Return _健保眷口數
        End Get
        Set(ByVal value As Integer)
            If ((_健保眷口數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _健保眷口數 = value
                Me.SendPropertyChanged("健保眷口數")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_銀行名稱", DbType:="NVarChar(50)")> _
    Public Property 銀行名稱() As String
        Get
            Return _銀行名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' "abc" and "ABC" differ. Unlike VB's =, it also treats Nothing and "" as different,
            ' so replacing Nothing with "" raises change events.
            If (String.Equals(_銀行名稱, value) = False) Then
                Me.SendPropertyChanging()
                _銀行名稱 = value
                Me.SendPropertyChanged("銀行名稱")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_銀行帳號", DbType:="NVarChar(50)")> _
    Public Property 銀行帳號() As String
        Get
            Return _銀行帳號
        End Get
        Set(ByVal value As String)
            If (String.Equals(_銀行帳號, value) = False) Then
                Me.SendPropertyChanging()
                _銀行帳號 = value
                Me.SendPropertyChanged("銀行帳號")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_部門別", DbType:="NVarChar(50)")> _
    Public Property 部門別() As String
        Get
            Return _部門別
        End Get
        Set(ByVal value As String)
            If (String.Equals(_部門別, value) = False) Then
                Me.SendPropertyChanging()
                _部門別 = value
                Me.SendPropertyChanged("部門別")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_計薪別", DbType:="TinyInt NOT NULL")> _
    Public Property 計薪別() As Byte
        Get
            Return _計薪別
        End Get
        Set(ByVal value As Byte)
            ' Byte comparison. Setting the same number again raises nothing.
            If ((_計薪別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _計薪別 = value
                Me.SendPropertyChanged("計薪別")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_薪資金", DbType:="Int NOT NULL")> _
    Public Property 薪資金() As Integer
        Get
            Return _薪資金
        End Get
        Set(ByVal value As Integer)
            If ((_薪資金 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _薪資金 = value
                Me.SendPropertyChanged("薪資金")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼1", DbType:="Int NOT NULL")> _
    Public Property 津貼1() As Integer
        Get
            Return _津貼1
        End Get
        Set(ByVal value As Integer)
            If ((_津貼1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼1 = value
                Me.SendPropertyChanged("津貼1")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼2", DbType:="Int NOT NULL")> _
    Public Property 津貼2() As Integer
        Get
            Return _津貼2
        End Get
        Set(ByVal value As Integer)
            If ((_津貼2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼2 = value
                Me.SendPropertyChanged("津貼2")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼3", DbType:="Int NOT NULL")> _
    Public Property 津貼3() As Integer
        Get
            Return _津貼3
        End Get
        Set(ByVal value As Integer)
            If ((_津貼3 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼3 = value
                Me.SendPropertyChanged("津貼3")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼4", DbType:="Int NOT NULL")> _
    Public Property 津貼4() As Integer
        Get
            Return _津貼4
        End Get
        Set(ByVal value As Integer)
            If ((_津貼4 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼4 = value
                Me.SendPropertyChanged("津貼4")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼5", DbType:="Int NOT NULL")> _
    Public Property 津貼5() As Integer
        Get
            Return _津貼5
        End Get
        Set(ByVal value As Integer)
            If ((_津貼5 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼5 = value
                Me.SendPropertyChanged("津貼5")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼6", DbType:="Int NOT NULL")> _
    Public Property 津貼6() As Integer
        Get
            Return _津貼6
        End Get
        Set(ByVal value As Integer)
            If ((_津貼6 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼6 = value
                Me.SendPropertyChanged("津貼6")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼7", DbType:="Int NOT NULL")> _
    Public Property 津貼7() As Integer
        Get
            Return _津貼7
        End Get
        Set(ByVal value As Integer)
            If ((_津貼7 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼7 = value
                Me.SendPropertyChanged("津貼7")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼8", DbType:="Int NOT NULL")> _
    Public Property 津貼8() As Integer
        Get
            Return _津貼8
        End Get
        Set(ByVal value As Integer)
            If ((_津貼8 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _津貼8 = value
                Me.SendPropertyChanged("津貼8")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣所得稅", DbType:="Int NOT NULL")> _
    Public Property 扣所得稅() As Integer
        Get
            Return _扣所得稅
        End Get
        Set(ByVal value As Integer)
            If ((_扣所得稅 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣所得稅 = value
                Me.SendPropertyChanged("扣所得稅")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣借支", DbType:="Int NOT NULL")> _
    Public Property 扣借支() As Integer
        Get
            Return _扣借支
        End Get
        Set(ByVal value As Integer)
            If ((_扣借支 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣借支 = value
                Me.SendPropertyChanged("扣借支")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣勞保費", DbType:="Int NOT NULL")> _
    Public Property 扣勞保費() As Integer
        Get
            Return _扣勞保費
        End Get
        Set(ByVal value As Integer)
            If ((_扣勞保費 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣勞保費 = value
                Me.SendPropertyChanged("扣勞保費")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣健保費", DbType:="Int NOT NULL")> _
    Public Property 扣健保費() As Integer
        Get
            Return _扣健保費
        End Get
        Set(ByVal value As Integer)
            If ((_扣健保費 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣健保費 = value
                Me.SendPropertyChanged("扣健保費")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳5", DbType:="Int NOT NULL")> _
    Public Property 扣繳5() As Integer
        Get
            Return _扣繳5
        End Get
        Set(ByVal value As Integer)
            If ((_扣繳5 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣繳5 = value
                Me.SendPropertyChanged("扣繳5")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳6", DbType:="Int NOT NULL")> _
    Public Property 扣繳6() As Integer
        Get
            Return _扣繳6
        End Get
        Set(ByVal value As Integer)
            If ((_扣繳6 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣繳6 = value
                Me.SendPropertyChanged("扣繳6")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳7", DbType:="Int NOT NULL")> _
    Public Property 扣繳7() As Integer
        Get
            Return _扣繳7
        End Get
        Set(ByVal value As Integer)
            If ((_扣繳7 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣繳7 = value
                Me.SendPropertyChanged("扣繳7")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳8", DbType:="Int NOT NULL")> _
    Public Property 扣繳8() As Integer
        Get
            Return _扣繳8
        End Get
        Set(ByVal value As Integer)
            If ((_扣繳8 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣繳8 = value
                Me.SendPropertyChanged("扣繳8")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
        Get
            Return _備註
        End Get
        Set(ByVal value As String)
            ' Same String.Equals rule, so a case-only edit to this text is still reported as a
            ' change.
            If (String.Equals(_備註, value) = False) Then
                Me.SendPropertyChanging()
                _備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_勞保自提退休金", DbType:="Int NOT NULL")> _
    Public Property 勞保自提退休金() As Integer
        Get
            Return _勞保自提退休金
        End Get
        Set(ByVal value As Integer)
            If ((_勞保自提退休金 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _勞保自提退休金 = value
                Me.SendPropertyChanged("勞保自提退休金")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_已退休", DbType:="Bit NOT NULL")> _
    Public Property 已退休() As Boolean
        Get
            Return _已退休
        End Get
        Set(ByVal value As Boolean)
            If ((_已退休 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _已退休 = value
                Me.SendPropertyChanged("已退休")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_加時費", DbType:="Int NOT NULL")> _
    Public Property 加時費() As Integer
        Get
            Return _加時費
        End Get
        Set(ByVal value As Integer)
            If ((_加時費 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _加時費 = value
                Me.SendPropertyChanged("加時費")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣薪每日", DbType:="Money NOT NULL")> _
    Public Property 扣薪每日() As Decimal
        Get
            Return _扣薪每日
        End Get
        Set(ByVal value As Decimal)
            ' Decimal comparison as for 職災保險費率: values equal apart from trailing zeros do not
            ' count as a change.
            If ((_扣薪每日 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _扣薪每日 = value
                Me.SendPropertyChanged("扣薪每日")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼5C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 津貼5C() As String
        Get
            Return _津貼5C
        End Get
        Set(ByVal value As String)
            ' Because String.Equals separates Nothing from "", giving this NOT NULL column its
            ' first empty string on an existing object still raises both events.
            If (String.Equals(_津貼5C, value) = False) Then
                Me.SendPropertyChanging()
                _津貼5C = value
                Me.SendPropertyChanged("津貼5C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼6C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 津貼6C() As String
        Get
            Return _津貼6C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_津貼6C, value) = False) Then
                Me.SendPropertyChanging()
                _津貼6C = value
                Me.SendPropertyChanged("津貼6C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼7C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 津貼7C() As String
        Get
            Return _津貼7C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_津貼7C, value) = False) Then
                Me.SendPropertyChanging()
                _津貼7C = value
                Me.SendPropertyChanged("津貼7C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_津貼8C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 津貼8C() As String
        Get
            Return _津貼8C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_津貼8C, value) = False) Then
                Me.SendPropertyChanging()
                _津貼8C = value
                Me.SendPropertyChanged("津貼8C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳5C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 扣繳5C() As String
        Get
            Return _扣繳5C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_扣繳5C, value) = False) Then
                Me.SendPropertyChanging()
                _扣繳5C = value
                Me.SendPropertyChanged("扣繳5C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳6C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 扣繳6C() As String
        Get
            Return _扣繳6C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_扣繳6C, value) = False) Then
                Me.SendPropertyChanging()
                _扣繳6C = value
                Me.SendPropertyChanged("扣繳6C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳7C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 扣繳7C() As String
        Get
            Return _扣繳7C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_扣繳7C, value) = False) Then
                Me.SendPropertyChanging()
                _扣繳7C = value
                Me.SendPropertyChanged("扣繳7C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_扣繳8C", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
    Public Property 扣繳8C() As String
        Get
            Return _扣繳8C
        End Get
        Set(ByVal value As String)
            If (String.Equals(_扣繳8C, value) = False) Then
                Me.SendPropertyChanging()
                _扣繳8C = value
                Me.SendPropertyChanged("扣繳8C")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_年資算法", DbType:="Int NOT NULL")> _
    Public Property 年資算法() As Integer
        Get
            Return _年資算法
        End Get
        Set(ByVal value As Integer)
            ' Integer comparison like the other Int NOT NULL properties. Reassigning the same
            ' value does nothing.
            If ((_年資算法 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                _年資算法 = value
                Me.SendPropertyChanged("年資算法")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raises PropertyChanging only when something has subscribed. It is Overridable so a derived
    ''' class can act before every field change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Always sends the shared empty-name arguments, whichever property is changing.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raises PropertyChanged with the given name only when a subscriber exists. A derived class
    ''' may override it to react after each change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call because the name differs per
            ' property, unlike the shared changing arguments.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
End Namespace
