' Maps rows of East.VH36財務分帳年度 for reading with LINQ to SQL, using plain properties over mostly
' nullable backing fields and no change notification. No column is marked as primary key, so LINQ
' to SQL will not insert, update or delete through this class. One unmapped read-only property
' combines two of the mapped Double values into a Decimal for data binding.
Imports System.Data.Linq.Mapping
Imports Pridania

Namespace DC66
<Table(Name:="East.VH36財務分帳年度")> _
Public Class VH36財務分帳年度
    Private _年 As String
    Private _分帳 As Char
    Private _已发笔数 As Integer?
    Private _到貨金額 As Decimal?
    Private _到貨金額RMB As Double?
    Private _到貨未稅RMB As Double?
    Private _到貨稅额RMB As Double?

    <Column(Storage:="_年", DbType:="VarChar(6)")>
    Public Property 年() As String
        Get
            Return _年
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_年, value) Then
                _年 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Char property over a VarChar(1) NOT NULL column, compared with &lt;&gt; so only a
    ''' different character is stored.
    ''' </summary>
    <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")>
    Public Property 分帳() As Char
        Get
            Return _分帳
        End Get
        Set(ByVal value As Char)
            If _分帳 <> value Then
                _分帳 = value
            End If
        End Set
    End Property

    <Column(Storage:="_已发笔数", DbType:="Int")>
    Public Property 已发笔数() As Integer?
        Get
            Return _已发笔数
        End Get
        Set(ByVal value As Integer?)
            ' The equality checks in these setters only skip a redundant assignment; no events are
            ' raised, so code watching for edits gets no notice.
            If _已发笔数.Equals(value) = False Then
                _已发笔数 = value
            End If
        End Set
    End Property

    <Column(Storage:="_到貨金額", DbType:="Money")>
    Public Property 到貨金額() As Decimal?
        Get
            Return _到貨金額
        End Get
        Set(ByVal value As Decimal?)
            If _到貨金額.Equals(value) = False Then
                _到貨金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_到貨金額RMB", DbType:="Float")>
    Public Property 到貨金額RMB() As Double?
        Get
            Return _到貨金額RMB
        End Get
        Set(ByVal value As Double?)
            If _到貨金額RMB.Equals(value) = False Then
                _到貨金額RMB = value
            End If
        End Set
    End Property

    <Column(Storage:="_到貨未稅RMB", DbType:="Float")>
    Public Property 到貨未稅RMB() As Double?
        Get
            Return _到貨未稅RMB
        End Get
        Set(ByVal value As Double?)
            If _到貨未稅RMB.Equals(value) = False Then
                _到貨未稅RMB = value
            End If
        End Set
    End Property

    <Column(Storage:="_到貨稅额RMB", DbType:="Float")>
    Public Property 到貨稅额RMB() As Double?
        Get
            Return _到貨稅额RMB
        End Get
        Set(ByVal value As Double?)
            If _到貨稅额RMB.Equals(value) = False Then
                _到貨稅额RMB = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Column attribute, so this value is computed in memory and is never read from or written
    ''' to the database. Repaint asks property grids to redraw when it is shown.
    ''' </summary>
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)>
    <Global.System.ComponentModel.Bindable(True)>
    Public ReadOnly Property 到貨总额RMB As Decimal
        Get
            ' Adds the two Double parts, passing 0.0 as the fallback for each nullable field, then
            ' converts with CDec; for example 100.5 and 13.065 give 113.565. The sum is taken in
            ' Double first, so binary rounding can appear before conversion, and a sum that is NaN
            ' or outside the Decimal range makes CDec throw OverflowException.
            Return CDec(VFunction.IsNull(_到貨未稅RMB, 0.0) + VFunction.IsNull(_到貨稅额RMB, 0.0))
        End Get
    End Property

End Class
End Namespace
