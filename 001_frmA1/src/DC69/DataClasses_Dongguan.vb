' Maps five East-schema database objects onto LINQ to SQL row classes, one class each. Every
' column is bound through a ColumnAttribute whose Storage names the private field, so a
' DataContext query fills the fields directly without running the setters. No class marks a
' primary key or raises change notifications, so the instances serve as query results rather than
' tracked, updatable entities. VD16, VD03 and VD04 add two unmapped read-only properties that pass
' the stored 客戶代號 and 客戶簡稱 to Data_東莞_客戶代號_X and Data_東莞_客戶簡稱_X on every read. VD03 and VD04 share
' all columns except 年月, as do VD05 and VD06, which also differ in which RMB columns allow null.
Namespace DC69
    ''' <summary>
    ''' The Name is schema-qualified and LINQ to SQL puts it into the generated SQL as written, so
    ''' renaming the object or moving it to another schema means changing this string, not the class
    ''' name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD16訂單退款年度")> _
    Public Class VD16訂單退款年度
        ''' <summary>
        ''' Backing fields are the real targets of materialization: Storage in each ColumnAttribute
        ''' points here, so a query writes these fields by reflection and the property setters below
        ''' run only when application code assigns a value.
        ''' </summary>
        Private _年 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單分帳 As Integer

        Private _幣別 As String

        ''' <summary>
        ''' This count is spelled 笔数 here, while VD03 and VD04 call their count column 訂單筆數; code
        ''' that reads several of these classes must use each member name exactly as it stands.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        ''' <summary>
        ''' The Money columns arrive as Decimal while the Float columns beside them arrive as
        ''' Double, so arithmetic that mixes 訂單金額 with 未稅金額 or the RMB fields yields a Double and
        ''' loses Decimal's exact cents.
        ''' </summary>
        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _未稅金額 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' LINQ to SQL needs a public parameterless constructor to create each row before filling
        ''' its fields; adding a constructor with parameters and removing this one would make every
        ''' query on the class fail at run time.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Char(4) is fixed width, so a shorter value stored on the server comes back padded with
        ''' trailing spaces; compare against trimmed text if the data can be shorter than four
        ''' characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side and compares ordinally,
                ' so assigning "" over Nothing counts as a change and is stored, while assigning
                ' the same text again leaves the field untouched.
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False together with NOT NULL declares that the column never carries a database
        ''' null; 客戶代號 is also the key that 代號 and 客戶 pass on, so those two rely on it being filled.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶代號, value) = False Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar keeps Unicode text, unlike the VarChar 客戶代號 column, and limits the stored short
        ''' name to twelve characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶簡稱, value) = False Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL maps to a plain Integer, so a freshly constructed instance reports 0 here
        ''' until a query or an assignment fills it; 0 therefore cannot be told apart from an unset
        ''' value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' Integer equality is exact, so this guard only skips the store when the value is
                ' identical; the result is the same as assigning unconditionally.
                If (Me._服務業務 = value) = False Then
                    Me._服務業務 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._服務姓名, value) = False Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If (Me._訂單分帳 = value) = False Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 幣別 is a three-character text code, separate from the Byte 帳款幣別 that VD03 and VD04 also
        ''' carry; this class has only the text form.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
        Public Property 幣別() As String
            Get
                Return Me._幣別
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._幣別, value) = False Then
                    Me._幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Integer keeps a database null distinct from zero, so a missing count reads as
        ''' Nothing rather than 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of T).Equals treats two empty values as equal and an empty value as
                ' unequal to any number, so Nothing over Nothing is skipped while Nothing over 0
                ' is stored.
                If Me._笔数.Equals(value) = False Then
                    Me._笔数 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Me._訂單數量.Equals(value) = False Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Decimal, keeping the server's fixed four decimal places without binary
        ''' rounding.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._訂單金額.Equals(value) = False Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float maps to Double; sums of these values can carry small binary rounding errors, so
        ''' compare them with a tolerance rather than with exact equality.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Nullable(Of Double).Equals relies on Double.Equals, which treats NaN as equal to
                ' NaN, so unlike the = comparison used for the non-nullable Double fields in VD05,
                ' a NaN assigned over NaN is skipped.
                If Me._未稅金額.Equals(value) = False Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未稅RMB.Equals(value) = False Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._訂單RMB.Equals(value) = False Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
        Public Property 稅額RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._稅額RMB.Equals(value) = False Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 退款金額 uses the same Money to Decimal mapping as 訂單金額, so the two can be subtracted
        ''' exactly when both have values; if either is Nothing the lifted result is Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._退款金額.Equals(value) = False Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bindable marks the property for data-binding tools, and RefreshProperties.Repaint asks a
        ''' designer or property grid to redraw when the value changes; neither affects LINQ to SQL.
        ''' </summary>
        <ComponentModel.Bindable(True)>
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 代號() As String
            Get
                ' Evaluated on every read from the current _客戶代號, with nothing cached. Having no
                ' ColumnAttribute, it is not part of the mapping and cannot be translated into
                ' SQL, so filter or sort on 客戶代號 inside queries and use this only on materialized
                ' rows.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <ComponentModel.Bindable(True)>
        Public ReadOnly Property 客戶() As String
            Get
                ' Passes both the code and the stored short name, so the result can depend on
                ' either value; it is recomputed whenever the property is read.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Monthly counterpart of VD04: the same columns plus 年月, so each row covers one month for a
    ''' customer and account split.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD03訂單月份")> _
    Public Class VD03訂單月份
        Private _年 As String

        ''' <summary>
        ''' 年月 is the only column VD03 has and VD04 lacks; code that treats the two classes alike
        ''' must not depend on it.
        ''' </summary>
        Private _年月 As String

        Private _服務姓名 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _訂單分帳 As Integer

        ''' <summary>
        ''' TinyInt NOT NULL maps to Byte, which limits the stored value to 0 through 255.
        ''' </summary>
        Private _營業稅別 As Byte

        ''' <summary>
        ''' Decimal(5,2) allows at most three integer digits and two decimals, so the column ranges
        ''' from -999.99 to 999.99.
        ''' </summary>
        Private _營業稅率 As Decimal

        Private _帳款幣別 As Byte

        ''' <summary>
        ''' A VarChar(1) column is mapped to a single nullable Char; a database null becomes Nothing
        ''' rather than a string.
        ''' </summary>
        Private _分帳 As System.Nullable(Of Char)

        Private _幣別 As String

        ''' <summary>
        ''' Real maps to Single, which holds only about seven significant digits, so it carries less
        ''' precision than the Double RMB fields.
        ''' </summary>
        Private _匯率 As System.Nullable(Of Single)

        Private _訂單筆數 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' 退後金額 sits beside 訂單金額 and 退款金額 as a third Money column; this class reads it from the
        ''' server and does not compute it from the other two.
        ''' </summary>
        Private _退後金額 As System.Nullable(Of Decimal)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' 總額RMB is the one RMB column VD03 and VD04 have that VD16 lacks; it is read from the
        ''' server like the others.
        ''' </summary>
        Private _總額RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Required parameterless constructor through which LINQ to SQL builds each row before
        ''' writing the fields named in Storage.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(7) is fixed width; a value shorter than seven characters comes back padded with
        ''' trailing spaces.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                ' Guarded like every other string setter: an ordinal comparison that is safe with
                ' Nothing, so only a real change replaces the stored text.
                If String.Equals(Me._年月, value) = False Then
                    Me._年月 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Here 服務姓名 may be null, while VD05 and VD06 declare the same column NOT NULL; code shared
        ''' between these classes must allow Nothing for this one.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._服務姓名, value) = False Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same non-nullable VarChar(8) mapping as in VD16, and the value that the 代號 and 客戶
        ''' properties below read.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶代號, value) = False Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶簡稱, value) = False Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 訂單分帳 is a non-nullable Integer in all three customer classes, so it defaults to 0 on a
        ''' new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If (Me._訂單分帳 = value) = False Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another Byte-backed TinyInt column; it takes 0 through 255 and is never null for this
        ''' class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If (Me._營業稅別 = value) = False Then
                    Me._營業稅別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Decimal(5,2) value comes back with its scale, so 13 on the server reads as 13.00.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so assigning 13 over 13.00 counts as no change
                ' and the stored scale stays as read.
                If (Me._營業稅率 = value) = False Then
                    Me._營業稅率 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 帳款幣別 is a TinyInt held as Byte, unlike the three-character text 幣別 column in the same
        ''' row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If (Me._帳款幣別 = value) = False Then
                    Me._帳款幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The VarChar(1) column becomes a nullable Char, so a non-null value is exactly one
        ''' character.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")> _
        Public Property 分帳() As System.Nullable(Of Char)
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' Nullable Char comparison by Equals treats two empty values as equal and compares
                ' characters exactly, so "A" and "a" count as different.
                If Me._分帳.Equals(value) = False Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
        Public Property 幣別() As String
            Get
                Return Me._幣別
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._幣別, value) = False Then
                    Me._幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Real to Single: rates kept here round after about seven significant digits, which should
        ''' be allowed for when converting amounts to RMB.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As System.Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As System.Nullable(Of Single))
                ' Nullable(Of Single).Equals uses Single.Equals, so a NaN assigned over NaN is
                ' treated as no change, as with the nullable Double fields.
                If Me._匯率.Equals(value) = False Then
                    Me._匯率 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Named 訂單筆數 here and in VD04, unlike 笔数 in VD16, although the mapping is the same
        ''' nullable Int.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
        Public Property 訂單筆數() As System.Nullable(Of Integer)
            Get
                Return Me._訂單筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Me._訂單筆數.Equals(value) = False Then
                    Me._訂單筆數 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Me._訂單數量.Equals(value) = False Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._訂單金額.Equals(value) = False Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._退款金額.Equals(value) = False Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Money column; when it is empty, expressions that combine it with other amounts
        ''' through lifted operators come out Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退後金額", DbType:="Money")> _
        Public Property 退後金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退後金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._退後金額.Equals(value) = False Then
                    Me._退後金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._訂單RMB.Equals(value) = False Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未稅RMB.Equals(value) = False Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
        Public Property 稅額RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._稅額RMB.Equals(value) = False Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float column that may be null; read it with GetValueOrDefault or a HasValue check before
        ''' doing arithmetic on plain Doubles.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額RMB", DbType:="Float")> _
        Public Property 總額RMB() As System.Nullable(Of Double)
            Get
                Return Me._總額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._總額RMB.Equals(value) = False Then
                    Me._總額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same unmapped, bindable helper as in VD16, driven solely by _客戶代號.
        ''' </summary>
        <ComponentModel.Bindable(True)>
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 代號() As String
            Get
                ' Reads the field rather than the property; the result is the same because the
                ' getter just returns it.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <ComponentModel.Bindable(True)>
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 客戶() As String
            Get
                ' Not usable inside a LINQ to SQL query for the same reason as 代號; apply it after
                ' materialization.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Yearly counterpart of VD03, with identical columns except 年月, so each row is one year for a
    ''' customer and account split.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD04訂單年度")> _
    Public Class VD04訂單年度
        Private _年 As String

        Private _服務姓名 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _訂單分帳 As Integer

        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        Private _帳款幣別 As Byte

        ''' <summary>
        ''' Same VarChar(1) to nullable Char mapping as VD03, with Nothing for a database null.
        ''' </summary>
        Private _分帳 As System.Nullable(Of Char)

        Private _幣別 As String

        ''' <summary>
        ''' Real mapped to nullable Single, limited to about seven significant digits.
        ''' </summary>
        Private _匯率 As System.Nullable(Of Single)

        Private _訂單筆數 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _退款金額 As System.Nullable(Of Decimal)

        Private _退後金額 As System.Nullable(Of Decimal)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _總額RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Parameterless constructor LINQ to SQL needs in order to create rows of this class.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The year is the coarsest grouping column here; with no 年月, rows of different months are
        ''' not told apart in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable 服務姓名, matching VD03 and VD16 rather than the NOT NULL version in VD05 and VD06.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._服務姓名, value) = False Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False mirrors the NOT NULL column; the two customer helper properties below
        ''' read this value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶代號, value) = False Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._客戶簡稱, value) = False Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If (Me._訂單分帳 = value) = False Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt NOT NULL as Byte, so values outside 0 through 255 cannot be held.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If (Me._營業稅別 = value) = False Then
                    Me._營業稅別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal(5,2) range as in VD03, from -999.99 to 999.99.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._營業稅率 = value) = False Then
                    Me._營業稅率 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If (Me._帳款幣別 = value) = False Then
                    Me._帳款幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A single nullable character, compared case-sensitively by the setter guard.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")> _
        Public Property 分帳() As System.Nullable(Of Char)
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If Me._分帳.Equals(value) = False Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")> _
        Public Property 幣別() As String
            Get
                Return Me._幣別
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._幣別, value) = False Then
                    Me._幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Single; check HasValue before multiplying, because a missing rate otherwise
        ''' turns any lifted product into Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As System.Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As System.Nullable(Of Single))
                If Me._匯率.Equals(value) = False Then
                    Me._匯率 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")> _
        Public Property 訂單筆數() As System.Nullable(Of Integer)
            Get
                Return Me._訂單筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Me._訂單筆數.Equals(value) = False Then
                    Me._訂單筆數 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Me._訂單數量.Equals(value) = False Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money mapped to nullable Decimal, exact to four decimal places on the server side.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._訂單金額.Equals(value) = False Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._退款金額.Equals(value) = False Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 退後金額 is read as stored; this class does not recompute it from 訂單金額 and 退款金額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退後金額", DbType:="Money")> _
        Public Property 退後金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退後金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If Me._退後金額.Equals(value) = False Then
                    Me._退後金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._訂單RMB.Equals(value) = False Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未稅RMB.Equals(value) = False Then
                    Me._未稅RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")> _
        Public Property 稅額RMB() As System.Nullable(Of Double)
            Get
                Return Me._稅額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._稅額RMB.Equals(value) = False Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last mapped column of this class; like the other RMB values it is a nullable Double read
        ''' straight from the server.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額RMB", DbType:="Float")> _
        Public Property 總額RMB() As System.Nullable(Of Double)
            Get
                Return Me._總額RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._總額RMB.Equals(value) = False Then
                    Me._總額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bindable helper recomputed on every read from the stored customer code and never sent to
        ''' the database.
        ''' </summary>
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <ComponentModel.Bindable(True)>
        Public ReadOnly Property 代號() As String
            Get
                ' Delegates entirely to Data_東莞_客戶代號_X; whatever that returns for the stored code
                ' is what binding shows.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
        <ComponentModel.Bindable(True)>
        Public ReadOnly Property 客戶() As String
            Get
                ' Hands over both the code and the short name, and is evaluated afresh on each
                ' read.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Monthly per-person summary keyed by 服務業務 rather than by customer; unlike the customer
    ''' classes it has no 代號 or 客戶 helper.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD05訂單業務總覽月份")> _
    Public Class VD05訂單業務總覽月份
        Private _年 As String

        Private _年月 As String

        ''' <summary>
        ''' Int NOT NULL mapped to Integer; this numeric column, not the name, is the per-person key
        ''' in this class and VD06.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        ''' <summary>
        ''' Only 訂單RMB and 未出RMB are nullable in this class; the other RMB columns are declared NOT
        ''' NULL and map to plain Double.
        ''' </summary>
        Private _訂單RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' A non-nullable Double: a database null in this column cannot be stored in the field, and
        ''' LINQ to SQL reports an error while materializing the row.
        ''' </summary>
        Private _出貨RMB As Double

        Private _未出RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Plain Double like 出貨RMB, so a new instance shows 0.0 until a query fills it.
        ''' </summary>
        Private _未對RMB As Double

        Private _應收RMB As Double

        Private _已收RMB As Double

        Private _折讓RMB As Double

        Private _未收RMB As Double

        Private _應退RMB As Double

        Private _已退RMB As Double

        Private _未退RMB As Double

        ''' <summary>
        ''' Parameterless constructor used by LINQ to SQL to build each summary row.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Seven fixed characters; with 年 it is one of the two time columns of this monthly class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._年月, value) = False Then
                    Me._年月 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If (Me._服務業務 = value) = False Then
                    Me._服務業務 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL here, unlike the nullable 服務姓名 in the customer classes, so rows of this class
        ''' are expected to carry a name.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._服務姓名, value) = False Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._訂單RMB.Equals(value) = False Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float NOT NULL to Double; a database null cannot be represented and would make the query
        ''' fail while loading the row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨RMB", DbType:="Float NOT NULL")> _
        Public Property 出貨RMB() As Double
            Get
                Return Me._出貨RMB
            End Get
            Set(ByVal value As Double)
                ' The = operator on Double is false for NaN against NaN, so assigning NaN always
                ' writes the field, while other identical values are skipped.
                If (Me._出貨RMB = value) = False Then
                    Me._出貨RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable like 訂單RMB, so totals mixing it with the plain Double columns need
        ''' GetValueOrDefault or a HasValue check.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未出RMB", DbType:="Float")> _
        Public Property 未出RMB() As System.Nullable(Of Double)
            Get
                Return Me._未出RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未出RMB.Equals(value) = False Then
                    Me._未出RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable Double that defaults to 0.0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未對RMB", DbType:="Float NOT NULL")> _
        Public Property 未對RMB() As Double
            Get
                Return Me._未對RMB
            End Get
            Set(ByVal value As Double)
                If (Me._未對RMB = value) = False Then
                    Me._未對RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NOT NULL Float mapping as the neighbouring RMB columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收RMB", DbType:="Float NOT NULL")> _
        Public Property 應收RMB() As Double
            Get
                Return Me._應收RMB
            End Get
            Set(ByVal value As Double)
                If (Me._應收RMB = value) = False Then
                    Me._應收RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable; a zero read from the server and an unfilled instance look the same.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收RMB", DbType:="Float NOT NULL")> _
        Public Property 已收RMB() As Double
            Get
                Return Me._已收RMB
            End Get
            Set(ByVal value As Double)
                If (Me._已收RMB = value) = False Then
                    Me._已收RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Float NOT NULL mapped to Double, with the same null restriction as 出貨RMB.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓RMB", DbType:="Float NOT NULL")> _
        Public Property 折讓RMB() As Double
            Get
                Return Me._折讓RMB
            End Get
            Set(ByVal value As Double)
                If (Me._折讓RMB = value) = False Then
                    Me._折讓RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain Double; the class reads it as stored and computes nothing from the other RMB
        ''' columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收RMB", DbType:="Float NOT NULL")> _
        Public Property 未收RMB() As Double
            Get
                Return Me._未收RMB
            End Get
            Set(ByVal value As Double)
                If (Me._未收RMB = value) = False Then
                    Me._未收RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable Double, equal to 0.0 until a query fills it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應退RMB", DbType:="Float NOT NULL")> _
        Public Property 應退RMB() As Double
            Get
                Return Me._應退RMB
            End Get
            Set(ByVal value As Double)
                If (Me._應退RMB = value) = False Then
                    Me._應退RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same NOT NULL Float mapping, so a database null here also fails materialization.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已退RMB", DbType:="Float NOT NULL")> _
        Public Property 已退RMB() As Double
            Get
                Return Me._已退RMB
            End Get
            Set(ByVal value As Double)
                If (Me._已退RMB = value) = False Then
                    Me._已退RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last column of the monthly summary; the yearly VD06 maps the same name as a nullable
        ''' Double.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未退RMB", DbType:="Float NOT NULL")> _
        Public Property 未退RMB() As Double
            Get
                Return Me._未退RMB
            End Get
            Set(ByVal value As Double)
                If (Me._未退RMB = value) = False Then
                    Me._未退RMB = value
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Yearly counterpart of VD05 with the same columns except 年月; every RMB column here is
    ''' nullable, so code moving values from VD06 into a VD05-shaped row must supply defaults.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD06訂單業務總覽年度")> _
    Public Class VD06訂單業務總覽年度
        Private _年 As String

        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Nullable here but NOT NULL in VD05, so shared code must treat Nothing as possible for
        ''' this class.
        ''' </summary>
        Private _出貨RMB As System.Nullable(Of Double)

        Private _未出RMB As System.Nullable(Of Double)

        Private _未對RMB As System.Nullable(Of Double)

        Private _應收RMB As System.Nullable(Of Double)

        Private _已收RMB As System.Nullable(Of Double)

        Private _折讓RMB As System.Nullable(Of Double)

        Private _未收RMB As System.Nullable(Of Double)

        Private _應退RMB As System.Nullable(Of Double)

        Private _已退RMB As System.Nullable(Of Double)

        Private _未退RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Parameterless constructor LINQ to SQL requires for this class.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' With no 年月 column, 年 together with 服務業務 is the finest grouping this class exposes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable Integer person key, the same mapping as in VD05.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If (Me._服務業務 = value) = False Then
                    Me._服務業務 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL, as in VD05, so the name is expected to be present on every row.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If String.Equals(Me._服務姓名, value) = False Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")> _
        Public Property 訂單RMB() As System.Nullable(Of Double)
            Get
                Return Me._訂單RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._訂單RMB.Equals(value) = False Then
                    Me._訂單RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Double; Nothing means the server returned null, distinct from 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨RMB", DbType:="Float")> _
        Public Property 出貨RMB() As System.Nullable(Of Double)
            Get
                Return Me._出貨RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Nullable(Of Double).Equals treats NaN as equal to NaN, unlike the guard on the
                ' same column in VD05, so identical NaN values are skipped here.
                If Me._出貨RMB.Equals(value) = False Then
                    Me._出貨RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未出RMB", DbType:="Float")> _
        Public Property 未出RMB() As System.Nullable(Of Double)
            Get
                Return Me._未出RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未出RMB.Equals(value) = False Then
                    Me._未出RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable in this class; lifted arithmetic with it yields Nothing whenever it is empty.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未對RMB", DbType:="Float")> _
        Public Property 未對RMB() As System.Nullable(Of Double)
            Get
                Return Me._未對RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未對RMB.Equals(value) = False Then
                    Me._未對RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same nullable Float mapping as the other RMB columns in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收RMB", DbType:="Float")> _
        Public Property 應收RMB() As System.Nullable(Of Double)
            Get
                Return Me._應收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._應收RMB.Equals(value) = False Then
                    Me._應收RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收RMB", DbType:="Float")> _
        Public Property 已收RMB() As System.Nullable(Of Double)
            Get
                Return Me._已收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._已收RMB.Equals(value) = False Then
                    Me._已收RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓RMB", DbType:="Float")> _
        Public Property 折讓RMB() As System.Nullable(Of Double)
            Get
                Return Me._折讓RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._折讓RMB.Equals(value) = False Then
                    Me._折讓RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable; check HasValue before using it in a plain Double calculation.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收RMB", DbType:="Float")> _
        Public Property 未收RMB() As System.Nullable(Of Double)
            Get
                Return Me._未收RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._未收RMB.Equals(value) = False Then
                    Me._未收RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應退RMB", DbType:="Float")> _
        Public Property 應退RMB() As System.Nullable(Of Double)
            Get
                Return Me._應退RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._應退RMB.Equals(value) = False Then
                    Me._應退RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已退RMB", DbType:="Float")> _
        Public Property 已退RMB() As System.Nullable(Of Double)
            Get
                Return Me._已退RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If Me._已退RMB.Equals(value) = False Then
                    Me._已退RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last mapped column; nullable here, unlike the plain Double in VD05.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未退RMB", DbType:="Float")> _
        Public Property 未退RMB() As System.Nullable(Of Double)
            Get
                Return Me._未退RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Stores only when the new value differs, with Nothing over Nothing skipped and
                ' Nothing over 0 stored.
                If Me._未退RMB.Equals(value) = False Then
                    Me._未退RMB = value
                End If
            End Set
        End Property

    End Class


End Namespace
