' Maps three database tables to LINQ to SQL entity classes that a DataContext can query, track and
' write back. Every property setter follows one pattern: it skips a value equal to the stored one;
' otherwise it raises PropertyChanging, writes the private field, then raises PropertyChanged with
' the property name, which is how change tracking learns that a row has changed. VPP停用 stands
' alone. PA7廠商成本 holds a foreign key to a VPP明細 row through an EntityRef, and PA8轉發係數 owns a set
' of PA9轉發製程 rows through an EntitySet. In both relationships the setters and callbacks keep the
' key value and the object reference in step, so once the reference is loaded a relationship is
' changed through the object property, not the raw key.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace A22價目
    ''' <summary>
    ''' The Table attribute binds the class to dbo.VPP合版停用. With no Association members, rows of
    ''' this class are read and written on their own, and PP序號 is the only primary key column.
    ''' </summary>
    <Table(Name:="dbo.VPP合版停用")>
    Public Class VPP停用
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        ''' <summary>
        ''' Leaves every field at its type default: 0 for numeric fields, False for Boolean ones,
        ''' Nothing for strings and no value for the Nullable fields. Any column the caller does not
        ''' set keeps that default.
        ''' </summary>
        Public Sub New()
        End Sub
        Private _PA1PP As Integer
        ''' <summary>
        ''' Because Storage names the private field, LINQ to SQL fills _PA1PP directly when it
        ''' materialises a row. Loading from the database therefore never runs the setter or raises
        ''' change events; only assignments made by calling code do.
        ''' </summary>
        <Column(Storage:="_PA1PP", DbType:="Int NOT NULL")>
        Public Property PA1PP() As Integer
            Get
                Return Me._PA1PP
            End Get
            Set(ByVal value As Integer)
                ' The "= False" form is a plain inequality test. Skipping equal values keeps an
                ' assignment of the current value from raising events and from marking the entity
                ' as changed.
                If ((Me._PA1PP = value) _
                            = False) Then
                    ' PropertyChanging must come before the field write so a tracking DataContext
                    ' can capture the original values while they are still unchanged.
                    ' PropertyChanged afterwards reports the new value.
                    Me.SendPropertyChanging()
                    Me._PA1PP = value
                    Me.SendPropertyChanged("PA1PP")
                End If
            End Set
        End Property
        Private _PP序號 As Integer
        ''' <summary>
        ''' IsPrimaryKey marks PP序號 as the row identity the DataContext uses to match this object
        ''' with its table row. The column is not database generated, so the caller has to supply a
        ''' distinct value before inserting.
        ''' </summary>
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        Private _品名 As String
        <Column(Storage:="_品名", DbType:="NVarChar(MAX)")>
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals accepts Nothing on either side. Nothing against Nothing
                ' counts as equal and raises nothing, but Nothing against "" counts as a change,
                ' so replacing a null column with an empty string produces an update.
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property
        Private _單位 As String
        ''' <summary>
        ''' CanBeNull False and NOT NULL declare that 單位 must hold a string of at most 4 characters
        ''' when the row is written.
        ''' </summary>
        <Column(Storage:="_單位", CanBeNull:=False, DbType:="NVarChar(4) NOT NULL")>
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property
        Private _任意數量 As Boolean
        <Column(Storage:="_任意數量", DbType:="Bit NOT NULL")>
        Public Property 任意數量() As Boolean
            Get
                Return Me._任意數量
            End Get
            Set(ByVal value As Boolean)
                If ((Me._任意數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._任意數量 = value
                    Me.SendPropertyChanged("任意數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' TinyInt maps to Byte, so the Byte type itself limits values to 0 through 255.
        ''' </summary>
        Private _價格表 As Byte
        <Column(Storage:="_價格表", DbType:="TinyInt NOT NULL")>
        Public Property 價格表() As Byte
            Get
                Return Me._價格表
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格表 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._價格表 = value
                    Me.SendPropertyChanged("價格表")
                End If
            End Set
        End Property
        Private _價格區分 As Byte
        <Column(Storage:="_價格區分", DbType:="TinyInt NOT NULL")>
        Public Property 價格區分() As Byte
            Get
                Return Me._價格區分
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格區分 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._價格區分 = value
                    Me.SendPropertyChanged("價格區分")
                End If
            End Set
        End Property
        Private _類型 As Byte
        <Column(Storage:="_類型", DbType:="TinyInt NOT NULL")>
        Public Property 類型() As Byte
            Get
                Return Me._類型
            End Get
            Set(ByVal value As Byte)
                If ((Me._類型 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._類型 = value
                    Me.SendPropertyChanged("類型")
                End If
            End Set
        End Property
        Private _免運費 As Boolean
        <Column(Storage:="_免運費", DbType:="Bit NOT NULL")>
        Public Property 免運費() As Boolean
            Get
                Return Me._免運費
            End Get
            Set(ByVal value As Boolean)
                If ((Me._免運費 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._免運費 = value
                    Me.SendPropertyChanged("免運費")
                End If
            End Set
        End Property
        Private _主說明 As String
        <Column(Storage:="_主說明", DbType:="NVarChar(MAX)")>
        Public Property 主說明() As String
            Get
                Return Me._主說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._主說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._主說明 = value
                    Me.SendPropertyChanged("主說明")
                End If
            End Set
        End Property
        Private _點數 As Decimal
        ''' <summary>
        ''' Decimal(5,1) stores five digits with one after the point, so the column spans -9999.9 to
        ''' 9999.9, while the .NET Decimal field can hold far more.
        ''' </summary>
        <Column(Storage:="_點數", DbType:="Decimal(5,1) NOT NULL")>
        Public Property 點數() As Decimal
            Get
                Return Me._點數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._點數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._點數 = value
                    Me.SendPropertyChanged("點數")
                End If
            End Set
        End Property
        Private _價格位數 As Integer
        <Column(Storage:="_價格位數", DbType:="Int NOT NULL")>
        Public Property 價格位數() As Integer
            Get
                Return Me._價格位數
            End Get
            Set(ByVal value As Integer)
                If ((Me._價格位數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._價格位數 = value
                    Me.SendPropertyChanged("價格位數")
                End If
            End Set
        End Property
        Private _價格取捨 As Byte
        <Column(Storage:="_價格取捨", DbType:="TinyInt NOT NULL")>
        Public Property 價格取捨() As Byte
            Get
                Return Me._價格取捨
            End Get
            Set(ByVal value As Byte)
                If ((Me._價格取捨 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._價格取捨 = value
                    Me.SendPropertyChanged("價格取捨")
                End If
            End Set
        End Property
        Private _公版 As Boolean
        <Column(Storage:="_公版", DbType:="Bit NOT NULL")>
        Public Property 公版() As Boolean
            Get
                Return Me._公版
            End Get
            Set(ByVal value As Boolean)
                If ((Me._公版 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._公版 = value
                    Me.SendPropertyChanged("公版")
                End If
            End Set
        End Property
        Private _大圖 As Boolean
        <Column(Storage:="_大圖", DbType:="Bit NOT NULL")>
        Public Property 大圖() As Boolean
            Get
                Return Me._大圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._大圖 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._大圖 = value
                    Me.SendPropertyChanged("大圖")
                End If
            End Set
        End Property
        Private _基本才 As Nullable(Of Integer)
        <Column(Storage:="_基本才", DbType:="Int")>
        Public Property 基本才() As Nullable(Of Integer)
            Get
                Return Me._基本才
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable Equals compares presence as well as value. No value against no value is
                ' equal, but no value against 0 is not, so setting 0 over a null column raises
                ' both events and produces an update.
                If (Me._基本才.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基本才 = value
                    Me.SendPropertyChanged("基本才")
                End If
            End Set
        End Property
        Private _檔名代號 As String
        <Column(Storage:="_檔名代號", DbType:="NVarChar(30)")>
        Public Property 檔名代號() As String
            Get
                Return Me._檔名代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檔名代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔名代號 = value
                    Me.SendPropertyChanged("檔名代號")
                End If
            End Set
        End Property
        Private _計價參考 As Byte
        <Column(Storage:="_計價參考", DbType:="TinyInt NOT NULL")>
        Public Property 計價參考() As Byte
            Get
                Return Me._計價參考
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價參考 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價參考 = value
                    Me.SendPropertyChanged("計價參考")
                End If
            End Set
        End Property
        Private _參考序號 As Nullable(Of Integer)
        <Column(Storage:="_參考序號", DbType:="Int")>
        Public Property 參考序號() As Nullable(Of Integer)
            Get
                Return Me._參考序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._參考序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._參考序號 = value
                    Me.SendPropertyChanged("參考序號")
                End If
            End Set
        End Property
        Private _倍率金額 As Nullable(Of Decimal)
        ''' <summary>
        ''' SmallMoney keeps four decimal places and spans only about plus or minus 214,748.3648.
        ''' The Decimal field can therefore hold amounts the column cannot.
        ''' </summary>
        <Column(Storage:="_倍率金額", DbType:="SmallMoney")>
        Public Property 倍率金額() As Nullable(Of Decimal)
            Get
                Return Me._倍率金額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._倍率金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._倍率金額 = value
                    Me.SendPropertyChanged("倍率金額")
                End If
            End Set
        End Property
        Private _說明 As String
        <Column(Storage:="_說明", DbType:="NVarChar(60)")>
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property
        Private _額外選單 As String
        <Column(Storage:="_額外選單", DbType:="NVarChar(500)")>
        Public Property 額外選單() As String
            Get
                Return Me._額外選單
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._額外選單, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._額外選單 = value
                    Me.SendPropertyChanged("額外選單")
                End If
            End Set
        End Property
        Private _耗材費 As Nullable(Of Integer)
        <Column(Storage:="_耗材費", DbType:="Int")>
        Public Property 耗材費() As Nullable(Of Integer)
            Get
                Return Me._耗材費
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._耗材費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._耗材費 = value
                    Me.SendPropertyChanged("耗材費")
                End If
            End Set
        End Property
        Private _列印寬度 As String
        <Column(Storage:="_列印寬度", DbType:="NVarChar(30)")>
        Public Property 列印寬度() As String
            Get
                Return Me._列印寬度
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._列印寬度, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._列印寬度 = value
                    Me.SendPropertyChanged("列印寬度")
                End If
            End Set
        End Property
        Private _損耗寬度 As Nullable(Of Decimal)
        <Column(Storage:="_損耗寬度", DbType:="Decimal(5,1)")>
        Public Property 損耗寬度() As Nullable(Of Decimal)
            Get
                Return Me._損耗寬度
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._損耗寬度.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗寬度 = value
                    Me.SendPropertyChanged("損耗寬度")
                End If
            End Set
        End Property
        Private _M1序號 As Nullable(Of Integer)
        <Column(Storage:="_M1序號", DbType:="Int")>
        Public Property M1序號() As Nullable(Of Integer)
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._M1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property
        Private _免運費金額 As Integer
        <Column(Storage:="_免運費金額", DbType:="Int NOT NULL")>
        Public Property 免運費金額() As Integer
            Get
                Return Me._免運費金額
            End Get
            Set(ByVal value As Integer)
                If ((Me._免運費金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._免運費金額 = value
                    Me.SendPropertyChanged("免運費金額")
                End If
            End Set
        End Property
        Private _順序 As Nullable(Of Long)
        ''' <summary>
        ''' BigInt maps to Long, and the Nullable wrapper lets the column stay NULL.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="BigInt")>
        Public Property 順序() As Nullable(Of Long)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Long))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Shared by every instance of the class. The changing notification carries an empty
        ''' property name, so one argument object serves all setters, and listeners learn only that
        ''' something is about to change, not what.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field Visual Basic creates for the
        ''' PropertyChanging event. It is Nothing until a handler is attached, for instance while
        ''' the object is not tracked by a DataContext, and the test skips raising in that case.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        ''' <summary>
        ''' Unlike the changing notification, each changed notification allocates new arguments
        ''' carrying the property name, so a listener can refresh just that property.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Maps dbo.PA7廠商成本. Each row can point at one VPP明細 row through the nullable PP序號 column,
    ''' exposed both as the raw key and as the vPP明細 object.
    ''' </summary>
    <Table(Name:="dbo.PA7廠商成本")>
    Public Class PA7廠商成本
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        Public Sub New()
            MyBase.New
            ' CType(Nothing, EntityRef(Of VPP明細)) yields the default EntityRef, which holds no
            ' entity and reports HasLoadedOrAssignedValue as False. The PP序號 setter therefore
            ' accepts changes until the reference is used.
            Me._vPP明細 = CType(Nothing, EntityRef(Of VPP明細))
        End Sub
        Private _序 As Integer
        ''' <summary>
        ''' The key is an identity column. IsDbGenerated leaves its value to the database on insert,
        ''' and AutoSync.OnInsert copies the generated number back into _序 afterwards, so any value
        ''' set beforehand is not the one stored.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, _
            IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        Private _廠商代號 As String
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")>
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property
        Private _PP序號 As Nullable(Of Integer)
        <Column(Storage:="_PP序號", DbType:="Int")>
        Public Property PP序號() As Nullable(Of Integer)
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Same Nullable comparison as the other nullable columns: going from no value to a
                ' number, or the reverse, counts as a change.
                If (Me._PP序號.Equals(value) = False) Then
                    ' Once the reference has been loaded or assigned, changing the raw key would
                    ' leave it pointing at a different row than vPP明細, so the setter throws
                    ' instead; to move the row to another parent, assign vPP明細. Example: reading
                    ' vPP明細 on a tracked object with deferred loading loads the reference, and a
                    ' later PP序號 = 5 throws.
                    If Me._vPP明細.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        Private _品名 As String
        ''' <summary>
        ''' This 品名 column is NVarChar(30), unlike the NVarChar(MAX) 品名 column of VPP停用, so a name
        ''' that fits there can be too long here.
        ''' </summary>
        <Column(Storage:="_品名", DbType:="NVarChar(30)")>
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property
        Private _數量 As Nullable(Of Integer)
        <Column(Storage:="_數量", DbType:="Int")>
        Public Property 數量() As Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._數量.Equals(value) = False) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property
        Private _價格1 As Nullable(Of Decimal)
        ''' <summary>
        ''' Money columns keep four decimal places, and each of the three prices may be NULL
        ''' independently of the others.
        ''' </summary>
        <Column(Storage:="_價格1", DbType:="Money")>
        Public Property 價格1() As Nullable(Of Decimal)
            Get
                Return Me._價格1
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._價格1.Equals(value) = False) Then
                    Me.SendPropertyChanging
                    Me._價格1 = value
                    Me.SendPropertyChanged("價格1")
                End If
            End Set
        End Property
        Private _價格2 As Nullable(Of Decimal)
        <Column(Storage:="_價格2", DbType:="Money")>
        Public Property 價格2() As Nullable(Of Decimal)
            Get
                Return Me._價格2
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._價格2.Equals(value) = False) Then
                    Me.SendPropertyChanging
                    Me._價格2 = value
                    Me.SendPropertyChanged("價格2")
                End If
            End Set
        End Property
        Private _價格3 As Nullable(Of Decimal)
        <Column(Storage:="_價格3", DbType:="Money")>
        Public Property 價格3() As Nullable(Of Decimal)
            Get
                Return Me._價格3
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._價格3.Equals(value) = False) Then
                    Me.SendPropertyChanging
                    Me._價格3 = value
                    Me.SendPropertyChanged("價格3")
                End If
            End Set
        End Property
        Private _毛利率 As Decimal
        ''' <summary>
        ''' Decimal(5,2) allows at most three digits before the point, so the column spans -999.99
        ''' to 999.99.
        ''' </summary>
        <Column(Storage:="_毛利率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 毛利率() As Decimal
            Get
                Return Me._毛利率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._毛利率 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._毛利率 = value
                    Me.SendPropertyChanged("毛利率")
                End If
            End Set
        End Property
        Private _放損量 As Integer
        <Column(Storage:="_放損量", DbType:="Int NOT NULL")>
        Public Property 放損量() As Integer
            Get
                Return Me._放損量
            End Get
            Set(ByVal value As Integer)
                If ((Me._放損量 = value)  _
                            = False) Then
                    Me.SendPropertyChanging
                    Me._放損量 = value
                    Me.SendPropertyChanged("放損量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The association joins this row's PP序號 to VPP明細.PP序號. IsForeignKey marks this side as the
        ''' holder of the key, and the Storage field lets LINQ to SQL fill the reference without
        ''' running the setter.
        ''' </summary>
        Private _vPP明細 As EntityRef(Of VPP明細)
        <Association(Name:="VPP明細_PA7廠商成本", Storage:="_vPP明細", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=true)>
        Public Property vPP明細() As VPP明細
            Get
                Return Me._vPP明細.Entity
            End Get
            Set(ByVal value As VPP明細)
                ' previousValue is read before anything changes, so the old parent can still be
                ' reached after the reference is cleared below.
                Dim previousValue As VPP明細 = Me._vPP明細.Entity
                ' The second condition lets the setter run even when the new value equals the
                ' current one, as long as nothing has been loaded or assigned yet. Assigning
                ' Nothing to a fresh object therefore still records the reference as explicitly
                ' set.
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._vPP明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    ' The reference is cleared before calling Remove. Any re-entrant assignment of
                    ' Nothing back into this setter from the collection then finds the values
                    ' equal and returns at once instead of recursing.
                    If (Not (previousValue) Is Nothing) Then
                        Me._vPP明細.Entity = Nothing
                        previousValue.db廠商成本.Remove(Me)
                    End If
                    ' The new parent is stored before Add for the same reason. If adding to db廠商成本
                    ' assigns this object back into vPP明細, the value already matches and nothing
                    ' repeats.
                    Me._vPP明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db廠商成本.Add(Me)
                        ' Writes the field rather than the PP序號 property, because the property
                        ' would throw now that the reference holds an assigned value. The key
                        ' therefore follows the parent without a change event of its own.
                        Me._PP序號 = value.PP序號
                    Else
                        ' Assigning Nothing leaves the Nullable key with no value, so removing the
                        ' parent writes NULL into PP序號 on the next update.
                        Me._PP序號 = Nothing
                    End If
                    ' One PropertyChanged for vPP明細 covers both the reference and the key written
                    ' above.
                    Me.SendPropertyChanged("vPP明細")
                End If
            End Set
        End Property
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Same shared, nameless changing arguments as in VPP停用, reused by every setter of this
        ''' class.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Maps dbo.PA8轉發係數. Its PP序號 is both the primary key and the value that PA9轉發製程 rows must
    ''' match in their own PP序號 to belong to this row's db轉發製程 set.
    ''' </summary>
    <Table(Name:="dbo.PA8轉發係數")>
    Public Class PA8轉發係數
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Public Sub New()
            MyBase.New
            ' The EntitySet receives the two callbacks at the end of the class and calls them as
            ' PA9轉發製程 items are added to or removed from the set. This keeps each child's back
            ' reference in step with the collection.
            Me._db轉發製程 = New EntitySet(Of PA9轉發製程)(AddressOf Me.attach_db轉發製程, AddressOf Me.detach_db轉發製程)
        End Sub
        Private _PP序號 As Integer
        
        <Column(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property PP序號() As Integer
            Get
                Return Me._PP序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._PP序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._PP序號 = value
                    Me.SendPropertyChanged("PP序號")
                End If
            End Set
        End Property
        
        Private _毛利率 As Decimal
        
        <Column(Storage:="_毛利率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 毛利率() As Decimal
            Get
                Return Me._毛利率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._毛利率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._毛利率 = value
                    Me.SendPropertyChanged("毛利率")
                End If
            End Set
        End Property
        
        Private _每件公斤 As Decimal
        
        <Column(Storage:="_每件公斤", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 每件公斤() As Decimal
            Get
                Return Me._每件公斤
            End Get
            Set(ByVal value As Decimal)
                If ((Me._每件公斤 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._每件公斤 = value
                    Me.SendPropertyChanged("每件公斤")
                End If
            End Set
        End Property
        
        Private _配件公斤 As Decimal
        
        ''' <summary>
        ''' Decimal(5,3) leaves two digits before the point, so 配件公斤 spans -99.999 to 99.999,
        ''' narrower than 每件公斤.
        ''' </summary>
        <Column(Storage:="_配件公斤", DbType:="Decimal(5,3) NOT NULL")>  _
        Public Property 配件公斤() As Decimal
            Get
                Return Me._配件公斤
            End Get
            Set(ByVal value As Decimal)
                If ((Me._配件公斤 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._配件公斤 = value
                    Me.SendPropertyChanged("配件公斤")
                End If
            End Set
        End Property
        
        Private _磅數係數 As Decimal
        
        ''' <summary>
        ''' Decimal(9,5) gives four integer digits and five decimals, -9999.99999 to 9999.99999, the
        ''' same range as the 規格係數 and 數量係數 columns.
        ''' </summary>
        <Column(Storage:="_磅數係數", DbType:="Decimal(9,5) NOT NULL")>  _
        Public Property 磅數係數() As Decimal
            Get
                Return Me._磅數係數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._磅數係數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._磅數係數 = value
                    Me.SendPropertyChanged("磅數係數")
                End If
            End Set
        End Property
        
        Private _規格係數 As Decimal
        
        <Column(Storage:="_規格係數", DbType:="Decimal(9,5) NOT NULL")>  _
        Public Property 規格係數() As Decimal
            Get
                Return Me._規格係數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._規格係數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._規格係數 = value
                    Me.SendPropertyChanged("規格係數")
                End If
            End Set
        End Property
        
        Private _數量係數 As Decimal
        
        <Column(Storage:="_數量係數", DbType:="Decimal(9,5) NOT NULL")>  _
        Public Property 數量係數() As Decimal
            Get
                Return Me._數量係數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量係數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._數量係數 = value
                    Me.SendPropertyChanged("數量係數")
                End If
            End Set
        End Property
        
        Private _製程毛利率 As Decimal
        
        <Column(Storage:="_製程毛利率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 製程毛利率() As Decimal
            Get
                Return Me._製程毛利率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._製程毛利率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程毛利率 = value
                    Me.SendPropertyChanged("製程毛利率")
                End If
            End Set
        End Property
        
        Private _模數 As Integer
        
        <Column(Storage:="_模數", DbType:="Int NOT NULL")>  _
        Public Property 模數() As Integer
            Get
                Return Me._模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._模數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property
        
        Private _db轉發製程 As EntitySet(Of PA9轉發製程)
        
        ''' <summary>
        ''' No IsForeignKey here: this is the parent side, and the child rows hold the matching
        ''' PP序號.
        ''' </summary>
        <Association(Name:="PA8轉發係數_PA9轉發製程", Storage:="_db轉發製程", ThisKey:="PP序號", OtherKey:="PP序號")>  _
        Public Property db轉發製程() As EntitySet(Of PA9轉發製程)
            Get
                Return Me._db轉發製程
            End Get
            Set(ByVal value As EntitySet(Of PA9轉發製程))
                ' Assign copies the items of value into the existing set instead of replacing the
                ' field. The set therefore keeps the attach and detach callbacks wired in the
                ' constructor.
                Me._db轉發製程.Assign(value)
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Protected Overridable Sub SendPropertyChanging()
            ' Comparing the test with True gives the same result as the plain null check used by
            ' the other two classes.
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises PropertyChanging on the parent before linking, then sets the child's v轉發係數 to
        ''' this object, so the child's side of the relationship matches its membership in db轉發製程.
        ''' </summary>
        Private Sub attach_db轉發製程(ByVal entity As PA9轉發製程)
            Me.SendPropertyChanging
            entity.v轉發係數 = Me
        End Sub
        
        ''' <summary>
        ''' Clears the child's v轉發係數 when it leaves the set. As with attaching, the parent's
        ''' changing notification names no property.
        ''' </summary>
        Private Sub detach_db轉發製程(ByVal entity As PA9轉發製程)
            Me.SendPropertyChanging
            entity.v轉發係數 = Nothing
        End Sub
    End Class
End Namespace
