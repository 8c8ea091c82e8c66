' Maps two monthly views, East.VD36工單代工月份0 and East.VD36工單代工月份1, onto classes with the same ten
' columns as the other monthly types. Each ColumnAttribute names its private field as Storage, so
' LINQ to SQL fills the fields directly during materialization, and the equality-guarded setters
' serve only other callers. No IsPrimaryKey column is declared, so a DataContext can only read
' these objects. The computed 代號, 客戶 and 毛利率 are evaluated from the fields on each read, and 毛利率
' throws when either amount is empty.
Namespace DC69
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD36工單代工月份0")> _
Public Class VD36工單代工月份0
    Private _年 As String

    ''' <summary>
    ''' Text of up to 12 characters, wider than the 6-character 年. Both are compared only as strings
    ''' here.
    ''' </summary>
    Private _年月 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Integer rather than nullable, matching Int NOT NULL. If the view returned NULL in this
    ''' column, the row would fail to load.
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
            ' Ordinal and null-tolerant: with the field Nothing, assigning Nothing changes
            ' nothing, but assigning any text stores it.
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
    ''' The only column here marked CanBeNull:=False. It feeds both the 代號 and 客戶 getters.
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
            ' Writes only when the new Integer differs. For example, with 業務 at 0, setting 0 does
            ' nothing and setting 5 stores 5.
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
            ' Nullable Equals compares presence first, then value. An empty field against 100.00
            ' is unequal, so 100.00 is stored.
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
            ' Stored as read from the view. The computed 毛利率 does not use it.
            If (Me._未稅毛利.Equals(value) = false) Then
                Me._未稅毛利 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed and unmapped, so it is available on loaded objects but cannot be translated into
    ''' SQL.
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
            ' Takes both the code and the short name from this row.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' Throws InvalidOperationException if either nullable amount is empty. Otherwise both
            ' Decimals go to Data_毛利率.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class

''' <summary>
''' Duplicates VD36工單代工月份0 column for column but reads from the 月份1 view. Changes to either class's
''' mapping must be made in both.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD36工單代工月份1")> _
Public Class VD36工單代工月份1
    Private _年 As String

    Private _年月 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Non-nullable Integer that defaults to 0 on a new object. A NULL from the view would make
    ''' loading fail.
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
            ' Stores the new text only when it differs ordinally from the current value.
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
            ' A value-type comparison, equivalent to a <> b, guarding the assignment.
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
            ' Empty against empty is equal and skipped. Empty against 0 is unequal, so 0 is
            ' stored.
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
            ' The other input to 毛利率, so it must be present for that getter to succeed.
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
            ' Evaluated from 客戶代號 alone on each read. The value is not stored.
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Uses both customer fields, so it follows changes to either one.
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), _
     System.ComponentModel.Bindable(true)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            ' The .Value reads make this getter fail for rows with a NULL total or cost. With both
            ' present, it returns Data_毛利率's Integer.
            Return Data_毛利率(_未稅總額.Value, _未稅成本.Value)
        End Get
    End Property
End Class
End Namespace
