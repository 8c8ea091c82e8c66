' Maps one row of the dbo.LX452預設製程 table to an object for LINQ to SQL, with one private field per
' column and a public property over each field. The Storage setting on each ColumnAttribute names
' the field that holds the column value, so LINQ to SQL can fill the field directly when it loads
' a row. Each setter compares the new value with the stored one and does nothing if they are
' equal. Otherwise it raises PropertyChanging before the write and PropertyChanged, with the
' property name, after the write, so change tracking and data binding see each real edit. The
' read-only 數量比 property is not mapped to a column and is built from the 數量固定 and 數量倍率 fields.
Namespace DC15
''' <summary>
''' Only the table name is mapped here; the class declares no associations, so related rows are not
''' loaded through this object.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX452預設製程")> _
Public Class LX452預設製程
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds the primary key column. It is not marked as database-generated, so the caller sets the
    ''' key value and LINQ to SQL sends it on insert.
    ''' </summary>
    Private _序號 As Integer
    Private _X42序號 As Integer
    ''' <summary>
    ''' Fields of type Nullable map to columns that allow NULL, and start as Nothing. Non-nullable
    ''' value-type fields match NOT NULL columns and start at 0 or False.
    ''' </summary>
    Private _製程序號 As System.Nullable(Of Integer)
    Private _製程順序 As System.Nullable(Of Integer)
    Private _製程大綱 As System.Nullable(Of Byte)
    Private _計價公式 As System.Nullable(Of Byte)
    Private _發包方式 As System.Nullable(Of Byte)
    ''' <summary>
    ''' A String field maps to a nullable column unless its attribute sets CanBeNull to false, which
    ''' only 印刷名稱 and 製程名稱 do.
    ''' </summary>
    Private _廠商分類 As String
    Private _進度管理 As System.Nullable(Of Boolean)
    Private _折數依據 As System.Nullable(Of Byte)
    Private _項目 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _工作類別 As String
    Private _工作說明 As String
    Private _磅數 As String
    Private _紙別名稱 As String
    Private _紙張厚薄 As Byte
    Private _付印規格 As String
    Private _付印尺寸 As String
    Private _印刷名稱 As String
    Private _印刷方式 As Byte
    ''' <summary>
    ''' Decimal(9,4) stores at most five digits before the decimal point and four after it, so
    ''' values outside that range cannot be saved to this column.
    ''' </summary>
    Private _計價色數 As Decimal
    Private _總台數 As Decimal
    Private _總組數 As Integer
    Private _總版數 As Integer
    Private _前版數 As Integer
    Private _後版數 As Integer
    Private _數量固定 As Boolean
    ''' <summary>
    ''' Mapped to a Money column, which keeps four decimal places; 數量比 formats this value for
    ''' display.
    ''' </summary>
    Private _數量倍率 As Decimal
    Private _製程名稱 As String
    Private _價目序號 As Integer
    Private _成本價 As Decimal

    ''' <summary>
    ''' Adds no initialisation. A new instance therefore has 0 in every Integer, Byte and Decimal
    ''' field, False in 數量固定, and Nothing in every String and Nullable field until callers assign
    ''' values.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' IsPrimaryKey makes this column the row identity that LINQ to SQL uses for updates, deletes
    ''' and identity caching. Changing it on an entity that is already attached changes which row it
    ''' refers to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' The equality guard makes assigning the current value a no-op: no events fire and the
            ' entity is not marked as modified. SendPropertyChanging comes before the write so a
            ' tracker can record the old value first.
            If ((Me._序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable Int column. Its value is kept as entered, and no reference to another table is
    ''' declared for it here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int")> _
    Public Property 製程序號() As System.Nullable(Of Integer)
        Get
            Return Me._製程序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal but Nothing and 0 as different.
            ' Changing 製程序號 from Nothing to 0 therefore raises both events and counts as an edit.
            If (Me._製程序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製程序號 = value
                Me.SendPropertyChanged("製程序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")> _
    Public Property 製程順序() As System.Nullable(Of Integer)
        Get
            Return Me._製程順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._製程順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt")> _
    Public Property 製程大綱() As System.Nullable(Of Byte)
        Get
            Return Me._製程大綱
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Same comparison rule as the other Nullable setters: the TinyInt column holds 0 to
            ' 255, and Nothing stands for NULL.
            If (Me._製程大綱.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt")> _
    Public Property 計價公式() As System.Nullable(Of Byte)
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._計價公式.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt")> _
    Public Property 發包方式() As System.Nullable(Of Byte)
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._發包方式.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(8)")> _
    Public Property 廠商分類() As String
        Get
            Return Me._廠商分類
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals handles Nothing on either side without throwing, and it
            ' compares case-sensitively and ordinally. Nothing and an empty string count as
            ' different, so replacing Nothing with "" raises the events.
            If (String.Equals(Me._廠商分類, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商分類 = value
                Me.SendPropertyChanged("廠商分類")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit")> _
    Public Property 進度管理() As System.Nullable(Of Boolean)
        Get
            Return Me._進度管理
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable Boolean has three states: True, False and Nothing (NULL). Moving between
            ' any two of them counts as a change.
            If (Me._進度管理.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt")> _
    Public Property 折數依據() As System.Nullable(Of Byte)
        Get
            Return Me._折數依據
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._折數依據.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._折數依據 = value
                Me.SendPropertyChanged("折數依據")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = false) Then
                Me.SendPropertyChanging
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is VarChar rather than NVarChar. Characters outside the database code page may
    ''' not survive a round trip, unlike the neighbouring NVarChar columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作類別, value) = false) Then
                Me.SendPropertyChanging
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)")> _
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作說明, value) = false) Then
                Me.SendPropertyChanging
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._紙別名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Byte default of 0 is a valid value for this NOT NULL TinyInt column. A new instance
    ''' inserted without setting it stores 0 rather than failing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set(ByVal value As Byte)
            If ((Me._紙張厚薄 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")> _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付印尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as non-nullable with CanBeNull false, yet the field starts as Nothing in a new
    ''' instance. A value must be assigned before an insert is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 印刷名稱() As String
        Get
            Return Me._印刷名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._印刷名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷名稱 = value
                Me.SendPropertyChanged("印刷名稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")> _
    Public Property 印刷方式() As Byte
        Get
            Return Me._印刷方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._印刷方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷方式 = value
                Me.SendPropertyChanged("印刷方式")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL")> _
    Public Property 計價色數() As Decimal
        Get
            Return Me._計價色數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality compares numeric value, not scale. Setting 1.00 when 1.0 is stored
            ' raises no events and leaves the stored representation unchanged.
            If ((Me._計價色數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價色數 = value
                Me.SendPropertyChanged("計價色數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(9,3) allows six whole digits and three decimals. A value such as 12.3456 is rounded
    ''' or rejected by the database on save, not by this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總台數", DbType:="Decimal(9,3) NOT NULL")> _
    Public Property 總台數() As Decimal
        Get
            Return Me._總台數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._總台數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._總台數 = value
                Me.SendPropertyChanged("總台數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總組數", DbType:="Int NOT NULL")> _
    Public Property 總組數() As Integer
        Get
            Return Me._總組數
        End Get
        Set(ByVal value As Integer)
            If ((Me._總組數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._總組數 = value
                Me.SendPropertyChanged("總組數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總版數", DbType:="Int NOT NULL")> _
    Public Property 總版數() As Integer
        Get
            Return Me._總版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._總版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._總版數 = value
                Me.SendPropertyChanged("總版數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL")> _
    Public Property 前版數() As Integer
        Get
            Return Me._前版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._前版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._前版數 = value
                Me.SendPropertyChanged("前版數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL")> _
    Public Property 後版數() As Integer
        Get
            Return Me._後版數
        End Get
        Set(ByVal value As Integer)
            If ((Me._後版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._後版數 = value
                Me.SendPropertyChanged("後版數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 數量固定 decides which prefix 數量比 shows. Its setter raises PropertyChanged only for "數量固定", not
    ''' for 數量比.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量固定", DbType:="Bit NOT NULL")> _
    Public Property 數量固定() As Boolean
        Get
            Return Me._數量固定
        End Get
        Set(ByVal value As Boolean)
            If ((Me._數量固定 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量固定 = value
                Me.SendPropertyChanged("數量固定")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting 數量倍率 also changes what 數量比 returns, but no event names 數量比. Bindings to 數量比 refresh
    ''' only through the RefreshProperties attribute or an explicit rebind.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量倍率", DbType:="Money NOT NULL")> _
    Public Property 數量倍率() As Decimal
        Get
            Return Me._數量倍率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量倍率 = value
                Me.SendPropertyChanged("數量倍率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second of the two String columns marked CanBeNull false. The same rule as 印刷名稱 applies:
    ''' assign it before inserting.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價目序號", DbType:="Int NOT NULL")> _
    Public Property 價目序號() As Integer
        Get
            Return Me._價目序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._價目序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._價目序號 = value
                Me.SendPropertyChanged("價目序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(14,4) allows ten whole digits and four decimals for this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本價", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 成本價() As Decimal
        Get
            Return Me._成本價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本價 = value
                Me.SendPropertyChanged("成本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before a mapped field is overwritten, always with an empty property name, so handlers
    ''' cannot tell which property is changing.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a mapped field is overwritten, carrying the name of the changed property.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared, empty-named argument object serves every PropertyChanging notification in every
    ''' instance, so no object is allocated per setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' PropertyChangingEvent is the backing delegate that Visual Basic generates for the event. It
    ''' is Nothing when there are no subscribers, and then nothing is raised. Being Overridable, a
    ''' derived class can change how notifications are sent.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, this builds a new argument object on each call so that it
    ''' can carry propertyName.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Repaint tells designers and property grids to redraw all properties when this one is
    ''' refreshed. Bindable marks it as a data-binding target even though it has no column mapping
    ''' and is never saved.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 數量比() As String
        Get
            ' The "#0.####" format shows at least one whole digit, up to four decimals, and no
            ' trailing zeros, using the current culture's decimal separator. For example, 數量固定
            ' True with 數量倍率 2.5000 gives " = 2.5", and False with 3.0000 gives " x 3". The
            ' leading space and sign allow the result to be appended to other text.
            If _數量固定 Then
                Return " = " & _數量倍率.ToString("#0.####")
            Else
                Return " x " & _數量倍率.ToString("#0.####")
            End If
        End Get
    End Property

End Class

End Namespace
