' Maps rows of East.VD28工單業務月份0 onto instances of this class for LINQ to SQL, which fills the
' private fields through their Storage names instead of the setters. Setters assign only a
' differing value and raise no notifications. 毛利率 is not a column: each read recomputes it by
' passing the current 未稅總額 and 未稅成本 fields to Data_Module.Data_毛利率, so changed fields are what the
' next read passes. Without a primary key member, LINQ to SQL does not allow inserts, updates or
' deletes through this class.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD28工單業務月份0")>  _
Public Class VD28工單業務月份0
    
    Private _年 As String
    
    Private _年月 As String
    
    ''' <summary>
    ''' Integer for an Int NOT NULL column; a NULL from the database would make materialization
    ''' throw.
    ''' </summary>
    Private _業務 As Integer
    
    Private _業務姓名 As String
    
    Private _特徵重做 As Boolean
    
    ''' <summary>
    ''' Nullable because the Int column allows NULL.
    ''' </summary>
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
            ' String.Equals is ordinal and takes Nothing on either side without throwing.
            If (String.Equals(Me._年月, value) = false) Then
                Me._年月 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set
            If ((Me._業務 = value)  _
                        = false) Then
                Me._業務 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set
            If (String.Equals(Me._業務姓名, value) = false) Then
                Me._業務姓名 = value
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
            ' Decimal equality ignores scale: 10.5 assigned over 10.50 compares equal, so the
            ' field keeps 10.50.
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
    ''' No ColumnAttribute, so LINQ to SQL ignores it. Repaint tells a property grid to redraw all
    ''' properties when this value changes, and Bindable(True) lists it for designer data binding.
    ''' </summary>
    <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
    <Global.System.ComponentModel.Bindable(True)>  _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Passes the Nullable fields as they are, so an empty 未稅總額 or 未稅成本 does not throw
            ' here; the getter reads the fields, not the properties.
            Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
        End Get
    End Property
    
End Class
End Namespace
