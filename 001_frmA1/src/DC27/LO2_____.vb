' Maps each row of dbo.LO2訂單明細, keyed by O2序號, to one LINQ to SQL entity; each column is stored in
' a private field named after its property with a leading underscore. Every setter follows one
' pattern: compare the incoming value with the field, and only when they differ call
' SendPropertyChanging, write the field, then call SendPropertyChanged with the property's name. A
' LINQ to SQL DataContext listening to these events sees each edit as it happens. Rows loaded from
' the database fill the fields directly through each column's Storage mapping, so loading raises
' no events.
Imports System.Data.Linq.Mapping

Namespace DC27
<Table(Name:="dbo.LO2訂單明細")> _
Public Class LO2訂單明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing field of the primary key. Being a plain Integer, it starts at 0 on a new instance,
    ''' whereas every Nullable field starts as Nothing.
    ''' </summary>
    Private _O2序號 As Integer
    Private _O1序號 As System.Nullable(Of Integer)
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _開發業務 As System.Nullable(Of Integer)
    Private _開發姓名 As String
    Private _服務業務 As System.Nullable(Of Integer)
    Private _服務姓名 As String
    Private _助理業務 As System.Nullable(Of Integer)
    Private _助理姓名 As String
    Private _美工人員 As System.Nullable(Of Integer)
    Private _美工姓名 As String
    Private _訂單號碼 As String
    ''' <summary>
    ''' TinyInt columns map to Byte, so these values range from 0 to 255, and Nothing stands for a
    ''' database NULL.
    ''' </summary>
    Private _訂單類別 As System.Nullable(Of Byte)
    Private _訂單日期 As System.Nullable(Of Date)
    Private _年月 As String
    Private _結帳方式 As System.Nullable(Of Byte)
    Private _發票方式 As System.Nullable(Of Byte)
    Private _帳款幣別 As System.Nullable(Of Byte)
    Private _稅別 As System.Nullable(Of Byte)
    ''' <summary>
    ''' Backs a Decimal(5,2) column: at most three digits before the point and two after. For
    ''' example, 5.00 fits but 1000.00 does not.
    ''' </summary>
    Private _營業稅率 As System.Nullable(Of Decimal)
    Private _會員等級 As System.Nullable(Of Integer)
    Private _等級名稱 As String
    Private _品名 As String
    Private _摘要 As String
    ''' <summary>
    ''' Non-nullable Money column, so a new instance holds 0 rather than Nothing. SQL Server Money
    ''' keeps four decimal places.
    ''' </summary>
    Private _單價 As Decimal
    Private _數量 As Integer
    ''' <summary>
    ''' TinyInt NOT NULL column held as Byte, so values range from 0 to 255 and a new instance
    ''' starts at 0.
    ''' </summary>
    Private _進度 As Byte
    Private _AX42序號 As System.Nullable(Of Integer)
    Private _產品編號 As String
    Private _產品品名 As String
    Private _BPP序號 As System.Nullable(Of Integer)
    Private _狀態 As Integer
    ''' <summary>
    ''' O2金額 and O2另計 are NOT NULL Money and start at 0. The two subtotal fields further down are
    ''' nullable and start as Nothing.
    ''' </summary>
    Private _O2金額 As Decimal
    Private _O2另計 As Decimal
    Private _O2小計 As System.Nullable(Of Decimal)
    Private _O2說明 As String
    Private _O2備註 As String
    Private _O2小計決算 As System.Nullable(Of Decimal)
    Private _匯率 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Leaves every field at its default. LINQ to SQL needs a parameterless constructor to create
    ''' entities when materializing query results.
    ''' </summary>
    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes this the identity a DataContext uses to match the entity to its row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(value As Integer)
            ' Value types compare with plain =. Assigning 7 to a field already holding 7 skips the
            ' block, so neither event is raised.
            If (Me._O2序號 = value) = False Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No association attribute links this column to LO1訂單總表預交.O1序號. Any relation between the two
    ''' tables has to be expressed in queries, not through navigation properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")> _
    Public Property O1序號() As System.Nullable(Of Integer)
        Get
            Return Me._O1序號
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals returns True for two Nothing values. Only a real
            ' transition, such as Nothing to 3 or 3 to Nothing, raises the events.
            If (Me._O1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) holds non-Unicode text of at most eight characters. Nothing in this property
    ''' checks that length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            ' The shared String.Equals compares ordinally and case-sensitively. It treats two
            ' Nothing values as equal but Nothing and an empty string as different, so assigning
            ' an empty string over Nothing raises both events.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(12) holds Unicode text of at most twelve characters. No length check happens here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column. It follows the same Nothing-aware change rule as O1序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開發業務", DbType:="Int")> _
    Public Property 開發業務() As System.Nullable(Of Integer)
        Get
            Return Me._開發業務
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._開發業務.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._開發業務 = value
                Me.SendPropertyChanged("開發業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL this column rejects NULL, unlike the plain nullable
    ''' string columns above. The field still starts as Nothing on a new instance until it is
    ''' assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開發姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 開發姓名() As String
        Get
            Return Me._開發姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._開發姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._開發姓名 = value
                Me.SendPropertyChanged("開發姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int")> _
    Public Property 服務業務() As System.Nullable(Of Integer)
        Get
            Return Me._服務業務
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._服務業務.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another NOT NULL NVarChar(12) column marked CanBeNull:=False. Like 開發姓名, it must hold a
    ''' string for the row to be stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._服務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int")> _
    Public Property 助理業務() As System.Nullable(Of Integer)
        Get
            Return Me._助理業務
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._助理業務.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL NVarChar(12) column marked CanBeNull:=False, following the same rule as the other
    ''' 姓名 columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._助理姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美工人員", DbType:="Int")> _
    Public Property 美工人員() As System.Nullable(Of Integer)
        Get
            Return Me._美工人員
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._美工人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._美工人員 = value
                Me.SendPropertyChanged("美工人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL NVarChar(12) column marked CanBeNull:=False, following the same rule as the other
    ''' 姓名 columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美工姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 美工姓名() As String
        Get
            Return Me._美工姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._美工姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._美工姓名 = value
                Me.SendPropertyChanged("美工姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(30) column that allows NULL. It uses the same ordinal String.Equals change test as
    ''' 客戶代號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30)")> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable TinyInt column. An unset value and 0 differ here: Nothing.Equals(0) is False, so
    ''' moving between them raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt")> _
    Public Property 訂單類別() As System.Nullable(Of Byte)
        Get
            Return Me._訂單類別
        End Get
        Set(value As System.Nullable(Of Byte))
            If (Me._訂單類別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單類別 = value
                Me.SendPropertyChanged("訂單類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column type is Date, which has no time of day. Any time part carried by the assigned
    ''' value is not kept by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date")> _
    Public Property 訂單日期() As System.Nullable(Of Date)
        Get
            Return Me._訂單日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._訂單日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length, so SQL Server pads a shorter value with trailing spaces. After a
    ''' reload, "123" comes back as "123 ", and String.Equals treats the two as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me.SendPropertyChanging()
                Me._年月 = value
                Me.SendPropertyChanged("年月")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt")> _
    Public Property 結帳方式() As System.Nullable(Of Byte)
        Get
            Return Me._結帳方式
        End Get
        Set(value As System.Nullable(Of Byte))
            If (Me._結帳方式.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt")> _
    Public Property 發票方式() As System.Nullable(Of Byte)
        Get
            Return Me._發票方式
        End Get
        Set(value As System.Nullable(Of Byte))
            If (Me._發票方式.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發票方式 = value
                Me.SendPropertyChanged("發票方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(value As System.Nullable(Of Byte))
            If (Me._帳款幣別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt")> _
    Public Property 稅別() As System.Nullable(Of Byte)
        Get
            Return Me._稅別
        End Get
        Set(value As System.Nullable(Of Byte))
            If (Me._稅別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) limits the rate to values up to 999.99 with two decimal places.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2)")> _
    Public Property 營業稅率() As System.Nullable(Of Decimal)
        Get
            Return Me._營業稅率
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale. Replacing 5.0 with 5.00 counts as no change and
            ' raises no events.
            If (Me._營業稅率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int")> _
    Public Property 會員等級() As System.Nullable(Of Integer)
        Get
            Return Me._會員等級
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._會員等級.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._會員等級 = value
                Me.SendPropertyChanged("會員等級")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(8) column that allows NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(value As String)
            If (String.Equals(Me._等級名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100) and NVarChar(200) text columns below allow NULL and use the same string change
    ''' test.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL Money held as a non-nullable Decimal, so no Nothing case reaches this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(value As Decimal)
            ' Uses Decimal =, which compares by value, so 10.5 and 10.50 are the same price here.
            If ((Me._單價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL Int column. A new instance starts with quantity 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(value As Integer)
            If (Me._數量 = value) = False Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL TinyInt held as Byte, limited to 0 through 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(value As Byte)
            If (Me._進度 = value) = False Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column using the same Nothing-aware comparison as the other nullable integers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
    Public Property AX42序號() As System.Nullable(Of Integer)
        Get
            Return Me._AX42序號
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._AX42序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AX42序號 = value
                Me.SendPropertyChanged("AX42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) NOT NULL, marked CanBeNull:=False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100) NOT NULL, marked CanBeNull:=False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column. Nothing here ties it to any other table.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP序號", DbType:="Int")> _
    Public Property BPP序號() As System.Nullable(Of Integer)
        Get
            Return Me._BPP序號
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._BPP序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BPP序號 = value
                Me.SendPropertyChanged("BPP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL Int column, starting at 0 on a new instance.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")> _
    Public Property 狀態() As Integer
        Get
            Return Me._狀態
        End Get
        Set(value As Integer)
            If (Me._狀態 = value) = False Then
                Me.SendPropertyChanging()
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL Money. Nothing in this class derives it from 單價 and 數量; it holds whatever value is
    ''' assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2金額", DbType:="Money NOT NULL")> _
    Public Property O2金額() As Decimal
        Get
            Return Me._O2金額
        End Get
        Set(value As Decimal)
            If ((Me._O2金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O2金額 = value
                Me.SendPropertyChanged("O2金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL Money, stored exactly as assigned, with no calculation in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2另計", DbType:="Money NOT NULL")> _
    Public Property O2另計() As Decimal
        Get
            Return Me._O2另計
        End Get
        Set(value As Decimal)
            If ((Me._O2另計 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O2另計 = value
                Me.SendPropertyChanged("O2另計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money. No code here computes it from 單價, 數量, O2金額 or O2另計, so it stays Nothing
    ''' until assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2小計", DbType:="Money")> _
    Public Property O2小計() As System.Nullable(Of Decimal)
        Get
            Return Me._O2小計
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._O2小計.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O2小計 = value
                Me.SendPropertyChanged("O2小計")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2說明", DbType:="NVarChar(200)")> _
    Public Property O2說明() As String
        Get
            Return Me._O2說明
        End Get
        Set(value As String)
            If (String.Equals(Me._O2說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._O2說明 = value
                Me.SendPropertyChanged("O2說明")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2備註", DbType:="NVarChar(200)")> _
    Public Property O2備註() As String
        Get
            Return Me._O2備註
        End Get
        Set(value As String)
            If (String.Equals(Me._O2備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._O2備註 = value
                Me.SendPropertyChanged("O2備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money, stored as assigned and independent of O2小計 within this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2小計決算", DbType:="Money")> _
    Public Property O2小計決算() As System.Nullable(Of Decimal)
        Get
            Return Me._O2小計決算
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._O2小計決算.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O2小計決算 = value
                Me.SendPropertyChanged("O2小計決算")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The rate is stored as Money, which keeps four decimal places. For example, 31.12345 cannot
    ''' be held exactly and loses its last digit in the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Money")> _
    Public Property 匯率() As System.Nullable(Of Decimal)
        Get
            Return Me._匯率
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._匯率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property

#Region "INotifyPropertyChanging, INotifyPropertyChanged"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every instance and every setter.
    ''' PropertyChanging listeners therefore learn only that some property is about to change, not
    ''' which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field Visual Basic generates for the event; it
    ''' is Nothing while no handler is attached. Setters call this before writing the field, so a
    ''' listener still reads the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the field is written, with a new args object carrying the property name so a
    ''' listener can refresh just that property. Being Overridable, a subclass can add work that
    ''' then runs on every changing assignment.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class

End Namespace
