' Maps five database objects in the East schema to LINQ to SQL row classes, one class per object
' named in its TableAttribute. Each class keeps one private field per column. When a query is
' enumerated, LINQ to SQL writes query results straight into those fields through the Storage
' setting, so the property setters run only when code assigns a value. The setters store a value
' only when it differs from the current one and raise no change events. Each class adds two
' bindable read-only properties that hand the raw _客戶代號 (and _客戶簡稱) fields to Data_東莞_客戶代號_X and
' Data_東莞_客戶簡稱_X on every read.
Namespace DC69
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD13訂單代工月份0")> _
    Partial Public Class VD13訂單代工月份0

        ''' <summary>
        ''' _年 backs the Char(4) column 年 and stays Nothing until a query or a caller fills it. All
        ''' five classes declare much the same block of fields, in differing order. Order has no
        ''' effect on mapping, because each column is matched through the ColumnAttribute on its
        ''' property, not by position.
        ''' </summary>
        Private _年 As String

        ''' <summary>
        ''' _年月 is mapped as Char(7). Only the classes with 月份 in their names declare it; both VD14
        ''' classes have no such field, so code that reads 年月 from a month row has no counterpart
        ''' there.
        ''' </summary>
        Private _年月 As String

        ''' <summary>
        ''' Both 代號 and 客戶 read this field directly. The column is declared NOT NULL, but a new
        ''' instance built in code still holds Nothing here until it is assigned, so those two
        ''' properties can receive Nothing.
        ''' </summary>
        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Plain Integer because the column is Int NOT NULL. A new instance starts at 0, and the
        ''' setter treats 0 as a real value, so assigning 0 to a fresh object leaves the field
        ''' unchanged.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        ''' <summary>
        ''' Like _服務業務, this is a non-nullable Integer that defaults to 0. A database null cannot be
        ''' represented in it, which matches the NOT NULL declaration on its column.
        ''' </summary>
        Private _訂單分帳 As Integer

        Private _幣別 As String

        ''' <summary>
        ''' The nullable fields mirror columns without NOT NULL: Int maps to Nullable(Of Integer),
        ''' Money to Nullable(Of Decimal) and Float to Nullable(Of Double). A database null
        ''' therefore arrives as a value with HasValue False, not as 0.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' The Float columns are held as Double, so arithmetic on them carries binary rounding; for
        ''' example 0.1 + 0.2 gives 0.30000000000000004. The Money columns are held as exact Decimal
        ''' and do not round this way.
        ''' </summary>
        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' In this class _未稅金額 is declared last, while the other four classes place it right after
        ''' _訂單金額. The position does not change which column it receives.
        ''' </summary>
        Private _未稅金額 As System.Nullable(Of Double)

        ''' <summary>
        ''' LINQ to SQL needs this public parameterless constructor to create each row object before
        ''' it writes the column values into the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Storage names the field LINQ to SQL assigns directly when reading rows. The setter below
        ''' is skipped for query results and runs only for assignments made in code.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' String.Equals(String, String) compares ordinally and accepts Nothing on either
                ' side. Nothing compared with any non-Nothing string is unequal, so the first real
                ' assignment to a fresh object is always stored.
                If String.Equals(Me._年, value) = False Then
                    Me._年 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(7) is only a mapping declaration. Nothing here checks length on assignment, so a
        ''' longer string is held in memory exactly as given.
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

        ''' <summary>
        ''' The attribute has no Name, so LINQ to SQL matches this member to a column called 客戶代號 by
        ''' its property name. Renaming the property would break the mapping unless Name is added to
        ''' the attribute.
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
        ''' Declared NOT NULL with CanBeNull False, like 客戶代號. The setter itself accepts Nothing and
        ''' stores it if the current value differs.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' Compares with = and assigns only on a difference. The setter has no other side
                ' effects, so the check only skips a redundant write.
                If ((Me._服務業務 = value) _
                            = False) Then
                    Me._服務業務 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12) without NOT NULL, so a database null arrives as Nothing. Because the string
        ''' setter uses the same comparison as above, Nothing over Nothing is skipped.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me._訂單分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(3) holds the 幣別 text exactly as stored. No conversion is applied here to the
        ''' amount fields based on this value.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals returns True when both sides lack a value, or when both hold
                ' equal values. Current Nothing and new 0 compare unequal, so 0 is stored; Nothing
                ' assigned over Nothing is skipped.
                If (Me._笔数.Equals(value) = False) Then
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
                If (Me._訂單數量.Equals(value) = False) Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Nullable(Of Decimal), so the amount keeps exact decimal digits in memory.
        ''' Any loss of precision would come only from the database type.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._訂單金額.Equals(value) = False) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")> _
        Public Property 未稅RMB() As System.Nullable(Of Double)
            Get
                Return Me._未稅RMB
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' For Double, Equals treats NaN as equal to NaN, so assigning NaN over NaN is
                ' skipped. The = operator, by contrast, would report the two NaN values as
                ' unequal.
                If (Me._未稅RMB.Equals(value) = False) Then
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
                If (Me._訂單RMB.Equals(value) = False) Then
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
                If (Me._稅額RMB.Equals(value) = False) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another Money column held as Nullable(Of Decimal). Its setter follows the same Nullable
        ''' Equals rule as 訂單金額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bindable(True) offers 代號 to data binding, and RefreshProperties.Repaint asks a property
        ''' grid to repaint when it changes. The property has no setter and no ColumnAttribute, so
        ''' LINQ to SQL does not treat it as a column.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Reads the field _客戶代號 rather than the property and calls Data_東莞_客戶代號_X on every
                ' get. The result is recomputed on each read, not cached.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Passes both the stored code and the stored short name. The result reflects
                ' whatever those two fields hold at the moment of the read.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD13訂單代工月份1")> _
    Partial Public Class VD13訂單代工月份1

        ''' <summary>
        ''' VD13訂單代工月份1 declares the same sixteen columns and setter rules as VD13訂單代工月份0 but maps
        ''' the object whose name ends in 1. Each class declares its own properties, so a column
        ''' change made in one must be repeated in the other.
        ''' </summary>
        Private _年 As String

        Private _年月 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Non-nullable Integer starting at 0, as in the first class. A query row always overwrites
        ''' it through Storage, whatever value it held before.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單分帳 As Integer

        Private _幣別 As String

        ''' <summary>
        ''' Nullable Int column. A null count from the database stays distinct from a count of 0.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Here _未稅金額 follows _訂單金額 directly, unlike in VD13訂單代工月份0. Mapping is by attribute, so
        ''' this ordering difference is harmless.
        ''' </summary>
        Private _未稅金額 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Required by LINQ to SQL to create each row object before the fields are filled.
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

        ''' <summary>
        ''' Mapped by the property name 客戶代號 because the attribute gives no Name. This column feeds
        ''' both read-only properties at the end of the class.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' Assigns only when the stored Integer differs from the new one. No notification
                ' follows, so a bound control is not told of the change.
                If ((Me._服務業務 = value) _
                            = False) Then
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
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me._訂單分帳 = value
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals rule: HasValue False on both sides counts as equal and is
                ' skipped; a value against Nothing counts as unequal and is stored.
                If (Me._笔数.Equals(value) = False) Then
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
                If (Me._訂單數量.Equals(value) = False) Then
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
                If (Me._訂單金額.Equals(value) = False) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Float column held as Nullable(Of Double). Positive and negative zero compare
                ' equal under Equals, so assigning -0.0 over 0.0 is skipped.
                If (Me._未稅金額.Equals(value) = False) Then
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
                ' Same Double comparison as _未稅金額. NaN assigned over NaN is skipped because
                ' Double.Equals treats the two as equal.
                If (Me._未稅RMB.Equals(value) = False) Then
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
                If (Me._訂單RMB.Equals(value) = False) Then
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
                If (Me._稅額RMB.Equals(value) = False) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Decimal Equals compares by value, so 1.0 and 1.00 are equal. Assigning 1.00 over
                ' 1.0 is skipped, and the field keeps the scale of the first value.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Recomputed on each read from the raw field. A later change to 客戶代號 shows up the
                ' next time 代號 is read.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Uses the two raw fields. Assigning through the 客戶代號 or 客戶簡稱 property changes
                ' what this returns on the next read.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD14訂單代工年度0")> _
    Partial Public Class VD14訂單代工年度0

        ''' <summary>
        ''' VD14訂單代工年度0 has fifteen columns. It matches the month classes except that it has no _年月,
        ''' so 年 is the only period field here.
        ''' </summary>
        Private _年 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Int NOT NULL held as Integer, defaulting to 0 in a fresh instance, the same as in the
        ''' month classes.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單分帳 As Integer

        Private _幣別 As String

        ''' <summary>
        ''' Nullable Int. Null stays distinct from 0, which matters when the value is summed or
        ''' displayed.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _未稅金額 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' LINQ to SQL calls this parameterless constructor for each row before it writes the
        ''' fields through Storage.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' With no 年月 in this class, 年 is the only period column, mapped as Char(4) through the _年
        ''' storage field.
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
        ''' Mapped by the member name 客戶代號 and read by both 代號 and 客戶 below.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' Integer comparison through =. The write is skipped when the value is unchanged.
                If ((Me._服務業務 = value) _
                            = False) Then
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
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me._訂單分帳 = value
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable(Of Integer).Equals returns True for two empty values or two equal
                ' values. Only the other cases reach the assignment.
                If (Me._笔数.Equals(value) = False) Then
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
                If (Me._訂單數量.Equals(value) = False) Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Decimal here as in the month classes, so code that reads both kinds of row
        ''' gets the same type for 訂單金額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")> _
        Public Property 訂單金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂單金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._訂單金額.Equals(value) = False) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Float held as Nullable(Of Double). Null arrives with HasValue False, not as 0.
                If (Me._未稅金額.Equals(value) = False) Then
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
                If (Me._未稅RMB.Equals(value) = False) Then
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
                If (Me._訂單RMB.Equals(value) = False) Then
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
                If (Me._稅額RMB.Equals(value) = False) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' The Decimal value comparison means 5.0 assigned over 5 is skipped, and the
                ' stored scale of 5 is kept.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Reads the raw field on each access; nothing is cached between reads.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Combines the raw code and short name through Data_東莞_客戶簡稱_X on every read.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD14訂單代工年度1")> _
    Partial Public Class VD14訂單代工年度1

        ''' <summary>
        ''' VD14訂單代工年度1 repeats the fifteen columns of VD14訂單代工年度0 for the object ending in 1. As
        ''' between the two VD13 classes, each member here is independent of its twin.
        ''' </summary>
        Private _年 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Defaults to 0 and is overwritten from the Int NOT NULL column when a row is read.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單分帳 As Integer

        Private _幣別 As String

        ''' <summary>
        ''' Nullable Int. A database null becomes HasValue False.
        ''' </summary>
        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _未稅金額 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' The parameterless constructor LINQ to SQL needs in order to build each row object.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The field is set directly through Storage during queries; this setter handles only
        ''' assignments made in code.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' Ordinal String.Equals decides whether to store. Values that differ only in
                ' letter case count as different and are stored.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' Skips the write when the Integer is unchanged. No other effect depends on this
                ' check.
                If ((Me._服務業務 = value) _
                            = False) Then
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
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me._訂單分帳 = value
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable comparison as in the other classes. Nothing over Nothing is skipped; a
                ' value over Nothing is stored.
                If (Me._笔数.Equals(value) = False) Then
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
                If (Me._訂單數量.Equals(value) = False) Then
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
                If (Me._訂單金額.Equals(value) = False) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' Double comparison through Nullable Equals. A value already held is not written
                ' again.
                If (Me._未稅金額.Equals(value) = False) Then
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
                If (Me._未稅RMB.Equals(value) = False) Then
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
                If (Me._訂單RMB.Equals(value) = False) Then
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
                If (Me._稅額RMB.Equals(value) = False) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Decimal Money value compared by value, not by scale, before the write.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Recomputed from the raw field on every read.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Passes the raw code and the raw short name to Data_東莞_客戶簡稱_X on each access.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD15訂單退款月份")> _
    Partial Public Class VD15訂單退款月份

        ''' <summary>
        ''' VD15訂單退款月份 declares the same sixteen columns as the VD13 classes, including 年月, and maps
        ''' the East object named in its TableAttribute. The setter rules and the two read-only
        ''' properties are the same as in the other four classes.
        ''' </summary>
        Private _年 As String

        ''' <summary>
        ''' Char(7) period column that also appears in both VD13 classes. No length check is made on
        ''' assignment.
        ''' </summary>
        Private _年月 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Integer defaulting to 0. Assigning 0 to a new object is skipped by the setter.
        ''' </summary>
        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _訂單分帳 As Integer

        Private _幣別 As String

        Private _笔数 As System.Nullable(Of Integer)

        Private _訂單數量 As System.Nullable(Of Integer)

        Private _訂單金額 As System.Nullable(Of Decimal)

        Private _未稅金額 As System.Nullable(Of Double)

        Private _未稅RMB As System.Nullable(Of Double)

        Private _訂單RMB As System.Nullable(Of Double)

        Private _稅額RMB As System.Nullable(Of Double)

        ''' <summary>
        ''' Money column held as Nullable(Of Decimal). In this class it sits last among the fields,
        ''' which has no effect on mapping.
        ''' </summary>
        Private _退款金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Needed by LINQ to SQL to create each row object before it fills the fields.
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

        ''' <summary>
        ''' Mapped by the name 客戶代號, since the attribute gives no Name, and read by 代號 and 客戶 below.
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                ' An Integer comparison guards the write. Nothing is raised either way.
                If ((Me._服務業務 = value) _
                            = False) Then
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
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me._訂單分帳 = value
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")> _
        Public Property 笔数() As System.Nullable(Of Integer)
            Get
                Return Me._笔数
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals treats two empty values as equal and an empty value against any
                ' number as unequal.
                If (Me._笔数.Equals(value) = False) Then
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
                If (Me._訂單數量.Equals(value) = False) Then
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
                ' Decimal value comparison: 2.50 over 2.5 is skipped, and the existing scale is
                ' kept.
                If (Me._訂單金額.Equals(value) = False) Then
                    Me._訂單金額 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")> _
        Public Property 未稅金額() As System.Nullable(Of Double)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                If (Me._未稅金額.Equals(value) = False) Then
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
                ' Double Equals, under which NaN equals NaN, so that case is skipped.
                If (Me._未稅RMB.Equals(value) = False) Then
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
                If (Me._訂單RMB.Equals(value) = False) Then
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
                If (Me._稅額RMB.Equals(value) = False) Then
                    Me._稅額RMB = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")> _
        Public Property 退款金額() As System.Nullable(Of Decimal)
            Get
                Return Me._退款金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Same Nullable(Of Decimal) rule as the other Money columns in this class.
                If (Me._退款金額.Equals(value) = False) Then
                    Me._退款金額 = value
                End If
            End Set
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Reads _客戶代號 directly, so the value comes from the field even if a derived class
                ' overrode nothing else.
                Return Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Built on every read from the raw code and short name, with no caching.
                Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property
    End Class
End Namespace
