' Maps five SQL Server objects in the Wag schema to LINQ to SQL entity classes: W12請假明細, W03請假別,
' W06特休年度, W12請假明細V and Tot薪資_月結部門. Each ColumnAttribute binds a property to a column and names
' the private field that LINQ to SQL reads and writes directly, so rows loaded by a query fill the
' fields without running the setters. The first four classes implement INotifyPropertyChanging and
' INotifyPropertyChanged. In those four, every setter that really changes a value raises
' PropertyChanging before the field is written and PropertyChanged after it, which is how a
' DataContext learns which objects to update. Tot薪資_月結部門 has no notifications and no primary key
' column, so a DataContext can only read its rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Namespace DC36
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W12請假明細")>  _
Partial Public Class W12請假明細
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise of every W12請假明細 object, so no new
    ''' object is made per set. Its property name is empty, so a handler can tell that the object is
    ''' about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _X01序號 As Integer
    
    Private _請假別 As String
    
    ''' <summary>
    ''' A new instance starts at Date.MinValue (year 1). That is outside the SmallDateTime range of
    ''' 1900-01-01 to 2079-06-06, so this field and _終止日期時間 must be set before the row is inserted.
    ''' </summary>
    Private _起始日期時間 As Date
    
    Private _終止日期時間 As Date
    
    Private _分鐘數 As Integer
    
    Private _事由 As String
    
    Private _簽核人員 As Integer
    
    ''' <summary>
    ''' Nothing here stands for SQL NULL in the nullable 簽核時間 column; it is the only nullable date
    ''' in this class.
    ''' </summary>
    Private _簽核時間 As System.Nullable(Of Date)
    
    Private _天數 As Integer
    
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create an object for each row that a
    ''' query returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IDENTITY with IsDbGenerated means the database assigns the key, and the value set here is
    ''' not sent on insert. AutoSync.OnInsert copies the new key back into _序 after SubmitChanges,
    ''' so a new object reads 0 until then and holds the real key afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' The guard skips both events when the value is unchanged. Setting 480 over 480 raises
            ' nothing and leaves the object unmodified; setting 240 over 480 raises
            ' PropertyChanging, stores 240, then raises PropertyChanged("序").
            If ((Me._序 = value)  _
                        = false) Then
                ' PropertyChanging has to fire while the old value is still in the field, because
                ' a change tracker keeps the original values at that point. Raising it after the
                ' assignment would lose the value being replaced.
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>  _
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set
            If ((Me._X01序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL, so a row whose 請假別 is still Nothing, the default for a new object,
    ''' is refused by the database on insert. Text longer than 10 characters does not fit the
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 請假別() As String
        Get
            Return Me._請假別
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively. Nothing to Nothing counts as equal, while "a" to "A" counts as a
            ' change and raises both events.
            If (String.Equals(Me._請假別, value) = false) Then
                Me.SendPropertyChanging
                Me._請假別 = value
                Me.SendPropertyChanged("請假別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime stores whole minutes and rounds the seconds. 08:30:29 is saved as 08:30 and
    ''' 08:30:30 as 08:31, so a value read back can differ from the value that was set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 起始日期時間() As Date
        Get
            Return Me._起始日期時間
        End Get
        Set
            ' Date equality compares ticks, so two times in the same minute that differ by seconds
            ' still count as a change and raise events, even if the database stores the same
            ' minute for both.
            If ((Me._起始日期時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始日期時間 = value
                Me.SendPropertyChanged("起始日期時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_終止日期時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 終止日期時間() As Date
        Get
            Return Me._終止日期時間
        End Get
        Set
            If ((Me._終止日期時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._終止日期時間 = value
                Me.SendPropertyChanged("終止日期時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 分鐘數() As Integer
        Get
            Return Me._分鐘數
        End Get
        Set
            If ((Me._分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._分鐘數 = value
                Me.SendPropertyChanged("分鐘數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike 請假別, this column accepts NULL, so Nothing is a valid value here and is saved as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_事由", DbType:="NVarChar(50)")>  _
    Public Property 事由() As String
        Get
            Return Me._事由
        End Get
        Set
            If (String.Equals(Me._事由, value) = false) Then
                Me.SendPropertyChanging
                Me._事由 = value
                Me.SendPropertyChanged("事由")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核時間", DbType:="SmallDateTime")>  _
    Public Property 簽核時間() As System.Nullable(Of Date)
        Get
            Return Me._簽核時間
        End Get
        Set
            ' Nullable.Equals is called on a structure, so it works when the field is empty. Empty
            ' compared with Nothing is equal and raises nothing; empty compared with a date, or
            ' the reverse, is a change.
            If (Me._簽核時間.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核時間 = value
                Me.SendPropertyChanged("簽核時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int NOT NULL")>  _
    Public Property 天數() As Integer
        Get
            Return Me._天數
        End Get
        Set
            If ((Me._天數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VB creates a hidden delegate field named PropertyChangingEvent for this event, and
    ''' SendPropertyChanging checks that field.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable, so another part of this partial class or a subclass can replace the
    ''' notification. Every property setter in the class still calls this before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            ' The shared empty args are reused for every property, so the same object goes to
            ' every handler on every raise.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Receives the property name from the setter that calls it. The name is passed as a literal
    ''' string, so renaming a property also means editing that string, or handlers will see the old
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            ' A new PropertyChangedEventArgs is made on each raise because it carries the name of
            ' the property that changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W03請假別")>  _
Partial Public Class W03請假別
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' W03請假別 maps a small table keyed by an IDENTITY column and follows the same pattern of shared
    ''' args, guarded setters and events as W12請假明細.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _請假別 As String
    
    Private _給薪比率 As Integer
    
    ''' <summary>
    ''' Nullable, so a row with no 順序 value loads as Nothing instead of 0, and setting Nothing
    ''' writes NULL.
    ''' </summary>
    Private _順序 As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same identity rule as in W12請假明細: the database assigns the key on insert, and AutoSync
    ''' copies it into _序 afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' W12請假明細 and W12請假明細V hold a column with the same name and type, but no AssociationAttribute
    ''' links these classes, so a query must join them on the 請假別 text itself. Because the
    ''' comparison is ordinal, a change in letter case counts as a different value when set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 請假別() As String
        Get
            Return Me._請假別
        End Get
        Set
            If (String.Equals(Me._請假別, value) = false) Then
                Me.SendPropertyChanging
                Me._請假別 = value
                Me.SendPropertyChanged("請假別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Integer with NOT NULL, so a new object starts at 0 and saves 0 unless it is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給薪比率", DbType:="Int NOT NULL")>  _
    Public Property 給薪比率() As Integer
        Get
            Return Me._給薪比率
        End Get
        Set
            If ((Me._給薪比率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._給薪比率 = value
                Me.SendPropertyChanged("給薪比率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            ' Same Nullable.Equals rule as for 簽核時間: Nothing over Nothing raises no events.
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W06特休年度")>  _
Partial Public Class W06特休年度
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' W06特休年度 maps a table with its own IDENTITY key, an X01序號 value, a nullable date range, a
    ''' minute count and an integer 年度. It has the same notification setup as the classes above.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    ''' <summary>
    ''' A plain integer column with no association attribute, so LINQ to SQL does not load or check
    ''' any related row through it.
    ''' </summary>
    Private _X01序號 As Integer
    
    Private _特休開始 As System.Nullable(Of Date)
    
    Private _特休結束 As System.Nullable(Of Date)
    
    Private _特休分鐘數 As Integer
    
    Private _年度 As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>  _
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set
            If ((Me._X01序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The SQL Date type keeps only the day, so any time part set here is dropped on save. A value
    ''' with 17:45 comes back from the database at midnight of the same day.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特休開始", DbType:="Date")>  _
    Public Property 特休開始() As System.Nullable(Of Date)
        Get
            Return Me._特休開始
        End Get
        Set
            ' Two values on the same day with different times still count as a change here, even
            ' though the database stores the same date for both.
            If (Me._特休開始.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._特休開始 = value
                Me.SendPropertyChanged("特休開始")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特休結束", DbType:="Date")>  _
    Public Property 特休結束() As System.Nullable(Of Date)
        Get
            Return Me._特休結束
        End Get
        Set
            ' 特休結束 follows the same rules as 特休開始: NULL is allowed and the time part is dropped on
            ' save.
            If (Me._特休結束.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._特休結束 = value
                Me.SendPropertyChanged("特休結束")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特休分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 特休分鐘數() As Integer
        Get
            Return Me._特休分鐘數
        End Get
        Set
            If ((Me._特休分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特休分鐘數 = value
                Me.SendPropertyChanged("特休分鐘數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Here 年度 is an Integer, but in W12請假明細V it is a string. Comparing the two relies on a
    ''' conversion, which Option Strict Off lets happen implicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="Int NOT NULL")>  _
    Public Property 年度() As Integer
        Get
            Return Me._年度
        End Get
        Set
            If ((Me._年度 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W12請假明細V")>  _
Partial Public Class W12請假明細V
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' W12請假明細V combines the W12請假明細 columns with employee columns and the 給薪比率 column also found
    ''' in W03請假別. It is keyed on W12序號 instead of an identity.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _W12序號 As Integer
    
    Private _年度 As String
    
    Private _月份 As String
    
    Private _日期 As String
    
    Private _X01序號 As Integer
    
    Private _代號 As String
    
    Private _姓名 As String
    
    Private _部門 As String
    
    Private _到職日期 As Date
    
    Private _請假別 As String
    
    Private _給薪比率 As Integer
    
    Private _起始日期時間 As Date
    
    Private _終止日期時間 As Date
    
    Private _分鐘數 As Integer
    
    Private _事由 As String
    
    Private _簽核人員 As Integer
    
    Private _簽核時間 As System.Nullable(Of Date)
    
    Private _天數 As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey without IsDbGenerated means LINQ to SQL uses W12序號 as the identity of each
    ''' object but never fills it in. The value loaded from the row is the only source of that key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W12序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property W12序號() As Integer
        Get
            Return Me._W12序號
        End Get
        Set
            If ((Me._W12序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._W12序號 = value
                Me.SendPropertyChanged("W12序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 年度 and 月份 here are text columns that accept NULL, so they load as Nothing when the source is
    ''' NULL, not as 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="VarChar(8)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="VarChar(10)")>  _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set
            If (String.Equals(Me._月份, value) = false) Then
                Me.SendPropertyChanging
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(10) is fixed length, so a shorter value is padded with spaces when stored. A value set
    ''' as "abc" comes back as "abc" plus 7 spaces and no longer equals the string that was set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Char(10)")>  _
    Public Property 日期() As String
        Get
            Return Me._日期
        End Get
        Set
            If (String.Equals(Me._日期, value) = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>  _
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set
            If ((Me._X01序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL with CanBeNull false, so a row is expected to always carry a 代號
    ''' string, and Nothing cannot be saved.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set
            If (String.Equals(Me._代號, value) = false) Then
                Me.SendPropertyChanging
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>  _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set
            If (String.Equals(Me._姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(6)")>  _
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set
            If (String.Equals(Me._部門, value) = false) Then
                Me.SendPropertyChanging
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The same SmallDateTime rules apply here: whole minutes only, and a Date.MinValue default is
    ''' out of range on save.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 到職日期() As Date
        Get
            Return Me._到職日期
        End Get
        Set
            If ((Me._到職日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._到職日期 = value
                Me.SendPropertyChanged("到職日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
    Public Property 請假別() As String
        Get
            Return Me._請假別
        End Get
        Set
            If (String.Equals(Me._請假別, value) = false) Then
                Me.SendPropertyChanging
                Me._請假別 = value
                Me.SendPropertyChanged("請假別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給薪比率", DbType:="Int NOT NULL")>  _
    Public Property 給薪比率() As Integer
        Get
            Return Me._給薪比率
        End Get
        Set
            If ((Me._給薪比率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._給薪比率 = value
                Me.SendPropertyChanged("給薪比率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 起始日期時間() As Date
        Get
            Return Me._起始日期時間
        End Get
        Set
            If ((Me._起始日期時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始日期時間 = value
                Me.SendPropertyChanged("起始日期時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_終止日期時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 終止日期時間() As Date
        Get
            Return Me._終止日期時間
        End Get
        Set
            If ((Me._終止日期時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._終止日期時間 = value
                Me.SendPropertyChanged("終止日期時間")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 分鐘數 and 天數 are separate stored columns, and setting one does not update the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 分鐘數() As Integer
        Get
            Return Me._分鐘數
        End Get
        Set
            If ((Me._分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._分鐘數 = value
                Me.SendPropertyChanged("分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_事由", DbType:="NVarChar(50)")>  _
    Public Property 事由() As String
        Get
            Return Me._事由
        End Get
        Set
            If (String.Equals(Me._事由, value) = false) Then
                Me.SendPropertyChanging
                Me._事由 = value
                Me.SendPropertyChanged("事由")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核時間", DbType:="SmallDateTime")>  _
    Public Property 簽核時間() As System.Nullable(Of Date)
        Get
            Return Me._簽核時間
        End Get
        Set
            ' Same Nullable.Equals guard as in W12請假明細.
            If (Me._簽核時間.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核時間 = value
                Me.SendPropertyChanged("簽核時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int NOT NULL")>  _
    Public Property 天數() As Integer
        Get
            Return Me._天數
        End Get
        Set
            If ((Me._天數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helpers as in the other classes, with the shared empty args used for
    ''' PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.Tot薪資_月結部門")>  _
Partial Public Class Tot薪資_月結部門
    
    ''' <summary>
    ''' Tot薪資_月結部門 does not implement the notification interfaces and has no IsPrimaryKey column, so
    ''' its setters only store values. A DataContext can read these rows but refuses to insert,
    ''' update or delete them.
    ''' </summary>
    Private _月份 As String
    
    Private _部門別 As String
    
    Private _基本薪資 As System.Nullable(Of Integer)
    
    Private _全勤獎金 As System.Nullable(Of Integer)
    
    Private _總津貼 As System.Nullable(Of Integer)
    
    Private _總加班費 As System.Nullable(Of Integer)
    
    Private _應領金額 As System.Nullable(Of Integer)
    
    Private _應扣金額 As System.Nullable(Of Integer)
    
    Private _實領金額 As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' NChar(7) is fixed length, so a shorter 月份 is stored padded with spaces to 7 characters, and
    ''' reads return the padded string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="NChar(7) NOT NULL", CanBeNull:=false)>  _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set
            ' Without notification events, this guard only avoids writing an equal value, and it
            ' has no other effect.
            If (String.Equals(Me._月份, value) = false) Then
                Me._月份 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門別", DbType:="NVarChar(50)")>  _
    Public Property 部門別() As String
        Get
            Return Me._部門別
        End Get
        Set
            If (String.Equals(Me._部門別, value) = false) Then
                Me._部門別 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Every amount column is nullable, so a month and 部門別 pair with no value loads Nothing, not 0.
    ''' Code that adds these amounts must treat Nothing separately; in VB, adding Nothing to a
    ''' Nullable(Of Integer) gives Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本薪資", DbType:="Int")>  _
    Public Property 基本薪資() As System.Nullable(Of Integer)
        Get
            Return Me._基本薪資
        End Get
        Set
            If (Me._基本薪資.Equals(value) = false) Then
                Me._基本薪資 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全勤獎金", DbType:="Int")>  _
    Public Property 全勤獎金() As System.Nullable(Of Integer)
        Get
            Return Me._全勤獎金
        End Get
        Set
            If (Me._全勤獎金.Equals(value) = false) Then
                Me._全勤獎金 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總津貼", DbType:="Int")>  _
    Public Property 總津貼() As System.Nullable(Of Integer)
        Get
            Return Me._總津貼
        End Get
        Set
            If (Me._總津貼.Equals(value) = false) Then
                Me._總津貼 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總加班費", DbType:="Int")>  _
    Public Property 總加班費() As System.Nullable(Of Integer)
        Get
            Return Me._總加班費
        End Get
        Set
            If (Me._總加班費.Equals(value) = false) Then
                Me._總加班費 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應領金額", DbType:="Int")>  _
    Public Property 應領金額() As System.Nullable(Of Integer)
        Get
            Return Me._應領金額
        End Get
        Set
            If (Me._應領金額.Equals(value) = false) Then
                Me._應領金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應扣金額", DbType:="Int")>  _
    Public Property 應扣金額() As System.Nullable(Of Integer)
        Get
            Return Me._應扣金額
        End Get
        Set
            If (Me._應扣金額.Equals(value) = false) Then
                Me._應扣金額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實領金額", DbType:="Int")>  _
    Public Property 實領金額() As System.Nullable(Of Integer)
        Get
            Return Me._實領金額
        End Get
        Set
            If (Me._實領金額.Equals(value) = false) Then
                ' Equal values, including Nothing over Nothing, leave the field as it is.
                Me._實領金額 = value
            End If
        End Set
    End Property
End Class
End Namespace
