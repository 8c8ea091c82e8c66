' Wraps typed rows of the Ds價目 dataset in small classes that expose each column as a typed
' property, so forms can work with price data without touching DataRow members. Each wrapper holds
' one row reference and every setter writes straight into that row, so edits are visible at once
' to the dataset and to any other wrapper or DataRowView over the same row. Enum-typed properties
' read the column through EnumParse and write the enum value back. Nullable string columns read
' back as String.Empty. The shared GetRow functions turn a bound item into a wrapper and return
' Nothing when it is not a view of the expected table. Price-list wrappers reach their process
' subject row through 製程ParentRow.
Imports OK.A22價目.Ds價目
Imports Vic
Imports Vic.Func

Namespace A22價目
''' <summary>
''' Event data that hands one PA2尾階 object to event handlers; the 尾階 property returns the exact
''' instance passed to the constructor.
''' </summary>
Public Class PA2尾階EventArgs
    Inherits System.EventArgs


    Private m_item As String
    Private m_pa2 As PA2尾階

    ''' <summary>
    ''' Stores the reference as given; Nothing is accepted and is simply returned later by 尾階.
    ''' </summary>
    Public Sub New(ByVal pa2 As PA2尾階)
        MyBase.New()
        m_pa2 = pa2
    End Sub

    Public ReadOnly Property 尾階() As PA2尾階
        Get
            Return m_pa2
        End Get
    End Property

End Class


#Region " 製程科目 "

''' <summary>
''' Editable view of one B0A製程科目Row, the process subject that each price-list row below points back
''' to through 製程ParentRow.
''' </summary>
Public Class 製程科目Row


    Private m_row As Ds價目.B0A製程科目Row
    ''' <summary>
    ''' Friend, so code outside this assembly cannot wrap a row directly and must obtain wrappers
    ''' through GetRow or the parent-row properties.
    ''' </summary>
    Friend Sub New(ByVal row As Ds價目.B0A製程科目Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' Read-only because this is the row's key, which the price-list rows also carry in their own
    ''' 製程序號 column.
    ''' </summary>
    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 製程順序() As Integer
        Get
            Return m_row.製程順序
        End Get
        Set(ByVal Value As Integer)
            m_row.製程順序 = Value
        End Set
    End Property

    Public Property 製程大綱() As E2_製程大綱
        Get
            ' The stored column value is turned into the enum by EnumParse on every read; nothing
            ' is cached, so a change made elsewhere to the row shows up on the next read.
            Return EnumParse(Of E2_製程大綱)(m_row.製程大綱)
        End Get
        Set(ByVal Value As E2_製程大綱)
            m_row.製程大綱 = Value
        End Set
    End Property

    Public Property 製程名稱() As String
        Get
            Return m_row.製程名稱
        End Get
        Set(ByVal Value As String)
            m_row.製程名稱 = Value
        End Set
    End Property

    Public Property 計價公式() As E2_計價公式
        Get
            Return EnumParse(Of E2_計價公式)(m_row.計價公式)
        End Get
        Set(ByVal Value As E2_計價公式)
            m_row.計價公式 = Value
        End Set
    End Property

    Public Property 發包方式() As E0_發包方式
        Get
            Return EnumParse(Of E0_發包方式)(m_row.發包方式)
        End Get
        Set(ByVal Value As E0_發包方式)
            m_row.發包方式 = Value
        End Set
    End Property

    Public Property 廠商分類() As String
        Get
            ' The Is…Null check is needed because a typed dataset accessor throws
            ' StrongTypingException when the column holds DBNull. A null column therefore reads as
            ' "", but writing "" back stores an empty string, not DBNull.
            If m_row.Is廠商分類Null Then
                Return String.Empty
            Else
                Return m_row.廠商分類
            End If
        End Get
        Set(ByVal Value As String)
            m_row.廠商分類 = Value
        End Set
    End Property

    Public Property 進度管理() As Boolean
        Get
            Return m_row.進度管理
        End Get
        Set(ByVal Value As Boolean)
            m_row.進度管理 = Value
        End Set
    End Property

    Public Property 折數依據() As E2_折數依據
        Get
            Return EnumParse(Of E2_折數依據)(m_row.折數依據)
        End Get
        Set(ByVal Value As E2_折數依據)
            m_row.折數依據 = Value
        End Set
    End Property

    Public Property 工作說明() As String
        Get
            If m_row.Is工作說明Null Then
                Return String.Empty
            Else
                Return m_row.工作說明
            End If
        End Get
        Set(ByVal Value As String)
            m_row.工作說明 = Value
        End Set
    End Property

    Public Property 請款備註() As String
        Get
            If m_row.Is請款備註Null Then
                Return String.Empty
            Else
                Return m_row.請款備註
            End If
        End Get
        Set(ByVal Value As String)
            m_row.請款備註 = Value
        End Set
    End Property

    Public Property 指送地點() As String
        Get
            If m_row.Is指送地點Null Then
                Return String.Empty
            Else
                Return m_row.指送地點
            End If
        End Get
        Set(ByVal Value As String)
            m_row.指送地點 = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills the combo box with one item per line of 工作說明, splitting on LF only. For example "A"
    ''' &amp; vbLf &amp; "B" gives the items "A" and "B". With CRLF line ends, every item but the
    ''' last keeps a trailing CR. An empty or null column gives a single empty item, not an empty
    ''' list.
    ''' </summary>
    Public Sub Set工作說明(ByVal cbo As ComboBox)
        ' Clearing first makes repeated calls replace the list instead of appending duplicates.
        cbo.Items.Clear()
        cbo.Items.AddRange(工作說明.Split(vbLf))
    End Sub

    ''' <summary>
    ''' Same split-and-fill as Set工作說明, applied to 請款備註.
    ''' </summary>
    Public Sub Set請款備註(ByVal cbo As ComboBox)
        cbo.Items.Clear()
        cbo.Items.AddRange(請款備註.Split(vbLf))
    End Sub

    ''' <summary>
    ''' Same split-and-fill as Set工作說明, applied to 指送地點.
    ''' </summary>
    Public Sub Set指送地點(ByVal cbo As ComboBox)
        cbo.Items.Clear()
        cbo.Items.AddRange(指送地點.Split(vbLf))
    End Sub

    ''' <summary>
    ''' Accepts an item from a bound control, such as a grid's current row or a list's selected
    ''' item. Any argument that is not a DataRowView over a B0A製程科目Row, including Nothing, yields
    ''' Nothing rather than an exception, so callers must test the result.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 製程科目Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B0A製程科目Row = TryCast(dvrow.Row, Ds價目.B0A製程科目Row)
            If datarow IsNot Nothing Then
                Return New 製程科目Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 一般牌價 "

''' <summary>
''' Editable view of one B1A一般牌價Row, a general price entry that belongs to one 製程科目 row.
''' </summary>
Public Class 一般牌價Row


    Private m_row As Ds價目.B1A一般牌價Row
    Friend Sub New(ByVal row As Ds價目.B1A一般牌價Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' Uses the typed parent-relation accessor and builds a fresh wrapper on every call. Two calls
    ''' therefore give different objects over the same row, and identity should be compared through
    ''' 製程序號. If the row has no parent, the wrapper holds Nothing and its properties raise
    ''' NullReferenceException.
    ''' </summary>
    Public ReadOnly Property 製程ParentRow() As 製程科目Row
        Get
            Return New 製程科目Row(m_row.B0A製程科目Row)
        End Get
    End Property

    Public ReadOnly Property 一般序號() As Integer
        Get
            Return m_row.一般序號
        End Get
    End Property

    ''' <summary>
    ''' Foreign key to the parent 製程科目 row, kept read-only so the wrapper cannot move the entry to
    ''' another process.
    ''' </summary>
    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 工作類別() As String
        Get
            If m_row.Is工作類別Null Then
                Return String.Empty
            Else
                Return m_row.工作類別
            End If
        End Get
        Set(ByVal Value As String)
            m_row.工作類別 = Value
        End Set
    End Property

    Public Property 單價依據() As E2_單價依據
        Get
            Return EnumParse(Of E2_單價依據)(m_row.單價依據)
        End Get
        Set(ByVal Value As E2_單價依據)
            m_row.單價依據 = Value
        End Set
    End Property

    Public Property 銷售單價() As Decimal
        Get
            Return m_row.銷售單價
        End Get
        Set(ByVal Value As Decimal)
            m_row.銷售單價 = Value
        End Set
    End Property

    Public Property 基本量() As Integer
        Get
            Return m_row.基本量
        End Get
        Set(ByVal Value As Integer)
            m_row.基本量 = Value
        End Set
    End Property

    Public Property 基本價() As Integer
        Get
            Return m_row.基本價
        End Get
        Set(ByVal Value As Integer)
            m_row.基本價 = Value
        End Set
    End Property

    Public Property 順序() As Integer
        Get
            Return m_row.順序
        End Get
        Set(ByVal Value As Integer)
            m_row.順序 = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposed without a setter, so this wrapper can read the cost price but never change it.
    ''' </summary>
    Public ReadOnly Property 成本價() As Decimal
        Get
            Return m_row.成本價
        End Get
    End Property

    ''' <summary>
    ''' Same conversion as 製程科目Row.GetRow, but it only matches views over B1A一般牌價Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 一般牌價Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B1A一般牌價Row = TryCast(dvrow.Row, Ds價目.B1A一般牌價Row)
            If datarow IsNot Nothing Then
                Return New 一般牌價Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 面積牌價 "

''' <summary>
''' Editable view of one B2A面積牌價Row, an area-based price entry under a 製程科目 row. Unlike the general
''' price, its 基本價 is Decimal and it adds 基本面積 and a 價別.
''' </summary>
Public Class 面積牌價Row


    Private m_row As Ds價目.B2A面積牌價Row
    Friend Sub New(ByVal row As Ds價目.B2A面積牌價Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' Builds a new parent wrapper each call, exactly as in 一般牌價Row.
    ''' </summary>
    Public ReadOnly Property 製程ParentRow() As 製程科目Row
        Get
            Return New 製程科目Row(m_row.B0A製程科目Row)
        End Get
    End Property

    Public ReadOnly Property 面積序號() As Integer
        Get
            Return m_row.面積序號
        End Get
    End Property

    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 工作類別() As String
        Get
            If m_row.Is工作類別Null Then
                Return String.Empty
            Else
                Return m_row.工作類別
            End If
        End Get
        Set(ByVal Value As String)
            m_row.工作類別 = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses E2_面積價別, a different enum from the E2_紙張價別 used by paper prices, even though the
    ''' property name is the same.
    ''' </summary>
    Public Property 價別() As E2_面積價別
        Get
            Return EnumParse(Of E2_面積價別)(m_row.價別)
        End Get
        Set(ByVal Value As E2_面積價別)
            m_row.價別 = Value
        End Set
    End Property

    Public Property 單價依據() As E2_單價依據
        Get
            Return EnumParse(Of E2_單價依據)(m_row.單價依據)
        End Get
        Set(ByVal Value As E2_單價依據)
            m_row.單價依據 = Value
        End Set
    End Property

    Public Property 銷售基價() As Decimal
        Get
            Return m_row.銷售基價
        End Get
        Set(ByVal Value As Decimal)
            m_row.銷售基價 = Value
        End Set
    End Property

    Public Property 基本價() As Decimal
        Get
            Return m_row.基本價
        End Get
        Set(ByVal Value As Decimal)
            m_row.基本價 = Value
        End Set
    End Property

    Public Property 基本面積() As Decimal
        Get
            Return m_row.基本面積
        End Get
        Set(ByVal Value As Decimal)
            m_row.基本面積 = Value
        End Set
    End Property

    Public Property 順序() As Integer
        Get
            Return m_row.順序
        End Get
        Set(ByVal Value As Integer)
            m_row.順序 = Value
        End Set
    End Property

    Public ReadOnly Property 成本價() As Decimal
        Get
            Return m_row.成本價
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a B2A面積牌價Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 面積牌價Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B2A面積牌價Row = TryCast(dvrow.Row, Ds價目.B2A面積牌價Row)
            If datarow IsNot Nothing Then
                Return New 面積牌價Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 紙張牌價 "

''' <summary>
''' Editable view of one B3A紙張牌價Row, a paper price entry. Its text columns (磅數, 紙別名稱, 來紙規格, 來紙尺寸,
''' 基重) are null-guarded to "", while numeric columns are read directly.
''' </summary>
Public Class 紙張牌價Row


    Private m_row As Ds價目.B3A紙張牌價Row
    Friend Sub New(ByVal row As Ds價目.B3A紙張牌價Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' Fresh wrapper per call over the typed parent row, as in the other price-list classes.
    ''' </summary>
    Public ReadOnly Property 製程ParentRow() As 製程科目Row
        Get
            Return New 製程科目Row(m_row.B0A製程科目Row)
        End Get
    End Property

    Public ReadOnly Property 紙張序號() As Integer
        Get
            Return m_row.紙張序號
        End Get
    End Property

    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 磅數() As String
        Get
            If m_row.Is磅數Null Then
                Return String.Empty
            Else
                Return m_row.磅數
            End If
        End Get
        Set(ByVal Value As String)
            m_row.磅數 = Value
        End Set
    End Property

    Public Property 紙別名稱() As String
        Get
            If m_row.Is紙別名稱Null Then
                Return String.Empty
            Else
                Return m_row.紙別名稱
            End If
        End Get
        Set(ByVal Value As String)
            m_row.紙別名稱 = Value
        End Set
    End Property

    Public Property 來紙規格() As String
        Get
            If m_row.Is來紙規格Null Then
                Return String.Empty
            Else
                Return m_row.來紙規格
            End If
        End Get
        Set(ByVal Value As String)
            m_row.來紙規格 = Value
        End Set
    End Property

    Public Property 來紙尺寸() As String
        Get
            If m_row.Is來紙尺寸Null Then
                Return String.Empty
            Else
                Return m_row.來紙尺寸
            End If
        End Get
        Set(ByVal Value As String)
            m_row.來紙尺寸 = Value
        End Set
    End Property

    Public Property 裝訂紙類() As E2_裝訂紙類
        Get
            Return EnumParse(Of E2_裝訂紙類)(m_row.裝訂紙類)
        End Get
        Set(ByVal Value As E2_裝訂紙類)
            m_row.裝訂紙類 = Value
        End Set
    End Property

    Public Property 條數() As Decimal
        Get
            Return m_row.條數
        End Get
        Set(ByVal Value As Decimal)
            m_row.條數 = Value
        End Set
    End Property

    Public Property 基重() As String
        Get
            If m_row.Is基重Null Then
                Return String.Empty
            Else
                Return m_row.基重
            End If
        End Get
        Set(ByVal Value As String)
            m_row.基重 = Value
        End Set
    End Property

    Public Property 令重() As Decimal
        Get
            Return m_row.令重
        End Get
        Set(ByVal Value As Decimal)
            m_row.令重 = Value
        End Set
    End Property

    Public Property 價別() As E2_紙張價別
        Get
            Return EnumParse(Of E2_紙張價別)(m_row.價別)
        End Get
        Set(ByVal Value As E2_紙張價別)
            m_row.價別 = Value
        End Set
    End Property

    Public Property 單價() As Decimal
        Get
            Return m_row.單價
        End Get
        Set(ByVal Value As Decimal)
            m_row.單價 = Value
        End Set
    End Property

    ''' <summary>
    ''' 牌價 has no setter while 單價 and 折扣比 do, so through this class the list price can only be read.
    ''' </summary>
    Public ReadOnly Property 牌價() As Decimal
        Get
            Return m_row.牌價
        End Get
    End Property

    ''' <summary>
    ''' Read with no null check, unlike 牌價成本Row.折扣比, which substitutes 100 for a null value.
    ''' </summary>
    Public Property 折扣比() As Integer
        Get
            Return m_row.折扣比
        End Get
        Set(ByVal Value As Integer)
            m_row.折扣比 = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a B3A紙張牌價Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 紙張牌價Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B3A紙張牌價Row = TryCast(dvrow.Row, Ds價目.B3A紙張牌價Row)
            If datarow IsNot Nothing Then
                Return New 紙張牌價Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 印刷牌價 "

''' <summary>
''' Editable view of one B4A印刷牌價Row, a printing price entry. It can carry a custom price text in
''' 自訂牌價 in addition to the numeric rate columns.
''' </summary>
Public Class 印刷牌價Row

    Private m_row As Ds價目.B4A印刷牌價Row
    Friend Sub New(ByVal row As Ds價目.B4A印刷牌價Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' New parent wrapper on every call, so do not rely on reference equality between results.
    ''' </summary>
    Public ReadOnly Property 製程ParentRow() As 製程科目Row
        Get
            Return New 製程科目Row(m_row.B0A製程科目Row)
        End Get
    End Property

    Public ReadOnly Property 印刷序號() As Integer
        Get
            Return m_row.印刷序號
        End Get
    End Property

    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 付印規格() As String
        Get
            If m_row.Is付印規格Null Then
                Return String.Empty
            Else
                Return m_row.付印規格
            End If
        End Get
        Set(ByVal Value As String)
            m_row.付印規格 = Value
        End Set
    End Property

    Public Property 紙張厚薄() As E2_紙張厚薄
        Get
            Return EnumParse(Of E2_紙張厚薄)(m_row.紙張厚薄)
        End Get
        Set(ByVal Value As E2_紙張厚薄)
            m_row.紙張厚薄 = Value
        End Set
    End Property

    Public Property 計價基數() As Integer
        Get
            Return m_row.計價基數
        End Get
        Set(ByVal Value As Integer)
            m_row.計價基數 = Value
        End Set
    End Property

    Public Property 每令售價() As Integer
        Get
            Return m_row.每令售價
        End Get
        Set(ByVal Value As Integer)
            m_row.每令售價 = Value
        End Set
    End Property

    Public Property 基本量() As Integer
        Get
            Return m_row.基本量
        End Get
        Set(ByVal Value As Integer)
            m_row.基本量 = Value
        End Set
    End Property

    ''' <summary>
    ''' True only when 自訂牌價 holds at least one character. Setting 自訂牌價 to "" therefore turns the
    ''' flag off, the same as a null value.
    ''' </summary>
    Public ReadOnly Property Is自訂() As Boolean
        Get
            Return Not String.IsNullOrEmpty(m_row.自訂牌價)
        End Get
    End Property

    Public Property 自訂牌價() As String
        Get
            Return m_row.自訂牌價
        End Get
        Set(ByVal Value As String)
            m_row.自訂牌價 = Value
        End Set
    End Property

    Public ReadOnly Property 成本價() As Decimal
        Get
            Return m_row.成本價
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a B4A印刷牌價Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 印刷牌價Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B4A印刷牌價Row = TryCast(dvrow.Row, Ds價目.B4A印刷牌價Row)
            If datarow IsNot Nothing Then
                Return New 印刷牌價Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 裝訂牌價 "

''' <summary>
''' Editable view of one B5A裝訂牌價Row, a binding price entry. Its 每台售價 is Decimal while 基本價 is
''' Integer, so values assigned to 基本價 must already be whole numbers.
''' </summary>
Public Class 裝訂牌價Row


    Private m_row As Ds價目.B5A裝訂牌價Row
    Friend Sub New(ByVal row As Ds價目.B5A裝訂牌價Row)
        MyBase.New()
        m_row = row
    End Sub

    ''' <summary>
    ''' Builds a new 製程科目Row around the typed parent row each time it is read.
    ''' </summary>
    Public ReadOnly Property 製程ParentRow() As 製程科目Row
        Get
            Return New 製程科目Row(m_row.B0A製程科目Row)
        End Get
    End Property

    Public ReadOnly Property 裝訂序號() As Integer
        Get
            Return m_row.裝訂序號
        End Get
    End Property

    Public ReadOnly Property 製程序號() As Integer
        Get
            Return m_row.製程序號
        End Get
    End Property

    Public Property 裝訂方式() As String
        Get
            If m_row.Is裝訂方式Null Then
                Return String.Empty
            Else
                Return m_row.裝訂方式
            End If
        End Get
        Set(ByVal Value As String)
            m_row.裝訂方式 = Value
        End Set
    End Property

    ''' <summary>
    ''' Shares the E2_裝訂紙類 enum with 紙張牌價Row.裝訂紙類, so both tables store values of the same enum.
    ''' </summary>
    Public Property 裝訂紙類() As E2_裝訂紙類
        Get
            Return EnumParse(Of E2_裝訂紙類)(m_row.裝訂紙類)
        End Get
        Set(ByVal Value As E2_裝訂紙類)
            m_row.裝訂紙類 = Value
        End Set
    End Property

    Public Property 每台售價() As Decimal
        Get
            Return m_row.每台售價
        End Get
        Set(ByVal Value As Decimal)
            m_row.每台售價 = Value
        End Set
    End Property

    Public Property 基本價() As Integer
        Get
            Return m_row.基本價
        End Get
        Set(ByVal Value As Integer)
            m_row.基本價 = Value
        End Set
    End Property

    Public Property 順序() As Integer
        Get
            Return m_row.順序
        End Get
        Set(ByVal Value As Integer)
            m_row.順序 = Value
        End Set
    End Property

    Public ReadOnly Property 成本價() As Decimal
        Get
            Return m_row.成本價
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a B5A裝訂牌價Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 裝訂牌價Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.B5A裝訂牌價Row = TryCast(dvrow.Row, Ds價目.B5A裝訂牌價Row)
            If datarow IsNot Nothing Then
                Return New 裝訂牌價Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region

#Region " 牌價查詢 "

''' <summary>
''' Read-only view of one DV牌價成本Row, a cost row that pairs a vendor (廠商代號, 廠商簡稱) with a starting
''' quantity, cost, discount and list price. It has no setters, so it cannot change the dataset.
''' </summary>
Public Class 牌價成本Row


    Private m_row As Ds價目.DV牌價成本Row
    Friend Sub New(ByVal row As Ds價目.DV牌價成本Row)
        MyBase.New()
        m_row = row
    End Sub

    Public ReadOnly Property 廠商代號() As String
        Get
            Return m_row.廠商代號
        End Get
    End Property

    Public ReadOnly Property 廠商簡稱() As String
        Get
            Return m_row.廠商簡稱
        End Get
    End Property

    Public ReadOnly Property 起始數量() As Decimal
        Get
            Return m_row.起始數量
        End Get
    End Property

    ''' <summary>
    ''' Exposed as 單價 but read from the 成本價 column, so code that moves between this class and the
    ''' price-list classes must map the two names.
    ''' </summary>
    Public ReadOnly Property 單價() As Decimal
        Get
            Return m_row.成本價
        End Get
    End Property

    Public ReadOnly Property 折扣比() As Integer
        Get
            ' A null discount reads as 100 instead of raising StrongTypingException, so callers
            ' always get a number.
            If m_row.Is折扣比Null Then
                Return 100
            Else
                Return m_row.折扣比
            End If
        End Get
    End Property

    Public ReadOnly Property 牌價() As Decimal
        Get
            Return m_row.牌價
        End Get
    End Property

    Public ReadOnly Property 異動日期() As Date?
        Get
            ' result is never assigned and so holds no value. A null column therefore returns an
            ' empty Date? that callers test with HasValue, and a filled column is widened from
            ' Date on return.
            Dim result As Date?
            If m_row.Is異動日期Null Then
                Return result
            Else
                Return m_row.異動日期
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing unless the item is a DataRowView over a DV牌價成本Row, for example when the
    ''' bound source is some other table.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As 牌價成本Row
        Dim dvrow As DataRowView = TryCast(row, DataRowView)

        If dvrow IsNot Nothing Then
            Dim datarow As Ds價目.DV牌價成本Row = TryCast(dvrow.Row, Ds價目.DV牌價成本Row)
            If datarow IsNot Nothing Then
                Return New 牌價成本Row(datarow)
            End If
        End If
        Return Nothing
    End Function

End Class

#End Region


End Namespace
