' Maps one row of Gra.D13製程 to a LINQ to SQL entity that belongs to a D11訂單 through the D11序號
' foreign key. Each scalar setter skips unchanged values, raises PropertyChanging, stores the
' field and then raises PropertyChanged with the property name. The key 序 is generated by the
' database and read back after insert. The parent link is held in two places that must agree: the
' _vD11訂單 reference and the D11序號 column. Once the reference has been loaded or assigned, only the
' vD11訂單 setter may change the parent, and it also keeps each parent's dbD13製程 collection in step.
' Two read-only properties derive display text for binding.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC52

    <Table(Name:="Gra.D13製程")>
    Public Class D13製程
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' LINQ to SQL fills these Storage fields directly when it reads rows, so loading raises
        ''' none of the change events.
        ''' </summary>
        Private _序 As Integer
        Private _D11序號 As Integer
        Private _合圖雕 As Byte
        Private _機台名稱 As String
        Private _廠商代號 As String
        Private _廠商稅別 As Byte
        Private _廠商稅率 As Decimal
        Private _工作項目 As String
        Private _計算價別 As Byte
        Private _價格 As Decimal
        Private _單位 As String
        Private _M1序號 As Integer
        Private _順序 As Integer
        Private _組數 As Decimal
        Private _數量 As Decimal
        Private _金額 As Decimal
        Private _備註 As String
        Private _應付月份 As String
        Private _完工日期 As Nullable(Of Date)
        Private _完工員工 As Integer
        Private _尺寸 As String
        Private _長 As Decimal
        Private _寬 As Decimal
        Private _才數 As Integer
        Private _成本單價 As Decimal
        Private _成本金額 As Decimal
        Private _順位 As String

        ''' <summary>
        ''' Holds the parent reference; its HasLoadedOrAssignedValue becomes True once the parent is
        ''' loaded or assigned, and D11序號's setter checks that flag.
        ''' </summary>
        Private _vD11訂單 As EntityRef(Of D11訂單)

#Region "宣告事件"
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared instance serves every PropertyChanging event, since the argument carries no
        ''' property name.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
#End Region

        ''' <summary>
        ''' Starts from the default EntityRef, which holds no entity and has
        ''' HasLoadedOrAssignedValue False, so D11序號 can be set freely until vD11訂單 is assigned.
        ''' </summary>
        Public Sub New()
            _vD11訂單 = CType(Nothing, EntityRef(Of D11訂單))
        End Sub


#Region "定義資料行"

        ''' <summary>
        ''' IsDbGenerated leaves this column out of the INSERT, and AutoSync.OnInsert copies the
        ''' identity value the database produced back into _序 after the insert; until then a new
        ''' object reads 0.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Foreign key to D11訂單.序; it must match the object held in _vD11訂單.
        ''' </summary>
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL")>
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If (Me._D11序號 <> value) Then
                    ' Once a parent is loaded or assigned, changing only the key would leave the
                    ' column pointing at one order and the reference at another. The exception
                    ' forces callers to assign vD11訂單 instead, which updates both.
                    If Me._vD11訂單.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")>
        Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set(ByVal value As Byte)
                If (Me._合圖雕 <> value) Then
                    Me.SendPropertyChanging()
                    Me._合圖雕 = value
                    Me.SendPropertyChanged("合圖雕")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False marks the column as non-nullable in the mapping, even though the .NET
        ''' String field can still hold Nothing.
        ''' </summary>
        <Column(Storage:="_機台名稱", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)>
        Public Property 機台名稱() As String
            Get
                Return Me._機台名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._機台名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._機台名稱 = value
                    Me.SendPropertyChanged("機台名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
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

        <Column(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")>
        Public Property 廠商稅別() As Byte
            Get
                Return Me._廠商稅別
            End Get
            Set(ByVal value As Byte)
                If (Me._廠商稅別 <> value) Then
                    Me.SendPropertyChanging()
                    Me._廠商稅別 = value
                    Me.SendPropertyChanged("廠商稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) allows three digits before the point and two after, so at submit the
        ''' database rejects values above 999.99 and rounds any extra decimal places.
        ''' </summary>
        <Column(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 廠商稅率() As Decimal
            Get
                Return Me._廠商稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._廠商稅率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._廠商稅率 = value
                    Me.SendPropertyChanged("廠商稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_工作項目", DbType:="NVarChar(50)")>
        Public Property 工作項目() As String
            Get
                Return Me._工作項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作項目 = value
                    Me.SendPropertyChanged("工作項目")
                End If
            End Set
        End Property

        <Column(Storage:="_計算價別", DbType:="TinyInt NOT NULL")>
        Public Property 計算價別() As Byte
            Get
                Return Me._計算價別
            End Get
            Set(ByVal value As Byte)
                If (Me._計算價別 <> value) Then
                    Me.SendPropertyChanging()
                    Me._計算價別 = value
                    Me.SendPropertyChanged("計算價別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money columns map to Decimal and keep four decimal places, so the database rounds finer
        ''' values when the row is saved.
        ''' </summary>
        <Column(Storage:="_價格", DbType:="Money NOT NULL")>
        Public Property 價格() As Decimal
            Get
                Return Me._價格
            End Get
            Set(ByVal value As Decimal)
                If (Me._價格 <> value) Then
                    Me.SendPropertyChanging()
                    Me._價格 = value
                    Me.SendPropertyChanged("價格")
                End If
            End Set
        End Property

        <Column(Storage:="_單位", DbType:="NVarChar(4)")>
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

        <Column(Storage:="_M1序號", DbType:="Int NOT NULL")>
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If (Me._M1序號 <> value) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int NOT NULL")>
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer)
                If (Me._順序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Column(Storage:="_組數", DbType:="Money NOT NULL")>
        Public Property 組數() As Decimal
            Get
                Return Me._組數
            End Get
            Set(ByVal value As Decimal)
                If (Me._組數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property

        <Column(Storage:="_數量", DbType:="Money NOT NULL")>
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If (Me._數量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")>
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(100)")>
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed width: a shorter value comes back from the database padded with spaces
        ''' to four characters, and String.Equals then sees it as different from the unpadded
        ''' string.
        ''' </summary>
        <Column(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)>
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Column(Storage:="_完工日期", DbType:="DateTime")>
        Public Property 完工日期() As Nullable(Of Date)
            Get
                Return Me._完工日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Nullable.Equals treats two Nothing values as equal and Nothing versus a date as
                ' different. The VB <> operator would yield Nothing when either side is Nothing,
                ' and If treats that as False, so a change to or from Nothing would be missed.
                If (Me._完工日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工日期 = value
                    Me.SendPropertyChanged("完工日期")
                End If
            End Set
        End Property

        <Column(Storage:="_完工員工", DbType:="Int NOT NULL")>
        Public Property 完工員工() As Integer
            Get
                Return Me._完工員工
            End Get
            Set(ByVal value As Integer)
                If (Me._完工員工 <> value) Then
                    Me.SendPropertyChanging()
                    Me._完工員工 = value
                    Me.SendPropertyChanged("完工員工")
                End If
            End Set
        End Property

        <Column(Storage:="_尺寸", DbType:="NVarChar(18)")>
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney holds only about ±214,748.3648 with four decimal places, a narrower range
        ''' than Decimal; larger values fail at submit.
        ''' </summary>
        <Column(Storage:="_長", DbType:="SmallMoney NOT NULL")>
        Public Property 長() As Decimal
            Get
                Return Me._長
            End Get
            Set(ByVal value As Decimal)
                If (Me._長 <> value) Then
                    Me.SendPropertyChanging()
                    Me._長 = value
                    Me.SendPropertyChanged("長")
                End If
            End Set
        End Property

        <Column(Storage:="_寬", DbType:="SmallMoney NOT NULL")>
        Public Property 寬() As Decimal
            Get
                Return Me._寬
            End Get
            Set(ByVal value As Decimal)
                If (Me._寬 <> value) Then
                    Me.SendPropertyChanging()
                    Me._寬 = value
                    Me.SendPropertyChanged("寬")
                End If
            End Set
        End Property

        <Column(Storage:="_才數", DbType:="Int NOT NULL")>
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set(ByVal value As Integer)
                If (Me._才數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._才數 = value
                    Me.SendPropertyChanged("才數")
                End If
            End Set
        End Property

        <Column(Storage:="_成本單價", DbType:="Money NOT NULL")>
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Decimal)
                If (Me._成本單價 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Column(Storage:="_成本金額", DbType:="Money NOT NULL")>
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._成本金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(2) is fixed width, so a one-character value comes back from the database with a
        ''' trailing space.
        ''' </summary>
        <Column(Storage:="_順位", DbType:="NChar(2)")>
        Public Property 順位() As String
            Get
                Return Me._順位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._順位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順位 = value
                    Me.SendPropertyChanged("順位")
                End If
            End Set
        End Property

#End Region

#Region "定義關聯性(Foreign Keys)"

        ''' <summary>
        ''' ThisKey D11序號 is matched against OtherKey 序 on D11訂單, and IsForeignKey marks this side
        ''' as the child. With DeleteOnNull, setting vD11訂單 to Nothing and submitting deletes this
        ''' row rather than saving it without a parent. DeleteRule only shapes the schema that
        ''' DataContext.CreateDatabase generates.
        ''' </summary>
        <Association(Name:="D11訂單_D13製程", Storage:="_vD11訂單",
        ThisKey:="D11序號", OtherKey:="序",
        IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property vD11訂單() As D11訂單
            Get
                Return Me._vD11訂單.Entity
            End Get
            Set(ByVal value As D11訂單)
                ' The old parent is read before anything changes, because it has to be detached
                ' from further down.
                Dim previousValue As D11訂單 = Me._vD11訂單.Entity
                ' The second test lets the first assignment through even when both old and new
                ' values are Nothing. Assigning Nothing to a fresh object therefore still zeroes
                ' the key and marks the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) OrElse
                            (Me._vD11訂單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before this object leaves the old parent's dbD13製程
                    ' collection, so it no longer points at the old parent while that collection
                    ' is being changed.
                    If (previousValue IsNot Nothing) Then
                        Me._vD11訂單.Entity = Nothing
                        previousValue.dbD13製程.Remove(Me)
                    End If
                    ' From here on HasLoadedOrAssignedValue is True, which is why the key is
                    ' written to _D11序號 directly: D11序號's setter would throw.
                    Me._vD11訂單.Entity = value
                    If (value IsNot Nothing) Then
                        value.dbD13製程.Add(Me)
                        ' Example: assigning an order whose 序 is 57 sets D11序號 to 57; an order not
                        ' yet inserted still has 序 = 0, so 0 is what gets copied at this point.
                        Me._D11序號 = value.序
                    Else
                        ' Converting Nothing to Integer gives 0, so detaching leaves D11序號 at 0.
                        ' Because of DeleteOnNull, the row is then deleted at submit rather than
                        ' saved with that key.
                        Me._D11序號 = CType(Nothing, Integer)
                    End If
                    ' Only "vD11訂單" is announced; D11序號 changes at the same time without its own
                    ' PropertyChanged event.
                    Me.SendPropertyChanged("vD11訂單")
                End If
            End Set
        End Property
#End Region

#Region "屬性更動事件"
        ''' <summary>
        ''' Raised before a field is assigned, so change tracking can record the object while it
        ''' still holds the old value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
#End Region

#Region "自訂擴充區"
        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL neither reads nor writes it. 合圖雕 is cast to
        ''' EH_合圖雕 to get a member name; a byte with no matching member returns its number as text,
        ''' e.g. 9 gives "9".
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 類型S() As String
            Get
                Return CType(_合圖雕, EH_合圖雕).ToString()
            End Get
        End Property

        ''' <summary>
        ''' Recomputed on every read by passing the current _廠商代號 to Dim_Module.TOP_DC常駐.Take_廠商_簡稱,
        ''' and nothing is cached here. 廠商代號's setter announces only "廠商代號", so bound controls show
        ''' a new result here only after they read this property again.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 廠商簡稱() As String
            Get
                Return Dim_Module.TOP_DC常駐.Take_廠商_簡稱(_廠商代號)
            End Get
        End Property
#End Region


    End Class


End Namespace
