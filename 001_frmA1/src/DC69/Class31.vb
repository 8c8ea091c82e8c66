' Maps each row of the East.VD31工單客戶年度1 view onto a VD31工單客戶年度1 object for LINQ to SQL, and adds
' three computed read-only values for data binding. Every mapped column names its private field as
' Storage, so rows are filled by writing the fields directly rather than through the setters. No
' column is marked IsPrimaryKey, so a DataContext can query these objects but cannot insert,
' update or delete them. The computed getters read the same fields on every call, so they show
' whatever the fields hold at that moment.
Namespace DC69
''' <summary>
''' The mapped name includes the East schema. The class raises no change notification, so values set
''' through the setters stay in memory only.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="East.VD31工單客戶年度1")> _
Public Class VD31工單客戶年度1
    Private _年 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' Bit NOT NULL is held in a plain Boolean, which is False on a new object until a row fills
    ''' it. Among these view types, only this one has a Boolean column.
    ''' </summary>
    Private _特徵重做 As Boolean

    Private _笔数 As System.Nullable(Of Integer)

    Private _未稅總額 As System.Nullable(Of Decimal)

    Private _未稅成本 As System.Nullable(Of Decimal)

    Private _未稅毛利 As System.Nullable(Of Decimal)

    Private _服務業務 As System.Nullable(Of Integer)

    Private _業務姓名 As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            ' String.Equals(a, b) is ordinal and case-sensitive and accepts Nothing on either
            ' side. For example, "A01" against "a01" differs and is assigned, while Nothing
            ' against Nothing is equal and skipped.
            If String.Equals(Me._年, value) = False Then
                Me._年 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL this column never holds NULL. Both the 代號 and 客戶 getters
    ''' read this field.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_特徵重做", DbType:="Bit NOT NULL")> _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Boolean)
            If ((Me._特徵重做 = value) _
                        = false) Then
                Me._特徵重做 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_笔数", DbType:="Int")> _
    Public Property 笔数() As System.Nullable(Of Integer)
        Get
            Return Me._笔数
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number. With the field empty, setting Nothing is skipped but setting 0 is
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
    ''' This column is a nullable Int, so a row with no value leaves the field empty instead of
    ''' failing to load or defaulting to 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute([Storage]:="_服務業務", DbType:="Int")> _
    Public Property 服務業務() As System.Nullable(Of Integer)
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._服務業務.Equals(value) = false) Then
                Me._服務業務 = value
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

    ''' <summary>
    ''' Not mapped, so LINQ to SQL ignores it. It can be read on loaded objects but cannot be
    ''' translated inside a query sent to the server. RefreshProperties.Repaint asks a property grid
    ''' to redraw when a value changes.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property

    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property

    ''' <summary>
    ''' Hands both nullable fields over without reading .Value, so the result for an empty total or
    ''' cost depends on the Data_毛利率 overload that receives them. The Integer is recomputed on every
    ''' read.
    ''' </summary>
    <System.ComponentModel.Bindable(true), _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 毛利率() As Integer
        Get
            Return Data_毛利率(_未稅總額, _未稅成本)
        End Get
    End Property

End Class
End Namespace
