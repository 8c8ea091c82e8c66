' Holds one row of the dbo.LPA9轉發製程 table as a LINQ to SQL entity. The TableAttribute ties the
' class to that table, and each ColumnAttribute ties a property to the column with the same name,
' because no Name is given. When rows are read, LINQ to SQL writes straight into the private field
' named in Storage, so the property setters run only when application code assigns a value. Every
' setter compares the new value with the old one and writes only if they differ. Nothing is raised
' on change, so the comparison only skips a write that would change nothing.
Namespace A22價目
''' <summary>
''' LPA9轉發製程介面
''' </summary>
''' <remarks>
''' </remarks>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LPA9轉發製程")>
Public Class LPA9轉發製程
#Region " 元件成員 "

    ''' <summary>
    ''' These fields are the Storage targets that LINQ to SQL fills directly. A new instance starts
    ''' with 0 for the numbers, False for the flags, and Nothing for the strings and for 製程順序 until
    ''' a row or a caller sets them.
    ''' </summary>
    Private _序 As Integer
    Private _PP序號 As Integer
    Private _製程序號 As Integer
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _計算數量 As Boolean
    Private _扣庫存料 As Boolean
    Private _牌價序號 As Integer
    Private _製程名稱 As String
    ''' <summary>
    ''' Byte holds 0 to 255, the same range as the TinyInt column.
    ''' </summary>
    Private _計價公式 As Byte
    Private _工作類別 As String
    Private _單價依據 As Integer
    Private _基本價 As Integer
    ''' <summary>
    ''' 起始數量 and 成本價 are Decimal, so the four decimal places of their columns are kept without any
    ''' floating-point rounding.
    ''' </summary>
    Private _起始數量 As Decimal
    Private _成本價 As Decimal
    ''' <summary>
    ''' This is nullable because its Int column has no NOT NULL. A row with NULL here arrives as
    ''' Nothing, not as 0.
    ''' </summary>
    Private _製程順序 As System.Nullable(Of Integer)

#End Region

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' No Name is given, so the column name is taken from the property: 序.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL")>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            ' The field is assigned only when the value differs. Assigning the same number is a
            ' no-op, and no notification exists to be skipped.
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
    ''' VarChar(8) NOT NULL allows at most 8 non-Unicode characters and no NULL. The setter checks
    ''' neither rule, so a longer value or Nothing is only refused when the row reaches the
    ''' database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            ' Shared String.Equals compares ordinally and accepts Nothing. Nothing to Nothing
            ' counts as no change, while Nothing to an empty string counts as a change and is
            ' written.
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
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
    ''' Unlike the other string columns here, NVarChar(100) has no NOT NULL, so 工作類別 may
    ''' legitimately hold Nothing.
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

    ''' <summary>
    ''' Decimal(14,4) keeps up to 10 digits before the point and 4 after, so 9999999999.9999 is the
    ''' largest value the column holds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始數量", DbType:="Decimal(14,4) NOT NULL")>
    Public Property 起始數量() As Decimal
        Get
            Return Me._起始數量
        End Get
        Set(value As Decimal)
            ' Decimal compares by value and ignores scale. With 1.0 stored, assigning 1.00 counts
            ' as equal, so the field keeps 1.0 and its single decimal place.
            If (Me._起始數量 <> value) Then
                Me._起始數量 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(19,4) keeps up to 15 digits before the point and 4 after.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(19,4) NOT NULL")>
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set(value As Decimal)
            If (Me._成本價 <> value) Then
                Me._成本價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")>
    Public Property 製程順序() As System.Nullable(Of Integer)
        Get
            Return Me._製程順序
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as different
            ' from any number. Moving from Nothing to 0 is therefore written, while Nothing to
            ' Nothing is skipped.
            If (Me._製程順序.Equals(value) = False) Then
                Me._製程順序 = value
            End If
        End Set
    End Property

End Class
End Namespace
