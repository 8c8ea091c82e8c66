' Gives LINQ to SQL a typed shape for East.VD27工單跟單年度0, with one property per mapped column and a
' private field, named by each Storage setting, that queries fill directly. A setter leaves the
' field untouched when the incoming value equals the current one and otherwise just assigns. The
' class has no events, no validation and no derived values. No column is a primary key, so the
' class supports querying only, and LINQ to SQL refuses to insert, update or delete through it.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD27工單跟單年度0")>  _
Public Class VD27工單跟單年度0
    
    Private _年 As String
    
    ''' <summary>
    ''' A NULL in this Int NOT NULL column could not be loaded into the Integer field; LINQ to SQL
    ''' would throw while materializing the row.
    ''' </summary>
    Private _跟單 As Integer
    
    Private _跟單姓名 As String
    
    Private _特徵重做 As Boolean
    
    ''' <summary>
    ''' Int without NOT NULL, hence Nullable(Of Integer); check HasValue before reading Value.
    ''' </summary>
    Private _笔数 As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Money maps to Decimal; SQL money carries four decimal places.
    ''' </summary>
    Private _未稅總額 As System.Nullable(Of Decimal)
    
    Private _未稅成本 As System.Nullable(Of Decimal)
    
    Private _未稅毛利 As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set
            ' Because String.Equals accepts Nothing on both sides, no null check is needed before
            ' comparing.
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單", DbType:="Int NOT NULL")>  _
    Public Property 跟單() As Integer
        Get
            Return Me._跟單
        End Get
        Set
            If ((Me._跟單 = value)  _
                        = false) Then
                Me._跟單 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單姓名", DbType:="NVarChar(12)")>  _
    Public Property 跟單姓名() As String
        Get
            Return Me._跟單姓名
        End Get
        Set
            If (String.Equals(Me._跟單姓名, value) = false) Then
                Me._跟單姓名 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me._特徵重做 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
    Public Property 未稅總額() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅總額
        End Get
        Set
            ' Nullable Equals compares the wrapped Decimals by value, so assigning 3.0 over 3.00
            ' is skipped and the field keeps 3.00.
            If (Me._未稅總額.Equals(value) = false) Then
                Me._未稅總額 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
    Public Property 未稅成本() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅成本
        End Get
        Set
            If (Me._未稅成本.Equals(value) = false) Then
                Me._未稅成本 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
    Public Property 未稅毛利() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅毛利
        End Get
        Set
            If (Me._未稅毛利.Equals(value) = false) Then
                Me._未稅毛利 = value
            End If
        End Set
    End Property
    
End Class
End Namespace
