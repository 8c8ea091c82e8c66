' Maps rows of the database object East.VD25工單重做年度1 onto instances of this class through LINQ to
' SQL attributes. A query fills the private fields directly through each column's Storage name and
' does not call the setters. Every setter assigns only when the value differs and raises no change
' notification. 毛利率 is computed on each read from the 未稅總額 and 未稅成本 fields. No member is marked as
' primary key, so LINQ to SQL can read these rows but cannot insert, update or delete them through
' this class.
Imports System.Data.Linq.Mapping

Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VD25工單重做年度1")>  _
Public Class VD25工單重做年度1
    
    Private _年 As String
    
    ''' <summary>
    ''' Int NOT NULL maps to a plain Integer, so a new instance reads 0 here rather than Nothing.
    ''' </summary>
    Private _業務 As Integer
    
    Private _業務姓名 As String
    
    Private _跟單 As Integer
    
    Private _跟單姓名 As String
    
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
            ' Shared String.Equals compares ordinally and accepts Nothing on either side, so
            ' assigning Nothing over Nothing is skipped without throwing.
            If (String.Equals(Me._年, value) = false) Then
                Me._年 = value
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
            ' Decimal equality ignores scale: with the field holding 1.0, assigning 1.00 compares
            ' equal, so the field keeps 1.0.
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
    ''' Has no ColumnAttribute, so LINQ to SQL never loads or writes it; Bindable(True) offers it to
    ''' designer data binding.
    ''' </summary>
    <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
    <Global.System.ComponentModel.Bindable(True)>  _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Reads the backing fields, so values loaded through Storage count too; empty Nullable
            ' values are passed on as they are, without .Value.
            Return Data_Module.Data_毛利率(Me._未稅總額, Me._未稅成本)
        End Get
    End Property
    
End Class
End Namespace
