' Maps rows of East.VD32工單分帳月份 onto instances for LINQ to SQL, which fills the private fields
' through their Storage names. Setters assign only changed values and raise nothing. 毛利率 is
' derived on each read from the 未稅總額 and 未稅成本 fields via Data_Module.Data_毛利率, after unwrapping
' both with .Value. Lacking a primary key member, the class cannot be used for inserts, updates or
' deletes through LINQ to SQL.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD32工單分帳月份")>  _
Public Class VD32工單分帳月份
    
    Private _年 As String
    
    Private _年月 As String
    
    ''' <summary>
    ''' Int NOT NULL maps to Integer; a NULL from the database would make materialization throw.
    ''' </summary>
    Private _訂單分帳 As Integer
    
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
            ' Ordinal comparison that tolerates Nothing on either side.
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")>  _
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set
            If ((Me._訂單分帳 = value)  _
                        = false) Then
                Me._訂單分帳 = value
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
            ' Decimal equality ignores scale: 8.0 assigned over 8.00 is skipped, leaving 8.00.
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
    
    ''' <summary>
    ''' Unmapped; Bindable(True) offers it to designer binding, and Repaint asks a property grid to
    ''' redraw when it changes.
    ''' </summary>
    <Global.System.ComponentModel.Bindable(True)>  _
    <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Requires both sums to have values: .Value throws InvalidOperationException when 未稅總額
            ' or 未稅成本 is empty, for example after loading a row whose Money column is NULL.
            Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
        End Get
    End Property
    
End Class
End Namespace
