' Maps one row of the East.VH31採購摘要 table or view to an object that LINQ to SQL can read, track
' and write back, and reports every column edit to listeners. Each mapped property is backed by a
' private field with the same name plus a leading underscore. The Storage setting on each column
' lets LINQ to SQL fill that field directly while materializing rows, so loading raises no events.
' Every write through a property follows one sequence: compare with the stored value, raise
' PropertyChanging, assign, then raise PropertyChanged with the property's name. The read-only
' properties at the end are not columns; they rebuild display text or totals from the stored
' fields on each read.
Namespace DC66
''' <summary>
''' Only 條碼號 carries IsPrimaryKey, so LINQ to SQL keys its identity cache and the WHERE clause of
''' its UPDATE and DELETE statements on that column. No member sets IsVersion or UpdateCheck, so
''' under LINQ to SQL's defaults the original value of every mapped column is also compared when
''' updating. If the row was changed in the database since it was read, SubmitChanges reports a
''' change conflict instead of overwriting it.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH31採購摘要")> _
Public Class VH31採購摘要
    Implements ComponentModel.INotifyPropertyChanging, ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is passed with every PropertyChanging event, so a setter allocates
    ''' nothing for that event. Listeners therefore cannot learn from it which property is about to
    ''' change; only the later PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As ComponentModel.PropertyChangingEventArgs = New ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' These fields hold the column values and are written directly by LINQ to SQL when rows load.
    ''' A new instance starts with .NET defaults: Integer, Decimal, Single, Byte and Boolean fields
    ''' are 0 or False, Nullable fields are Nothing, and String fields are Nothing, including _製程名稱,
    ''' whose column is NOT NULL.
    ''' </summary>
    Private _條碼號 As Integer
    Private _D27序號 As System.Nullable(Of Integer)
    Private _採購單號 As String
    Private _應付月份 As String
    Private _關帳 As System.Nullable(Of Boolean)
    Private _日期 As System.Nullable(Of Date)
    Private _發出日期 As System.Nullable(Of Date)
    Private _材料客供 As Boolean
    Private _採購量 As Decimal
    Private _D39序號 As Integer
    Private _計價公式 As Integer
    Private _工單編號 As String
    Private _工單組別 As System.Nullable(Of Integer)
    Private _D13序號 As System.Nullable(Of Integer)
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _採購備註 As String
    Private _付款備註 As String
    ''' <summary>
    ''' Single, to match the SQL real column; the same holds for _單張價 below.
    ''' </summary>
    Private _成本單價 As Single
    Private _採購金額 As System.Nullable(Of Decimal)
    Private _天數 As System.Nullable(Of Integer)
    Private _X42序號B As System.Nullable(Of Integer)
    Private _訂單量 As System.Nullable(Of Integer)
    Private _損耗量 As System.Nullable(Of Integer)
    Private _D13採購量 As System.Nullable(Of Integer)
    Private _檢驗方式 As String
    Private _送貨樓層 As String
    Private _應到日期 As System.Nullable(Of Date)
    Private _庫存數量 As System.Nullable(Of Decimal)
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
    ''' Byte, matching the TinyInt column, so the value range is 0 to 255.
    ''' </summary>
    Private _進度 As Byte
    Private _摘要 As String
    Private _可庫存 As System.Nullable(Of Boolean)
    Private _單位 As String
    Private _已對帳 As System.Nullable(Of Boolean)
    Private _可付款 As System.Nullable(Of Boolean)
    Private _備品 As Integer
    Private _製程名稱 As String
    Private _品圖 As System.Nullable(Of Boolean)
    Private _配件分類 As String
    Private _訂單數量 As System.Nullable(Of Integer)
    Private _低图 As String
    Private _高图 As String
    Private _ID As System.Nullable(Of Integer)
    Private _IPQC As System.Nullable(Of Integer)
    Private _到貨備品 As Integer
    Private _到貨金額 As System.Nullable(Of Decimal)
    Private _單張價 As Single
    Private _付現金 As System.Nullable(Of Boolean)
    Private _財務對帳 As System.Nullable(Of Boolean)
    Private _付款廠代 As String
    Private _X42序號 As Integer
    Private _訂單ID As Integer
    Private _統計ID As System.Nullable(Of Integer)
    Private _D11序號 As System.Nullable(Of Integer)
    Private _稅列成本 As System.Nullable(Of Boolean)
    Private _币別 As String
    Private _採購RMB As System.Nullable(Of Single)
    Private _未稅RMB As System.Nullable(Of Single)
    Private _稅额RMB As System.Nullable(Of Single)
    Private _到貨金額RMB As System.Nullable(Of Single)
    Private _到貨未稅RMB As System.Nullable(Of Single)
    Private _到貨稅额RMB As System.Nullable(Of Single)
    Private _採購總量 As System.Nullable(Of Decimal)
    Private _退回原因 As String

    ''' <summary>
    ''' Sets no field, so every column keeps the default described for the fields until it is
    ''' assigned or loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The table's primary key and the column LINQ to SQL uses for object identity. Two instances
    ''' with the same 條碼號 in one DataContext are treated as the same row. A freshly constructed
    ''' instance has 0 here until it is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set(ByVal value As Integer)
            ' Value types are compared with =. Assigning 5 when the field already holds 5 raises
            ' no event, and LINQ to SQL then sees no change to submit.
            If ((Me._條碼號 = value) = False) Then
                ' Raising PropertyChanging before the field is overwritten lets a DataContext that
                ' tracks this entity capture the original value first. If the assignment came
                ' first, the tracked original would already hold the new value and the edit could
                ' go unnoticed by SubmitChanges.
                Me.SendPropertyChanging()
                Me._條碼號 = value
                ' The name passed here must match the property name exactly. Bound controls and
                ' other PropertyChanged listeners match on this string, and a typo would leave
                ' them showing stale data without any error.
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column. Nothing stands for SQL NULL and is a distinct value from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D27序號", DbType:="Int")> _
    Public Property D27序號() As System.Nullable(Of Integer)
        Get
            Return Me._D27序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of T).Equals treats two Nothing values as equal and Nothing versus any
            ' value as unequal. Going from Nothing to 0 therefore raises both events, while
            ' assigning Nothing again to a field already Nothing raises none.
            If (Me._D27序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NChar(10) is fixed-length, so SQL Server pads shorter values with trailing spaces. Saving
    ''' "A1" reads back as "A1" followed by eight spaces. Assigning "A1" again to a reloaded row
    ''' then compares unequal and counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10)")> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally and case-sensitively, so "abc" to "ABC" counts as a change.
            If (String.Equals(Me._採購單號, value) = False) Then
                Me.SendPropertyChanging()
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed-length and non-Unicode, so shorter values come back space-padded, and
    ''' characters outside the column's code page may not survive the round trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")> _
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

    ''' <summary>
    ''' A nullable Bit gives three states, True, False and Nothing. Code reading it must handle
    ''' Nothing separately from False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit")> _
    Public Property 關帳() As System.Nullable(Of Boolean)
        Get
            Return Me._關帳
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._關帳.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._關帳 = value
                Me.SendPropertyChanged("關帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only whole minutes and covers 1900-01-01 to 2079-06-06. A Date outside
    ''' that range fails when submitted, and seconds are rounded away in the stored value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="SmallDateTime")> _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The comparison uses full .NET precision. Changing 10:15:00 to 10:15:20 raises both
            ' events and marks the row changed, even though both values store the same minute.
            If (Me._日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As System.Nullable(Of Date)
        Get
            Return Me._發出日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._發出日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable Bit mapped to Boolean, so a new instance reads False. 採購單號S checks this flag
    ''' before anything else.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
    Public Property 材料客供() As Boolean
        Get
            Return Me._材料客供
        End Get
        Set(ByVal value As Boolean)
            If ((Me._材料客供 = value) = False) Then
                Me.SendPropertyChanging()
                Me._材料客供 = value
                Me.SendPropertyChanged("材料客供")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL maps to Decimal, and SQL money keeps four decimal places. Extra places in the
    ''' Decimal do not survive the round trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購量", DbType:="Money NOT NULL")> _
    Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set(ByVal value As Decimal)
            ' Decimal = compares numeric value and ignores scale, so replacing 1.0 with 1.00
            ' raises no events and is not tracked as an edit.
            If ((Me._採購量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL with no range check in the setter. Any Integer, including 0 and negatives, is
    ''' accepted and sent as is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other NOT NULL Int columns, this one cannot hold Nothing. A new instance submits 0
    ''' unless it is set first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int NOT NULL")> _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價公式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does no length check. The limit of 12 characters exists only in the column
    ''' definition.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12)")> _
    Public Property 工單編號() As String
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

    ''' <summary>
    ''' Nullable Int with the same Nothing-versus-0 change rule as the other nullable setters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int")> _
    Public Property 工單組別() As System.Nullable(Of Integer)
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._工單組別.Equals(value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._D13序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-Unicode VarChar(8). The read-only 代號 and 廠商 properties are computed from this field, but
    ''' setting it raises PropertyChanged only under the name 廠商代號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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
    ''' Passed together with _廠商代號 to the function behind 廠商, so a change here alters what 廠商
    ''' returns on its next read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(200) text, stored with no trimming or length check in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(200)")> _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._採購備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)")> _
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

    ''' <summary>
    ''' Real NOT NULL maps to Single, which carries about seven significant digits. Larger or finer
    ''' prices lose precision on storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            ' Single = treats NaN as unequal to itself. Assigning NaN to a field that already
            ' holds NaN still raises both events and marks the row changed.
            If ((Me._成本單價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money. Nothing is SQL NULL; the read-only totals at the end use the RMB columns,
    ''' not this one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購金額", DbType:="Money")> _
    Public Property 採購金額() As System.Nullable(Of Decimal)
        Get
            Return Me._採購金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._採購金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int")> _
    Public Property 天數() As System.Nullable(Of Integer)
        Get
            Return Me._天數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._天數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, separate from the non-nullable X42序號 further down. The setter does not tie the
    ''' two together in any way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int")> _
    Public Property X42序號B() As System.Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._X42序號B.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column. No setter derives one quantity from another, so 訂單量, 損耗量 and D13採購量 can
    ''' be changed independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單量", DbType:="Int")> _
    Public Property 訂單量() As System.Nullable(Of Integer)
        Get
            Return Me._訂單量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._訂單量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗量", DbType:="Int")> _
    Public Property 損耗量() As System.Nullable(Of Integer)
        Get
            Return Me._損耗量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._損耗量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._損耗量 = value
                Me.SendPropertyChanged("損耗量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13採購量", DbType:="Int")> _
    Public Property D13採購量() As System.Nullable(Of Integer)
        Get
            Return Me._D13採購量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._D13採購量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20) text stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檢驗方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨樓層, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL date has no time part, so any time of day in the assigned value is dropped when the row
    ''' is saved.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應到日期", DbType:="Date")> _
    Public Property 應到日期() As System.Nullable(Of Date)
        Get
            Return Me._應到日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._應到日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._應到日期 = value
                Me.SendPropertyChanged("應到日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(38,4) keeps four fractional digits. It is a separate column from the quantities
    ''' above and is not recalculated from them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存數量", DbType:="Decimal(38,4)")> _
    Public Property 庫存數量() As System.Nullable(Of Decimal)
        Get
            Return Me._庫存數量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._庫存數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; Nothing and 0 are distinct states here too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int")> _
    Public Property 出庫存() As System.Nullable(Of Integer)
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._出庫存.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 到貨量, 入庫量 and 在途量 are three independent NOT NULL Int columns. Setting one does not update the
    ''' others, so any relation between them is kept only by whoever assigns them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨量", DbType:="Int NOT NULL")> _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨量 = value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As Integer)
            If ((Me._入庫量 = value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As Integer)
            If ((Me._在途量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._在途量 = value
                Me.SendPropertyChanged("在途量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, separate from the Single price columns 成本單價 and 單張價.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int")> _
    Public Property 基本價() As System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._基本價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The nullable Bit flags in this class use Equals, so changing Nothing to False raises both
    ''' events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂配件", DbType:="Bit")> _
    Public Property 訂配件() As System.Nullable(Of Boolean)
        Get
            Return Me._訂配件
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._訂配件.Equals(value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._轉採購.Equals(value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._轉發外.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100), stored with no trimming or length check in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單名稱, value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._特徵急件.Equals(value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._特徵重做.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column; the setter stores the number without any lookup or validation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int")> _
    Public Property 業務() As System.Nullable(Of Integer)
        Get
            Return Me._業務
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._業務.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte, so only 0 to 255 fits. The read-only 進度S builds its text from
    ''' this field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4000), the widest text column here. Like every string setter, it does not trim or
    ''' check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(4000)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可庫存", DbType:="Bit")> _
    Public Property 可庫存() As System.Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._可庫存.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4) text stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對帳", DbType:="Bit")> _
    Public Property 已對帳() As System.Nullable(Of Boolean)
        Get
            Return Me._已對帳
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._已對帳.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._已對帳 = value
                Me.SendPropertyChanged("已對帳")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可付款", DbType:="Bit")> _
    Public Property 可付款() As System.Nullable(Of Boolean)
        Get
            Return Me._可付款
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._可付款.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._可付款 = value
                Me.SendPropertyChanged("可付款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, separate from 到貨備品 below. Neither setter touches the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備品", DbType:="Int NOT NULL")> _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._備品 = value) = False) Then
                Me.SendPropertyChanging()
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only string column that is explicitly non-nullable, through both NOT NULL and
    ''' CanBeNull:=False. The setter still accepts Nothing, and a new instance starts with Nothing
    ''' here, so the value must be assigned before the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit")> _
    Public Property 品圖() As System.Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._品圖.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20) text stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(20)")> _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._配件分類, value) = False) Then
                Me.SendPropertyChanging()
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
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._訂單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) holds at most two characters; 高图 below has the same limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this is an ordinary nullable column. It is not the key, which is 條碼號, and
    ''' it is not database-generated.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int whose number is converted to EI_IPQC by the read-only IPQCS property. A change
    ''' here raises PropertyChanged only as IPQC.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IPQC", DbType:="Int")> _
    Public Property IPQC() As System.Nullable(Of Integer)
        Get
            Return Me._IPQC
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._IPQC.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IPQC = value
                Me.SendPropertyChanged("IPQC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, independent of 備品 and 到貨量.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨備品", DbType:="Int NOT NULL")> _
    Public Property 到貨備品() As Integer
        Get
            Return Me._到貨備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨備品 = value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨備品 = value
                Me.SendPropertyChanged("到貨備品")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money, separate from 到貨金額RMB. Nothing in the class converts one into the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額", DbType:="Money")> _
    Public Property 到貨金額() As System.Nullable(Of Decimal)
        Get
            Return Me._到貨金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._到貨金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨金額 = value
                Me.SendPropertyChanged("到貨金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real NOT NULL; the same Single precision and NaN comparison rule as 成本單價 apply.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單張價", DbType:="Real NOT NULL")> _
    Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set(ByVal value As Single)
            If ((Me._單張價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單張價 = value
                Me.SendPropertyChanged("單張價")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付現金", DbType:="Bit")> _
    Public Property 付現金() As System.Nullable(Of Boolean)
        Get
            Return Me._付現金
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._付現金.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._付現金 = value
                Me.SendPropertyChanged("付現金")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_財務對帳", DbType:="Bit")> _
    Public Property 財務對帳() As System.Nullable(Of Boolean)
        Get
            Return Me._財務對帳
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._財務對帳.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._財務對帳 = value
                Me.SendPropertyChanged("財務對帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) like 廠商代號, but stored separately. The read-only properties use only 廠商代號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款廠代", DbType:="VarChar(8)")> _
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

    ''' <summary>
    ''' Non-nullable counterpart of X42序號B. A new instance submits 0 here unless it is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL. Despite its name, it is not the key and is not generated by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統計ID", DbType:="Int")> _
    Public Property 統計ID() As System.Nullable(Of Integer)
        Get
            Return Me._統計ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._統計ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")> _
    Public Property D11序號() As System.Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._D11序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅列成本", DbType:="Bit")> _
    Public Property 稅列成本() As System.Nullable(Of Boolean)
        Get
            Return Me._稅列成本
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._稅列成本.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅列成本 = value
                Me.SendPropertyChanged("稅列成本")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3) text. Nothing in the class reads it, and the RMB columns below are not converted
    ''' using it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Real. Nullable(Of Single).Equals relies on Single.Equals, which treats NaN as equal
    ''' to NaN. Unlike the non-nullable Single setters, assigning NaN twice here raises events only
    ''' once.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購RMB", DbType:="Real")> _
    Public Property 採購RMB() As System.Nullable(Of Single)
        Get
            Return Me._採購RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._採購RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購RMB = value
                Me.SendPropertyChanged("採購RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One of the two inputs to 总额RMB, with 稅额RMB. Setting either one raises PropertyChanged only
    ''' under its own name, never as 总额RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Real")> _
    Public Property 未稅RMB() As System.Nullable(Of Single)
        Get
            Return Me._未稅RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._未稅RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未稅RMB = value
                Me.SendPropertyChanged("未稅RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second input to 总额RMB; the total is not stored anywhere and is recomputed on each read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅额RMB", DbType:="Real")> _
    Public Property 稅额RMB() As System.Nullable(Of Single)
        Get
            Return Me._稅额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._稅额RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅额RMB = value
                Me.SendPropertyChanged("稅额RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored separately from the sum 到貨总额RMB computes. The class does not check that this column
    ''' equals 到貨未稅RMB plus 到貨稅额RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額RMB", DbType:="Real")> _
    Public Property 到貨金額RMB() As System.Nullable(Of Single)
        Get
            Return Me._到貨金額RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._到貨金額RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨金額RMB = value
                Me.SendPropertyChanged("到貨金額RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' First input to 到貨总额RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨未稅RMB", DbType:="Real")> _
    Public Property 到貨未稅RMB() As System.Nullable(Of Single)
        Get
            Return Me._到貨未稅RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._到貨未稅RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨未稅RMB = value
                Me.SendPropertyChanged("到貨未稅RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second input to 到貨总额RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨稅额RMB", DbType:="Real")> _
    Public Property 到貨稅额RMB() As System.Nullable(Of Single)
        Get
            Return Me._到貨稅额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._到貨稅额RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._到貨稅额RMB = value
                Me.SendPropertyChanged("到貨稅额RMB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money, separate from the non-nullable 採購量 Money column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購總量", DbType:="Money")> _
    Public Property 採購總量() As System.Nullable(Of Decimal)
        Get
            Return Me._採購總量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._採購總量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購總量 = value
                Me.SendPropertyChanged("採購總量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(12) text stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退回原因", DbType:="NVarChar(12)")> _
    Public Property 退回原因() As String
        Get
            Return Me._退回原因
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._退回原因, value) = False) Then
                Me.SendPropertyChanging()
                Me._退回原因 = value
                Me.SendPropertyChanged("退回原因")
            End If
        End Set
    End Property

    ''' <summary>
    ''' LINQ to SQL subscribes to this event when it tracks the entity, which is why every setter
    ''' raises it before writing.
    ''' </summary>
    Public Event PropertyChanging As ComponentModel.PropertyChangingEventHandler Implements ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each real change with the changed property's name. Read-only derived properties
    ''' are never named in it.
    ''' </summary>
    Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable: an override must still raise PropertyChanging before the setter assigns, or a
    ''' tracking DataContext loses the original value. The check against Nothing skips raising when
    ''' nobody has subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is built for each call so it can carry the specific property name, unlike
    ''' the shared instance used for PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Recomputed from _廠商代號 on every read and never cached. Because no PropertyChanged is raised
    ''' under the name 代號, listeners keyed on that name are not told when 廠商代號 changes.
    ''' Bindable(True) exposes it to data binding, and RefreshProperties.Repaint asks designers to
    ''' repaint after a change.
    ''' </summary>
    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Reads the field rather than the property, so the call has no side effects and raises
            ' no events.
            Return Data_東莞_廠商代號_X(_廠商代號)
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 廠商() As String
        Get
            ' Passes both the vendor code and the short name to Data_東莞_廠商簡稱_X, so a change to
            ' either field can alter the result.
            Return Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 進度S() As String
        Get
            ' Passes the raw Byte 0 to 255 from _進度 and returns whatever text Data_進度東莞 gives;
            ' nothing is stored.
            Return Data_進度東莞(_進度)
        End Get
    End Property

   ''' <summary>
   ''' Not a mapped column, so it is never loaded from or written to the database. It is rebuilt
   ''' from two stored fields on every read.
   ''' </summary>
   <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 总额RMB() As Decimal
        Get

            ' Each term passes 0.0F as IsNull's fallback for its nullable Single field. The two
            ' results are added and returned as Decimal, so changing either field changes the next
            ' read.
            Return Vic.VFunction.IsNull(_未稅RMB, 0.0F) + Vic.VFunction.IsNull(_稅额RMB, 0.0F)

        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 到貨总额RMB() As Decimal
        Get
            ' Same construction as 总额RMB, but built from the arrival untaxed and tax fields rather
            ' than the purchase ones.
            Return Vic.VFunction.IsNull(_到貨未稅RMB, 0.0F) + Vic.VFunction.IsNull(_到貨稅额RMB, 0.0F)
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property IPQCS() As String
        Get
            ' Converts the nullable number in _IPQC to the EI_IPQC type and returns the text form
            ' of the result. Any mapping from numbers to names therefore comes from EI_IPQC's
            ' definition.
            Return CType(_IPQC, EI_IPQC).ToString()
        End Get
    End Property

    <Global.System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), Global.System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 採購單號S() As String
        Get
            ' When materials are customer-supplied, the fixed text " 客供 ", padded with a space on
            ' each side, replaces the order number even if _採購單號 holds a value. For example, with
            ' 材料客供 True and 採購單號 "P001", the result is " 客供 ", not "P001".
            If _材料客供 Then Return " 客供 "
            ' Otherwise the stored order number is passed through IsNull with an empty-string
            ' fallback. Any NChar padding from the database is returned unchanged.
            Return Vic.VFunction.IsNull(_採購單號, "")
        End Get
    End Property

End Class
End Namespace
