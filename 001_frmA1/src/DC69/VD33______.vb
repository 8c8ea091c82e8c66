' Maps rows of East.VD33工單分帳年度 onto instances for LINQ to SQL, whose queries write the private
' fields directly through Storage. Setters compare before assigning and do nothing more. On every
' read, 毛利率 unwraps the 未稅總額 and 未稅成本 fields with .Value and passes them to Data_Module.Data_毛利率.
' No primary key member is declared, so LINQ to SQL will not insert, update or delete through this
' class.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD33工單分帳年度")>  _
Public Class VD33工單分帳年度
    
    Private _年 As String
    
    ''' <summary>
    ''' Integer for an Int NOT NULL column; a new instance reads 0.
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
            ' Nothing over empty is equal and skipped; 0 over empty is a change.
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
    ''' Has no ColumnAttribute, so it is never loaded from or saved to the database.
    ''' </summary>
    <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
    <Global.System.ComponentModel.Bindable(True)>  _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Both .Value calls throw InvalidOperationException when their field is empty, as it
            ' is for a new instance or a NULL Money column, so both sums must be set before this
            ' is read.
            Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
        End Get
    End Property
    
End Class
End Namespace
