' Holds one row of a LINQ to SQL query result, with each property mapped to a column through
' ColumnAttribute. LINQ to SQL writes loaded values straight into the private fields named in
' Storage, so the setters run only when application code assigns. Every setter writes only when
' the new value differs from the stored one and raises nothing, so changes stay in this object.
' Non-null columns map to value types, while the columns without NOT NULL map to Nullable types or
' strings.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Namespace DC15 

    ''' <summary>
    ''' A freshly constructed instance reads 0 for integers, False for the two Boolean fields, 0 for
    ''' 計價公式, and Nothing for the strings and Nullable fields until a row is loaded.
    ''' </summary>
    Public Class Lsp_SelectPA9轉發成本結果 

        Private _序 As Integer

        Private _PP序號 As Integer

        Private _製程序號 As Integer

        Private _廠商代號 As String

        ''' <summary>
        ''' 計算數量 and 扣庫存料 back Bit NOT NULL columns, so each loaded row gives True or False, never
        ''' Nothing.
        ''' </summary>
        Private _計算數量 As Boolean

        Private _扣庫存料 As Boolean

        Private _牌價序號 As Integer

        Private _製程名稱 As String

        ''' <summary>
        ''' TinyInt column mapped to Byte, so the value stays within 0 to 255.
        ''' </summary>
        Private _計價公式 As Byte

        Private _工作類別 As String

        Private _單價依據 As Integer

        Private _基本價 As Integer

        ''' <summary>
        ''' Apart from the strings, the four Nullable fields from here down are the only ones that
        ''' can hold Nothing; a NULL column value arrives as Nothing rather than 0.
        ''' </summary>
        Private _製程順序 As System.Nullable(Of Integer)

        Private _成本數量 As System.Nullable(Of Decimal)

        Private _成本單價 As System.Nullable(Of Decimal)

        Private _成本金額 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Parameterless constructor required so LINQ to SQL can create the object before assigning
        ''' its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL")>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                ' Integer setters compare with =, so assigning the stored value again skips the
                ' write; for example, 7 over 7 is skipped and 8 over 7 stores 8.
                If ((Me._序 = value)  _
                            = false) Then
                    Me._序 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set
                If ((Me._PP序號 = value)  _
                            = false) Then
                    Me._PP序號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>  _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set
                If ((Me._製程序號 = value)  _
                            = false) Then
                    Me._製程序號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' String.Equals is ordinal and handles Nothing: Nothing over Nothing is skipped, while an
        ''' empty string over Nothing, or a change only in letter case, is stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算數量", DbType:="Bit NOT NULL")>  _
        Public Property 計算數量() As Boolean
            Get
                Return Me._計算數量
            End Get
            Set
                ' Boolean comparison: True over True skips the write, and False over True stores
                ' False.
                If ((Me._計算數量 = value)  _
                            = false) Then
                    Me._計算數量 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣庫存料", DbType:="Bit NOT NULL")>  _
        Public Property 扣庫存料() As Boolean
            Get
                Return Me._扣庫存料
            End Get
            Set
                If ((Me._扣庫存料 = value)  _
                            = false) Then
                    Me._扣庫存料 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價序號", DbType:="Int NOT NULL")>  _
        Public Property 牌價序號() As Integer
            Get
                Return Me._牌價序號
            End Get
            Set
                If ((Me._牌價序號 = value)  _
                            = false) Then
                    Me._牌價序號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If ((Me._計價公式 = value)  _
                            = false) Then
                    Me._計價公式 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared without NOT NULL and without CanBeNull:=false, so this string may be Nothing
        ''' after a row is loaded.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="Int NOT NULL")>  _
        Public Property 單價依據() As Integer
            Get
                Return Me._單價依據
            End Get
            Set
                If ((Me._單價依據 = value)  _
                            = false) Then
                    Me._單價依據 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set
                If ((Me._基本價 = value)  _
                            = false) Then
                    Me._基本價 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")>  _
        Public Property 製程順序() As System.Nullable(Of Integer)
            Get
                Return Me._製程順序
            End Get
            Set
                ' Nullable Equals: Nothing over Nothing is skipped, 2 over Nothing stores 2,
                ' Nothing over 2 stores Nothing, and 2 over 2 is skipped.
                If (Me._製程順序.Equals(value) = false) Then
                    Me._製程順序 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本數量", DbType:="Decimal(0,0)")>  _
        Public Property 成本數量() As System.Nullable(Of Decimal)
            Get
                Return Me._成本數量
            End Get
            Set
                ' For Nullable(Of Decimal), Equals compares values without regard to scale, so 1.5
                ' over a stored 1.50 counts as equal and the stored 1.50 is kept; the same applies
                ' to 成本單價 and 成本金額.
                If (Me._成本數量.Equals(value) = false) Then
                    Me._成本數量 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Decimal(0,0)")>  _
        Public Property 成本單價() As System.Nullable(Of Decimal)
            Get
                Return Me._成本單價
            End Get
            Set
                If (Me._成本單價.Equals(value) = false) Then
                    Me._成本單價 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Decimal(0,0)")>  _
        Public Property 成本金額() As System.Nullable(Of Decimal)
            Get
                Return Me._成本金額
            End Get
            Set
                If (Me._成本金額.Equals(value) = false) Then
                    Me._成本金額 = value
                End If
            End Set
        End Property
    End Class
End Namespace
