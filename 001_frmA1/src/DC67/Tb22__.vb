' Holds one row of the East.Tb22已排 table as a LINQ to SQL entity. Each mapped column has a private
' backing field and a public property whose ColumnAttribute names that field as Storage, so the
' DataContext reads and writes the fields directly while user code goes through the setters. Every
' setter follows one pattern: compare the new value with the stored one, and only when they differ
' call SendPropertyChanging, store the value, then call SendPropertyChanged with the property's
' name. Those two events are what a DataContext change tracker and data-bound controls use to
' notice edits. The read-only properties at the end have no ColumnAttribute and are rebuilt from
' the stored fields through helper modules on every read.
Imports System.ComponentModel

Namespace DC67

''' <summary>
''' The table name carries the East schema, and the DataContext builds its SQL against this exact
''' name, so a renamed or moved table must be changed here. D47序號 is the only member marked
''' IsPrimaryKey, so it alone identifies the row for updates and deletes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.Tb22已排")> _
Public Class Tb22已排
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by every entity and every property and is passed on each
    ''' PropertyChanging, so raising that event allocates nothing, and nothing in the args varies
    ''' with the property being changed.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The DataContext writes this field directly through Storage when it builds entities from
    ''' query results, so loading a row raises no events, unlike assigning through the D47序號 setter.
    ''' </summary>
    Private _D47序號 As Integer

    Private _D39序號 As Integer

    Private _D13序號 As Integer

    Private _班別 As String

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    ''' <summary>
    ''' Non-nullable Date backing a Date NOT NULL column, so a new instance holds DateTime.MinValue
    ''' here until a value is assigned.
    ''' </summary>
    Private _日期 As Date

    Private _順序 As Integer

    ''' <summary>
    ''' Backs a TinyInt column, and the Byte type already limits it to 0 through 255; converting an
    ''' Integer such as 256 to Byte fails with an overflow at the call site before the setter runs.
    ''' </summary>
    Private _目前 As Byte

    ''' <summary>
    ''' An NVarChar(1) column held as Nullable(Of Char): Nothing maps to NULL, and any other value
    ''' is exactly one character. Every field below whose name ends in S uses the same mapping.
    ''' </summary>
    Private _目前S As System.Nullable(Of Char)

    Private _工單編號 As String

    Private _工單組別 As Integer

    Private _進度 As Byte

    Private _旗標排程 As Boolean

    ''' <summary>
    ''' SmallDateTime column: SQL Server stores it to the minute and only within 1900 to 2079, so a
    ''' Date that carries seconds comes back rounded after a save and reload.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of Date)

    Private _客戶代號 As String

    Private _特徵重做 As Boolean

    Private _特徵打樣 As Boolean

    Private _特徵急件 As Boolean

    Private _特徵特采 As Boolean

    Private _特徵代工 As Boolean

    Private _業務 As Integer

    Private _製程名稱 As String

    Private _項目 As String

    Private _預交日期 As Date

    Private _進度印刷用紙S As System.Nullable(Of Char)

    Private _進度印刷用版S As System.Nullable(Of Char)

    Private _進度上光菲林S As System.Nullable(Of Char)

    Private _進度上光用版S As System.Nullable(Of Char)

    Private _進度軋盒刀模S As System.Nullable(Of Char)

    Private _進度燙金菲林S As System.Nullable(Of Char)

    Private _進度燙金用版S As System.Nullable(Of Char)

    Private _進度擊凸菲林S As System.Nullable(Of Char)

    Private _進度擊凸用版S As System.Nullable(Of Char)

    Private _進度裱紙坑紙S As System.Nullable(Of Char)

    Private _刀模號 As String

    ''' <summary>
    ''' SmallMoney column held as Decimal. The column keeps four decimal places and about plus or
    ''' minus 214,748, while the Decimal field has no such bound, and the setter does not check it.
    ''' </summary>
    Private _付印模數 As Decimal

    Private _印刷版號 As String

    Private _凸版號 As String

    Private _燙版號 As String

    Private _裁紙來料S As System.Nullable(Of Char)

    Private _磅數 As String

    Private _紙別名稱 As String

    Private _規格 As String

    Private _數量放損 As String

    Private _類別 As String

    ''' <summary>
    ''' The only nullable Boolean in the class. The Bit column allows NULL, so this field has three
    ''' states, Nothing, True and False, unlike the NOT NULL Bit flags such as 暫停.
    ''' </summary>
    Private _UV As System.Nullable(Of Boolean)

    Private _版數 As Integer

    Private _暫停 As Boolean

    Private _摘要 As String

    ''' <summary>
    ''' Stored as NVarChar(20) text rather than a number, while 完成數量 and 前關數量 are Int columns, so
    ''' any arithmetic between them needs a parse at the call site.
    ''' </summary>
    Private _數量 As String

    Private _完成數量 As Integer

    Private _顏色 As String

    Private _现场注意 As String

    Private _訂單號碼 As String

    Private _ID訂單量 As Integer

    Private _訂單ID As Integer

    Private _統計ID As Integer

    Private _ID模數 As Decimal

    ''' <summary>
    ''' 高图D39, 高图A and 高图B are NVarChar(2) columns. The database keeps at most two characters for
    ''' each, but their setters accept a string of any length.
    ''' </summary>
    Private _高图D39 As String

    Private _高图A As String

    Private _高图B As String

    Private _串接製程 As String

    Private _X42序號A As Integer

    Private _X42序號B As Integer

    Private _前關數量 As Integer

    ''' <summary>
    ''' Money column held as Decimal; the database keeps four decimal places for it.
    ''' </summary>
    Private _成本金額 As Decimal

    Private _最少量 As Integer

    Private _最多量 As Integer

    ''' <summary>
    ''' Calls only the base constructor, so every field starts at its type default: 0 for numbers,
    ''' False for flags, DateTime.MinValue for the two non-nullable dates, and Nothing for strings
    ''' and nullables, even where the column is NOT NULL.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Once the entity is attached to a DataContext, this key is how the generated UPDATE and
    ''' DELETE statements find the row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D47序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property D47序號() As Integer
        Get
            Return Me._D47序號
        End Get
        Set(ByVal value As Integer)
            ' Compares with = and tests the result against false. Setting 5 over a stored 5 fires
            ' no event, and the DataContext sees no change for this column.
            If ((Me._D47序號 = value)  _
                        = false) Then
                ' PropertyChanging must be raised before the assignment, because that is when a
                ' DataContext change tracker copies the entity's original values. Assigning first
                ' would make the tracker record the new value as the original, and the edit would
                ' not be saved.
                Me.SendPropertyChanging
                Me._D47序號 = value
                ' The string must match the property name exactly, because bound controls find the
                ' property by this name. A misspelled name would still update the field but would
                ' leave the bindings showing the old value.
                Me.SendPropertyChanged("D47序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>  _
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
    ''' CanBeNull false mirrors the NOT NULL column, but the setter still accepts Nothing. The
    ''' length limit of 8 is likewise not checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals overload is ordinal and case-sensitive and accepts Nothing
            ' on either side. Nothing against Nothing counts as equal, while "abc" against "ABC"
            ' counts as a change and raises both events.
            If (String.Equals(Me._班別, value) = false) Then
                Me.SendPropertyChanging
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar rather than NVarChar makes this column non-Unicode, so characters outside the
    ''' database code page may not survive a save and reload.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
    ''' A SQL Date column keeps only the calendar day. Any time part assigned here is dropped on
    ''' save, so a reloaded row can differ from the in-memory value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            ' Visual Basic Date = compares tick counts and ignores Kind, so a value at the same
            ' instant with a different Kind is treated as unchanged and raises nothing.
            If ((Me._日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目前", DbType:="TinyInt NOT NULL")>  _
    Public Property 目前() As Byte
        Get
            Return Me._目前
        End Get
        Set(ByVal value As Byte)
            If ((Me._目前 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._目前 = value
                Me.SendPropertyChanged("目前")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目前S", DbType:="NVarChar(1)")>  _
    Public Property 目前S() As System.Nullable(Of Char)
        Get
            Return Me._目前S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            ' Nullable Equals treats two Nothing values as equal and Nothing against any character
            ' as different. Clearing a set value to Nothing raises both events once; clearing it
            ' again raises none.
            If (Me._目前S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._目前S = value
                Me.SendPropertyChanged("目前S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_旗標排程", DbType:="Bit NOT NULL")>  _
    Public Property 旗標排程() As Boolean
        Get
            Return Me._旗標排程
        End Get
        Set(ByVal value As Boolean)
            ' Boolean = compares the flags directly. Toggling a flag True and then back raises two
            ' pairs of events, even though the final value equals the loaded one.
            If ((Me._旗標排程 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._旗標排程 = value
                Me.SendPropertyChanged("旗標排程")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The comparison uses the in-memory value at full precision. A new value that differs
            ' only in seconds counts as a change here, even though the SmallDateTime column would
            ' store the same minute.
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 特徵S reads the five 特徵 flags together in this order. Adding a flag or changing the order
    ''' means changing that call too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")>  _
    Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵打樣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵急件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")>  _
    Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵特采 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")>  _
    Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵代工 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 業務S passes this Integer to TOP_DC常駐.Take_員工_姓名. The setter raises a change only under the
    ''' name 業務, never under 業務S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._業務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the NOT NULL strings above, this NVarChar(10) column allows NULL, so assigning
    ''' Nothing stores NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")>  _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If ((Me._預交日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")>  _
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

    ''' <summary>
    ''' 版數版S also reads this character and joins it with 版數. Changing it raises only 進度印刷用版S, so the
    ''' combined text is refreshed only when a control reads it again.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")>  _
    Public Property 進度印刷用版S() As System.Nullable(Of Char)
        Get
            Return Me._進度印刷用版S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度印刷用版S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度印刷用版S = value
                Me.SendPropertyChanged("進度印刷用版S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")>  _
    Public Property 進度上光菲林S() As System.Nullable(Of Char)
        Get
            Return Me._進度上光菲林S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度上光菲林S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度上光菲林S = value
                Me.SendPropertyChanged("進度上光菲林S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光用版S", DbType:="NVarChar(1)")>  _
    Public Property 進度上光用版S() As System.Nullable(Of Char)
        Get
            Return Me._進度上光用版S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度上光用版S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度上光用版S = value
                Me.SendPropertyChanged("進度上光用版S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度軋盒刀模S", DbType:="NVarChar(1)")>  _
    Public Property 進度軋盒刀模S() As System.Nullable(Of Char)
        Get
            Return Me._進度軋盒刀模S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度軋盒刀模S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度軋盒刀模S = value
                Me.SendPropertyChanged("進度軋盒刀模S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")>  _
    Public Property 進度燙金菲林S() As System.Nullable(Of Char)
        Get
            Return Me._進度燙金菲林S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度燙金菲林S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度燙金菲林S = value
                Me.SendPropertyChanged("進度燙金菲林S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金用版S", DbType:="NVarChar(1)")>  _
    Public Property 進度燙金用版S() As System.Nullable(Of Char)
        Get
            Return Me._進度燙金用版S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度燙金用版S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度燙金用版S = value
                Me.SendPropertyChanged("進度燙金用版S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")>  _
    Public Property 進度擊凸菲林S() As System.Nullable(Of Char)
        Get
            Return Me._進度擊凸菲林S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度擊凸菲林S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度擊凸菲林S = value
                Me.SendPropertyChanged("進度擊凸菲林S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸用版S", DbType:="NVarChar(1)")>  _
    Public Property 進度擊凸用版S() As System.Nullable(Of Char)
        Get
            Return Me._進度擊凸用版S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度擊凸用版S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度擊凸用版S = value
                Me.SendPropertyChanged("進度擊凸用版S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度裱紙坑紙S", DbType:="NVarChar(1)")>  _
    Public Property 進度裱紙坑紙S() As System.Nullable(Of Char)
        Get
            Return Me._進度裱紙坑紙S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._進度裱紙坑紙S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度裱紙坑紙S = value
                Me.SendPropertyChanged("進度裱紙坑紙S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模號", DbType:="NVarChar(30)")>  _
    Public Property 刀模號() As String
        Get
            Return Me._刀模號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._刀模號, value) = false) Then
                Me.SendPropertyChanging
                Me._刀模號 = value
                Me.SendPropertyChanged("刀模號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 付印模數() As Decimal
        Get
            Return Me._付印模數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal = compares numeric value and ignores scale. Setting 2.50 over a stored 2.5
            ' raises no events and keeps the old scale in the field.
            If ((Me._付印模數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._付印模數 = value
                Me.SendPropertyChanged("付印模數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版號", DbType:="NVarChar(30)")>  _
    Public Property 印刷版號() As String
        Get
            Return Me._印刷版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷版號, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷版號 = value
                Me.SendPropertyChanged("印刷版號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_凸版號", DbType:="NVarChar(30)")>  _
    Public Property 凸版號() As String
        Get
            Return Me._凸版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._凸版號, value) = false) Then
                Me.SendPropertyChanging
                Me._凸版號 = value
                Me.SendPropertyChanged("凸版號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_燙版號", DbType:="NVarChar(30)")>  _
    Public Property 燙版號() As String
        Get
            Return Me._燙版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._燙版號, value) = false) Then
                Me.SendPropertyChanging
                Me._燙版號 = value
                Me.SendPropertyChanged("燙版號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁紙來料S", DbType:="NVarChar(1)")>  _
    Public Property 裁紙來料S() As System.Nullable(Of Char)
        Get
            Return Me._裁紙來料S
        End Get
        Set(ByVal value As System.Nullable(Of Char))
            If (Me._裁紙來料S.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._裁紙來料S = value
                Me.SendPropertyChanged("裁紙來料S")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(18)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格", DbType:="NVarChar(20)")>  _
    Public Property 規格() As String
        Get
            Return Me._規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._規格, value) = false) Then
                Me.SendPropertyChanging
                Me._規格 = value
                Me.SendPropertyChanged("規格")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量放損", DbType:="NVarChar(20)")>  _
    Public Property 數量放損() As String
        Get
            Return Me._數量放損
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._數量放損, value) = false) Then
                Me.SendPropertyChanging
                Me._數量放損 = value
                Me.SendPropertyChanged("數量放損")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類別", DbType:="NVarChar(18)")>  _
    Public Property 類別() As String
        Get
            Return Me._類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._類別, value) = false) Then
                Me.SendPropertyChanging
                Me._類別 = value
                Me.SendPropertyChanged("類別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UV", DbType:="Bit")>  _
    Public Property UV() As System.Nullable(Of Boolean)
        Get
            Return Me._UV
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable(Of Boolean).Equals tells Nothing apart from False. Setting False over an
            ' unset value counts as a change and is saved as 0 instead of NULL.
            If (Me._UV.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._UV = value
                Me.SendPropertyChanged("UV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Supplies the number half of 版數版S. For example, 'A' stored in 進度印刷用版S and 3 here show as A3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL")>  _
    Public Property 版數() As Integer
        Get
            Return Me._版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._版數 = value
                Me.SendPropertyChanged("版數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停", DbType:="Bit NOT NULL")>  _
    Public Property 暫停() As Boolean
        Get
            Return Me._暫停
        End Get
        Set(ByVal value As Boolean)
            If ((Me._暫停 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._暫停 = value
                Me.SendPropertyChanged("暫停")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = false) Then
                ' Because the comparison is ordinal, a value that differs only by a trailing space
                ' or by letter case still counts as a change, raises both events and is written
                ' back on save.
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL")>  _
    Public Property 完成數量() As Integer
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色", DbType:="NVarChar(200)")>  _
    Public Property 顏色() As String
        Get
            Return Me._顏色
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._顏色, value) = false) Then
                Me.SendPropertyChanging
                Me._顏色 = value
                Me.SendPropertyChanged("顏色")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_现场注意", DbType:="NVarChar(100)")>  _
    Public Property 现场注意() As String
        Get
            Return Me._现场注意
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._现场注意, value) = false) Then
                Me.SendPropertyChanging
                Me._现场注意 = value
                Me.SendPropertyChanged("现场注意")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30)")>  _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID訂單量", DbType:="Int NOT NULL")>  _
    Public Property ID訂單量() As Integer
        Get
            Return Me._ID訂單量
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID訂單量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID訂單量 = value
                Me.SendPropertyChanged("ID訂單量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單ID", DbType:="Int NOT NULL")>  _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統計ID", DbType:="Int NOT NULL")>  _
    Public Property 統計ID() As Integer
        Get
            Return Me._統計ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._統計ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second SmallMoney column, with the same four decimal places and range as 付印模數 and likewise
    ''' unchecked by its setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID模數", DbType:="SmallMoney NOT NULL")>  _
    Public Property ID模數() As Decimal
        Get
            Return Me._ID模數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._ID模數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID模數 = value
                Me.SendPropertyChanged("ID模數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图D39", DbType:="NVarChar(2)")>  _
    Public Property 高图D39() As String
        Get
            Return Me._高图D39
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图D39, value) = false) Then
                Me.SendPropertyChanging
                Me._高图D39 = value
                Me.SendPropertyChanged("高图D39")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图A", DbType:="NVarChar(2)")>  _
    Public Property 高图A() As String
        Get
            Return Me._高图A
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图A, value) = false) Then
                Me.SendPropertyChanging
                Me._高图A = value
                Me.SendPropertyChanged("高图A")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图B", DbType:="NVarChar(2)")>  _
    Public Property 高图B() As String
        Get
            Return Me._高图B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图B, value) = false) Then
                Me.SendPropertyChanging
                Me._高图B = value
                Me.SendPropertyChanged("高图B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(500) text that both 串接製程圖 properties pass unchanged to Gra_東莞.Gra_東莞_串接製程_Bitmap.
    ''' Changing it raises only 串接製程, so the images are rebuilt only when a bound control reads them
    ''' again.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_串接製程", DbType:="NVarChar(500)")>  _
    Public Property 串接製程() As String
        Get
            Return Me._串接製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._串接製程, value) = false) Then
                Me.SendPropertyChanging
                Me._串接製程 = value
                Me.SendPropertyChanged("串接製程")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")>  _
    Public Property X42序號A() As Integer
        Get
            Return Me._X42序號A
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號A = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
    Public Property X42序號B() As Integer
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號B = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前關數量", DbType:="Int NOT NULL")>  _
    Public Property 前關數量() As Integer
        Get
            Return Me._前關數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._前關數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._前關數量 = value
                Me.SendPropertyChanged("前關數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")>  _
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本金額 = value
                Me.SendPropertyChanged("成本金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 最少量 and 最多量 have independent setters. Nothing here keeps 最少量 at or below 最多量, and a caller
    ''' changing both sees two separate pairs of events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最少量", DbType:="Int NOT NULL")>  _
    Public Property 最少量() As Integer
        Get
            Return Me._最少量
        End Get
        Set(ByVal value As Integer)
            If ((Me._最少量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._最少量 = value
                Me.SendPropertyChanged("最少量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最多量", DbType:="Int NOT NULL")>  _
    Public Property 最多量() As Integer
        Get
            Return Me._最多量
        End Get
        Set(ByVal value As Integer)
            If ((Me._最多量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._最多量 = value
                Me.SendPropertyChanged("最多量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Implements ties each event to its interface member, so handlers added through the class and
    ''' through the interface share one list. Visual Basic keeps that list in the hidden
    ''' PropertyChangingEvent field that is read below.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a subclass can add work. An override that skips this base call stops
    ''' PropertyChanging for every property, and with it the change tracker's snapshot of original
    ''' values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Reads the hidden handler field so the event is raised only when at least one handler is
        ' subscribed.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, Tb22已排.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Every setter calls this after assigning the field, so handlers that read the property see
    ''' the new value. Each call creates a new args object that carries the name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' RefreshProperties.Repaint asks a property grid to redraw when this property changes, and
    ''' Bindable marks it for data binding. With no ColumnAttribute, it is never loaded from or
    ''' saved to the table.
    ''' </summary>
    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 進度S() As String
        Get
            ' Passes the field rather than the property, so no events fire. When 進度 changes, only
            ' the name 進度 is raised, so a control bound to 進度S has to be refreshed some other way.
            Return Data_進度(Me._進度)
        End Get
    End Property

    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 業務S() As String
        Get
            ' Passes the raw 業務 Integer on each read, so whatever work Take_員工_姓名 does is repeated
            ' every time, for example once per row each time a grid repaints.
            Return TOP_DC常駐.Take_員工_姓名(Me._業務)
        End Get
    End Property

    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 版數版S() As String
        Get
            ' Joins the 印刷用版 character with the text of 版數. A stored 'A' and a 版數 of 3 give A3.
            Return Me._進度印刷用版S & Vic.VFunction.IsNull(Me._版數, 0).ToString
        End Get
    End Property

    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 特徵S() As String
        Get
            ' The arguments are positional: 重做, 打樣, 急件, 特采, 代工, in that order. Reordering them
            ' here changes which flag the helper takes as which.
            Return Data_東莞.Data_東莞_特征(Me._特徵重做, Me._特徵打樣, Me._特徵急件, Me._特徵特采, Me._特徵代工)
        End Get
    End Property

    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 串接製程圖() As Bitmap
        Get
            ' Both image properties pass the same 串接製程 text to one helper and differ only in the
            ' second argument, 31 here and 47 in 串接製程圖47. Every read calls the helper again.
            Return Gra_東莞.Gra_東莞_串接製程_Bitmap(Me._串接製程, 31)
        End Get
    End Property

    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>
    Public ReadOnly Property 串接製程圖47() As Bitmap
        Get
            ' Same helper call as 串接製程圖 but with 47 as the second argument, so a change to the
            ' helper's parameters must be made in both places.
            Return Gra_東莞.Gra_東莞_串接製程_Bitmap(Me._串接製程, 47)
        End Get
    End Property
End Class

End Namespace
