' Maps two Acc32 database objects to LINQ to SQL entity classes. Each property reads and writes
' the private field named as Storage in its Column attribute. The first class holds monthly RMB
' receivable and payable amounts and raises no change events. It has no primary key and derives a
' gross-margin figure from its two pre-tax amounts. The second class is keyed by D11序號, and each
' of its setters raises PropertyChanging before and PropertyChanged after writing its field, so a
' DataContext can track edits. Both classes add one read-only computed property marked Bindable
' for data binding.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic

Namespace DC68
''' <summary>
''' No column in this class carries IsPrimaryKey. A DataContext can therefore query these rows, but
''' it cannot submit inserts, updates or deletes for them, so the setters below only change the
''' object in memory.
''' </summary>
<Table(Name:="Acc32.VF93月應收付TT")> _
Public Class VF93月應收付TT

    
    ''' <summary>
    ''' Char(n) columns are fixed width, so SQL Server pads shorter stored values with trailing
    ''' spaces. Values read back can therefore carry those spaces, which matters when comparing them
    ''' with trimmed strings.
    ''' </summary>
    Private _年 As String

    Private _年月 As String

    Private _款項月份 As String

    ''' <summary>
    ''' Every Float column in this class maps to Nullable(Of Double), so a database NULL arrives as
    ''' Nothing rather than 0. Code summing these fields must handle the empty case itself.
    ''' </summary>
    Private _應收未稅RMB As System.Nullable(Of Double)

    Private _應收稅额RMB As System.Nullable(Of Double)

    Private _應收总额RMB As System.Nullable(Of Double)

    Private _應收已收RMB As System.Nullable(Of Double)

    Private _應收折讓RMB As System.Nullable(Of Double)

    Private _應收未收RMB As System.Nullable(Of Double)

    Private _應付未稅RMB As System.Nullable(Of Double)

    Private _應付稅额RMB As System.Nullable(Of Double)

    Private _應付总额RMB As System.Nullable(Of Double)

    Private _應付未付RMB As System.Nullable(Of Double)

    Private _應付已付RMB As System.Nullable(Of Double)

    Private _應付折讓RMB As System.Nullable(Of Double)

    ''' <summary>
    ''' LINQ to SQL builds each row object through this parameterless constructor before filling its
    ''' fields, so the constructor must stay public and argument-free.
    ''' </summary>
    Public Sub New()

        MyBase.New()
    End Sub


    ''' <summary>
    ''' Because Storage names the field, LINQ to SQL writes _年 directly when it loads a row. The
    ''' setter's comparison logic only runs for assignments made from code.
    ''' </summary>
    <Column(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is null-safe and ordinal. Nothing and an empty string count
            ' as different here, unlike VB's = operator, so assigning "" over Nothing does store
            ' the new value.
            If (String.Equals(Me._年, value) = False) Then
                Me._年 = value

            End If
        End Set
    End Property

    <Column(Storage:="_年月", DbType:="Char(7)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me._年月 = value

            End If
        End Set
    End Property

    <Column(Storage:="_款項月份", DbType:="Char(4)")> _
    Public Property 款項月份() As String
        Get
            Return Me._款項月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._款項月份, value) = False) Then
                Me._款項月份 = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收未稅RMB", DbType:="Float")> _
    Public Property 應收未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收未稅RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus 0 as
            ' different. Clearing an amount to Nothing therefore replaces a stored 0, and a
            ' repeated Nothing is skipped.
            If (Me._應收未稅RMB.Equals(value) = False) Then
                Me._應收未稅RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收稅额RMB", DbType:="Float")> _
    Public Property 應收稅额RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收稅额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應收稅额RMB.Equals(value) = False) Then
                Me._應收稅额RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收总额RMB", DbType:="Float")> _
    Public Property 應收总额RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收总额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應收总额RMB.Equals(value) = False) Then
                Me._應收总额RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收已收RMB", DbType:="Float")> _
    Public Property 應收已收RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收已收RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應收已收RMB.Equals(value) = False) Then
                Me._應收已收RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收折讓RMB", DbType:="Float")> _
    Public Property 應收折讓RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收折讓RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應收折讓RMB.Equals(value) = False) Then
                Me._應收折讓RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應收未收RMB", DbType:="Float")> _
    Public Property 應收未收RMB() As System.Nullable(Of Double)
        Get
            Return Me._應收未收RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應收未收RMB.Equals(value) = False) Then
                Me._應收未收RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付未稅RMB", DbType:="Float")> _
    Public Property 應付未稅RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付未稅RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付未稅RMB.Equals(value) = False) Then
                Me._應付未稅RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付稅额RMB", DbType:="Float")> _
    Public Property 應付稅额RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付稅额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付稅额RMB.Equals(value) = False) Then
                Me._應付稅额RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付总额RMB", DbType:="Float")> _
    Public Property 應付总额RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付总额RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付总额RMB.Equals(value) = False) Then
                Me._應付总额RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付未付RMB", DbType:="Float")> _
    Public Property 應付未付RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付未付RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付未付RMB.Equals(value) = False) Then
                Me._應付未付RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付已付RMB", DbType:="Float")> _
    Public Property 應付已付RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付已付RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付已付RMB.Equals(value) = False) Then
                Me._應付已付RMB = value

            End If
        End Set
    End Property

    <Column(Storage:="_應付折讓RMB", DbType:="Float")> _
    Public Property 應付折讓RMB() As System.Nullable(Of Double)
        Get
            Return Me._應付折讓RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._應付折讓RMB.Equals(value) = False) Then
                Me._應付折讓RMB = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Bindable lets binding sources list this computed value, and RefreshProperties.Repaint asks
    ''' property-grid style hosts to redraw when properties change. No event is raised for it here.
    ''' </summary>
    <Bindable(True),
        RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 毛利RMB As Double
        Get
            ' Gross margin is pre-tax receivable minus pre-tax payable, each passed through
            ' VFunction.IsNull with default 0R. With 1000 and 650 present, the result is 350.
            ' Taxes, discounts and settled amounts play no part in it.
            Return VFunction.IsNull(Me._應收未稅RMB, 0R) - VFunction.IsNull(Me._應付未稅RMB, 0R)
        End Get
    End Property

    

End Class

''' <summary>
''' Unlike the class above, this entity has a primary key and implements both notification
''' interfaces. A DataContext can therefore track its edits and submit updates.
''' </summary>
<Table(Name:="Acc32.VF613訂單未退")> _
Public Class VF613訂單未退
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' One shared args instance with an empty property name serves every PropertyChanging call, so
    ''' nothing is allocated per change. Listeners learn that the object is about to change but not
    ''' which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Holds the primary key value. LINQ to SQL uses it to identify this row in its identity cache
    ''' and in update statements.
    ''' </summary>
    Private _D11序號 As Integer

    Private _訂單年 As String

    Private _訂單年月 As String

    Private _訂單月份 As String

    ''' <summary>
    ''' Date NOT NULL maps to a non-nullable Date. An unset object holds Date's default value rather
    ''' than Nothing.
    ''' </summary>
    Private _訂單日期 As Date

    Private _工單編號 As String

    Private _工單筆數 As Integer

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _币別 As String

    ''' <summary>
    ''' Real columns map to Single, which keeps only about seven significant digits. Exchange rates
    ''' and amounts stored here may round differently from the Decimal money fields.
    ''' </summary>
    Private _匯率 As System.Nullable(Of Single)

    Private _服務業務 As Integer

    Private _服務姓名 As String

    Private _訂單號碼 As String

    Private _X42序號A As Integer

    Private _IDA As System.Nullable(Of Integer)

    Private _產品編號 As String

    Private _產品品名 As String

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    ''' <summary>
    ''' Money columns map to Decimal, which stores amounts exactly in base ten. This avoids the
    ''' binary rounding of the Single and Double RMB fields beside them.
    ''' </summary>
    Private _訂單金額 As Decimal

    Private _應退金額 As Decimal

    Private _應退RMB As System.Nullable(Of Single)

    Private _已退金額 As Decimal

    Private _已退RMB As Double

    ''' <summary>
    ''' Unlike the NOT NULL money columns above, this one may be NULL in the database, so it is a
    ''' nullable Decimal.
    ''' </summary>
    Private _未退金額 As System.Nullable(Of Decimal)

    Private _未退RMB As System.Nullable(Of Double)

    Private _已退笔数 As Integer

    Private _簽核人員 As System.Nullable(Of Integer)

    Private _簽核姓名 As String

    ''' <summary>
    ''' SmallDateTime keeps only minute precision, so seconds set on this value do not survive a
    ''' round trip to the database.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of Date)

    Public Sub New()

        MyBase.New()
    End Sub


    ''' <summary>
    ''' LINQ to SQL refuses to submit a changed primary key for an entity it already tracks. Set
    ''' this value only on new objects or before attaching.
    ''' </summary>
    <Column(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            ' Integer equality is used directly. Reassigning the same number returns early, so no
            ' events fire and the DataContext sees no change.
            If ((Me._D11序號 = value) _
                        = False) Then
                ' The order matters. PropertyChanging must fire before the field is written so a
                ' change tracker can copy the original values. PropertyChanged then fires after
                ' the write, with the property name, so binding targets can reread the new value.
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單年", DbType:="Char(4)")> _
    Public Property 訂單年() As String
        Get
            Return Me._訂單年
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單年, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單年 = value
                Me.SendPropertyChanged("訂單年")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單年月", DbType:="Char(7)")> _
    Public Property 訂單年月() As String
        Get
            Return Me._訂單年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單年月, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單年月 = value
                Me.SendPropertyChanged("訂單年月")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單月份", DbType:="VarChar(6)")> _
    Public Property 訂單月份() As String
        Get
            Return Me._訂單月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單月份 = value
                Me.SendPropertyChanged("訂單月份")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._訂單日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False makes LINQ to SQL treat this string as required, matching the NOT NULL
    ''' column. The setter itself still accepts Nothing.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_工單筆數", DbType:="Int NOT NULL")> _
    Public Property 工單筆數() As Integer
        Get
            Return Me._工單筆數
        End Get
        Set(ByVal value As Integer)
            If ((Me._工單筆數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._工單筆數 = value
                Me.SendPropertyChanged("工單筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    <Column(Storage:="_匯率", DbType:="Real")> _
    Public Property 匯率() As System.Nullable(Of Single)
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            ' Nullable(Of Single).Equals treats Nothing and Nothing as equal but Nothing and 0 as
            ' different. Clearing a rate of 0 therefore still raises both events.
            If (Me._匯率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property

    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._服務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    <Column(Storage:="_X42序號A", DbType:="Int NOT NULL")> _
    Public Property X42序號A() As Integer
        Get
            Return Me._X42序號A
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號A = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    <Column(Storage:="_IDA", DbType:="Int")> _
    Public Property IDA() As System.Nullable(Of Integer)
        Get
            Return Me._IDA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._IDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDA = value
                Me.SendPropertyChanged("IDA")
            End If
        End Set
    End Property

    <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單金額", DbType:="Money NOT NULL")> _
    Public Property 訂單金額() As Decimal
        Get
            Return Me._訂單金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._訂單金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單金額 = value
                Me.SendPropertyChanged("訂單金額")
            End If
        End Set
    End Property

    <Column(Storage:="_應退金額", DbType:="Money NOT NULL")> _
    Public Property 應退金額() As Decimal
        Get
            Return Me._應退金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._應退金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._應退金額 = value
                Me.SendPropertyChanged("應退金額")
            End If
        End Set
    End Property

    <Column(Storage:="_應退RMB", DbType:="Real")> _
    Public Property 應退RMB() As System.Nullable(Of Single)
        Get
            Return Me._應退RMB
        End Get
        Set(ByVal value As System.Nullable(Of Single))
            If (Me._應退RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._應退RMB = value
                Me.SendPropertyChanged("應退RMB")
            End If
        End Set
    End Property

    <Column(Storage:="_已退金額", DbType:="Money NOT NULL")> _
    Public Property 已退金額() As Decimal
        Get
            Return Me._已退金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._已退金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._已退金額 = value
                Me.SendPropertyChanged("已退金額")
            End If
        End Set
    End Property

    <Column(Storage:="_已退RMB", DbType:="Float NOT NULL")> _
    Public Property 已退RMB() As Double
        Get
            Return Me._已退RMB
        End Get
        Set(ByVal value As Double)
            ' This non-nullable Double is compared with =, so assigning NaN over NaN counts as a
            ' change and raises both events every time.
            If ((Me._已退RMB = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._已退RMB = value
                Me.SendPropertyChanged("已退RMB")
            End If
        End Set
    End Property

    <Column(Storage:="_未退金額", DbType:="Money")> _
    Public Property 未退金額() As System.Nullable(Of Decimal)
        Get
            Return Me._未退金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._未退金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未退金額 = value
                Me.SendPropertyChanged("未退金額")
            End If
        End Set
    End Property

    <Column(Storage:="_未退RMB", DbType:="Float")> _
    Public Property 未退RMB() As System.Nullable(Of Double)
        Get
            Return Me._未退RMB
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._未退RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未退RMB = value
                Me.SendPropertyChanged("未退RMB")
            End If
        End Set
    End Property

    <Column(Storage:="_已退笔数", DbType:="Int NOT NULL")> _
    Public Property 已退笔数() As Integer
        Get
            Return Me._已退笔数
        End Get
        Set(ByVal value As Integer)
            If ((Me._已退笔数 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._已退笔数 = value
                Me.SendPropertyChanged("已退笔数")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核人員", DbType:="Int")> _
    Public Property 簽核人員() As System.Nullable(Of Integer)
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._簽核人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12)")> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簽核姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before any column field changes, always with the shared empty-name args. A
    ''' DataContext subscribes here to snapshot the entity before its first edit.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a column field changes, carrying that property's name. Bindings and change
    ''' trackers rely on it to refresh.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can add work around the notification. The setters call it
    ''' before every write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field behind the event. It is Nothing until
        ' something subscribes, so the event is raised only when there are listeners.
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, VF613訂單未退.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is created per call because each one carries the specific
    ''' property name passed by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Computed display text for the work order. The setters of 工單編號 and 工單筆數 raise change events
    ''' only under their own names, so a bound control learns of a change here only by rereading or
    ''' repainting.
    ''' </summary>
    <Bindable(True),
    RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 工單編號S() As String
        Get
            ' A count above 1 appends it in parentheses. For example, order number A123 with 工單筆數
            ' = 3 yields "A123(3)".
            If (Me._工單筆數 > 1) Then
                Return Me.工單編號 & "(" & Me.工單筆數.ToString & ")"
            End If

            ' A count of 1, 0 or a negative number falls through, and the plain order number is
            ' returned without a suffix.
            Return Me.工單編號
        End Get
    End Property
End Class
End Namespace
