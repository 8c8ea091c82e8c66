' Holds one row of a material stock summary result, as a LINQ to SQL class whose properties each
' carry a ColumnAttribute that maps a result column to a private backing field. The class is
' Partial, so other declarations of it may add members. Every setter assigns only when the new
' value differs from the stored one. No setter raises change notifications, so the class suits
' read-only result rows more than tracked entities. The columns cover sequence numbers, the latest
' date, the balance and safety quantities, descriptive text, the unit text for each quantity, and
' three nullable flags.
Namespace DC51
Partial Public Class Lsp_MS3材料庫存統計結果
    ''' <summary>
    ''' Backing field for M1序號. The column attribute's Storage names this field, so LINQ to SQL
    ''' fills it directly when it materializes a row and does not call the setter.
    ''' </summary>
    Private _M1序號 As Integer
    ''' <summary>
    ''' Int NOT NULL matches the non-nullable Integer type, so a row always supplies a value; a
    ''' database NULL here would fail during materialization.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            ' Writes only when the value changes. With no side effects in the setter, the check
            ' has no effect other than skipping a redundant assignment.
            If ((Me._M1序號 = value) _
                        = False) Then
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
            If ((Me._MS1序號 = value) _
                        = False) Then
                Me._MS1序號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable because the column's DbType has no NOT NULL, so a row may carry no balance at all.
    ''' </summary>
    Private _結餘數量 As System.Nullable(Of Decimal)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Decimal(0,0)")> _
   Public Property 結餘數量() As System.Nullable(Of Decimal)
        Get
            Return Me._結餘數量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two empty values as equal and an empty value against a number
            ' as unequal. Setting Nothing over 5 stores Nothing, and setting Nothing over Nothing
            ' does nothing.
            If (Me._結餘數量.Equals(value) = False) Then
                Me._結餘數量 = value
            End If
        End Set
    End Property

    Private _最近序號 As Integer

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int NOT NULL")> _
   Public Property 最近序號() As Integer
        Get
            Return Me._最近序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._最近序號 = value) _
                        = False) Then
                Me._最近序號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date NOT NULL maps to a non-nullable Date, so an unset instance holds Date.MinValue rather
    ''' than an empty value.
    ''' </summary>
    Private _最近日期 As Date

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近日期", DbType:="Date NOT NULL")> _
   Public Property 最近日期() As Date
        Get
            Return Me._最近日期
        End Get
        Set(ByVal value As Date)
            ' Dates are compared by value with <>, which is fine because neither side can be
            ' Nothing.
            If (Me._最近日期 <> value) Then
                Me._最近日期 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text columns map to String. The NVarChar length in the DbType is mapping metadata only, and
    ''' this setter does not enforce it.
    ''' </summary>
    Private _名稱 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")> _
   Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so a
            ' change in letter case counts as a change and is stored.
            If (String.Equals(Me._名稱, value) = False) Then
                Me._名稱 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A three-state flag (True, False or empty) from a Bit column that allows NULL. Callers must
    ''' handle the empty case and not treat it as False.
    ''' </summary>
    Private _給合版 As System.Nullable(Of Boolean)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給合版", DbType:="Bit")> _
 Public Property 給合版() As System.Nullable(Of Boolean)
        Get
            Return Me._給合版
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable(Of Boolean).Equals compares both the HasValue state and the value, so False
            ' and empty are different and switching between them is stored.
            If (Me._給合版.Equals(value) = False) Then
                Me._給合版 = value
            End If
        End Set
    End Property

    Private _給大圖 As System.Nullable(Of Boolean)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給大圖", DbType:="Bit")> _
   Public Property 給大圖() As System.Nullable(Of Boolean)
        Get
            Return Me._給大圖
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._給大圖.Equals(value) = False) Then
                Me._給大圖 = value
            End If
        End Set
    End Property

    Private _給雕刻 As System.Nullable(Of Boolean)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_給雕刻", DbType:="Bit")> _
   Public Property 給雕刻() As System.Nullable(Of Boolean)
        Get
            Return Me._給雕刻
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._給雕刻.Equals(value) = False) Then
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

    ''' <summary>
    ''' NVarChar(4) is the shortest text column here. A longer value is accepted by this property
    ''' but may not fit the column if it is ever written back.
    ''' </summary>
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

    ''' <summary>
    ''' Nullable like the balance quantity, with the same Equals-based change check in its setter.
    ''' </summary>
    Private _安全存量 As System.Nullable(Of Decimal)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Decimal(0,0)")> _
   Public Property 安全存量() As System.Nullable(Of Decimal)
        Get
            Return Me._安全存量
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._安全存量.Equals(value) = False) Then
                Me._安全存量 = value
            End If
        End Set
    End Property

    Private _備註 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")> _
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
    ''' <summary>
    ''' The balance's unit is kept as separate text beside the numeric 結餘數量 rather than combined
    ''' with it, so formatting for display has to join the two.
    ''' </summary>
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
    ''' <summary>
    ''' Unit text for 安全存量, kept apart from the number in the same way.
    ''' </summary>
    Private _安全存量單位 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量單位", DbType:="NVarChar(20)")> _
   Public Property 安全存量單位() As String
        Get
            Return Me._安全存量單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._安全存量單位, value) = False) Then
                Me._安全存量單位 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unit text column. Unlike the balance and safety pairs, no numeric property for this quantity
    ''' is declared in this class.
    ''' </summary>
    Private _應補存量單位 As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應補存量單位", DbType:="NVarChar(20)")> _
    Public Property 應補存量單位() As String
        Get
            Return Me._應補存量單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應補存量單位, value) = False) Then
                Me._應補存量單位 = value
            End If
        End Set
    End Property
End Class
End Namespace
