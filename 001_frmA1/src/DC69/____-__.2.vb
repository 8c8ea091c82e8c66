' Gives LINQ to SQL a row type for East.VD00訂單總量月份. Each Column attribute names a Storage field,
' so rows read from the database go straight into the private fields, and the setters run only
' when other code assigns a value. No column is marked IsPrimaryKey, so a DataContext can query
' these objects but SubmitChanges cannot insert, update or delete them.
Imports System.Data.Linq.Mapping

Namespace DC69

    <Table(Name:="East.VD00訂單總量月份")> _
    Public Class VD00訂單總量月份

        Private _年 As String

        ''' <summary>
        ''' Char(4) is fixed-width. SQL Server pads a shorter stored value with trailing spaces, and
        ''' this property returns the padded string.
        ''' </summary>
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年, value) Then
                    Me._年 = value
                End If
            End Set
        End Property

        Private _年月 As String

        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If Not String.Equals(Me._年月, value) Then
                    Me._年月 = value
                End If
            End Set
        End Property

        Private _X42序號 As Integer

        ''' <summary>
        ''' Only X42序號 is NOT NULL, so it is a plain Integer. ID and 訂單數量 allow NULL and use
        ''' Nullable(Of Integer), so a database NULL stays Nothing instead of becoming 0.
        ''' </summary>
        <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If Not (Me._X42序號 = value) Then
                    Me._X42序號 = value
                End If
            End Set
        End Property


        Private _ID As System.Nullable(Of Integer)

        <Column(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._ID.Equals(value) Then
                    Me._ID = value
                End If
            End Set
        End Property

        Private _訂單數量 As System.Nullable(Of Integer)

        <Column(Storage:="_訂單數量", DbType:="Int")> _
        Public Property 訂單數量() As System.Nullable(Of Integer)
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If Not Me._訂單數量.Equals(value) Then
                    Me._訂單數量 = value
                End If
            End Set
        End Property

    End Class

End Namespace
