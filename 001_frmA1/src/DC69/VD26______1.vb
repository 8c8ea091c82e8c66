' Holds one row of East.VD26工單跟單月份1 for LINQ to SQL. The mapping attributes name the table and
' each column's type, and materialization fills the private fields directly through Storage.
' Setters copy a value into the field only when it differs; they do not check it against the
' column types and notify no one. No column is flagged as primary key, so LINQ to SQL will not let
' SubmitChanges insert, update or delete these objects.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD26工單跟單月份1")>  _
Public Class VD26工單跟單月份1
    
    Private _年 As String
    
    Private _年月 As String
    
    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer; a NULL arriving from the database would fail
    ''' materialization rather than read as 0.
    ''' </summary>
    Private _跟單 As Integer
    
    ''' <summary>
    ''' NVarChar(12) stores Unicode text, unlike the VarChar columns 年 and 年月.
    ''' </summary>
    Private _跟單姓名 As String
    
    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, so this is False until a row or the setter sets it.
    ''' </summary>
    Private _特徵重做 As Boolean
    
    Private _笔数 As System.Nullable(Of Integer)
    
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
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(12)")>  _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單", DbType:="Int NOT NULL")>  _
    Public Property 跟單() As Integer
        Get
            Return Me._跟單
        End Get
        Set
            ' Integer comparison; the outer = false negates it, so the field is written only when
            ' the value differs.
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
            ' An empty 笔数 and an assigned 0 compare unequal, so setting 0 over Nothing stores 0.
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
            ' With 未稅總額 at 2.50, assigning 2.5 compares equal because Decimal equality ignores
            ' trailing zeros, so the field keeps 2.50.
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
