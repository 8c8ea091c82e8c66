Namespace DC27
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.O1訂單")> _
Public Class O1訂單
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

	Private _序號 As Integer

	Private _訂單號碼 As String

	Private _客戶代號 As String

	Private _接洽人員 As String

	Private _來源檔名 As String

	Private _入單來源 As Integer

	Private _服務業務 As Integer

	Private _助理業務 As Integer

	Private _訂單類別 As Byte

	Private _訂單日期 As Date

	Private _會員等級 As Integer

	Private _稅別 As Byte

	Private _未稅金額 As Decimal

	Private _送貨簽單 As Byte

	Private _發票方式 As Byte

	Private _發票號碼 As String

	Private _發票日期 As Nullable(Of Date)

	Private _結帳方式 As Byte

	Private _支付方式 As String

	Private _說明 As String

	Private _備註 As String

	Private _應收月份 As String

	Private _進度 As Byte

	Private _收款金額 As Decimal

	Private _會員點數 As Decimal

	Private _進度製作 As Byte

	Private _進度出貨 As Byte

	Private _O2訂單明細 As System.Data.Linq.EntitySet(Of O2訂單明細)

	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


	Public Sub New()
		MyBase.New
		Me._O2訂單明細 = New System.Data.Linq.EntitySet(Of O2訂單明細)(AddressOf Me.attach_O2訂單明細, AddressOf Me.detach_O2訂單明細)
	End Sub


	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
	Public Property 序號() As Integer
		Get
			Return Me._序號
		End Get
		Set(ByVal value As Integer)
			If ((Me._序號 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._序號 = value
				Me.SendPropertyChanged("序號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)> _
	Public Property 訂單號碼() As String
		Get
			Return Me._訂單號碼
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._訂單號碼, value) = false) Then
				Me.SendPropertyChanging
				Me._訂單號碼 = value
				Me.SendPropertyChanged("訂單號碼")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
	Public Property 客戶代號() As String
		Get
			Return Me._客戶代號
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._客戶代號, value) = false) Then
				Me.SendPropertyChanging
				Me._客戶代號 = value
				Me.SendPropertyChanged("客戶代號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
	Public Property 接洽人員() As String
		Get
			Return Me._接洽人員
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._接洽人員, value) = false) Then
				Me.SendPropertyChanging
				Me._接洽人員 = value
				Me.SendPropertyChanged("接洽人員")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源檔名", DbType:="NVarChar(250)")> _
	Public Property 來源檔名() As String
		Get
			Return Me._來源檔名
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._來源檔名, value) = false) Then
				Me.SendPropertyChanging
				Me._來源檔名 = value
				Me.SendPropertyChanged("來源檔名")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入單來源", DbType:="Int NOT NULL")> _
	Public Property 入單來源() As Integer
		Get
			Return Me._入單來源
		End Get
		Set(ByVal value As Integer)
			If ((Me._入單來源 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._入單來源 = value
				Me.SendPropertyChanged("入單來源")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
	Public Property 服務業務() As Integer
		Get
			Return Me._服務業務
		End Get
		Set(ByVal value As Integer)
			If ((Me._服務業務 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._服務業務 = value
				Me.SendPropertyChanged("服務業務")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")> _
	Public Property 助理業務() As Integer
		Get
			Return Me._助理業務
		End Get
		Set(ByVal value As Integer)
			If ((Me._助理業務 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._助理業務 = value
				Me.SendPropertyChanged("助理業務")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")> _
	Public Property 訂單類別() As Byte
		Get
			Return Me._訂單類別
		End Get
		Set(ByVal value As Byte)
			If ((Me._訂單類別 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._訂單類別 = value
				Me.SendPropertyChanged("訂單類別")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
	Public Property 訂單日期() As Date
		Get
			Return Me._訂單日期
		End Get
		Set(ByVal value As Date)
			If ((Me._訂單日期 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._訂單日期 = value
				Me.SendPropertyChanged("訂單日期")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL")> _
	Public Property 會員等級() As Integer
		Get
			Return Me._會員等級
		End Get
		Set(ByVal value As Integer)
			If ((Me._會員等級 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._會員等級 = value
				Me.SendPropertyChanged("會員等級")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
	Public Property 稅別() As Byte
		Get
			Return Me._稅別
		End Get
		Set(ByVal value As Byte)
			If ((Me._稅別 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._稅別 = value
				Me.SendPropertyChanged("稅別")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Money NOT NULL")> _
	Public Property 未稅金額() As Decimal
		Get
			Return Me._未稅金額
		End Get
		Set(ByVal value As Decimal)
			If ((Me._未稅金額 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._未稅金額 = value
				Me.SendPropertyChanged("未稅金額")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
	Public Property 送貨簽單() As Byte
		Get
			Return Me._送貨簽單
		End Get
		Set(ByVal value As Byte)
			If ((Me._送貨簽單 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._送貨簽單 = value
				Me.SendPropertyChanged("送貨簽單")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
	Public Property 發票方式() As Byte
		Get
			Return Me._發票方式
		End Get
		Set(ByVal value As Byte)
			If ((Me._發票方式 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._發票方式 = value
				Me.SendPropertyChanged("發票方式")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")> _
	Public Property 發票號碼() As String
		Get
			Return Me._發票號碼
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._發票號碼, value) = false) Then
				Me.SendPropertyChanging
				Me._發票號碼 = value
				Me.SendPropertyChanged("發票號碼")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票日期", DbType:="Date")> _
	Public Property 發票日期() As Nullable(Of Date)
		Get
			Return Me._發票日期
		End Get
		Set(ByVal value As Nullable(Of Date))
			If (Me._發票日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._發票日期 = value
				Me.SendPropertyChanged("發票日期")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
	Public Property 結帳方式() As Byte
		Get
			Return Me._結帳方式
		End Get
		Set(ByVal value As Byte)
			If ((Me._結帳方式 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._結帳方式 = value
				Me.SendPropertyChanged("結帳方式")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")> _
	Public Property 支付方式() As String
		Get
			Return Me._支付方式
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._支付方式, value) = false) Then
				Me.SendPropertyChanging
				Me._支付方式 = value
				Me.SendPropertyChanged("支付方式")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")> _
	Public Property 說明() As String
		Get
			Return Me._說明
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._說明, value) = false) Then
				Me.SendPropertyChanging
				Me._說明 = value
				Me.SendPropertyChanged("說明")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
	Public Property 備註() As String
		Get
			Return Me._備註
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._備註, value) = false) Then
				Me.SendPropertyChanging
				Me._備註 = value
				Me.SendPropertyChanged("備註")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")> _
	Public Property 應收月份() As String
		Get
			Return Me._應收月份
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._應收月份, value) = false) Then
				Me.SendPropertyChanging
				Me._應收月份 = value
				Me.SendPropertyChanged("應收月份")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
	Public Property 進度() As Byte
		Get
			Return Me._進度
		End Get
		Set(ByVal value As Byte)
			If ((Me._進度 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._進度 = value
				Me.SendPropertyChanged("進度")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款金額", DbType:="Money NOT NULL")> _
	Public Property 收款金額() As Decimal
		Get
			Return Me._收款金額
		End Get
		Set(ByVal value As Decimal)
			If ((Me._收款金額 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._收款金額 = value
				Me.SendPropertyChanged("收款金額")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")> _
	Public Property 會員點數() As Decimal
		Get
			Return Me._會員點數
		End Get
		Set(ByVal value As Decimal)
			If ((Me._會員點數 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._會員點數 = value
				Me.SendPropertyChanged("會員點數")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
	Public Property 進度製作() As Byte
		Get
			Return Me._進度製作
		End Get
		Set(ByVal value As Byte)
			If ((Me._進度製作 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._進度製作 = value
				Me.SendPropertyChanged("進度製作")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")> _
	Public Property 進度出貨() As Byte
		Get
			Return Me._進度出貨
		End Get
		Set(ByVal value As Byte)
			If ((Me._進度出貨 _
					= value) _
						= false) Then
				Me.SendPropertyChanging
				Me._進度出貨 = value
				Me.SendPropertyChanged("進度出貨")
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O1訂單_O2訂單明細", Storage:="_O2訂單明細", ThisKey:="序號", OtherKey:="O1序號")> _
    Public Property dbO2訂單明細() As System.Data.Linq.EntitySet(Of O2訂單明細)
        Get
            Return Me._O2訂單明細
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of O2訂單明細))
            Me._O2訂單明細.Assign(value)
        End Set
    End Property

	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub

    Private Sub attach_O2訂單明細(ByVal entity As O2訂單明細)
        Me.SendPropertyChanging()
        entity.vO1訂單 = Me
    End Sub

    Private Sub detach_O2訂單明細(ByVal entity As O2訂單明細)
        Me.SendPropertyChanging()
        entity.vO1訂單 = Nothing
    End Sub
End Class
End Namespace
