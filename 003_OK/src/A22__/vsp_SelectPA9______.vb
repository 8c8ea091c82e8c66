' Receives the result rows of Lsp_SelectPA9轉發[成本] in a plain class mapped by ColumnAttribute
' alone, with column names taken from the property names. It repeats most columns of LPA9轉發製程,
' leaving out 廠商簡稱, 起始數量 and 成本價, and adds three nullable Decimal columns: 成本數量, 成本單價 and 成本金額.
' When rows are materialized, LINQ to SQL writes the fields named in Storage directly, so the
' setters run only on assignments made in code. Each setter compares before writing and raises
' nothing, so an equal assignment leaves the object untouched.
Namespace A22價目
''' <summary>
'''Lsp_SelectPA9轉發[成本] 結果
''' </summary>
''' <remarks>
''' </remarks>
Public Class Lsp_SelectPA9轉發成本結果

#Region " 元件成員 "

    ''' <summary>
    ''' A new instance holds 0, False or Nothing in each field until a row is materialized or a
    ''' caller assigns values.
    ''' </summary>
    Private _序 As Integer
    Private _PP序號 As Integer
    Private _製程序號 As Integer
    Private _廠商代號 As String
    Private _計算數量 As Boolean
    Private _扣庫存料 As Boolean
    Private _牌價序號 As Integer
    Private _製程名稱 As String
    ''' <summary>
    ''' Byte limits 計價公式 to 0 through 255, matching TinyInt.
    ''' </summary>
    Private _計價公式 As Byte
    Private _工作類別 As String
    Private _單價依據 As Integer
    ''' <summary>
    ''' Here 基本價 is an Int, as in LPA9轉發製程, so copying it between the two classes needs no
    ''' conversion.
    ''' </summary>
    Private _基本價 As Integer
    ''' <summary>
    ''' This is nullable because the Int column allows NULL, so a missing value arrives as Nothing
    ''' and not 0.
    ''' </summary>
    Private _製程順序 As System.Nullable(Of Integer)
    ''' <summary>
    ''' A row may carry NULL in any of the three cost fields. VB's lifted arithmetic then spreads
    ''' it: 成本金額 of 100 plus one of Nothing gives Nothing, not 100, so a total needs HasValue checks
    ''' or GetValueOrDefault.
    ''' </summary>
    Private _成本數量 As System.Nullable(Of Decimal)
    Private _成本單價 As System.Nullable(Of Decimal)
    Private _成本金額 As System.Nullable(Of Decimal)

#End Region

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL")>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            If ((Me._序 = value) = False) Then
                Me._序 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(value As Integer)
            If ((Me._PP序號 = value) = False) Then
                Me._PP序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>
    Public Property 製程序號() As Integer
        Get
            Return Me._製程序號
        End Get
        Set(value As Integer)
            If ((Me._製程序號 = value) = False) Then
                Me._製程序號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' At most 8 non-Unicode characters and no NULL in the column. The setter enforces neither
    ''' rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            ' Shared String.Equals is ordinal and null-tolerant. "A" against "a" counts as a
            ' change, and Nothing against Nothing does not.
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算數量", DbType:="Bit NOT NULL")>
    Public Property 計算數量() As Boolean
        Get
            Return Me._計算數量
        End Get
        Set(value As Boolean)
            If ((Me._計算數量 = value) = False) Then
                Me._計算數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣庫存料", DbType:="Bit NOT NULL")>
    Public Property 扣庫存料() As Boolean
        Get
            Return Me._扣庫存料
        End Get
        Set(value As Boolean)
            If ((Me._扣庫存料 = value) = False) Then
                Me._扣庫存料 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價序號", DbType:="Int NOT NULL")>
    Public Property 牌價序號() As Integer
        Get
            Return Me._牌價序號
        End Get
        Set(value As Integer)
            If ((Me._牌價序號 = value) = False) Then
                Me._牌價序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me._製程名稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>
    Public Property 計價公式() As Byte
        Get
            Return Me._計價公式
        End Get
        Set(value As Byte)
            If ((Me._計價公式 = value) = False) Then
                Me._計價公式 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100) without NOT NULL, so this is the one string in the class that may be Nothing
    ''' from a row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(value As String)
            If (String.Equals(Me._工作類別, value) = False) Then
                Me._工作類別 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="Int NOT NULL")>
    Public Property 單價依據() As Integer
        Get
            Return Me._單價依據
        End Get
        Set(value As Integer)
            If ((Me._單價依據 = value) = False) Then
                Me._單價依據 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set(value As Integer)
            If ((Me._基本價 = value) = False) Then
                Me._基本價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")>
    Public Property 製程順序() As System.Nullable(Of Integer)
        Get
            Return Me._製程順序
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals keeps Nothing-to-Nothing as no change and treats Nothing-to-0 as a
            ' change.
            If (Me._製程順序.Equals(value) = False) Then
                Me._製程順序 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The declared DbType only describes the column. On reads, the field receives whatever Decimal
    ''' the data reader returns for 成本數量.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本數量", DbType:="Decimal(0,0)")>
    Public Property 成本數量() As System.Nullable(Of Decimal)
        Get
            Return Me._成本數量
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' With 5 stored, assigning Nothing differs and clears the field. Assigning 5 again
            ' leaves it alone.
            If (Me._成本數量.Equals(value) = False) Then
                Me._成本數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Decimal(0,0)")>
    Public Property 成本單價() As System.Nullable(Of Decimal)
        Get
            Return Me._成本單價
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._成本單價.Equals(value) = False) Then
                Me._成本單價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Decimal(0,0)")>
    Public Property 成本金額() As System.Nullable(Of Decimal)
        Get
            Return Me._成本金額
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._成本金額.Equals(value) = False) Then
                Me._成本金額 = value
            End If
        End Set
    End Property

End Class
End Namespace
