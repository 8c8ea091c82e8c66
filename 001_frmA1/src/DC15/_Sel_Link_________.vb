' Holds one row of a LINQ to SQL query result as a plain object whose properties each map to a
' database column through ColumnAttribute. Because each attribute names a private field in
' Storage, LINQ to SQL fills those fields directly when it materializes a row, so the property
' setters run only when application code assigns. Every setter compares the new value with the
' stored one and writes only when they differ. The class raises no events, so an assignment
' changes nothing beyond this in-memory object.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Namespace DC15 

    ''' <summary>
    ''' Non-nullable columns map to value types, so a row built by New and never loaded reads 0 for
    ''' numbers, Date.MinValue for dates and Nothing for strings, even where the column is NOT NULL.
    ''' </summary>
    Public Class Lsp_Select產品異動統計結果 

        Private _序號 As Integer

        Private _產品編號 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        ''' <summary>
        ''' Backs a TinyInt column, so loaded values fit Byte's 0 to 255 range.
        ''' </summary>
        Private _帳款幣別 As Byte

        Private _產品分類 As String

        ''' <summary>
        ''' The only Nullable field in this class: a database NULL arrives as Nothing here, while
        ''' the other numeric fields always hold a number.
        ''' </summary>
        Private _結餘數量 As System.Nullable(Of Integer)

        Private _最近異動日 As Date

        Private _最近序號 As Integer

        Private _最近備註 As String

        Private _產品型式 As String

        ''' <summary>
        ''' The seven price fields back Money columns and map to Decimal, which keeps the fractional
        ''' digits exactly instead of rounding through floating point.
        ''' </summary>
        Private _單價台幣 As Decimal

        Private _單價美金 As Decimal

        Private _單價港幣 As Decimal

        Private _單價人民幣 As Decimal

        Private _單價日圓 As Decimal

        Private _單價英鎊 As Decimal

        Private _單價歐元 As Decimal

        Private _庫存位置 As String

        Private _安全存量 As Integer

        Private _產品品名 As String

        ''' <summary>
        ''' LINQ to SQL needs a public parameterless constructor to create result objects before
        ''' filling their fields; this one only calls Object's constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL")>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                ' Value-type setters compare with =, so assigning the current value does nothing;
                ' for an Integer, 5 replaced by 5 skips the write, and 5 replaced by 6 stores 6.
                If ((Me._序號 = value)  _
                            = false) Then
                    Me._序號 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The mapping marks this column non-null, but the setter still accepts Nothing.
        ''' String.Equals is ordinal and handles Nothing: Nothing versus Nothing counts as equal and
        ''' skips the write, while Nothing versus an empty string, or "A" versus "a", counts as
        ''' different and is stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me._產品編號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set
                If ((Me._帳款幣別 = value)  _
                            = false) Then
                    Me._帳款幣別 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' No CanBeNull setting here, so LINQ to SQL treats the column as nullable, matching the
        ''' DbType without NOT NULL; a NULL row value leaves the string as Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")>  _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set
                If (String.Equals(Me._產品分類, value) = false) Then
                    Me._產品分類 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Int")>  _
        Public Property 結餘數量() As System.Nullable(Of Integer)
            Get
                Return Me._結餘數量
            End Get
            Set
                ' Nullable Equals treats two empty values as equal and otherwise compares the
                ' underlying values: stored Nothing with value Nothing skips the write, stored
                ' Nothing with value 0 stores 0, and stored 3 with value 3 skips it.
                If (Me._結餘數量.Equals(value) = false) Then
                    Me._結餘數量 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近異動日", DbType:="Date NOT NULL")>  _
        Public Property 最近異動日() As Date
            Get
                Return Me._最近異動日
            End Get
            Set
                ' Date equality in Visual Basic compares ticks only, so two values at the same
                ' instant but with a different DateTimeKind count as equal, and the stored Kind is
                ' kept.
                If ((Me._最近異動日 = value)  _
                            = false) Then
                    Me._最近異動日 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int NOT NULL")>  _
        Public Property 最近序號() As Integer
            Get
                Return Me._最近序號
            End Get
            Set
                If ((Me._最近序號 = value)  _
                            = false) Then
                    Me._最近序號 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property 最近備註() As String
            Get
                Return Me._最近備註
            End Get
            Set
                If (String.Equals(Me._最近備註, value) = false) Then
                    Me._最近備註 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me._產品型式 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價台幣", DbType:="Money NOT NULL")>  _
        Public Property 單價台幣() As Decimal
            Get
                Return Me._單價台幣
            End Get
            Set
                ' Decimal equality ignores scale: if the field holds 1.0 and 1.00 is assigned, the
                ' two compare equal, the write is skipped and the field keeps 1.0; the same holds
                ' for every price setter below.
                If ((Me._單價台幣 = value)  _
                            = false) Then
                    Me._單價台幣 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價美金", DbType:="Money NOT NULL")>  _
        Public Property 單價美金() As Decimal
            Get
                Return Me._單價美金
            End Get
            Set
                If ((Me._單價美金 = value)  _
                            = false) Then
                    Me._單價美金 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價港幣", DbType:="Money NOT NULL")>  _
        Public Property 單價港幣() As Decimal
            Get
                Return Me._單價港幣
            End Get
            Set
                If ((Me._單價港幣 = value)  _
                            = false) Then
                    Me._單價港幣 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價人民幣", DbType:="Money NOT NULL")>  _
        Public Property 單價人民幣() As Decimal
            Get
                Return Me._單價人民幣
            End Get
            Set
                If ((Me._單價人民幣 = value)  _
                            = false) Then
                    Me._單價人民幣 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價日圓", DbType:="Money NOT NULL")>  _
        Public Property 單價日圓() As Decimal
            Get
                Return Me._單價日圓
            End Get
            Set
                If ((Me._單價日圓 = value)  _
                            = false) Then
                    Me._單價日圓 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價英鎊", DbType:="Money NOT NULL")>  _
        Public Property 單價英鎊() As Decimal
            Get
                Return Me._單價英鎊
            End Get
            Set
                If ((Me._單價英鎊 = value)  _
                            = false) Then
                    Me._單價英鎊 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價歐元", DbType:="Money NOT NULL")>  _
        Public Property 單價歐元() As Decimal
            Get
                Return Me._單價歐元
            End Get
            Set
                If ((Me._單價歐元 = value)  _
                            = false) Then
                    Me._單價歐元 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")>  _
        Public Property 庫存位置() As String
            Get
                Return Me._庫存位置
            End Get
            Set
                ' 庫存位置 and 產品品名 are nullable string columns, so the setter may store Nothing, and
                ' reading code has to allow for it.
                If (String.Equals(Me._庫存位置, value) = false) Then
                    Me._庫存位置 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL")>  _
        Public Property 安全存量() As Integer
            Get
                Return Me._安全存量
            End Get
            Set
                ' Int NOT NULL column: a value of 0 here cannot be told apart from a row where
                ' nothing was loaded.
                If ((Me._安全存量 = value)  _
                            = false) Then
                    Me._安全存量 = value
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")>  _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set
                If (String.Equals(Me._產品品名, value) = false) Then
                    Me._產品品名 = value
                End If
            End Set
        End Property
    End Class
End Namespace
