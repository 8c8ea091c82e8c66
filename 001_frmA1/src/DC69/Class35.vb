' Maps two yearly views, East.VD35工單特采年度0 and East.VD35工單特采年度1, to classes with identical columns
' and no 年月 field. LINQ to SQL writes loaded values straight into the private fields named by each
' Storage, bypassing the setters. Without any IsPrimaryKey column, neither class can be written
' back through a DataContext. On every read, 代號, 客戶 and 毛利率 are derived from the customer fields
' and the two amounts. 毛利率 needs both amounts present because it reads .Value.
Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD35工單特采年度0")> _
Public Class VD35工單特采年度0
    Private _年 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' The view declares this Int NOT NULL, so it uses a plain Integer. A NULL arriving from the
    ''' view would stop LINQ to SQL from loading the row.
    ''' </summary>
    Private _業務 As Integer

    Private _業務姓名 As String

    Private _笔数 As System.Nullable(Of Integer)

    Private _未稅總額 As System.Nullable(Of Decimal)

    Private _未稅成本 As System.Nullable(Of Decimal)

    Private _未稅毛利 As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            ' Shared ordinal check: Nothing to Nothing is skipped, while Nothing to an empty
            ' string is a change and is stored.
            If String.Equals(Me._年, value) = False Then
                Me._年 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LINQ to SQL is told this column is never NULL. The computed 代號 and 客戶 properties are derived
    ''' from it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._客戶代號, value) = False Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._客戶簡稱, value) = False Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_業務", DbType:="Int NOT NULL")> _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Integer)
            ' Compares the Integers with =, so only an actual change reaches the assignment.
            If ((Me._業務 = value) _
                        = false) Then
                Me._業務 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_業務姓名", DbType:="NVarChar(12)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._業務姓名, value) = False Then
                Me._業務姓名 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: a field holding 12 against a new value of 12 is equal and is
            ' skipped.
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅總額", DbType:="Money")> _
    Public Property 未稅總額() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅總額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未稅總額.Equals(value) = false) Then
                Me._未稅總額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅成本", DbType:="Money")> _
    Public Property 未稅成本() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅成本
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未稅成本.Equals(value) = false) Then
                Me._未稅成本 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 未稅毛利 is loaded from the view as its own column. The computed 毛利率 below does not read it and
    ''' is derived from 未稅總額 and 未稅成本 instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅毛利", DbType:="Money")> _
    Public Property 未稅毛利() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅毛利
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未稅毛利.Equals(value) = false) Then
                Me._未稅毛利 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An unmapped read-only value. It can be used on materialized objects but not in a LINQ to SQL
    ''' query expression.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the code and the short name, so it reflects the current values of both
            ' fields.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Both .Value reads throw InvalidOperationException when the matching amount is empty.
            ' With both present, their Decimal values are passed to Data_毛利率.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as VD35工單特采年度0 but bound to the 年度1 view. Mapping edits are not shared, so they must
''' be repeated in both classes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD35工單特采年度1")> _
Public Class VD35工單特采年度1
    Private _年 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' A non-nullable Integer that starts at 0 on a new object. The NOT NULL column means loaded
    ''' rows always supply it.
    ''' </summary>
    Private _業務 As Integer

    Private _業務姓名 As String

    Private _笔数 As System.Nullable(Of Integer)

    Private _未稅總額 As System.Nullable(Of Decimal)

    Private _未稅成本 As System.Nullable(Of Decimal)

    Private _未稅毛利 As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年, value) = False Then
                Me._年 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' A code differing from the stored one only in letter case is treated as new and
            ' assigned.
            If String.Equals(Me._客戶代號, value) = False Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._客戶簡稱, value) = False Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_業務", DbType:="Int NOT NULL")> _
    Public Property 業務() As Integer
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Integer)
            ' Skips the write when the Integer is unchanged. Nothing else depends on whether the
            ' write happens.
            If ((Me._業務 = value) _
                        = false) Then
                Me._業務 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_業務姓名", DbType:="NVarChar(12)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._業務姓名, value) = False Then
                Me._業務姓名 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._笔数.Equals(value) = false) Then
                Me._笔数 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅總額", DbType:="Money")> _
    Public Property 未稅總額() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅總額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nothing against Nothing is equal. Nothing against 0D is unequal, so 0D is stored.
            If (Me._未稅總額.Equals(value) = false) Then
                Me._未稅總額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅成本", DbType:="Money")> _
    Public Property 未稅成本() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅成本
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未稅成本.Equals(value) = false) Then
                Me._未稅成本 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_未稅毛利", DbType:="Money")> _
    Public Property 未稅毛利() As System.Nullable(Of Decimal)
        Get
            Return Me._未稅毛利
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未稅毛利.Equals(value) = false) Then
                Me._未稅毛利 = value
            End If
        End Set
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Recomputed from 客戶代號 each time it is read. Nothing here caches the result.
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Reversed attribute order compared with 代號; both attributes still apply.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Needs both 未稅總額 and 未稅成本 present. Either one empty makes the .Value read throw
            ' before Data_毛利率 is called.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class
End Namespace
