' Maps one row of the East.Tb23外發明細 table to an object through LINQ to SQL, with one
' Column-attributed property for each database column and a private backing field behind each.
' Every mapped setter follows the same order when the value really changes: it raises
' PropertyChanging, stores the new value, then raises PropertyChanged with the property's name.
' Read-only display properties at the end are not mapped to columns. Each time they are read, they
' compute text by passing the stored fields to helper modules or an enum.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC67

	''' <summary>
	''' The Table attribute ties the class to the table in the East schema. Each property below
	''' names its backing field in Storage. LINQ to SQL fills those fields directly when it loads
	''' rows, so no change events fire during a load.
	''' </summary>
	<Table(Name:="East.Tb23外發明細")> _
	Public Class Tb23外發明細
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' One shared instance is reused for every PropertyChanging raise. Its name is
		''' String.Empty, so listeners learn only that some member is about to change, not which
		''' one.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

		''' <summary>
		''' The backing fields are referred to by name in the Storage strings. Renaming a field
		''' without updating its Storage text breaks the mapping, and this only shows at runtime.
		''' </summary>
		Private _D39序號 As Integer

		Private _條碼號 As Integer

		''' <summary>
		''' The nullable date fields match columns without NOT NULL. The not-null Date column 工單日期
		''' uses a plain Date instead.
		''' </summary>
		Private _發出日期 As System.Nullable(Of Date)

		Private _回貨日期 As System.Nullable(Of Date)

		Private _簽核日期 As System.Nullable(Of Date)

		Private _轉發外 As Boolean

		Private _製程名稱 As String

		Private _已對帳 As System.Nullable(Of Boolean)

		Private _計價公式 As Byte

		Private _工單編號 As String

		Private _D13序號 As Integer

		Private _廠商代號 As String

		Private _廠商簡稱 As String

		Private _到貨量 As Integer

		Private _入庫量 As Integer

		Private _工單日期 As Date

		Private _工單名稱 As String

		Private _特徵急件 As Boolean

		Private _特徵重做 As Boolean

		Private _特徵打樣 As Boolean

		Private _特徵特采 As Boolean

		Private _特徵代工 As Boolean

		Private _客戶代號 As String

		Private _業務 As Integer

		Private _工務 As Integer

		Private _進度 As Byte

		Private _摘要 As String

        Private _工單組別 As Integer

        Private _生產規格 As String

		Private _付印模數 As Decimal

		Private _IPQC As Byte

        Private _數量放損 As String

		Private _外發順序 As Integer

		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' IsPrimaryKey makes this column the row identity that LINQ to SQL uses to match objects
		''' to rows.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property D39序號() As Integer
			Get
				Return Me._D39序號
			End Get
			Set
				' The comparison stops writes of the same value from raising any event. Changing
				' is raised before the assignment so listeners can still read the old value, and
				' Changed is raised after it. Every setter below repeats this order.
				If ((Me._D39序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D39序號 = value
					Me.SendPropertyChanged("D39序號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL")>  _
		Public Property 條碼號() As Integer
			Get
				Return Me._條碼號
			End Get
			Set
				If ((Me._條碼號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._條碼號 = value
					Me.SendPropertyChanged("條碼號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="SmallDateTime")>  _
		Public Property 發出日期() As System.Nullable(Of Date)
			Get
				Return Me._發出日期
			End Get
			Set
				' Nullable Equals treats Nothing and Nothing as equal, and Nothing and a date as
				' unequal. So moving from Nothing to a date raises both events, but Nothing to
				' Nothing raises none.
				If (Me._發出日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._發出日期 = value
					Me.SendPropertyChanged("發出日期")
				End If
			End Set
		End Property

		''' <summary>
		''' The column is Date, not SmallDateTime, so any time-of-day set here counts as a change in
		''' memory but is not kept by the column.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回貨日期", DbType:="Date")>  _
		Public Property 回貨日期() As System.Nullable(Of Date)
			Get
				Return Me._回貨日期
			End Get
			Set
				If (Me._回貨日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._回貨日期 = value
					Me.SendPropertyChanged("回貨日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
		Public Property 簽核日期() As System.Nullable(Of Date)
			Get
				Return Me._簽核日期
			End Get
			Set
				If (Me._簽核日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._簽核日期 = value
					Me.SendPropertyChanged("簽核日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit NOT NULL")>  _
		Public Property 轉發外() As Boolean
			Get
				Return Me._轉發外
			End Get
			Set
				If ((Me._轉發外 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._轉發外 = value
					Me.SendPropertyChanged("轉發外")
				End If
			End Set
		End Property

		''' <summary>
		''' String.Equals here is ordinal and case-sensitive, so "ab" to "AB" counts as a change.
		''' The setter itself accepts Nothing and longer text; the NOT NULL and the length of 8 are
		''' not checked here.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._製程名稱 = value
					Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對帳", DbType:="Bit")>  _
		Public Property 已對帳() As System.Nullable(Of Boolean)
			Get
				Return Me._已對帳
			End Get
			Set
				If (Me._已對帳.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._已對帳 = value
					Me.SendPropertyChanged("已對帳")
				End If
			End Set
		End Property

		''' <summary>
		''' Byte matches TinyInt, so only 0 to 255 can be held.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
		Public Property 計價公式() As Byte
			Get
				Return Me._計價公式
			End Get
			Set
				If ((Me._計價公式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._計價公式 = value
					Me.SendPropertyChanged("計價公式")
				End If
			End Set
		End Property

		''' <summary>
		''' VarChar is a non-Unicode column, unlike the NVarChar text columns in this class.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 工單編號() As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
					Me.SendPropertyChanging
					Me._工單編號 = value
					Me.SendPropertyChanged("工單編號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>  _
		Public Property D13序號() As Integer
			Get
				Return Me._D13序號
			End Get
			Set
				If ((Me._D13序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D13序號 = value
					Me.SendPropertyChanged("D13序號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
		Public Property 廠商簡稱() As String
			Get
				Return Me._廠商簡稱
			End Get
			Set
				If (String.Equals(Me._廠商簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商簡稱 = value
					Me.SendPropertyChanged("廠商簡稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨量", DbType:="Int NOT NULL")>  _
		Public Property 到貨量() As Integer
			Get
				Return Me._到貨量
			End Get
			Set
				If ((Me._到貨量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._到貨量 = value
					Me.SendPropertyChanged("到貨量")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫量", DbType:="Int NOT NULL")>  _
		Public Property 入庫量() As Integer
			Get
				Return Me._入庫量
			End Get
			Set
				If ((Me._入庫量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._入庫量 = value
					Me.SendPropertyChanged("入庫量")
				End If
			End Set
		End Property

		''' <summary>
		''' Date.Compare compares ticks only. Two values with the same ticks but a different Kind
		''' count as equal and raise no events.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")>  _
		Public Property 工單日期() As Date
			Get
				Return Me._工單日期
			End Get
			Set
				If (Date.Compare(Me._工單日期, value) <> 0) Then
					Me.SendPropertyChanging
					Me._工單日期 = value
					Me.SendPropertyChanged("工單日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
		Public Property 工單名稱() As String
			Get
				Return Me._工單名稱
			End Get
			Set
				If (String.Equals(Me._工單名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._工單名稱 = value
					Me.SendPropertyChanged("工單名稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
		Public Property 特徵急件() As Boolean
			Get
				Return Me._特徵急件
			End Get
			Set
				If ((Me._特徵急件 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._特徵急件 = value
					Me.SendPropertyChanged("特徵急件")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
		Public Property 特徵重做() As Boolean
			Get
				Return Me._特徵重做
			End Get
			Set
				If ((Me._特徵重做 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._特徵重做 = value
					Me.SendPropertyChanged("特徵重做")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")>  _
		Public Property 特徵打樣() As Boolean
			Get
				Return Me._特徵打樣
			End Get
			Set
				If ((Me._特徵打樣 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._特徵打樣 = value
					Me.SendPropertyChanged("特徵打樣")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")>  _
		Public Property 特徵特采() As Boolean
			Get
				Return Me._特徵特采
			End Get
			Set
				If ((Me._特徵特采 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._特徵特采 = value
					Me.SendPropertyChanged("特徵特采")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")>  _
		Public Property 特徵代工() As Boolean
			Get
				Return Me._特徵代工
			End Get
			Set
				If ((Me._特徵代工 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._特徵代工 = value
					Me.SendPropertyChanged("特徵代工")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set
				If (String.Equals(Me._客戶代號, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._業務 = value
					Me.SendPropertyChanged("業務")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL")>  _
		Public Property 工務() As Integer
			Get
				Return Me._工務
			End Get
			Set
				If ((Me._工務 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._工務 = value
					Me.SendPropertyChanged("工務")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
		Public Property 進度() As Byte
			Get
				Return Me._進度
			End Get
			Set
				If ((Me._進度 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._進度 = value
					Me.SendPropertyChanged("進度")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
		Public Property 摘要() As String
			Get
				Return Me._摘要
			End Get
			Set
				If (String.Equals(Me._摘要, value) = false) Then
					Me.SendPropertyChanging
					Me._摘要 = value
					Me.SendPropertyChanged("摘要")
				End If
			End Set
		End Property

        ''' <summary>
        ''' This property keeps the same compare-then-notify pattern, with an explicit setter
        ''' parameter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產規格", DbType:="NVarChar(20)")> _
        Public Property 生產規格() As String
            Get
                Return Me._生產規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._生產規格 = value
                    Me.SendPropertyChanged("生產規格")
                End If
            End Set
        End Property

		''' <summary>
		''' Decimal.Compare compares numeric value, so changing 1.0 to 1.00 raises no events even
		''' though the scale differs.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")>  _
		Public Property 付印模數() As Decimal
			Get
				Return Me._付印模數
			End Get
			Set
				If (Decimal.Compare(Me._付印模數, value) <> 0) Then
					Me.SendPropertyChanging
					Me._付印模數 = value
					Me.SendPropertyChanged("付印模數")
				End If
			End Set
		End Property

		''' <summary>
		''' The stored byte is also read by IPQCS, which casts it to the EI_IPQC enum for display.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IPQC", DbType:="TinyInt NOT NULL")>  _
		Public Property IPQC() As Byte
			Get
				Return Me._IPQC
			End Get
			Set
				If ((Me._IPQC = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._IPQC = value
					Me.SendPropertyChanged("IPQC")
				End If
			End Set
		End Property

        ''' <summary>
        ''' Nothing and an empty string count as different here, so moving between them raises both
        ''' events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量放損", DbType:="NVarChar(20)")>
        Public Property 數量放損() As String
            Get
                Return Me._數量放損
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量放損, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量放損 = value
                    Me.SendPropertyChanged("數量放損")
                End If
            End Set
        End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外發順序", DbType:="Int NOT NULL")>  _
		Public Property 外發順序() As Integer
			Get
				Return Me._外發順序
			End Get
			Set
				If ((Me._外發順序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._外發順序 = value
					Me.SendPropertyChanged("外發順序")
				End If
			End Set
		End Property

		''' <summary>
		''' Raised through SendPropertyChanging before a mapped field changes.
		''' </summary>
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		''' <summary>
		''' Raised through SendPropertyChanged after a mapped field has changed, with the name of
		''' that property.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Overridable, so a subclass can intercept change notices. The raise is skipped when no
		''' handler is attached.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub

		''' <summary>
		''' A new args object is built on each call. The name string passed by each setter must
		''' match its property name exactly, or bound controls will not refresh that property.
		''' </summary>
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		'=====
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
	<System.ComponentModel.Bindable(True)> _
	Public ReadOnly Property 代號廠商() As String
			Get
				' Only the raw code field is passed. No event is raised under this property's
				' name, so a control bound to it is not told when 廠商代號 changes.
				Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
			End Get
		End Property
		''' <summary>
		''' 廠商 receives both the code and the stored short name, so the displayed text can depend on
		''' either field.
		''' </summary>
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 廠商() As String
			Get
				Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
			End Get
		End Property
		''' <summary>
		''' 代號客戶 passes the customer code field on each read. It is recomputed every time and never
		''' cached.
		''' </summary>
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 代號客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		''' <summary>
		''' 進度S passes the raw progress byte to a shared helper, which returns its display text.
		''' </summary>
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 進度S() As String
			Get
				Return Data_Module.Data_進度東莞(Me._進度)
			End Get
		End Property
		''' <summary>
		''' 進度S and IPQCS have no Column attribute, so LINQ to SQL ignores them when reading and
		''' writing rows.
		''' </summary>
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property IPQCS() As String
			Get
				' Enum ToString returns the member name, or the number as text when no member has
				' that value. For example, an undefined 7 shows as "7".
				Return CType(Me._IPQC, EI_IPQC).ToString
			End Get
		End Property
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 特徵S() As String
			Get
				' The flags are passed in the order 重做, 打樣, 急件, 特采, 代工, which is not the order
				' they are declared in. Keep this positional order when editing the call.
				Return Data_東莞.Data_東莞_特征(Me.特徵重做, Me.特徵打樣, Me.特徵急件, Me.特徵特采, Me.特徵代工)
			End Get
		End Property
	End Class
End Namespace
