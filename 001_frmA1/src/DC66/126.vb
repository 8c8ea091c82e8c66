' Maps one row of the database table East.VH41訂金新增 onto an object that LINQ to SQL can load, track
' and write back. Each column has a private storage field and a public property. Every property
' setter follows the same steps: compare the old and new values, and if they differ, raise
' PropertyChanging, assign the field, then raise PropertyChanged with the column's name. The
' shared changing-args instance and the two Send methods at the end are the only code the
' properties share. A DataContext listens to PropertyChanging to know which objects to update, and
' bindings listen to PropertyChanged.
Namespace DC66
    ''' <summary>
    ''' The Table attribute ties the class to the named table, and each Column attribute gives its
    ''' Storage field. Because of this, LINQ to SQL writes loaded values straight into the private
    ''' fields and skips the setters. Loading a row therefore raises no change events and does not
    ''' mark the object as changed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH41訂金新增")> _
    Public Class VH41訂金新增
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance serves every PropertyChanging event, so raising it allocates
        ''' nothing. Its property name is empty, so a handler can tell that some column is about to
        ''' change but not which one. Change tracking only needs that signal.
        ''' </summary>
        Private Shared emptyChangingEventArgs As  _
                    System.ComponentModel.PropertyChangingEventArgs = _
                    New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the primary-key column. A newly constructed object holds 0 here until
        ''' a caller sets it.
        ''' </summary>
        Private _條碼號 As Integer

        ''' <summary>
        ''' Columns that allow NULL use Nullable(Of T) fields, so a database NULL loads as Nothing
        ''' instead of being folded into 0 or False.
        ''' </summary>
        Private _D27序號 As System.Nullable(Of Integer)

        Private _採購單號 As String

        Private _應付月份 As String

        Private _D38條碼號 As System.Nullable(Of Integer)

        Private _發出日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' Money NOT NULL maps to a plain Decimal, so a new object starts at 0 rather than Nothing.
        ''' </summary>
        Private _採購量 As Decimal

        Private _財務對帳 As System.Nullable(Of Boolean)

        Private _D39序號 As Integer

        Private _計價公式 As Integer

        Private _工單編號 As String

        Private _工單組別 As System.Nullable(Of Integer)

        Private _D13序號 As System.Nullable(Of Integer)

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        ''' <summary>
        ''' Real columns map to Single, a 32-bit float. Amounts stored here carry float rounding,
        ''' unlike the Decimal money fields.
        ''' </summary>
        Private _成本單價 As Single

        Private _採購金額 As System.Nullable(Of Decimal)

        Private _X42序號B As System.Nullable(Of Integer)

        Private _出庫存 As System.Nullable(Of Integer)

        Private _到貨量 As Integer

        Private _入庫量 As Integer

        Private _在途量 As Integer

        Private _基本價 As System.Nullable(Of Integer)

        Private _訂配件 As System.Nullable(Of Boolean)

        Private _轉採購 As System.Nullable(Of Boolean)

        Private _轉發外 As System.Nullable(Of Boolean)

        Private _工單名稱 As String

        Private _特徵急件 As System.Nullable(Of Boolean)

        Private _特徵重做 As System.Nullable(Of Boolean)

        Private _業務 As System.Nullable(Of Integer)

        ''' <summary>
        ''' TinyInt maps to Byte, so this field can only hold 0 through 255.
        ''' </summary>
        Private _進度 As Byte

        Private _摘要 As String

        Private _可庫存 As System.Nullable(Of Boolean)

        Private _單位 As String

        Private _製程名稱 As String

        Private _品圖 As System.Nullable(Of Boolean)

        Private _配件分類 As String

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _低图 As String

        Private _高图 As String

        Private _ID As System.Nullable(Of Integer)

        Private _到貨金額 As System.Nullable(Of Decimal)

        Private _單張價 As Single

        Private _付現金 As System.Nullable(Of Boolean)

        Private _付款廠代 As String

        Private _X42序號 As Integer

        Private _訂單ID As Integer

        Private _統計ID As System.Nullable(Of Integer)

        Private _D11序號 As System.Nullable(Of Integer)

        Private _币別 As String

        Private _簡稱左 As String

        ''' <summary>
        ''' Sets no field. A new object starts with 0, False or Nothing in every column, and because
        ''' the setters are not called, it raises no events until a caller assigns a property.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 條碼號 is the only member marked IsPrimaryKey. LINQ to SQL uses it to match loaded rows to
        ''' cached objects and to pick the row in UPDATE and DELETE statements. LINQ to SQL does not
        ''' accept a change to this value on an object it is already tracking.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property 條碼號() As Integer
            Get
                Return Me._條碼號
            End Get
            Set
                ' Integer equality decides whether anything happens. Setting 5 over 5 raises
                ' neither event and leaves the object unmarked. Setting 6 over 5 runs all three
                ' steps below.
                If ((Me._條碼號 = value) _
                            = false) Then
                    ' PropertyChanging must fire before the field changes. A DataContext copies an
                    ' object's original values on the first such event, so assigning first would
                    ' record the new value as the original, and the UPDATE would miss the column.
                    Me.SendPropertyChanging
                    Me._條碼號 = value
                    ' Raised after the assignment, so a handler reading the property sees the new
                    ' value.
                    Me.SendPropertyChanged("條碼號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D27序號", DbType:="Int")> _
        Public Property D27序號() As System.Nullable(Of Integer)
            Get
                Return Me._D27序號
            End Get
            Set
                ' Nullable.Equals treats Nothing and Nothing as equal and Nothing and 0 as
                ' different. So setting 0 over Nothing raises both events. Comparing with VB's =
                ' would yield Nothing whenever either side is Nothing, and the If would then be
                ' false.
                If (Me._D27序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._D27序號 = value
                    Me.SendPropertyChanged("D27序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(10) is fixed length, so SQL Server pads shorter values with spaces. "P1" saved
        ''' here loads back as "P1" followed by eight spaces. Setting "P1" again then counts as a
        ''' change under the string comparison below.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10)")> _
        Public Property 採購單號() As String
            Get
                Return Me._採購單號
            End Get
            Set
                ' The shared String.Equals compares ordinally and is case-sensitive. "ab" over
                ' "AB" raises events. Unlike VB's = operator, it treats Nothing and "" as
                ' different, so assigning "" over Nothing also marks the column changed.
                If (String.Equals(Me._採購單號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._採購單號 = value
                    Me.SendPropertyChanged("採購單號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed-length and non-Unicode. Shorter values come back space-padded, just as
        ''' with the NChar column above.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If (String.Equals(Me._應付月份, value) = false) Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D38條碼號", DbType:="Int")> _
        Public Property D38條碼號() As System.Nullable(Of Integer)
            Get
                Return Me._D38條碼號
            End Get
            Set
                If (Me._D38條碼號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._D38條碼號 = value
                    Me.SendPropertyChanged("D38條碼號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only whole minutes. A Date with seconds is stored rounded, so after
        ''' a reload the value can differ from what was assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="SmallDateTime")> _
        Public Property 發出日期() As System.Nullable(Of Date)
            Get
                Return Me._發出日期
            End Get
            Set
                ' The comparison is on the full Date value, including seconds. Two times in the
                ' same minute still count as a change here, even though the column would store
                ' them alike.
                If (Me._發出日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._發出日期 = value
                    Me.SendPropertyChanged("發出日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal equality ignores scale. Setting 1.00 over 1.0 counts as equal, so no events fire
        ''' and the field keeps the old scale.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購量", DbType:="Money NOT NULL")> _
        Public Property 採購量() As Decimal
            Get
                Return Me._採購量
            End Get
            Set
                If ((Me._採購量 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購量 = value
                    Me.SendPropertyChanged("採購量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Bit has three states. Equals treats False and Nothing as different, so
        ''' switching between them raises events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_財務對帳", DbType:="Bit")> _
        Public Property 財務對帳() As System.Nullable(Of Boolean)
            Get
                Return Me._財務對帳
            End Get
            Set
                ' Same Nullable.Equals test as the other nullable columns. Setting Nothing over
                ' Nothing does nothing.
                If (Me._財務對帳.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._財務對帳 = value
                    Me.SendPropertyChanged("財務對帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Int with no default in the mapping. If a new object is inserted without setting
        ''' this, 0 is written.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set
                If ((Me._D39序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another required Int. It starts at 0 on new objects and is compared with plain = like
        ''' 條碼號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int NOT NULL")> _
        Public Property 計價公式() As Integer
            Get
                Return Me._計價公式
            End Get
            Set
                If ((Me._計價公式 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does not check length against the declared NVarChar(12). A longer value
        ''' passes here and only meets the column limit when changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column. Setting Nothing over a number raises both events, just as a number
        ''' over Nothing does.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int")> _
        Public Property 工單組別() As System.Nullable(Of Integer)
            Get
                Return Me._工單組別
            End Get
            Set
                If (Me._工單組別.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int")> _
        Public Property D13序號() As System.Nullable(Of Integer)
            Get
                Return Me._D13序號
            End Get
            Set
                If (Me._D13序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._D13序號 = value
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar is non-Unicode, unlike the NVarChar name columns. The setter accepts any string
        ''' and does not check its length against 8.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same limit of 12 as 工單編號 and 簡稱左. None of the three setters enforce it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real NOT NULL maps to a plain Single that defaults to 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")> _
        Public Property 成本單價() As Single
            Get
                Return Me._成本單價
            End Get
            Set
                ' Single equality follows IEEE rules. NaN never equals itself, so assigning NaN
                ' over NaN raises both events every time. 0 and -0 count as equal, so that switch
                ' raises nothing.
                If ((Me._成本單價 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal. Its Equals also ignores scale, so 2.50 over 2.5 is no change and the
        ''' field keeps 2.5.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購金額", DbType:="Money")> _
        Public Property 採購金額() As System.Nullable(Of Decimal)
            Get
                Return Me._採購金額
            End Get
            Set
                If (Me._採購金額.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._採購金額 = value
                    Me.SendPropertyChanged("採購金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A separate nullable column from X42序號 further down, which is NOT NULL. The two have
        ''' their own fields and change events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int")> _
        Public Property X42序號B() As System.Nullable(Of Integer)
            Get
                Return Me._X42序號B
            End Get
            Set
                If (Me._X42序號B.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int, so Nothing and 0 stay distinct values here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int")> _
        Public Property 出庫存() As System.Nullable(Of Integer)
            Get
                Return Me._出庫存
            End Get
            Set
                If (Me._出庫存.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This and the next two Int columns are NOT NULL. Each starts at 0 on a new object, and
        ''' the setter does no range or sign check.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨量", DbType:="Int NOT NULL")> _
        Public Property 到貨量() As Integer
            Get
                Return Me._到貨量
            End Get
            Set
                If ((Me._到貨量 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._到貨量 = value
                    Me.SendPropertyChanged("到貨量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫量", DbType:="Int NOT NULL")> _
        Public Property 入庫量() As Integer
            Get
                Return Me._入庫量
            End Get
            Set
                ' Plain Integer comparison, so a negative value is stored and reported like any
                ' other.
                If ((Me._入庫量 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._入庫量 = value
                    Me.SendPropertyChanged("入庫量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_在途量", DbType:="Int NOT NULL")> _
        Public Property 在途量() As Integer
            Get
                Return Me._在途量
            End Get
            Set
                ' Equal values are skipped, so resetting 在途量 to its current value sends nothing to
                ' bindings.
                If ((Me._在途量 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._在途量 = value
                    Me.SendPropertyChanged("在途量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int. Equals compares both the HasValue flag and the value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int")> _
        Public Property 基本價() As System.Nullable(Of Integer)
            Get
                Return Me._基本價
            End Get
            Set
                If (Me._基本價.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This and the next two flags are nullable Bit columns, so each can hold True, False or
        ''' Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂配件", DbType:="Bit")> _
        Public Property 訂配件() As System.Nullable(Of Boolean)
            Get
                Return Me._訂配件
            End Get
            Set
                If (Me._訂配件.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._訂配件 = value
                    Me.SendPropertyChanged("訂配件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉採購", DbType:="Bit")> _
        Public Property 轉採購() As System.Nullable(Of Boolean)
            Get
                Return Me._轉採購
            End Get
            Set
                If (Me._轉採購.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._轉採購 = value
                    Me.SendPropertyChanged("轉採購")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit")> _
        Public Property 轉發外() As System.Nullable(Of Boolean)
            Get
                Return Me._轉發外
            End Get
            Set
                ' False and Nothing are different here, so clearing a False flag to Nothing is
                ' submitted as a change.
                If (Me._轉發外.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(100). As with the other text columns, length is not checked before submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set
                If (String.Equals(Me._工單名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit")> _
        Public Property 特徵急件() As System.Nullable(Of Boolean)
            Get
                Return Me._特徵急件
            End Get
            Set
                ' Nullable Bit, using the same Equals test as the other flags.
                If (Me._特徵急件.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._特徵急件 = value
                    Me.SendPropertyChanged("特徵急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit")> _
        Public Property 特徵重做() As System.Nullable(Of Boolean)
            Get
                Return Me._特徵重做
            End Get
            Set
                If (Me._特徵重做.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._特徵重做 = value
                    Me.SendPropertyChanged("特徵重做")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int")> _
        Public Property 業務() As System.Nullable(Of Integer)
            Get
                Return Me._業務
            End Get
            Set
                ' Nullable Int. Equals compares both the HasValue flag and the value.
                If (Me._業務.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt NOT NULL maps to Byte. A caller passing a larger Integer, such as 300, fails in
        ''' the conversion before this setter runs, under VB's default overflow checking.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                ' Byte equality. 0 over a new object's default 0 raises no events.
                If ((Me._進度 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(4000), the largest fixed-size NVarChar. The ordinal comparison still walks the
        ''' whole string when lengths match.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(4000)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可庫存", DbType:="Bit")> _
        Public Property 可庫存() As System.Nullable(Of Boolean)
            Get
                Return Me._可庫存
            End Get
            Set
                ' Nullable Bit. Only a real change of state raises events.
                If (Me._可庫存.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._可庫存 = value
                    Me.SendPropertyChanged("可庫存")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set
                ' NVarChar(4). The setter stores any length and compares case-sensitively.
                If (String.Equals(Me._單位, value) = false) Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only string column mapped with CanBeNull false, and its DbType is NOT NULL. A new
        ''' object starts with Nothing here, so inserting it without setting this value fails at the
        ''' database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                ' Setting Nothing over a loaded value still raises both events. The setter does
                ' not block the null that the column forbids.
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit")> _
        Public Property 品圖() As System.Nullable(Of Boolean)
            Get
                Return Me._品圖
            End Get
            Set
                ' Nullable Bit, using the same Equals test as the other flags.
                If (Me._品圖.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._品圖 = value
                    Me.SendPropertyChanged("品圖")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(20)")> _
        Public Property 配件分類() As String
            Get
                Return Me._配件分類
            End Get
            Set
                ' NVarChar(20), compared ordinally. Trailing spaces make values unequal.
                If (String.Equals(Me._配件分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._配件分類 = value
                    Me.SendPropertyChanged("配件分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set
                ' Nullable Int. Nothing is kept distinct from 0.
                If (Me._訂單數量.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._訂單數量 = value
                    Me.SendPropertyChanged("訂單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(2), like 高图 below. The short limit is not checked by the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
        Public Property 低图() As String
            Get
                Return Me._低图
            End Get
            Set
                If (String.Equals(Me._低图, value) = false) Then
                    Me.SendPropertyChanging
                    Me._低图 = value
                    Me.SendPropertyChanged("低图")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same declared type and setter pattern as 低图. The two columns are stored and notified
        ''' independently.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
        Public Property 高图() As String
            Get
                Return Me._高图
            End Get
            Set
                If (String.Equals(Me._高图, value) = false) Then
                    Me.SendPropertyChanging
                    Me._高图 = value
                    Me.SendPropertyChanged("高图")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Despite its name, ID is an ordinary nullable column. The key LINQ to SQL uses is 條碼號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable money, compared with scale-insensitive Decimal equality, as 採購金額 is.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額", DbType:="Money")> _
        Public Property 到貨金額() As System.Nullable(Of Decimal)
            Get
                Return Me._到貨金額
            End Get
            Set
                If (Me._到貨金額.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._到貨金額 = value
                    Me.SendPropertyChanged("到貨金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real NOT NULL, handled like 成本單價. The NaN and -0 rules of Single equality apply.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單張價", DbType:="Real NOT NULL")> _
        Public Property 單張價() As Single
            Get
                Return Me._單張價
            End Get
            Set
                If ((Me._單張價 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單張價 = value
                    Me.SendPropertyChanged("單張價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit. Nothing, False and True are three distinct values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付現金", DbType:="Bit")> _
        Public Property 付現金() As System.Nullable(Of Boolean)
            Get
                Return Me._付現金
            End Get
            Set
                If (Me._付現金.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._付現金 = value
                    Me.SendPropertyChanged("付現金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8), the same declared type as 廠商代號. The two columns are set and tracked
        ''' separately.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款廠代", DbType:="VarChar(8)")> _
        Public Property 付款廠代() As String
            Get
                Return Me._付款廠代
            End Get
            Set
                If (String.Equals(Me._付款廠代, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付款廠代 = value
                    Me.SendPropertyChanged("付款廠代")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL counterpart to the nullable X42序號B. It defaults to 0 on new objects.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set
                If ((Me._X42序號 = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int. A new object inserted without setting it writes 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
        Public Property 訂單ID() As Integer
            Get
                Return Me._訂單ID
            End Get
            Set
                If ((Me._訂單ID = value) _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單ID = value
                    Me.SendPropertyChanged("訂單ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int. Equals compares both the HasValue flag and the value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統計ID", DbType:="Int")> _
        Public Property 統計ID() As System.Nullable(Of Integer)
            Get
                Return Me._統計ID
            End Get
            Set
                If (Me._統計ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._統計ID = value
                    Me.SendPropertyChanged("統計ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int, handled like D13序號 and D27序號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")> _
        Public Property D11序號() As System.Nullable(Of Integer)
            Get
                Return Me._D11序號
            End Get
            Set
                If (Me._D11序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(3). Longer input reaches the database unchanged by the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set
                If (String.Equals(Me._币別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._币別 = value
                    Me.SendPropertyChanged("币別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NVarChar(12) as 廠商簡稱, with its own field and change name.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱左", DbType:="NVarChar(12)")> _
        Public Property 簡稱左() As String
            Get
                Return Me._簡稱左
            End Get
            Set
                If (String.Equals(Me._簡稱左, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡稱左 = value
                    Me.SendPropertyChanged("簡稱左")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A DataContext that tracks this object subscribes here. It relies on each setter raising
        ''' this event before the field changes.
        ''' </summary>
        Public Event PropertyChanging As  _
                    System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Used by data binding and other observers. Each raise carries the name of the column that
        ''' changed.
        ''' </summary>
        Public Event PropertyChanged As  _
                    System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a subclass can add work to every setter through this single call. It
        ''' raises the event only when at least one handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field VB creates for the event. It is
            ' Nothing while no handler is attached.
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called after each field assignment with the property's own name as a string. Renaming a
        ''' property without updating that string would send a stale name to bindings.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                ' A new args object is built for each call, because each one carries a different
                ' property name. This differs from the shared instance used for PropertyChanging.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
