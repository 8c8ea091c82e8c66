' Maps one row of the table East.Tb22已上排程 to an object that LINQ to SQL can load, track and write
' back. Each mapped property keeps its value in a private field that its Column attribute names as
' Storage. Each setter follows the same order: it leaves early when the value is unchanged, raises
' PropertyChanging, writes the field, and then raises PropertyChanged with the property's own
' name. The read-only Bindable properties at the end build display values from those fields, using
' helpers from Vic.VFunction and TOP_DC常駐. They have no Column attribute, so they are never stored
' in the table.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports Vic.VFunction

Namespace DC67
''' <summary>
''' The schema-qualified name here is the table LINQ to SQL uses when it builds the SELECT, INSERT,
''' UPDATE and DELETE statements for this type, so it must match the database exactly.
''' </summary>
<Table(Name:="East.Tb22已上排程")> _
Public Class Tb22已上排程
    Implements INotifyPropertyChanging, INotifyPropertyChanged


    ''' <summary>
    ''' Every field below is the Storage target of one Column attribute. When rows are loaded, LINQ
    ''' to SQL writes straight into these fields and skips the setters, so loading a row raises no
    ''' change events and does not mark the entity as changed.
    ''' </summary>
    Private _D47序號 As Integer
    Private _D39序號 As Integer
    Private _班別 As String
    Private _廠商代號 As String
    Private _日期 As Date
    Private _順序 As Integer
    Private _目前 As Byte
    ''' <summary>
    ''' A single character held as Nullable(Of Char) maps to NVarChar(1). A NULL column arrives as
    ''' Nothing, and a one-character string arrives as that character.
    ''' </summary>
    Private _目前S As Nullable(Of Char)
    Private _工單編號 As String
    Private _工單組別 As Integer
    Private _進度 As Byte
    Private _旗標排程 As Boolean
    ''' <summary>
    ''' This is one of the few nullable value-type fields, along with _項目順序 and the Char? fields. A
    ''' NULL in the database stays Nothing here instead of becoming a default date.
    ''' </summary>
    Private _簽核日期 As Nullable(Of Date)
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
    Private _進度印刷用紙S As Nullable(Of Char)
    Private _進度印刷用版S As Nullable(Of Char)
    Private _進度上光菲林S As Nullable(Of Char)
    Private _進度上光用版S As Nullable(Of Char)
    Private _進度軋盒刀模S As Nullable(Of Char)
    Private _進度燙金菲林S As Nullable(Of Char)
    Private _進度燙金用版S As Nullable(Of Char)
    Private _進度擊凸菲林S As Nullable(Of Char)
    Private _進度擊凸用版S As Nullable(Of Char)
    Private _進度裱紙坑紙S As Nullable(Of Char)
    Private _刀模號 As String
    ''' <summary>
    ''' This and _ID模數 and _成本金額 are Decimal because the mapped SmallMoney and Money types are
    ''' fixed-point with four decimal places.
    ''' </summary>
    Private _付印模數 As Decimal
    Private _印刷版號 As String
    Private _凸版號 As String
    Private _燙版號 As String
    Private _裁紙來料S As Nullable(Of Char)
    Private _磅數 As String
    Private _紙別名稱 As String
    Private _規格 As String
    Private _數量放損 As String
    Private _類別 As String
    Private _UV As Boolean
    Private _版數 As Integer
    Private _暫停 As Boolean
    Private _摘要 As String
    Private _數量 As String
    Private _完成數量 As Integer
    Private _顏色 As String
    Private _现场注意 As String
    Private _訂單號碼 As String
    Private _ID訂單量 As Integer
    Private _訂單ID As Integer
    Private _統計ID As Integer
    Private _ID模數 As Decimal
    Private _高图D39 As String
    Private _高图A As String
    Private _高图B As String
    Private _串接製程 As String
    Private _X42序號A As Integer
    Private _X42序號B As Integer
    Private _前關數量 As Integer
    Private _成本金額 As Decimal
    ''' <summary>
    ''' A nullable Int column, so a missing value reads as Nothing rather than 0.
    ''' </summary>
    Private _項目順序 As Nullable(Of Integer)
    ''' <summary>
    ''' DataContext change tracking subscribes to PropertyChanging so it can record an entity's
    ''' original values before the first write.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Data binding and other listeners subscribe to PropertyChanged, which arrives after the field
    ''' already holds the new value.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event.
    ''' This avoids an allocation on each set, but it also means handlers cannot tell which property
    ''' is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)


    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create instances while it
    ''' materializes query results. The fields keep their type defaults until the loader fills them.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' The only member marked IsPrimaryKey. LINQ to SQL uses it to identify this row in its
    ''' identity cache and in the WHERE clause of the UPDATE and DELETE statements it generates.
    ''' </summary>
    <Column(Storage:="_D47序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property D47序號() As Integer
        Get
            Return Me._D47序號
        End Get
        Set(ByVal value As Integer)
            ' (a = b) = False is the same test as a <> b. Assigning the value a property already
            ' holds raises no events, so that assignment alone does not mark the entity as
            ' changed.
            If ((Me._D47序號 = value) _
                        = False) Then
                ' PropertyChanging must fire while the field still holds the old value. If the
                ' write came first, the tracker would record the new value as the original and
                ' could miss the update.
                Me.SendPropertyChanging()
                Me._D47序號 = value
                Me.SendPropertyChanged("D47序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An ordinary Int NOT NULL column with no key flag, so it can be changed freely and is written
    ''' back on submit.
    ''' </summary>
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False declares the column non-nullable. The setter itself does no null check, so
    ''' a Nothing assigned here is only rejected once changes reach the database. NVarChar(8)
    ''' likewise limits the length only at the database.
    ''' </summary>
    <Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals handles Nothing on either side without throwing. It
            ' compares ordinally and is case-sensitive, so changing "ab" to "AB" counts as a
            ' change and raises both events.
            If (String.Equals(Me._班別, value) = False) Then
                Me.SendPropertyChanging()
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar rather than NVarChar, so the database stores this code in a non-Unicode column.
    ''' Characters outside its code page cannot round-trip.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 廠商代號() As String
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
    ''' The database type Date keeps no time of day, but the comparison below uses the full
    ''' DateTime. Setting the same day with a different time therefore raises events and marks a
    ''' change, even though the stored value stays the same.
    ''' </summary>
    <Column(Storage:="_日期", DbType:="Date NOT NULL")> Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            If (Me._日期 <> value) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int NOT NULL")> Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte covers 0 to 255, the same range as TinyInt. A caller passing a larger Integer fails in
    ''' its own conversion before this setter runs.
    ''' </summary>
    <Column(Storage:="_目前", DbType:="TinyInt NOT NULL")> Public Property 目前() As Byte
        Get
            Return Me._目前
        End Get
        Set(ByVal value As Byte)
            If ((Me._目前 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._目前 = value
                Me.SendPropertyChanged("目前")
            End If
        End Set
    End Property

    <Column(Storage:="_目前S", DbType:="NVarChar(1)")> Public Property 目前S() As Nullable(Of Char)
        Get
            Return Me._目前S
        End Get
        Set(ByVal value As Nullable(Of Char))
            ' Nullable.Equals treats two Nothing values as equal and Nothing against any character
            ' as different. Clearing a value that is already Nothing raises nothing, while
            ' changing Nothing to a character raises both events.
            If ((Me._目前S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._目前S = value
                Me.SendPropertyChanged("目前S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another VarChar NOT NULL column, with a length limit of 12 that only the database enforces.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> Public Property 工單組別() As Integer
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As Integer)
            If ((Me._工單組別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The raw byte behind the display text that 進度S computes. Setting it raises PropertyChanged
    ''' for "進度" only, never for "進度S".
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit columns map to Boolean. The setter follows the same skip-if-equal rule, so toggling a
    ''' flag to its current state does nothing.
    ''' </summary>
    <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")> Public Property 旗標排程() As Boolean
        Get
            Return Me._旗標排程
        End Get
        Set(ByVal value As Boolean)
            If ((Me._旗標排程 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._旗標排程 = value
                Me.SendPropertyChanged("旗標排程")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores to the minute, but the Equals check here compares full precision. Two
    ''' values that differ only in seconds count as a change here, yet may be saved as the same
    ''' minute.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> Public Property 簽核日期() As Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If ((Me._簽核日期.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable code column. No lookup on this entity reads it, unlike 廠商代號, which 廠商簡稱 uses.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The five 特徵 flags from here through 特徵代工 are the inputs that 特徵S passes to its helper, in
    ''' this order.
    ''' </summary>
    <Column(Storage:="_特徵重做", DbType:="Bit NOT NULL")> Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵重做 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵打樣 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵急件", DbType:="Bit NOT NULL")> Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵急件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵特采", DbType:="Bit NOT NULL")> Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵特采 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵代工", DbType:="Bit NOT NULL")> Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵代工 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer key passed to the employee-name lookup in 業務S. Changing it does not notify
    ''' listeners bound to 業務S.
    ''' </summary>
    <Column(Storage:="_業務", DbType:="Int NOT NULL")> Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no CanBeNull argument, LINQ to SQL treats the column as nullable, so Nothing is a
    ''' normal value here.
    ''' </summary>
    <Column(Storage:="_項目", DbType:="NVarChar(10)")> Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same behaviour as 日期: a Date column compared with &lt;&gt;, so a time-of-day difference
    ''' counts as a change.
    ''' </summary>
    <Column(Storage:="_預交日期", DbType:="Date NOT NULL")> Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date)
            If (Me._預交日期 <> value) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The ten 進度…S properties from here through 進度裱紙坑紙S are all NVarChar(1) mapped to Char?, with
    ''' the same null-aware Equals comparison.
    ''' </summary>
    <Column(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")> Public Property 進度印刷用紙S() As Nullable(Of Char)
        Get
            Return Me._進度印刷用紙S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度印刷用紙S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度印刷用紙S = value
                Me.SendPropertyChanged("進度印刷用紙S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 版數版S places this character in front of the 版數 text when it builds its display string.
    ''' </summary>
    <Column(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")> Public Property 進度印刷用版S() As Nullable(Of Char)
        Get
            Return Me._進度印刷用版S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度印刷用版S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度印刷用版S = value
                Me.SendPropertyChanged("進度印刷用版S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")> Public Property 進度上光菲林S() As Nullable(Of Char)
        Get
            Return Me._進度上光菲林S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度上光菲林S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度上光菲林S = value
                Me.SendPropertyChanged("進度上光菲林S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度上光用版S", DbType:="NVarChar(1)")> Public Property 進度上光用版S() As Nullable(Of Char)
        Get
            Return Me._進度上光用版S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度上光用版S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度上光用版S = value
                Me.SendPropertyChanged("進度上光用版S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度軋盒刀模S", DbType:="NVarChar(1)")> Public Property 進度軋盒刀模S() As Nullable(Of Char)
        Get
            Return Me._進度軋盒刀模S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度軋盒刀模S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度軋盒刀模S = value
                Me.SendPropertyChanged("進度軋盒刀模S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")> Public Property 進度燙金菲林S() As Nullable(Of Char)
        Get
            Return Me._進度燙金菲林S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度燙金菲林S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度燙金菲林S = value
                Me.SendPropertyChanged("進度燙金菲林S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度燙金用版S", DbType:="NVarChar(1)")> Public Property 進度燙金用版S() As Nullable(Of Char)
        Get
            Return Me._進度燙金用版S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度燙金用版S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度燙金用版S = value
                Me.SendPropertyChanged("進度燙金用版S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")> Public Property 進度擊凸菲林S() As Nullable(Of Char)
        Get
            Return Me._進度擊凸菲林S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度擊凸菲林S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度擊凸菲林S = value
                Me.SendPropertyChanged("進度擊凸菲林S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度擊凸用版S", DbType:="NVarChar(1)")> Public Property 進度擊凸用版S() As Nullable(Of Char)
        Get
            Return Me._進度擊凸用版S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度擊凸用版S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度擊凸用版S = value
                Me.SendPropertyChanged("進度擊凸用版S")
            End If
        End Set
    End Property

    <Column(Storage:="_進度裱紙坑紙S", DbType:="NVarChar(1)")> Public Property 進度裱紙坑紙S() As Nullable(Of Char)
        Get
            Return Me._進度裱紙坑紙S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._進度裱紙坑紙S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._進度裱紙坑紙S = value
                Me.SendPropertyChanged("進度裱紙坑紙S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable string of up to 30 characters. Over-long values are accepted here and fail only
    ''' at the database.
    ''' </summary>
    <Column(Storage:="_刀模號", DbType:="NVarChar(30)")> Public Property 刀模號() As String
        Get
            Return Me._刀模號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._刀模號, value) = False) Then
                Me.SendPropertyChanging()
                Me._刀模號 = value
                Me.SendPropertyChanged("刀模號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney holds about ±214,748.3648 with four decimal places. Decimal can hold larger
    ''' values, so an out-of-range value set here is stored only when changes are submitted.
    ''' </summary>
    <Column(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")> Public Property 付印模數() As Decimal
        Get
            Return Me._付印模數
        End Get
        Set(ByVal value As Decimal)
            If (Me._付印模數 <> value) Then
                Me.SendPropertyChanging()
                Me._付印模數 = value
                Me.SendPropertyChanged("付印模數")
            End If
        End Set
    End Property

    <Column(Storage:="_印刷版號", DbType:="NVarChar(30)")> Public Property 印刷版號() As String
        Get
            Return Me._印刷版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._印刷版號 = value
                Me.SendPropertyChanged("印刷版號")
            End If
        End Set
    End Property

    <Column(Storage:="_凸版號", DbType:="NVarChar(30)")> Public Property 凸版號() As String
        Get
            Return Me._凸版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._凸版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._凸版號 = value
                Me.SendPropertyChanged("凸版號")
            End If
        End Set
    End Property

    <Column(Storage:="_燙版號", DbType:="NVarChar(30)")> Public Property 燙版號() As String
        Get
            Return Me._燙版號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._燙版號, value) = False) Then
                Me.SendPropertyChanging()
                Me._燙版號 = value
                Me.SendPropertyChanged("燙版號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This one-character status sits apart from the 進度…S group, but it follows the same nullable
    ''' Char mapping.
    ''' </summary>
    <Column(Storage:="_裁紙來料S", DbType:="NVarChar(1)")> Public Property 裁紙來料S() As Nullable(Of Char)
        Get
            Return Me._裁紙來料S
        End Get
        Set(ByVal value As Nullable(Of Char))
            If ((Me._裁紙來料S.Equals(value) = False)) Then
                Me.SendPropertyChanging()
                Me._裁紙來料S = value
                Me.SendPropertyChanged("裁紙來料S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The text columns from here through 類別 are nullable with small length limits. They are stored
    ''' as given and are not parsed.
    ''' </summary>
    <Column(Storage:="_磅數", DbType:="NVarChar(8)")> Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    <Column(Storage:="_紙別名稱", DbType:="NVarChar(18)")> Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._紙別名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_規格", DbType:="NVarChar(20)")> Public Property 規格() As String
        Get
            Return Me._規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._規格 = value
                Me.SendPropertyChanged("規格")
            End If
        End Set
    End Property

    <Column(Storage:="_數量放損", DbType:="NVarChar(20)")> Public Property 數量放損() As String
        Get
            Return Me._數量放損
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._數量放損, value) = False) Then
                Me.SendPropertyChanging()
                Me._數量放損 = value
                Me.SendPropertyChanged("數量放損")
            End If
        End Set
    End Property

    <Column(Storage:="_類別", DbType:="NVarChar(18)")> Public Property 類別() As String
        Get
            Return Me._類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._類別 = value
                Me.SendPropertyChanged("類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit NOT NULL flag, handled exactly like the 特徵 flags.
    ''' </summary>
    <Column(Storage:="_UV", DbType:="Bit NOT NULL")> Public Property UV() As Boolean
        Get
            Return Me._UV
        End Get
        Set(ByVal value As Boolean)
            If ((Me._UV = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._UV = value
                Me.SendPropertyChanged("UV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer column that 版數版S reads through IsNull.
    ''' </summary>
    <Column(Storage:="_版數", DbType:="Int NOT NULL")> Public Property 版數() As Integer
        Get
            Return Me._版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._版數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._版數 = value
                Me.SendPropertyChanged("版數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Boolean flag with the standard skip-if-equal setter.
    ''' </summary>
    <Column(Storage:="_暫停", DbType:="Bit NOT NULL")> Public Property 暫停() As Boolean
        Get
            Return Me._暫停
        End Get
        Set(ByVal value As Boolean)
            If ((Me._暫停 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._暫停 = value
                Me.SendPropertyChanged("暫停")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not trim or check length, so a string longer than 160 characters is caught
    ''' only by the database.
    ''' </summary>
    <Column(Storage:="_摘要", DbType:="NVarChar(160)")> Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as text, not as a number, unlike the Integer 完成數量 below. Arithmetic on it needs a
    ''' conversion by the caller.
    ''' </summary>
    <Column(Storage:="_數量", DbType:="NVarChar(20)")> Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._數量, value) = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer NOT NULL, so a missing value is never possible here; a row that did not set it holds
    ''' 0.
    ''' </summary>
    <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> Public Property 完成數量() As Integer
        Get
            Return Me._完成數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._完成數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._完成數量 = value
                Me.SendPropertyChanged("完成數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The widest text columns in this class are 顏色 at 200 and 串接製程 at 500 characters.
    ''' </summary>
    <Column(Storage:="_顏色", DbType:="NVarChar(200)")> Public Property 顏色() As String
        Get
            Return Me._顏色
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._顏色, value) = False) Then
                Me.SendPropertyChanging()
                Me._顏色 = value
                Me.SendPropertyChanged("顏色")
            End If
        End Set
    End Property

    <Column(Storage:="_现场注意", DbType:="NVarChar(100)")> Public Property 现场注意() As String
        Get
            Return Me._现场注意
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._现场注意, value) = False) Then
                Me.SendPropertyChanging()
                Me._现场注意 = value
                Me.SendPropertyChanged("现场注意")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="NVarChar(30)")> Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Integer columns from here through 統計ID are NOT NULL and follow the standard setter. None
    ''' of them are keys.
    ''' </summary>
    <Column(Storage:="_ID訂單量", DbType:="Int NOT NULL")> Public Property ID訂單量() As Integer
        Get
            Return Me._ID訂單量
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID訂單量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID訂單量 = value
                Me.SendPropertyChanged("ID訂單量")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")> Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Column(Storage:="_統計ID", DbType:="Int NOT NULL")> Public Property 統計ID() As Integer
        Get
            Return Me._統計ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._統計ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same SmallMoney range and precision rules as 付印模數.
    ''' </summary>
    <Column(Storage:="_ID模數", DbType:="SmallMoney NOT NULL")> Public Property ID模數() As Decimal
        Get
            Return Me._ID模數
        End Get
        Set(ByVal value As Decimal)
            If (Me._ID模數 <> value) Then
                Me.SendPropertyChanging()
                Me._ID模數 = value
                Me.SendPropertyChanged("ID模數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The three 高图 columns from here through 高图B are nullable strings of at most two characters,
    ''' compared ordinally like the other strings.
    ''' </summary>
    <Column(Storage:="_高图D39", DbType:="NVarChar(2)")> Public Property 高图D39() As String
        Get
            Return Me._高图D39
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图D39, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图D39 = value
                Me.SendPropertyChanged("高图D39")
            End If
        End Set
    End Property

    <Column(Storage:="_高图A", DbType:="NVarChar(2)")> Public Property 高图A() As String
        Get
            Return Me._高图A
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图A, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图A = value
                Me.SendPropertyChanged("高图A")
            End If
        End Set
    End Property

    <Column(Storage:="_高图B", DbType:="NVarChar(2)")> Public Property 高图B() As String
        Get
            Return Me._高图B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图B, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图B = value
                Me.SendPropertyChanged("高图B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The raw text that both 串接製程 image properties pass to the bitmap helper. Changing it raises
    ''' PropertyChanged only under "串接製程".
    ''' </summary>
    <Column(Storage:="_串接製程", DbType:="NVarChar(500)")> Public Property 串接製程() As String
        Get
            Return Me._串接製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._串接製程, value) = False) Then
                Me.SendPropertyChanging()
                Me._串接製程 = value
                Me.SendPropertyChanged("串接製程")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X42序號A and X42序號B are independent NOT NULL Integer columns with identical setters.
    ''' </summary>
    <Column(Storage:="_X42序號A", DbType:="Int NOT NULL")> Public Property X42序號A() As Integer
        Get
            Return Me._X42序號A
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號A = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> Public Property X42序號B() As Integer
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號B = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer NOT NULL column, so it defaults to 0 on a new instance.
    ''' </summary>
    <Column(Storage:="_前關數量", DbType:="Int NOT NULL")> Public Property 前關數量() As Integer
        Get
            Return Me._前關數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._前關數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._前關數量 = value
                Me.SendPropertyChanged("前關數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money has the same four decimal places as SmallMoney but a much larger range.
    ''' </summary>
    <Column(Storage:="_成本金額", DbType:="Money NOT NULL")> Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._成本金額 <> value) Then
                Me.SendPropertyChanging()
                Me._成本金額 = value
                Me.SendPropertyChanged("成本金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Compared with Nullable.Equals, so Nothing and 0 are different values here. Changing Nothing
    ''' to 0 raises both events.
    ''' </summary>
    <Column(Storage:="_項目順序", DbType:="Int")> Public Property 項目順序() As Nullable(Of Integer)
        Get
            Return Me._項目順序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._項目順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._項目順序 = value
                Me.SendPropertyChanged("項目順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The check reads the hidden delegate field that Visual Basic creates for the event,
    ''' PropertyChangingEvent. With no subscribers, nothing is raised. Being Overridable, a subclass
    ''' can add work before every field write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Every PropertyChanging event passes the same shared empty-name instance.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, Tb22已上排程.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the field is written. The name passed in is a literal inside each setter and
    ''' must match the property name exactly, or listeners bound by name will not refresh.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object is created for each change because it carries the specific
            ' property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Computed on every read from _進度 through Data_進度 and never cached. No setter raises "進度S", so
    ''' bound controls update only when they re-read it, for example after "進度" changes.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 進度S() As String
        Get
            Return Data_進度(Me._進度)
        End Get
    End Property


    ''' <summary>
    ''' Each read passes the integer _業務 to TOP_DC常駐.Take_員工_姓名. The result is not stored, so
    ''' repeated reads repeat the lookup.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 業務S() As String
        Get
            Return TOP_DC常駐.Take_員工_姓名(Me._業務)
        End Get
    End Property


    ''' <summary>
    ''' Looked up from _廠商代號 on every read, in the same way as 業務S.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 廠商簡稱() As String
        Get
            Return TOP_DC常駐.Take_廠商_簡稱(Me._廠商代號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 版數版S() As String
        Get
            ' Joins the Char? in _進度印刷用版S with the text of whatever IsNull returns for _版數, with
            ' the character first.
            Return Me._進度印刷用版S & IsNull(Me._版數, 0).ToString
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 特徵S() As String
        Get
            ' The five flags are passed in a fixed order: 特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工. Reordering
            ' the arguments would change which flag the helper treats as which.
            Return Data_東莞_特征(特徵重做, 特徵打樣, 特徵急件, 特徵特采, 特徵代工)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 串接製程圖() As Bitmap
        Get
            ' The helper is called on every read, and nothing is cached here. The only difference
            ' from 串接製程圖47 is the second argument, 31 here and 47 there.
            Return Gra_東莞_串接製程_Bitmap(Me._串接製程, 31)
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> Public ReadOnly Property 串接製程圖47() As Bitmap
        Get
            ' Same input text as 串接製程圖, built through the same helper with 47 as the second
            ' argument.
            Return Gra_東莞_串接製程_Bitmap(Me._串接製程, 47)
        End Get
    End Property

End Class
End Namespace
