' Maps one row of the East.D39工單明細 table to a LINQ to SQL entity: each scalar property mirrors one
' column, and the reference properties link the row to one parent D21工單編號 row and to at most one
' row in each of five detail tables. Every scalar setter follows the same steps. It returns early
' when the new value equals the stored one, then raises PropertyChanging, writes the backing field
' and raises PropertyChanged with the property name, so a DataContext that tracks the object can
' record original values and detect edits. The association setters also update the object on the
' other side, so both ends agree before SubmitChanges. Once vD21工單編號 is loaded or assigned, the
' key 工單編號 can only be changed through that reference. Two cost columns are filled by the database
' and read back after every insert and update.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC64
    ''' <summary>
    ''' The mapping names the table exactly as East.D39工單明細, so every query built from this type
    ''' targets that qualified name; renaming the table or its prefix in the database breaks them
    ''' all.
    ''' </summary>
    <Table(Name:="East.D39工單明細")> _
    Public Class D39工單明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' raise on every object, so no allocation happens per change; listeners learn only that
        ''' some property is about to change, not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' EntityRef is a structure, so converting Nothing yields its default: nothing loaded or
        ''' assigned. Every reference starts in that state, which lets the first assignment to each
        ''' association run its setter body even when assigning Nothing, and lets the 工單編號 setter
        ''' accept a key until vD21工單編號 has a value.
        ''' </summary>
        Public Sub New()
            Me._D31一般明細 = CType(Nothing, EntityRef(Of D31一般明細))
            Me._D32面積明細 = CType(Nothing, EntityRef(Of D32面積明細))
            Me._D33紙張明細 = CType(Nothing, EntityRef(Of D33紙張明細))
            Me._D35裝訂明細 = CType(Nothing, EntityRef(Of D35裝訂明細))
            Me._dbD34印刷明細 = CType(Nothing, EntityRef(Of D34印刷明細))
            Me._vD21工單編號 = CType(Nothing, EntityRef(Of D21工單編號))
        End Sub

        ''' <summary>
        ''' Backing field of the primary key; it stays 0 on a new object until the database assigns
        ''' the identity.
        ''' </summary>
        Private _序號 As Integer
        ''' <summary>
        ''' IsDbGenerated keeps this column out of the INSERT statement, and AutoSync OnInsert reads
        ''' the new identity back after the insert, so a freshly constructed object reports 0 until
        ''' SubmitChanges succeeds. The five detail associations below join on this value through
        ''' their D39序號 columns. The setter itself does not stop a caller from changing the key.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' Comparing first means assigning an equal value raises no events, so the tracker
                ' does not mark the row as modified and no UPDATE is produced for it.
                If (Me._序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain Int NOT NULL column; this class declares no association over it, so nothing here
        ''' checks the value against another table.
        ''' </summary>
        Private _D13序號 As Integer
        <Column(Storage:="_D13序號", DbType:="Int NOT NULL")> _
        Public Property D13序號() As Integer
            Get
                Return Me._D13序號
            End Get
            Set(ByVal value As Integer)
                If (Me._D13序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        Private _工單編號 As String
        ''' <summary>
        ''' CanBeNull False and the 12-character limit are only declared here: the setter accepts
        ''' Nothing or a longer string, and the database rejects such a value only at submit time.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals overload compares ordinally and accepts Nothing on
                ' either side, so "A001" to "a001" counts as a change, while Nothing to Nothing
                ' does not.
                If (String.Equals(Me._工單編號, value) = False) Then
                    ' Once the parent reference is loaded or assigned, changing the key alone
                    ' would leave it pointing to a different parent than vD21工單編號 holds, so the
                    ' setter throws instead; to move the row, assign a new vD21工單編號, which copies
                    ' the key itself.
                    If Me._vD21工單編號.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    ' Raised only after the guard passes, so a rejected assignment leaves the
                    ' tracker and the field untouched.
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL column mapped to a non-nullable Integer, so an unset value is stored as 0
        ''' rather than NULL.
        ''' </summary>
        Private _工單組別 As Integer
        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If (Me._工單組別 <> value) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        Private _製程順序 As Integer
        <Column(Storage:="_製程順序", DbType:="Int NOT NULL")> _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set(ByVal value As Integer)
                If (Me._製程順序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so only 0 to 255 can be held; a caller converting 256 fails in its
        ''' own conversion before this setter runs.
        ''' </summary>
        Private _製程大綱 As Byte
        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If (Me._製程大綱 <> value) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        Private _製程名稱 As String
        ''' <summary>
        ''' NVarChar(8) holds at most eight Unicode characters, and CanBeNull False declares NULL
        ''' invalid, yet the setter accepts both a longer string and Nothing and leaves the
        ''' rejection to the database.
        ''' </summary>
        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 製程名稱() As String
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

        Private _發包方式 As Byte
        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If (Me._發包方式 <> value) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to a plain Boolean, so a new row writes False unless the caller sets
        ''' it.
        ''' </summary>
        Private _進度管理 As Boolean
        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set(ByVal value As Boolean)
                If (Me._進度管理 <> value) Then
                    Me.SendPropertyChanging()
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only nullable Int column of the class; Nothing here is written as NULL rather than
        ''' 0.
        ''' </summary>
        Private _項目順序 As System.Nullable(Of Integer)
        <Column(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals is used because VB's <> on nullables yields Nothing when either
                ' side is Nothing, and If treats that as False, so a change from 5 to Nothing
                ' would be missed; Equals returns False for that case and True only when both are
                ' Nothing or both hold the same number.
                If (Me._項目順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        Private _項目 As String
        ''' <summary>
        ''' Nullable NVarChar(10). Nothing and an empty string are different values here:
        ''' String.Equals(Nothing, "") is False, so changing one to the other raises both events and
        ''' is written to the database.
        ''' </summary>
        <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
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
        ''' Stored as a TinyInt code; nothing in this class interprets the value.
        ''' </summary>
        Private _計價公式 As Byte
        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set(ByVal value As Byte)
                If (Me._計價公式 <> value) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        Private _摘要 As String
        ''' <summary>
        ''' At most 160 Unicode characters; the setter does not check the length.
        ''' </summary>
        <Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要() As String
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

        Private _數量 As String
        ''' <summary>
        ''' The quantity is kept as text of up to 20 characters rather than a number, and nothing
        ''' here parses or validates it.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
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

        Private _廠商代號 As String
        ''' <summary>
        ''' VarChar is non-Unicode, so characters outside the database code page may not survive a
        ''' round trip even though the property is a .NET String.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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

        Private _完成日期 As System.Nullable(Of DateTime)
        ''' <summary>
        ''' SmallDateTime keeps only whole minutes, so a time of 10:15:31 is stored and read back as
        ''' 10:16; its range is also narrower than DateTime, and values outside it fail at submit.
        ''' </summary>
        <Column(Storage:="_完成日期", DbType:="SmallDateTime")> _
        Public Property 完成日期() As System.Nullable(Of DateTime)
            Get
                Return Me._完成日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                ' Same nullable comparison as 項目順序, so clearing the date to Nothing is detected as
                ' a change.
                If (Me._完成日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        Private _完成數量 As Integer
        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set(ByVal value As Integer)
                If (Me._完成數量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real maps to a single-precision Single, so values carry about seven significant digits;
        ''' 1234.5678 may come back as 1234.568.
        ''' </summary>
        Private _成本單價1 As Single
        <Column(Storage:="_成本單價1", DbType:="Real NOT NULL")> _
        Public Property 成本單價1() As Single
            Get
                Return Me._成本單價1
            End Get
            Set(ByVal value As Single)
                ' Single comparison with <> treats NaN as unequal to itself, so assigning NaN
                ' again raises both events each time.
                If (Me._成本單價1 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        Private _成本金額1 As Decimal
        ''' <summary>
        ''' Money keeps four decimal places, so a Decimal such as 1.23456 is stored as 1.2346 and
        ''' reads back that way after a reload.
        ''' </summary>
        <Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set(ByVal value As Decimal)
                If (Me._成本金額1 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second of three parallel 單價 and 金額 column pairs; nothing in this class computes one
        ''' value of a pair from the other.
        ''' </summary>
        Private _成本單價2 As Single
        <Column(Storage:="_成本單價2", DbType:="Real NOT NULL")> _
        Public Property 成本單價2() As Single
            Get
                Return Me._成本單價2
            End Get
            Set(ByVal value As Single)
                If (Me._成本單價2 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        Private _成本金額2 As Decimal
        <Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set(ByVal value As Decimal)
                If (Me._成本金額2 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Third pair of the same kind; like the first two, it is a plain stored column written
        ''' exactly as set.
        ''' </summary>
        Private _成本單價3 As Single
        <Column(Storage:="_成本單價3", DbType:="Real NOT NULL")> _
        Public Property 成本單價3() As Single
            Get
                Return Me._成本單價3
            End Get
            Set(ByVal value As Single)
                If (Me._成本單價3 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        Private _成本金額3 As Decimal
        <Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set(ByVal value As Decimal)
                If (Me._成本金額3 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        Private _注意事項 As String
        ''' <summary>
        ''' Up to 200 Unicode characters; the length is enforced only by the database.
        ''' </summary>
        <Column(Storage:="_注意事項", DbType:="NVarChar(200)")> _
        Public Property 注意事項() As String
            Get
                Return Me._注意事項
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._注意事項, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._注意事項 = value
                    Me.SendPropertyChanged("注意事項")
                End If
            End Set
        End Property

        Private _付款備註 As String
        ''' <summary>
        ''' Up to 100 Unicode characters, nullable in the database.
        ''' </summary>
        <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        Private _製程備註 As String
        ''' <summary>
        ''' Same shape as 付款備註: nullable NVarChar(100) with no length check in the setter.
        ''' </summary>
        <Column(Storage:="_製程備註", DbType:="NVarChar(100)")> _
        Public Property 製程備註() As String
            Get
                Return Me._製程備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程備註 = value
                    Me.SendPropertyChanged("製程備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt code in the range 0 to 255; nothing in this class maps it to states.
        ''' </summary>
        Private _進度 As Byte
        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If (Me._進度 <> value) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        Private _成本單價 As Single
        ''' <summary>
        ''' IsDbGenerated keeps this column out of INSERT and UPDATE statements, AutoSync Always
        ''' reads it back after every insert and update, and UpdateCheck Never leaves it out of the
        ''' optimistic concurrency check, so the database owns this value and a changed database
        ''' value never causes a conflict on update.
        ''' </summary>
        <Column(Storage:="_成本單價", DbType:="Real NOT NULL", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never, AutoSync:=AutoSync.Always)> _
        Public Property 成本單價() As Single
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Single)
                ' The setter still raises events, but a value assigned here is not sent to the
                ' database and is overwritten with the database value after the next successful
                ' SubmitChanges; for example, setting 5 and then submitting leaves whatever the
                ' database computed.
                If (Me._成本單價 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        Private _成本金額 As Decimal
        ''' <summary>
        ''' Same database-owned treatment as 成本單價: never written from this object, refreshed after
        ''' each insert and update, and excluded from conflict checks.
        ''' </summary>
        <Column(Storage:="_成本金額", DbType:="Money NOT NULL", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never, AutoSync:=AutoSync.Always)> _
        Public Property 成本金額() As Decimal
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

        Private _指送 As String
        ''' <summary>
        ''' Nullable NVarChar(30); the setter does not check the length.
        ''' </summary>
        <Column(Storage:="_指送", DbType:="NVarChar(30)")> _
        Public Property 指送() As String
            Get
                Return Me._指送
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指送, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        Private _已對 As Boolean
        <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set(ByVal value As Boolean)
                If (Me._已對 <> value) Then
                    Me.SendPropertyChanging()
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        Private _應付月份 As String
        ''' <summary>
        ''' Char(4) is fixed length, so the database pads shorter values with spaces: "12" reads
        ''' back as "12  ", and because String.Equals then sees "12" as different, reassigning "12"
        ''' after a reload counts as a change.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        Private _應付沖銷 As Boolean
        ''' <summary>
        ''' Bit NOT NULL flag written as set; nothing here ties it to 已付款 or 可付款.
        ''' </summary>
        <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
        Public Property 應付沖銷() As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set(ByVal value As Boolean)
                If (Me._應付沖銷 <> value) Then
                    Me.SendPropertyChanging()
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

        Private _採購人員 As Integer
        ''' <summary>
        ''' Int NOT NULL, so a row with no value set stores 0.
        ''' </summary>
        <Column(Storage:="_採購人員", DbType:="Int NOT NULL")> _
        Public Property 採購人員() As Integer
            Get
                Return Me._採購人員
            End Get
            Set(ByVal value As Integer)
                If (Me._採購人員 <> value) Then
                    Me.SendPropertyChanging()
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        Private _採購日期 As System.Nullable(Of DateTime)
        ''' <summary>
        ''' The Date type stores no time of day, so the time part of an assigned DateTime is dropped
        ''' and reads back as midnight.
        ''' </summary>
        <Column(Storage:="_採購日期", DbType:="Date")> _
        Public Property 採購日期() As System.Nullable(Of DateTime)
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._採購日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        Private _應到日期 As System.Nullable(Of DateTime)
        ''' <summary>
        ''' Also a Date column; the time part is dropped, and a nullable Equals comparison detects
        ''' clearing to Nothing.
        ''' </summary>
        <Column(Storage:="_應到日期", DbType:="Date")> _
        Public Property 應到日期() As System.Nullable(Of DateTime)
            Get
                Return Me._應到日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._應到日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應到日期 = value
                    Me.SendPropertyChanged("應到日期")
                End If
            End Set
        End Property

        Private _不列帳 As Boolean
        <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set(ByVal value As Boolean)
                If (Me._不列帳 <> value) Then
                    Me.SendPropertyChanging()
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property

        Private _刀模編號 As String
        ''' <summary>
        ''' Nullable NVarChar(30), written exactly as set.
        ''' </summary>
        <Column(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                End If
            End Set
        End Property

        Private _入庫數量 As Integer
        ''' <summary>
        ''' The backing field name differs from the property name. Storage points LINQ to SQL at
        ''' _入庫數量, while the column name, given no Name, defaults to the property name 入庫量; the
        ''' change event below also uses the property name, so bindings must use 入庫量.
        ''' </summary>
        <Column(Storage:="_入庫數量", DbType:="Int NOT NULL")> _
        Public Property 入庫量() As Integer
            Get
                Return Me._入庫數量
            End Get
            Set(ByVal value As Integer)
                If (Me._入庫數量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._入庫數量 = value
                    ' The event names the property, not the field, so a listener filtering on 入庫數量
                    ' would never fire.
                    Me.SendPropertyChanged("入庫量")
                End If
            End Set
        End Property

        Private _採購量 As Integer
        ''' <summary>
        ''' Int NOT NULL; nothing in this class relates it to 到貨量 or 在途量, so callers keep any
        ''' arithmetic between them.
        ''' </summary>
        <Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
        Public Property 採購量() As Integer
            Get
                Return Me._採購量
            End Get
            Set(ByVal value As Integer)
                If (Me._採購量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._採購量 = value
                    Me.SendPropertyChanged("採購量")
                End If
            End Set
        End Property

        Private _到貨量 As Integer
        <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
        Public Property 到貨量() As Integer
            Get
                Return Me._到貨量
            End Get
            Set(ByVal value As Integer)
                If (Me._到貨量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._到貨量 = value
                    Me.SendPropertyChanged("到貨量")
                End If
            End Set
        End Property

        Private _在途量 As Integer
        <Column(Storage:="_在途量", DbType:="Int NOT NULL")> _
        Public Property 在途量() As Integer
            Get
                Return Me._在途量
            End Get
            Set(ByVal value As Integer)
                If (Me._在途量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._在途量 = value
                    Me.SendPropertyChanged("在途量")
                End If
            End Set
        End Property

        Private _模數 As Decimal
        ''' <summary>
        ''' SmallMoney keeps four decimal places and a range of roughly plus or minus 214,748.3647,
        ''' far smaller than Decimal, so larger values fail only at submit time.
        ''' </summary>
        <Column(Storage:="_模數", DbType:="SmallMoney NOT NULL")> _
        Public Property 模數() As Decimal
            Get
                Return Me._模數
            End Get
            Set(ByVal value As Decimal)
                If (Me._模數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property

        Private _出庫存 As Integer
        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
        Public Property 出庫存() As Integer
            Get
                Return Me._出庫存
            End Get
            Set(ByVal value As Integer)
                If (Me._出庫存 <> value) Then
                    Me.SendPropertyChanging()
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property

        Private _基本價 As Integer
        ''' <summary>
        ''' Stored as a whole Int, unlike the Money and Real price columns, so fractional amounts
        ''' cannot be held here.
        ''' </summary>
        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If (Me._基本價 <> value) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        Private _可付款 As Boolean
        <Column(Storage:="_可付款", DbType:="Bit NOT NULL")> _
        Public Property 可付款() As Boolean
            Get
                Return Me._可付款
            End Get
            Set(ByVal value As Boolean)
                If (Me._可付款 <> value) Then
                    Me.SendPropertyChanging()
                    Me._可付款 = value
                    Me.SendPropertyChanged("可付款")
                End If
            End Set
        End Property

        Private _備品 As Integer
        <Column(Storage:="_備品", DbType:="Int NOT NULL")> _
        Public Property 備品() As Integer
            Get
                Return Me._備品
            End Get
            Set(ByVal value As Integer)
                If (Me._備品 <> value) Then
                    Me.SendPropertyChanging()
                    Me._備品 = value
                    Me.SendPropertyChanged("備品")
                End If
            End Set
        End Property

        Private _簽核人員 As Integer
        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set(ByVal value As Integer)
                If (Me._簽核人員 <> value) Then
                    Me.SendPropertyChanging()
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        Private _簽核日期 As System.Nullable(Of DateTime)
        ''' <summary>
        ''' SmallDateTime again: whole minutes only, with a narrower range than DateTime.
        ''' </summary>
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of DateTime)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of DateTime))
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        Private _採購金額 As Decimal
        ''' <summary>
        ''' Money column, so Decimal values are kept to four decimal places.
        ''' </summary>
        <Column(Storage:="_採購金額", DbType:="Money NOT NULL")> _
        Public Property 採購金額() As Decimal
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._採購金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._採購金額 = value
                    Me.SendPropertyChanged("採購金額")
                End If
            End Set
        End Property

        Private _轉發外 As Boolean
        <Column(Storage:="_轉發外", DbType:="Bit NOT NULL")> _
        Public Property 轉發外() As Boolean
            Get
                Return Me._轉發外
            End Get
            Set(ByVal value As Boolean)
                If (Me._轉發外 <> value) Then
                    Me.SendPropertyChanging()
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        Private _順位 As String
        ''' <summary>
        ''' Char(3) pads with spaces like 應付月份, so "A" reads back as "A  " and compares unequal to
        ''' "A".
        ''' </summary>
        <Column(Storage:="_順位", DbType:="Char(3)")> _
        Public Property 順位() As String
            Get
                Return Me._順位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._順位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順位 = value
                    Me.SendPropertyChanged("順位")
                End If
            End Set
        End Property

        Private _D47序號 As Integer
        ''' <summary>
        ''' Int NOT NULL with no association declared in this class, so no key check happens here.
        ''' </summary>
        <Column(Storage:="_D47序號", DbType:="Int NOT NULL")> _
        Public Property D47序號() As Integer
            Get
                Return Me._D47序號
            End Get
            Set(ByVal value As Integer)
                If (Me._D47序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._D47序號 = value
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property

        Private _到位 As Byte
        <Column(Storage:="_到位", DbType:="TinyInt NOT NULL")> _
        Public Property 到位() As Byte
            Get
                Return Me._到位
            End Get
            Set(ByVal value As Byte)
                If (Me._到位 <> value) Then
                    Me.SendPropertyChanging()
                    Me._到位 = value
                    Me.SendPropertyChanged("到位")
                End If
            End Set
        End Property

        Private _用版識別 As Byte
        <Column(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
        Public Property 用版識別() As Byte
            Get
                Return Me._用版識別
            End Get
            Set(ByVal value As Byte)
                If (Me._用版識別 <> value) Then
                    Me.SendPropertyChanging()
                    Me._用版識別 = value
                    Me.SendPropertyChanged("用版識別")
                End If
            End Set
        End Property

        Private _材料客供 As Boolean
        <Column(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
        Public Property 材料客供() As Boolean
            Get
                Return Me._材料客供
            End Get
            Set(ByVal value As Boolean)
                If (Me._材料客供 <> value) Then
                    Me.SendPropertyChanging()
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property

        Private _IPQC As Byte
        ''' <summary>
        ''' TinyInt NOT NULL, holding 0 to 255.
        ''' </summary>
        <Column(Storage:="_IPQC", DbType:="TinyInt NOT NULL")> _
        Public Property IPQC() As Byte
            Get
                Return Me._IPQC
            End Get
            Set(ByVal value As Byte)
                If (Me._IPQC <> value) Then
                    Me.SendPropertyChanging()
                    Me._IPQC = value
                    Me.SendPropertyChanged("IPQC")
                End If
            End Set
        End Property

        Private _抽離 As Boolean
        <Column(Storage:="_抽離", DbType:="Bit NOT NULL")> _
        Public Property 抽離() As Boolean
            Get
                Return Me._抽離
            End Get
            Set(ByVal value As Boolean)
                If (Me._抽離 <> value) Then
                    Me.SendPropertyChanging()
                    Me._抽離 = value
                    Me.SendPropertyChanged("抽離")
                End If
            End Set
        End Property

        Private _到貨備品 As Integer
        <Column(Storage:="_到貨備品", DbType:="Int NOT NULL")> _
        Public Property 到貨備品() As Integer
            Get
                Return Me._到貨備品
            End Get
            Set(ByVal value As Integer)
                If (Me._到貨備品 <> value) Then
                    Me.SendPropertyChanging()
                    Me._到貨備品 = value
                    Me.SendPropertyChanged("到貨備品")
                End If
            End Set
        End Property

        Private _到貨金額 As Decimal
        ''' <summary>
        ''' Money NOT NULL, so an unset value is stored as 0 rather than NULL.
        ''' </summary>
        <Column(Storage:="_到貨金額", DbType:="Money NOT NULL")> _
        Public Property 到貨金額() As Decimal
            Get
                Return Me._到貨金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._到貨金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._到貨金額 = value
                    Me.SendPropertyChanged("到貨金額")
                End If
            End Set
        End Property

        Private _製作量 As Integer
        <Column(Storage:="_製作量", DbType:="Int NOT NULL")> _
        Public Property 製作量() As Integer
            Get
                Return Me._製作量
            End Get
            Set(ByVal value As Integer)
                If (Me._製作量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._製作量 = value
                    Me.SendPropertyChanged("製作量")
                End If
            End Set
        End Property

        Private _計入合版 As Boolean
        <Column(Storage:="_計入合版", DbType:="Bit NOT NULL")> _
        Public Property 計入合版() As Boolean
            Get
                Return Me._計入合版
            End Get
            Set(ByVal value As Boolean)
                If (Me._計入合版 <> value) Then
                    Me.SendPropertyChanging()
                    Me._計入合版 = value
                    Me.SendPropertyChanged("計入合版")
                End If
            End Set
        End Property

        Private _已製量 As Integer
        <Column(Storage:="_已製量", DbType:="Int NOT NULL")> _
        Public Property 已製量() As Integer
            Get
                Return Me._已製量
            End Get
            Set(ByVal value As Integer)
                If (Me._已製量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._已製量 = value
                    Me.SendPropertyChanged("已製量")
                End If
            End Set
        End Property

        Private _單張價 As Single
        ''' <summary>
        ''' Real maps to Single and carries the same limited precision as the 成本單價 columns.
        ''' </summary>
        <Column(Storage:="_單張價", DbType:="Real NOT NULL")> _
        Public Property 單張價() As Single
            Get
                Return Me._單張價
            End Get
            Set(ByVal value As Single)
                If (Me._單張價 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單張價 = value
                    Me.SendPropertyChanged("單張價")
                End If
            End Set
        End Property

        Private _已付款 As Boolean
        <Column(Storage:="_已付款", DbType:="Bit NOT NULL")> _
        Public Property 已付款() As Boolean
            Get
                Return Me._已付款
            End Get
            Set(ByVal value As Boolean)
                If (Me._已付款 <> value) Then
                    Me.SendPropertyChanging()
                    Me._已付款 = value
                    Me.SendPropertyChanged("已付款")
                End If
            End Set
        End Property

        Private _付款廠代 As String
        ''' <summary>
        ''' VarChar(8) non-Unicode, the same shape as 廠商代號; no association ties either column to
        ''' another table in this class.
        ''' </summary>
        <Column(Storage:="_付款廠代", DbType:="VarChar(8)")> _
        Public Property 付款廠代() As String
            Get
                Return Me._付款廠代
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款廠代, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款廠代 = value
                    Me.SendPropertyChanged("付款廠代")
                End If
            End Set
        End Property

        Private _最少量 As Integer
        ''' <summary>
        ''' 最少量 and 最多量 are stored independently, and neither setter looks at the other value.
        ''' </summary>
        <Column(Storage:="_最少量", DbType:="Int NOT NULL")> _
        Public Property 最少量() As Integer
            Get
                Return Me._最少量
            End Get
            Set(ByVal value As Integer)
                If (Me._最少量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._最少量 = value
                    Me.SendPropertyChanged("最少量")
                End If
            End Set
        End Property

        Private _最多量 As Integer
        <Column(Storage:="_最多量", DbType:="Int NOT NULL")> _
        Public Property 最多量() As Integer
            Get
                Return Me._最多量
            End Get
            Set(ByVal value As Integer)
                If (Me._最多量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._最多量 = value
                    Me.SendPropertyChanged("最多量")
                End If
            End Set
        End Property

        Private _警報 As Byte
        ''' <summary>
        ''' TinyInt code; 警報取消 below is a separate Bit column, and nothing here changes one when the
        ''' other changes.
        ''' </summary>
        <Column(Storage:="_警報", DbType:="TinyInt NOT NULL")> _
        Public Property 警報() As Byte
            Get
                Return Me._警報
            End Get
            Set(ByVal value As Byte)
                If (Me._警報 <> value) Then
                    Me.SendPropertyChanging()
                    Me._警報 = value
                    Me.SendPropertyChanged("警報")
                End If
            End Set
        End Property

        Private _警報取消 As Boolean
        <Column(Storage:="_警報取消", DbType:="Bit NOT NULL")> _
        Public Property 警報取消() As Boolean
            Get
                Return Me._警報取消
            End Get
            Set(ByVal value As Boolean)
                If (Me._警報取消 <> value) Then
                    Me.SendPropertyChanging()
                    Me._警報取消 = value
                    Me.SendPropertyChanged("警報取消")
                End If
            End Set
        End Property

        Private _暫停 As Boolean
        <Column(Storage:="_暫停", DbType:="Bit NOT NULL")> _
        Public Property 暫停() As Boolean
            Get
                Return Me._暫停
            End Get
            Set(ByVal value As Boolean)
                If (Me._暫停 <> value) Then
                    Me.SendPropertyChanging()
                    Me._暫停 = value
                    Me.SendPropertyChanged("暫停")
                End If
            End Set
        End Property

        Private _條碼號 As Integer
        <Column(Storage:="_條碼號", DbType:="Int NOT NULL")> _
        Public Property 條碼號() As Integer
            Get
                Return Me._條碼號
            End Get
            Set(ByVal value As Integer)
                If (Me._條碼號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._條碼號 = value
                    Me.SendPropertyChanged("條碼號")
                End If
            End Set
        End Property

        Private _旗標採購 As Boolean
        <Column(Storage:="_旗標採購", DbType:="Bit NOT NULL")> _
        Public Property 旗標採購() As Boolean
            Get
                Return Me._旗標採購
            End Get
            Set(ByVal value As Boolean)
                If (Me._旗標採購 <> value) Then
                    Me.SendPropertyChanging()
                    Me._旗標採購 = value
                    Me.SendPropertyChanged("旗標採購")
                End If
            End Set
        End Property

        Private _旗標排程 As Boolean
        <Column(Storage:="_旗標排程", DbType:="Bit NOT NULL")> _
        Public Property 旗標排程() As Boolean
            Get
                Return Me._旗標排程
            End Get
            Set(ByVal value As Boolean)
                If (Me._旗標排程 <> value) Then
                    Me.SendPropertyChanging()
                    Me._旗標排程 = value
                    Me.SendPropertyChanged("旗標排程")
                End If
            End Set
        End Property

        Private _前關數量 As Integer
        ''' <summary>
        ''' Last scalar column; like the others, it is written only through the compare, notify,
        ''' assign, notify sequence.
        ''' </summary>
        <Column(Storage:="_前關數量", DbType:="Int NOT NULL")> _
        Public Property 前關數量() As Integer
            Get
                Return Me._前關數量
            End Get
            Set(ByVal value As Integer)
                If (Me._前關數量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._前關數量 = value
                    Me.SendPropertyChanged("前關數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds the single D31一般明細 row tied to this one, loaded or assigned through dbD31一般明細.
        ''' </summary>
        Private _D31一般明細 As EntityRef(Of D31一般明細)
        ''' <summary>
        ''' IsForeignKey False makes this row the parent side: the detail row's D39序號 must equal
        ''' this 序號, and IsUnique declares at most one such row, so the property is a single
        ''' reference rather than a collection.
        ''' </summary>
        <Association(Name:="D39工單明細_D31一般明細", Storage:="_D31一般明細", ThisKey:="序號", OtherKey:="D39序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbD31一般明細() As D31一般明細
            Get
                ' Reading Entity may load the related row from the database when deferred loading
                ' is active, and returns Nothing when no matching row exists.
                Return Me._D31一般明細.Entity
            End Get
            Set(ByVal value As D31一般明細)
                Dim previousValue As D31一般明細 = Me._D31一般明細.Entity
                ' The body runs when the value differs, or when the reference has never been
                ' loaded or assigned; the second case lets a first assignment of Nothing mark the
                ' reference as assigned, so it will not load from the database later.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._D31一般明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Detaching the old child first clears this side and then clears that child's
                    ' back-reference, so the old row no longer points at this one.
                    If (Not (previousValue) Is Nothing) Then
                        Me._D31一般明細.Entity = Nothing
                        previousValue.vD39工單明細 = Nothing
                    End If
                    ' After storing the new child, its back-reference is set to this object so
                    ' both ends agree before submit.
                    Me._D31一般明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vD39工單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbD31一般明細")
                End If
            End Set
        End Property

        Private _D32面積明細 As EntityRef(Of D32面積明細)
        ''' <summary>
        ''' Same one-to-one parent pattern as dbD31一般明細, joined from 序號 to the detail row's D39序號.
        ''' </summary>
        <Association(Name:="D39工單明細_D32面積明細", Storage:="_D32面積明細", ThisKey:="序號", OtherKey:="D39序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbD32面積明細() As D32面積明細
            Get
                Return Me._D32面積明細.Entity
            End Get
            Set(ByVal value As D32面積明細)
                Dim previousValue As D32面積明細 = Me._D32面積明細.Entity
                ' Same change test as dbD31一般明細: the body runs on a different value or on a
                ' reference not yet loaded or assigned.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._D32面積明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._D32面積明細.Entity = Nothing
                        previousValue.vD39工單明細 = Nothing
                    End If
                    Me._D32面積明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vD39工單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbD32面積明細")
                End If
            End Set
        End Property

        Private _D33紙張明細 As EntityRef(Of D33紙張明細)
        ''' <summary>
        ''' Another one-to-one parent association on 序號; the setter below keeps both ends aligned in
        ''' the same order.
        ''' </summary>
        <Association(Name:="D39工單明細_D33紙張明細", Storage:="_D33紙張明細", ThisKey:="序號", OtherKey:="D39序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbD33紙張明細() As D33紙張明細
            Get
                Return Me._D33紙張明細.Entity
            End Get
            Set(ByVal value As D33紙張明細)
                Dim previousValue As D33紙張明細 = Me._D33紙張明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._D33紙張明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._D33紙張明細.Entity = Nothing
                        previousValue.vD39工單明細 = Nothing
                    End If
                    Me._D33紙張明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vD39工單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbD33紙張明細")
                End If
            End Set
        End Property

        Private _D35裝訂明細 As EntityRef(Of D35裝訂明細)
        ''' <summary>
        ''' Same pattern for D35裝訂明細; at most one detail row per 序號.
        ''' </summary>
        <Association(Name:="D39工單明細_D35裝訂明細", Storage:="_D35裝訂明細", ThisKey:="序號", OtherKey:="D39序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbD35裝訂明細() As D35裝訂明細
            Get
                Return Me._D35裝訂明細.Entity
            End Get
            Set(ByVal value As D35裝訂明細)
                Dim previousValue As D35裝訂明細 = Me._D35裝訂明細.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._D35裝訂明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._D35裝訂明細.Entity = Nothing
                        previousValue.vD39工單明細 = Nothing
                    End If
                    Me._D35裝訂明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vD39工單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbD35裝訂明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This field carries a db prefix unlike its siblings; the Storage string below must match
        ''' the field name exactly, because LINQ to SQL finds the field by that name.
        ''' </summary>
        Private _dbD34印刷明細 As EntityRef(Of D34印刷明細)
        ''' <summary>
        ''' Same one-to-one parent association on 序號 as the other four detail tables.
        ''' </summary>
        <Association(Name:="D39工單明細_D34印刷明細", Storage:="_dbD34印刷明細", ThisKey:="序號", OtherKey:="D39序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property dbD34印刷明細() As D34印刷明細
            Get
                Return Me._dbD34印刷明細.Entity
            End Get
            Set(ByVal value As D34印刷明細)
                Dim previousValue As D34印刷明細 = Me._dbD34印刷明細.Entity
                ' Same change test and detach, then attach, order as the other detail setters.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._dbD34印刷明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._dbD34印刷明細.Entity = Nothing
                        previousValue.vD39工單明細 = Nothing
                    End If
                    Me._dbD34印刷明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vD39工單明細 = Me
                    End If
                    Me.SendPropertyChanged("dbD34印刷明細")
                End If
            End Set
        End Property

        Private _vD21工單編號 As EntityRef(Of D21工單編號)
        ''' <summary>
        ''' IsForeignKey True makes this row the child: its 工單編號 must match a D21工單編號 row.
        ''' DeleteOnNull means that setting this reference to Nothing and submitting deletes this
        ''' row instead of leaving it without a parent. DeleteRule CASCADE only describes the
        ''' database rule, which LINQ to SQL uses when it creates the schema.
        ''' </summary>
        <Association(Name:="D21工單編號_D39工單明細", Storage:="_vD21工單編號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property vD21工單編號() As D21工單編號
            Get
                ' Reading Entity may trigger a deferred load of the parent row.
                Return Me._vD21工單編號.Entity
            End Get
            Set(ByVal value As D21工單編號)
                Dim previousValue As D21工單編號 = Me._vD21工單編號.Entity
                ' Same test as the detail setters: a differing value, or a reference not yet
                ' loaded or assigned.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._vD21工單編號.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Removing this row from the old parent's dbD39工單明細 collection keeps that
                    ' parent's list consistent with the new assignment.
                    If (Not (previousValue) Is Nothing) Then
                        Me._vD21工單編號.Entity = Nothing
                        previousValue.dbD39工單明細.Remove(Me)
                    End If
                    Me._vD21工單編號.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Adding to the new parent's collection before copying the key keeps both
                        ' sides in step within one setter call.
                        value.dbD39工單明細.Add(Me)
                        ' The key is written to the field directly, because the reference now has
                        ' an assigned value and the 工單編號 setter would throw on this very change.
                        ' For example, assigning a parent whose 工單編號 is "X1" makes 工單編號 read "X1"
                        ' at once.
                        Me._工單編號 = value.工單編號
                    Else
                        ' Clearing the parent also clears the key; with DeleteOnNull,
                        ' SubmitChanges then deletes this row.
                        Me._工單編號 = Nothing
                    End If
                    ' Only vD21工單編號 is named here; no separate change event is raised for 工單編號,
                    ' even though its value changed above.
                    Me.SendPropertyChanged("vD21工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised before each change; every raise carries the shared empty-name args.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' Raised after each change, naming the changed property.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can intercept every pre-change notification. Checking
        ''' the hidden backing field PropertyChangingEvent skips the raise when nothing is
        ''' subscribed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                ' Every raise passes the same shared instance, so nothing is allocated per change.
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike SendPropertyChanging, this builds a new args object on each call so listeners
        ''' receive the exact property name, and it allocates nothing when there are no subscribers.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
