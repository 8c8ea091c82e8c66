Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A4工單
	<Global.System.Data.Linq.Mapping.TableAttribute(Name := "dbo.VC1工單狀態")> _
	Public Class VC1工單狀態
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		Private _工單編號 As String
		Private _工單類別 As System.Byte
		Private _工單名稱 As String
		Private _工單日期 As System.DateTime
		Private _未稅總額 As System.Decimal
		Private _未稅成本 As System.Decimal
		Private _未稅毛利 As System.Decimal
		Private _未稅利率 As System.Decimal
		Private _工單備註 As String
		Private _加工備註 As String
		Private _付印時間 As System.Nullable(Of Date)
		Private _付印數量 As System.Int32
		Private _看印人員 As String
		Private _印版來源 As String
		Private _牌價等級 As String
		Private _估價編號 As String
		Private _狀態 As System.Int32
        Private _再版 As System.Nullable(Of Boolean)
        Private _補做 As System.Nullable(Of Boolean)
        Private _重做 As System.Nullable(Of Boolean)
		Private _全樣 As System.Nullable(Of Boolean)
        Private _打樣 As System.Nullable(Of Boolean)
		Private _改版 As System.Nullable(Of Boolean)
        Private _印單價 As System.Nullable(Of Boolean)
		Private _印金額 As System.Nullable(Of Boolean)
        Private _稿到位 As System.Nullable(Of Boolean)
		Private _留版 As System.Nullable(Of Boolean)
        Private _版材打掉 As System.Nullable(Of Boolean)
		Private _列帳 As System.Nullable(Of Boolean)
        Private _完成對帳 As System.Nullable(Of Boolean)
        Private _應收沖銷 As System.Nullable(Of Boolean)
		Private _急件 As System.Nullable(Of Boolean)
		Private _建檔人員 As String
		Private _建檔日期 As System.Nullable(Of Date)
		Private _修改人員 As String
		Private _修改日期 As System.Nullable(Of Date)
		Private _客戶簡稱 As String
		Private _業務 As System.Nullable(Of Integer)
		Private _工務 As System.Nullable(Of Integer)
		Private _業務姓名 As String
		Private _工務姓名 As String
		Private _客戶代號 As String
		Private _原始成本 As System.Nullable(Of Decimal)
		Private _開單成本 As System.Nullable(Of Decimal)
		Private _付款成本 As System.Nullable(Of Decimal)
		Private _採購 As System.Nullable(Of Boolean)
		Private _組別 As System.Char
		Private _出貨日期 As System.Nullable(Of DateTime)
        Private _應收月份 As String
        Private _結案 As System.Nullable(Of Boolean)
        Private _台北 As System.Nullable(Of Boolean)
        Private _舊刀模 As System.Nullable(Of Boolean)
        Private _不用版 As System.Nullable(Of Boolean)
        Private _不用刀模 As System.Nullable(Of Boolean)
        Private _印版期限 As System.Byte
        Private _刀模期限 As System.Byte
		Private _訂單號碼 As String
		Private _應收稅別 As System.Byte
		Private _應收稅率 As System.Decimal
		Private _鎖定 As System.Nullable(Of Boolean)
		Private _付印數量s As String
		Private _進度出貨 As Integer
		Private _看印 As System.Nullable(Of Boolean)
		Private _用版方式 As String
		Private _刀模方式 As String
		Private _印刷色樣 As String
        Private _顏色1 As String
        Private _顏色2 As String
        Private _顏色3 As String
        Private _顏色4 As String
        Private _顏色5 As String
        Private _顏色6 As String
        Private _裝訂方式 As String
		Private _封面頁數 As System.Int32
		Private _彩色頁數 As System.Int32
		Private _雙色頁數 As System.Int32
        Private _單色頁數 As System.Int32
        Private _入庫率 As System.Nullable(Of Integer)
        Private _預交日期 As System.Nullable(Of Date)

        Private _dbB9C工單明細 As EntitySet(Of B9C工單明細)
        Private _dbOW訂單製作 As EntitySet(Of OW訂單製作)
        Private _V9C工單明細 As EntitySet(Of V9C工單明細)
        Private _dbV4C工單印刷 As EntitySet(Of V4C工單印刷明細)
        Private _dbVWA工單製作金額 As EntitySet(Of VWA工單製作金額)
        Private _dbV3C工單紙張 As EntitySet(Of V3C工單紙張明細)
        Private _db工單製作來源 As EntitySet(Of VOW工單製作來源)
        Private _db訂單簡表 As EntitySet(Of VCO工單訂單簡表)

		#Region "擴充欄位"
		#End Region

		Public Sub New()
			MyBase.New
            _dbB9C工單明細 = New EntitySet(Of B9C工單明細)(AddressOf attach_dbB9C工單明細, AddressOf detach_dbB9C工單明細)
            _dbOW訂單製作 = New EntitySet(Of OW訂單製作)(AddressOf attach_dbOW訂單製作, AddressOf detach_dbOW訂單製作)
            _V9C工單明細 = New EntitySet(Of V9C工單明細)(AddressOf attach_V9C工單明細, AddressOf detach_V9C工單明細)
            _dbV4C工單印刷 = New EntitySet(Of V4C工單印刷明細)(AddressOf attach_dbV4C工單印刷, AddressOf detach_dbV4C工單印刷)
            _dbVWA工單製作金額 = New EntitySet(Of VWA工單製作金額)(AddressOf attach_dbVWA工單製作金額, AddressOf detach_dbVWA工單製作金額)
            _dbV3C工單紙張 = New EntitySet(Of V3C工單紙張明細)(AddressOf attach_dbV3C工單紙張, AddressOf detach_dbV3C工單紙張)
            _db工單製作來源 = New EntitySet(Of VOW工單製作來源)(AddressOf attach_db工單製作來源, AddressOf detach_db工單製作來源)
            _db訂單簡表 = New EntitySet(Of VCO工單訂單簡表)(AddressOf attach_db訂單簡表, AddressOf detach_db訂單簡表)
		End Sub

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 工單編號() As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
					Me.SendPropertyChanging()
					Me._工單編號 = value
					Me.SendPropertyChanged("工單編號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>  _
		Public Property 工單類別() As System.Byte
			Get
				Return Me._工單類別
			End Get
			Set
				If ((Me._工單類別 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._工單類別 = value
					Me.SendPropertyChanged("工單類別")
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
					Me.SendPropertyChanging()
					Me._工單名稱 = value
					Me.SendPropertyChanged("工單名稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")>  _
		Public Property 工單日期() As System.DateTime
			Get
				Return Me._工單日期
			End Get
			Set
				If ((Me._工單日期 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._工單日期 = value
					Me.SendPropertyChanged("工單日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL")>  _
		Public Property 未稅總額() As System.Decimal
			Get
				Return Me._未稅總額
			End Get
			Set
				If ((Me._未稅總額 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._未稅總額 = value
					Me.SendPropertyChanged("未稅總額")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL")>  _
		Public Property 未稅成本() As System.Decimal
			Get
				Return Me._未稅成本
			End Get
			Set
				If ((Me._未稅成本 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._未稅成本 = value
					Me.SendPropertyChanged("未稅成本")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL")>  _
		Public Property 未稅毛利() As System.Decimal
			Get
				Return Me._未稅毛利
			End Get
			Set
				If ((Me._未稅毛利 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._未稅毛利 = value
					Me.SendPropertyChanged("未稅毛利")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 未稅利率() As System.Decimal
			Get
				Return Me._未稅利率
			End Get
			Set
				If ((Me._未稅利率 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._未稅利率 = value
					Me.SendPropertyChanged("未稅利率")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)")>  _
		Public Property 工單備註() As String
			Get
				Return Me._工單備註
			End Get
			Set
				If (String.Equals(Me._工單備註, value) = false) Then
					Me.SendPropertyChanging()
					Me._工單備註 = value
					Me.SendPropertyChanged("工單備註")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)")>  _
		Public Property 加工備註() As String
			Get
				Return Me._加工備註
			End Get
			Set
				If (String.Equals(Me._加工備註, value) = false) Then
					Me.SendPropertyChanging()
					Me._加工備註 = value
					Me.SendPropertyChanged("加工備註")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime")>  _
		Public Property 付印時間() As System.Nullable(Of Date)
			Get
				Return Me._付印時間
			End Get
			Set
				If (Me._付印時間.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._付印時間 = value
					Me.SendPropertyChanged("付印時間")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int NOT NULL")>  _
		Public Property 付印數量() As System.Int32
			Get
				Return Me._付印數量
			End Get
			Set
				If ((Me._付印數量 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._付印數量 = value
					Me.SendPropertyChanged("付印數量")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印人員", DbType:="NVarChar(20)")>  _
		Public Property 看印人員() As String
			Get
				Return Me._看印人員
			End Get
			Set
				If (String.Equals(Me._看印人員, value) = false) Then
					Me.SendPropertyChanging()
					Me._看印人員 = value
					Me.SendPropertyChanged("看印人員")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版來源", DbType:="NVarChar(8)")>  _
		Public Property 印版來源() As String
			Get
				Return Me._印版來源
			End Get
			Set
				If (String.Equals(Me._印版來源, value) = false) Then
					Me.SendPropertyChanging()
					Me._印版來源 = value
					Me.SendPropertyChanged("印版來源")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 牌價等級() As String
			Get
				Return Me._牌價等級
			End Get
			Set
				If (String.Equals(Me._牌價等級, value) = false) Then
					Me.SendPropertyChanging()
					Me._牌價等級 = value
					Me.SendPropertyChanged("牌價等級")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價編號", DbType:="VarChar(12)")>  _
		Public Property 估價編號() As String
			Get
				Return Me._估價編號
			End Get
			Set
				If (String.Equals(Me._估價編號, value) = false) Then
					Me.SendPropertyChanging()
					Me._估價編號 = value
					Me.SendPropertyChanged("估價編號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>  _
		Public Property 狀態() As System.Int32
			Get
				Return Me._狀態
			End Get
			Set
				If ((Me._狀態 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._狀態 = value
					Me.SendPropertyChanged("狀態")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_再版", DbType:="Bit")>  _
		Public Property 再版() As System.Nullable(Of Boolean)
			Get
				Return Me._再版
			End Get
			Set
				If (Me._再版.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._再版 = value
					Me.SendPropertyChanged("再版")
				End If
			End Set
		End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_補做", DbType:="Bit")> _
        Public Property 補版() As System.Nullable(Of Boolean)
            Get
                Return Me._補做
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._補做.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._補做 = value
                    Me.SendPropertyChanged("補版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_重做", DbType:="Bit")> _
        Public Property 重做() As System.Nullable(Of Boolean)
            Get
                Return Me._重做
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._重做.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._重做 = value
                    Me.SendPropertyChanged("重做")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全樣", DbType:="Bit")>  _
		Public Property 全樣() As System.Nullable(Of Boolean)
			Get
				Return Me._全樣
			End Get
			Set
				If (Me._全樣.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._全樣 = value
					Me.SendPropertyChanged("全樣")
				End If
			End Set
		End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打樣", DbType:="Bit")> _
        Public Property 打樣() As System.Nullable(Of Boolean)
            Get
                Return Me._打樣
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._打樣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._打樣 = value
                    Me.SendPropertyChanged("打樣")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_改版", DbType:="Bit")>  _
		Public Property 改版() As System.Nullable(Of Boolean)
			Get
				Return Me._改版
			End Get
			Set
				If (Me._改版.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._改版 = value
					Me.SendPropertyChanged("改版")
				End If
			End Set
		End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印單價", DbType:="Bit")> _
        Public Property 印單價() As System.Nullable(Of Boolean)
            Get
                Return Me._印單價
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._印單價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印單價 = value
                    Me.SendPropertyChanged("印單價")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印金額", DbType:="Bit")>  _
		Public Property 印金額() As System.Nullable(Of Boolean)
			Get
				Return Me._印金額
			End Get
			Set
				If (Me._印金額.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._印金額 = value
					Me.SendPropertyChanged("印金額")
				End If
			End Set
		End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稿到位", DbType:="Bit")> _
        Public Property 附色樣() As System.Nullable(Of Boolean)
            Get
                Return Me._稿到位
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._稿到位.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稿到位 = value
                    Me.SendPropertyChanged("附色樣")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_留版", DbType:="Bit")>  _
		Public Property 留版() As System.Nullable(Of Boolean)
			Get
				Return Me._留版
			End Get
			Set
				If (Me._留版.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._留版 = value
					Me.SendPropertyChanged("留版")
				End If
			End Set
		End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版材打掉", DbType:="Bit")> _
        Public Property 版材打掉() As System.Nullable(Of Boolean)
            Get
                Return Me._版材打掉
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._版材打掉.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._版材打掉 = value
                    Me.SendPropertyChanged("版材打掉")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列帳", DbType:="Bit")>  _
		Public Property 列帳() As System.Nullable(Of Boolean)
			Get
				Return Me._列帳
			End Get
			Set
				If (Me._列帳.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._列帳 = value
					Me.SendPropertyChanged("列帳")
				End If
			End Set
		End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成對帳", DbType:="Bit")> _
        Public Property 完成對帳() As System.Nullable(Of Boolean)
            Get
                Return Me._完成對帳
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._完成對帳.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成對帳 = value
                    Me.SendPropertyChanged("完成對帳")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收沖銷", DbType:="Bit")> _
        Public Property 應收沖銷() As System.Nullable(Of Boolean)
            Get
                Return Me._應收沖銷
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._應收沖銷.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收沖銷 = value
                    Me.SendPropertyChanged("應收沖銷")
                End If
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit")>  _
		Public Property 急件() As System.Nullable(Of Boolean)
			Get
				Return Me._急件
			End Get
			Set
				If (Me._急件.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._急件 = value
					Me.SendPropertyChanged("急件")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔人員", DbType:="NVarChar(12)")>  _
		Public Property 建檔人員() As String
			Get
				Return Me._建檔人員
			End Get
			Set
				If (String.Equals(Me._建檔人員, value) = false) Then
					Me.SendPropertyChanging()
					Me._建檔人員 = value
					Me.SendPropertyChanged("建檔人員")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔日期", DbType:="SmallDateTime")>  _
		Public Property 建檔日期() As System.Nullable(Of Date)
			Get
				Return Me._建檔日期
			End Get
			Set
				If (Me._建檔日期.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._建檔日期 = value
					Me.SendPropertyChanged("建檔日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改人員", DbType:="NVarChar(12)")>  _
		Public Property 修改人員() As String
			Get
				Return Me._修改人員
			End Get
			Set
				If (String.Equals(Me._修改人員, value) = false) Then
					Me.SendPropertyChanging()
					Me._修改人員 = value
					Me.SendPropertyChanged("修改人員")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改日期", DbType:="SmallDateTime")>  _
		Public Property 修改日期() As System.Nullable(Of Date)
			Get
				Return Me._修改日期
			End Get
			Set
				If (Me._修改日期.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._修改日期 = value
					Me.SendPropertyChanged("修改日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me.SendPropertyChanging()
					Me._客戶簡稱 = value
					Me.SendPropertyChanged("客戶簡稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int")>  _
		Public Property 業務() As System.Nullable(Of Integer)
			Get
				Return Me._業務
			End Get
			Set
				If (Me._業務.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._業務 = value
					Me.SendPropertyChanged("業務")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int")>  _
		Public Property 工務() As System.Nullable(Of Integer)
			Get
				Return Me._工務
			End Get
			Set
				If (Me._工務.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._工務 = value
					Me.SendPropertyChanged("工務")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me.SendPropertyChanging()
					Me._業務姓名 = value
					Me.SendPropertyChanged("業務姓名")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(12)")>  _
		Public Property 工務姓名() As String
			Get
				Return Me._工務姓名
			End Get
			Set
				If (String.Equals(Me._工務姓名, value) = false) Then
					Me.SendPropertyChanging()
					Me._工務姓名 = value
					Me.SendPropertyChanged("工務姓名")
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
					Me.SendPropertyChanging()
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_原始成本", DbType:="Money")>  _
		Public Property 原始成本() As System.Nullable(Of Decimal)
			Get
				Return Me._原始成本
			End Get
			Set
				If (Me._原始成本.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._原始成本 = value
					Me.SendPropertyChanged("原始成本")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單成本", DbType:="Money")>  _
		Public Property 開單成本() As System.Nullable(Of Decimal)
			Get
				Return Me._開單成本
			End Get
			Set
				If (Me._開單成本.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._開單成本 = value
					Me.SendPropertyChanged("開單成本")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款成本", DbType:="Money")>  _
		Public Property 付款成本() As System.Nullable(Of Decimal)
			Get
				Return Me._付款成本
			End Get
			Set
				If (Me._付款成本.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._付款成本 = value
					Me.SendPropertyChanged("付款成本")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購", DbType:="Bit")>  _
		Public Property 採購() As System.Nullable(Of Boolean)
			Get
				Return Me._採購
			End Get
			Set
				If (Me._採購.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._採購 = value
					Me.SendPropertyChanged("採購")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL")>  _
		Public Property 組別() As System.Char
			Get
				Return Me._組別
			End Get
			Set
				If ((Me._組別 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._組別 = value
					Me.SendPropertyChanged("組別")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date")>  _
		Public Property 出貨日期() As System.Nullable(Of DateTime)
			Get
				Return Me._出貨日期
			End Get
			Set
				If (Me._出貨日期.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._出貨日期 = value
					Me.SendPropertyChanged("出貨日期")
				End If
			End Set
		End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="NChar(4)")> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結案", DbType:="Bit")> _
        Public Property 結案() As System.Nullable(Of Boolean)
            Get
                Return Me._結案
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._結案.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結案 = value
                    Me.SendPropertyChanged("結案")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台北", DbType:="Bit")> _
        Public Property 台北() As System.Nullable(Of Boolean)
            Get
                Return Me._台北
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._台北.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._台北 = value
                    Me.SendPropertyChanged("台北")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_舊刀模", DbType:="Bit")> _
        Public Property 舊刀模() As System.Nullable(Of Boolean)
            Get
                Return Me._舊刀模
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._舊刀模.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._舊刀模 = value
                    Me.SendPropertyChanged("舊刀模")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不用版", DbType:="Bit")> _
        Public Property 不用版() As System.Nullable(Of Boolean)
            Get
                Return Me._不用版
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._不用版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不用版 = value
                    Me.SendPropertyChanged("不用版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不用刀模", DbType:="Bit")> _
        Public Property 不用刀模() As System.Nullable(Of Boolean)
            Get
                Return Me._不用刀模
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._不用刀模.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不用刀模 = value
                    Me.SendPropertyChanged("不用刀模")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版期限", DbType:="TinyInt NOT NULL")> _
        Public Property 印版期限() As System.Byte
            Get
                Return Me._印版期限
            End Get
            Set(ByVal value As System.Byte)
                If ((Me._印版期限 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印版期限 = value
                    Me.SendPropertyChanged("印版期限")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模期限", DbType:="TinyInt NOT NULL")> _
        Public Property 刀模期限() As System.Byte
            Get
                Return Me._刀模期限
            End Get
            Set(ByVal value As System.Byte)
                If ((Me._刀模期限 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模期限 = value
                    Me.SendPropertyChanged("刀模期限")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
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

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅別", DbType:="TinyInt NOT NULL")>  _
		Public Property 應收稅別() As System.Byte
			Get
				Return Me._應收稅別
			End Get
			Set
				If ((Me._應收稅別 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._應收稅別 = value
					Me.SendPropertyChanged("應收稅別")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 應收稅率() As System.Decimal
			Get
				Return Me._應收稅率
			End Get
			Set
				If ((Me._應收稅率 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._應收稅率 = value
					Me.SendPropertyChanged("應收稅率")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_鎖定", DbType:="Bit")>  _
		Public Property 鎖定() As System.Nullable(Of Boolean)
			Get
				Return Me._鎖定
			End Get
			Set
				If (Me._鎖定.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._鎖定 = value
					Me.SendPropertyChanged("鎖定")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 付印數量s() As String
			Get
				Return Me._付印數量s
			End Get
			Set
				If (String.Equals(Me._付印數量s, value) = false) Then
					Me.SendPropertyChanging()
					Me._付印數量s = value
					Me.SendPropertyChanged("付印數量s")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="Int NOT NULL")>  _
		Public Property 進度出貨() As Integer
			Get
				Return Me._進度出貨
			End Get
			Set
				If ((Me._進度出貨 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._進度出貨 = value
					Me.SendPropertyChanged("進度出貨")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印", DbType:="Bit")>  _
		Public Property 看印() As System.Nullable(Of Boolean)
			Get
				Return Me._看印
			End Get
			Set
				If (Me._看印.Equals(value) = false) Then
					Me.SendPropertyChanging()
					Me._看印 = value
					Me.SendPropertyChanged("看印")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版方式", DbType:="NVarChar(20)")>  _
		Public Property 用版方式() As String
			Get
				Return Me._用版方式
			End Get
			Set
				If (String.Equals(Me._用版方式, value) = false) Then
					Me.SendPropertyChanging()
					Me._用版方式 = value
					Me.SendPropertyChanged("用版方式")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模方式", DbType:="NVarChar(20)")>  _
		Public Property 刀模方式() As String
			Get
				Return Me._刀模方式
			End Get
			Set
				If (String.Equals(Me._刀模方式, value) = false) Then
					Me.SendPropertyChanging()
					Me._刀模方式 = value
					Me.SendPropertyChanged("刀模方式")
				End If
			End Set
		End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷色樣", DbType:="NVarChar(20)")> _
        Public Property 印刷色樣() As String
            Get
                Return Me._印刷色樣
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷色樣, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷色樣 = value
                    Me.SendPropertyChanged("印刷色樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)")> _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色1, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)")> _
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)")> _
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色3, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)")> _
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色4, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)")> _
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色5, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)")> _
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色6, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)")> _
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._裝訂方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_封面頁數", DbType:="Int NOT NULL")>  _
		Public Property 封面頁數() As System.Int32
			Get
				Return Me._封面頁數
			End Get
			Set
				If ((Me._封面頁數 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._封面頁數 = value
					Me.SendPropertyChanged("封面頁數")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_彩色頁數", DbType:="Int NOT NULL")>  _
		Public Property 彩色頁數() As System.Int32
			Get
				Return Me._彩色頁數
			End Get
			Set
				If ((Me._彩色頁數 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._彩色頁數 = value
					Me.SendPropertyChanged("彩色頁數")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙色頁數", DbType:="Int NOT NULL")>  _
		Public Property 雙色頁數() As System.Int32
			Get
				Return Me._雙色頁數
			End Get
			Set
				If ((Me._雙色頁數 = value)  _
							= false) Then
					Me.SendPropertyChanging()
					Me._雙色頁數 = value
					Me.SendPropertyChanged("雙色頁數")
				End If
			End Set
		End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單色頁數", DbType:="Int NOT NULL")> _
        Public Property 單色頁數() As System.Int32
            Get
                Return Me._單色頁數
            End Get
            Set(ByVal value As System.Int32)
                If ((Me._單色頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫率", DbType:="Int")> _
        Public Property 入庫率() As System.Nullable(Of Integer)
            Get
                Return Me._入庫率
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._入庫率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._入庫率 = value
                    Me.SendPropertyChanged("入庫率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._預交日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

		#Region "子表"
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_B9C工單明細", Storage:="_dbB9C工單明細", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property dbB9C工單明細() As EntitySet(Of B9C工單明細)
            Get
                Return Me._dbB9C工單明細
            End Get
            Set(ByVal value As EntitySet(Of B9C工單明細))
                Me._dbB9C工單明細.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_OW訂單製作", Storage:="_dbOW訂單製作", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property dbOW訂單製作() As EntitySet(Of OW訂單製作)
            Get
                Return Me._dbOW訂單製作
            End Get
            Set(ByVal value As EntitySet(Of OW訂單製作))
                Me._dbOW訂單製作.Assign(value)
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_V9C工單明細", Storage:="_V9C工單明細", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property db工單明細() As EntitySet(Of V9C工單明細)
            Get
                Return Me._V9C工單明細
            End Get
            Set(ByVal value As EntitySet(Of V9C工單明細))
                Me._V9C工單明細.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_V4C工單印刷明細", Storage:="_dbV4C工單印刷", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property dbV4C工單印刷() As EntitySet(Of V4C工單印刷明細)
            Get
                Return Me._dbV4C工單印刷
            End Get
            Set(ByVal value As EntitySet(Of V4C工單印刷明細))
                Me._dbV4C工單印刷.Assign(value)
            End Set
        End Property
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VWA工單製作金額", Storage:="_dbVWA工單製作金額", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property dbVWA工單製作金額() As EntitySet(Of VWA工單製作金額)
            Get
                Return Me._dbVWA工單製作金額
            End Get
            Set(ByVal value As EntitySet(Of VWA工單製作金額))
                Me._dbVWA工單製作金額.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_V3C工單紙張明細", Storage:="_dbV3C工單紙張", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property dbV3C工單紙張() As EntitySet(Of V3C工單紙張明細)
            Get
                Return Me._dbV3C工單紙張
            End Get
            Set(ByVal value As EntitySet(Of V3C工單紙張明細))
                Me._dbV3C工單紙張.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VOW工單製作來源", Storage:="_db工單製作來源", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property db工單製作來源() As EntitySet(Of VOW工單製作來源)
            Get
                Return Me._db工單製作來源
            End Get
            Set(ByVal value As EntitySet(Of VOW工單製作來源))
                Me._db工單製作來源.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VCO工單訂單簡表", Storage:="_db訂單簡表", ThisKey:="工單編號", OtherKey:="工單編號")> _
        Public Property db訂單簡表() As EntitySet(Of VCO工單訂單簡表)
            Get
                Return Me._db訂單簡表
            End Get
            Set(ByVal value As EntitySet(Of VCO工單訂單簡表))
                Me._db訂單簡表.Assign(value)
            End Set
        End Property
		#End Region

		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		#Region "同步處理"
		#End Region

		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub

		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub

		Private Sub attach_dbB9C工單明細(ByVal entity As B9C工單明細)
			Me.SendPropertyChanging
			entity.VC1工單狀態 = Me
		End Sub

		Private Sub detach_dbB9C工單明細(ByVal entity As B9C工單明細)
			Me.SendPropertyChanging
			entity.VC1工單狀態 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_dbOW訂單製作(ByVal entity As OW訂單製作)
			Me.SendPropertyChanging
			entity.v工單 = Me
		End Sub

		Private Sub detach_dbOW訂單製作(ByVal entity As OW訂單製作)
			Me.SendPropertyChanging
			entity.v工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_V9C工單明細(ByVal entity As V9C工單明細)
			Me.SendPropertyChanging
			entity.v工單 = Me
		End Sub

		Private Sub detach_V9C工單明細(ByVal entity As V9C工單明細)
			Me.SendPropertyChanging
			entity.v工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_dbV4C工單印刷(ByVal entity As V4C工單印刷明細)
			Me.SendPropertyChanging
			entity.vVC1工單 = Me
		End Sub

		Private Sub detach_dbV4C工單印刷(ByVal entity As V4C工單印刷明細)
			Me.SendPropertyChanging
			entity.vVC1工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_dbVWA工單製作金額(ByVal entity As VWA工單製作金額)
			Me.SendPropertyChanging
			entity.v工單 = Me
		End Sub

		Private Sub detach_dbVWA工單製作金額(ByVal entity As VWA工單製作金額)
			Me.SendPropertyChanging
			entity.v工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_dbV3C工單紙張(ByVal entity As V3C工單紙張明細)
			Me.SendPropertyChanging
			entity.vVC1工單 = Me
		End Sub

		Private Sub detach_dbV3C工單紙張(ByVal entity As V3C工單紙張明細)
			Me.SendPropertyChanging
			entity.vVC1工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_db工單製作來源(ByVal entity As VOW工單製作來源)
			Me.SendPropertyChanging
			entity.v工單 = Me
		End Sub

		Private Sub detach_db工單製作來源(ByVal entity As VOW工單製作來源)
			Me.SendPropertyChanging
			entity.v工單 = CType(Nothing,VC1工單狀態)
		End Sub

		Private Sub attach_db訂單簡表(ByVal entity As VCO工單訂單簡表)
			Me.SendPropertyChanging
			entity.v工單 = Me
		End Sub

		Private Sub detach_db訂單簡表(ByVal entity As VCO工單訂單簡表)
			Me.SendPropertyChanging
			entity.v工單 = CType(Nothing,VC1工單狀態)
		End Sub

        <Global.System.ComponentModel.Bindable(True), _
         Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> _
         Public Property 選() As Boolean
            Set(ByVal value As Boolean)
                m_check = value
            End Set
            Get
                Return m_check
            End Get
        End Property
        <ComponentModel.Bindable(True)> _
        Public ReadOnly Property 工單類別E() As E1_工單類別
            Get
                Return Vic.Func.EnumParse(Of E1_工單類別)(Me.工單類別)
            End Get
        End Property

        <Bindable(True)> _
         Public ReadOnly Property 印版期限E() As E1_版模期限
            Get
                Return Vic.Func.EnumParse(Of E1_版模期限)(Me.印版期限)
            End Get
        End Property

        <Bindable(True)> _
         Public ReadOnly Property 刀模期限E() As E1_版模期限
            Get
                Return Vic.Func.EnumParse(Of E1_版模期限)(Me.刀模期限)
            End Get
        End Property

        Dim m_check As Boolean

        <Bindable(True)> _
        Public ReadOnly Property 工單進度() As Vic.E1_工單進度
            Get
                Dim strTMP = From r In db工單明細 Select r.進度 Distinct '先做 distinct 
                If strTMP.All(Function(r) r = 2) Then Return Vic.E1_工單進度.完成 '工單資料 全部完成 = 完成
                If strTMP.Any(Function(r) r = 3) Then Return Vic.E1_工單進度.暫停 '只要有 暫停 = 暫停
                If strTMP.Any(Function(r) r = 1) Then Return Vic.E1_工單進度.處理中 '有 處理中 = 處理中
                Return Vic.E1_工單進度.未排入
            End Get
        End Property

        <Bindable(True)> _
        Public ReadOnly Property 進度出貨S As String
            Get
                Return frm.A1.Data_Module.Data_進度(進度出貨)
            End Get
        End Property
	End Class

End Namespace
