' Describes one result row that joins per-row values such as 序號, 日期, 數量, 異動狀態 and 結餘數量 with item
' columns such as 料號, 品名規格, 分類 and 單位, plus extra unit and note texts, all under LINQ to SQL
' column mappings. The class has no table mapping and raises no events; each setter compares and
' assigns, while the mapper fills the private fields directly through the Storage names. M1序號 and
' MS1序號 carry the same names and type as the composite key of LMS2安全存量, so a row can be matched to
' such an object by comparing both values. Nullable types mark the columns that may be NULL.
Namespace DC51
    Public Class Lsp_MS3材料庫存異動結果
        ''' <summary>
        ''' BigInt maps to Long, and the column allows NULL, so 時序 is a nullable Long rather than an
        ''' Integer.
        ''' </summary>
        Private _時序 As System.Nullable(Of Long)

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時序", DbType:="BigInt")> _
        Public Property 時序() As System.Nullable(Of Long)
            Get
                Return Me._時序
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                ' Nullable Equals: storing 3 when 3 is held does nothing, Nothing over Nothing
                ' does nothing, and 3 over Nothing replaces the empty value.
                If (Me._時序.Equals(value) = False) Then
                    Me._時序 = value
                End If
            End Set
        End Property

        Private _序號 As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL")> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) = False) Then
                    Me._序號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not marked as a key here, unlike on LMS2安全存量, so nothing in this class stops two rows
        ''' from sharing the same M1序號 and MS1序號 pair.
        ''' </summary>
        Private _M1序號 As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me._M1序號 = value
                End If
            End Set
        End Property

        Private _MS1序號 As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL")> _
        Public Property MS1序號() As Integer
            Get
                Return Me._MS1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._MS1序號 = value) = False) Then
                    Me._MS1序號 = value
                End If
            End Set
        End Property

        Private _數量 As Decimal

        ''' <summary>
        ''' Decimal NOT NULL, so an unset 數量 is 0 and never Nothing, unlike the nullable 結餘數量
        ''' further down.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(0,0) NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) = False) Then
                    Me._數量 = value
                End If
            End Set
        End Property

        Private _日期 As Date

        ''' <summary>
        ''' A SQL Date column carries no time, so values read into 日期 have a midnight time part; the
        ''' = comparison checks the full Date, so a value set in code with a time of day counts as a
        ''' change even on the same day.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                If ((Me._日期 = value) = False) Then
                    Me._日期 = value
                End If
            End Set
        End Property

        Private _異動狀態 As Byte

        ''' <summary>
        ''' Kept as the raw TinyInt byte, 0 to 255; unlike 異動狀態E on LMS2安全存量 it is not typed as
        ''' E1_異動狀態, so any conversion to that enum is left to the caller.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 異動狀態() As Byte
            Get
                Return Me._異動狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._異動狀態 = value) = False) Then
                    Me._異動狀態 = value
                End If
            End Set
        End Property

        Private _關聯序號 As System.Nullable(Of Integer)

        ''' <summary>
        ''' Nothing when the column is NULL, so callers must test HasValue before reading Value,
        ''' which throws on an empty nullable.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int")> _
        Public Property 關聯序號() As System.Nullable(Of Integer)
            Get
                Return Me._關聯序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._關聯序號.Equals(value) = False) Then
                    Me._關聯序號 = value
                End If
            End Set
        End Property

        Private _備註 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me._備註 = value
                End If
            End Set
        End Property

        Private _領料人員 As System.Nullable(Of Integer)

        ''' <summary>
        ''' An Int rather than text, unlike 領料部門 and 修改人員, and Nothing when the column is NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料人員", DbType:="Int")> _
        Public Property 領料人員() As System.Nullable(Of Integer)
            Get
                Return Me._領料人員
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._領料人員.Equals(value) = False) Then
                    Me._領料人員 = value
                End If
            End Set
        End Property

        Private _領料部門 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")> _
        Public Property 領料部門() As String
            Get
                Return Me._領料部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料部門, value) = False) Then
                    Me._領料部門 = value
                End If
            End Set
        End Property

        Private _結餘數量 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Nullable, so a row with no balance gives Nothing rather than 0, while 數量 above always
        ''' holds a number.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Decimal(0,0)")> _
        Public Property 結餘數量() As System.Nullable(Of Decimal)
            Get
                Return Me._結餘數量
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._結餘數量.Equals(value) = False) Then
                    Me._結餘數量 = value
                End If
            End Set
        End Property

        Private _名稱 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")> _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._名稱, value) = False) Then
                    Me._名稱 = value
                End If
            End Set
        End Property

        Private _給合版 As Boolean

        ''' <summary>
        ''' The three 給 flags are Bit NOT NULL, so each reads as True or False and never Nothing; a
        ''' new object starts with all three False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給合版", DbType:="Bit NOT NULL")> _
        Public Property 給合版() As Boolean
            Get
                Return Me._給合版
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給合版 = value) = False) Then
                    Me._給合版 = value
                End If
            End Set
        End Property

        Private _給大圖 As Boolean

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給大圖", DbType:="Bit NOT NULL")> _
        Public Property 給大圖() As Boolean
            Get
                Return Me._給大圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給大圖 = value) = False) Then
                    Me._給大圖 = value
                End If
            End Set
        End Property

        Private _給雕刻 As Boolean

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給雕刻", DbType:="Bit NOT NULL")> _
        Public Property 給雕刻() As Boolean
            Get
                Return Me._給雕刻
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給雕刻 = value) = False) Then
                    Me._給雕刻 = value
                End If
            End Set
        End Property

        Private _分類 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me._分類 = value
                End If
            End Set
        End Property

        Private _分類2 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me._分類2 = value
                End If
            End Set
        End Property

        Private _品名規格 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me._品名規格 = value
                End If
            End Set
        End Property

        Private _料號 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me._料號 = value
                End If
            End Set
        End Property

        Private _單位 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me._單位 = value
                End If
            End Set
        End Property

        Private _異動數量單位 As String

        ''' <summary>
        ''' Each of the three extra unit texts allows 20 characters beside the four-character 單位,
        ''' and nothing in the class keeps them consistent with 單位 or with each other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動數量單位", DbType:="NVarChar(20)")> _
        Public Property 異動數量單位() As String
            Get
                Return Me._異動數量單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._異動數量單位, value) = False) Then
                    Me._異動數量單位 = value
                End If
            End Set
        End Property

        Private _結餘數量單位 As String
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量單位", DbType:="NVarChar(20)")> _
        Public Property 結餘數量單位() As String
            Get
                Return Me._結餘數量單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._結餘數量單位, value) = False) Then
                    Me._結餘數量單位 = value
                End If
            End Set
        End Property

        Private _安存數量單位 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存數量單位", DbType:="NVarChar(20)")> _
        Public Property 安存數量單位() As String
            Get
                Return Me._安存數量單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._安存數量單位, value) = False) Then
                    Me._安存數量單位 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Limited to 50 characters like 備註 on LMS2安全存量, whereas 備註 in this class allows 60.
        ''' </summary>
        Private _安存備註 As String
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存備註", DbType:="NVarChar(50)")> _
        Public Property 安存備註() As String
            Get
                Return Me._安存備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._安存備註, value) = False) Then
                    Me._安存備註 = value
                End If
            End Set
        End Property

        Private _修改日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' SmallDateTime holds time only to the minute, so a 修改日期 read from it has zero seconds;
        ''' Nothing means the column was NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改日期", DbType:="SmallDateTime")> _
        Public Property 修改日期() As System.Nullable(Of Date)
            Get
                Return Me._修改日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._修改日期.Equals(value) = False) Then
                    Me._修改日期 = value
                End If
            End Set
        End Property

        Private _修改人員 As String

        ''' <summary>
        ''' Stored as NVarChar(12) text, whereas 領料人員 is a nullable Int, so the two person columns
        ''' cannot be compared directly.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改人員", DbType:="NVarChar(12)")> _
        Public Property 修改人員() As String
            Get
                Return Me._修改人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._修改人員, value) = False) Then
                    Me._修改人員 = value
                End If
            End Set
        End Property
    End Class

End Namespace
