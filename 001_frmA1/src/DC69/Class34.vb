' Maps two views, East.VD34工單特采月份0 and East.VD34工單特采月份1, to classes with the same ten columns, so
' rows of either view load into objects of identical shape through LINQ to SQL. Each column's
' Storage names its private field, so loaded rows fill the fields directly, and the guarded
' setters run only when other code assigns. Neither class marks a primary key, which leaves both
' read-only to a DataContext. The three computed properties derive values from 客戶代號, 客戶簡稱, 未稅總額
' and 未稅成本 on each read. Because 毛利率 reads .Value, it needs both amounts to be present.
Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD34工單特采月份0")> _
Public Class VD34工單特采月份0
    Private _年 As String

    ''' <summary>
    ''' Held as text of up to 12 characters, twice the width of 年. The setter compares it by ordinal
    ''' string equality, not as a date.
    ''' </summary>
    Private _年月 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer. If the view returned NULL here, LINQ to SQL
    ''' could not load the row, because Integer cannot hold it.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_年月", DbType:="VarChar(12)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年月, value) = False Then
                Me._年月 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the only column in the class declared with CanBeNull:=False. Both 代號 and 客戶 are
    ''' derived from it.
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
            ' (a = b) = False is the same test as a <> b, so setting 業務 to its current value
            ' changes nothing.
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
            ' Nullable Equals boxes the argument. An empty field against 3 is unequal, so 3 is
            ' stored. Empty against empty is equal, so nothing is written.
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
    ''' Bindable(true) offers this as a binding target. Having no ColumnAttribute, it is neither
    ''' filled nor translated by LINQ to SQL and is computed from 客戶代號 alone.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <Global.System.ComponentModel.Bindable(True), _
    Global.System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Unlike 代號, this passes both 客戶代號 and 客戶簡稱, so the result can change when either
            ' field changes.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <Global.System.ComponentModel.Bindable(True), _
    Global.System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Reading .Value on an empty Nullable throws InvalidOperationException. A row whose
            ' 未稅總額 or 未稅成本 is NULL therefore loads without error but fails here when this getter
            ' runs. Otherwise the two Decimals go to Data_毛利率 and its Integer is returned.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class

''' <summary>
''' Same columns, types and computed members as VD34工單特采月份0, but mapped to the 月份1 view. The two
''' classes share no code, so a column change must be made in both.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD34工單特采月份1")> _
Public Class VD34工單特采月份1
    Private _年 As String

    Private _年月 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Non-nullable like its 月份0 counterpart. A new object holds 0 here until a row or a caller
    ''' sets it.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_年月", DbType:="VarChar(12)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年月, value) = False Then
                Me._年月 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison: a code differing only in letter case counts as a change and is
            ' stored.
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
            ' The assignment runs only when the new Integer differs from the stored one. No other
            ' work follows it.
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
            ' Both sides Nothing compares equal, so clearing an already empty count writes
            ' nothing.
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
            ' Depends only on the customer code field. It is evaluated again each time a binding
            ' reads it.
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    ''' <summary>
    ''' The attribute order is reversed from 代號, but it has no effect: both Bindable(true) and
    ''' RefreshProperties.Repaint still apply.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' As in the 月份0 class, the .Value reads throw when either amount is empty. A NULL in
            ' the view surfaces only when a consumer reads 毛利率.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class
End Namespace
