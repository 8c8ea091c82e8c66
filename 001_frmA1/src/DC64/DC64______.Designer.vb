Namespace DC64
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D39工單成本V")>  _
Public Class D39工單成本V
	
	Private _D39序號 As Integer
	
	Private _D13序號 As Integer
	
	Private _D11序號 As System.Nullable(Of Integer)
	
	Private _工單編號 As String
	
	Private _工單組別 As Integer
	
	Private _製程名稱 As String
	
	Private _廠商代號 As String
	
	Private _計價公式 As Byte
	
	Private _項目 As String
	
	Private _項目順序 As System.Nullable(Of Integer)
	
	Private _X42序號B As Integer
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _摘要 As String
	
	Private _數量 As String
	
	Private _採購量 As Integer
	
	Private _出庫存 As Integer
	
	Private _到貨量 As Integer
	
	Private _材料客供 As Boolean
	
	Private _配件型別 As Byte
	
	Private _配件 As System.Nullable(Of Boolean)

    Private _廠商簡稱 As String
	Private _營業稅別 As System.Nullable(Of Byte)
	
    Private _營業稅率 As System.Nullable(Of Decimal)
	
    Private _帳款幣別 As System.Nullable(Of Byte)

    Private _幣別 As String

    Private _匯率 As System.Nullable(Of Single)

    Private _類別 As String

	Private _成本金額 As Decimal

	Private _未稅 As System.Nullable(Of Single)
	
	Private _稅額 As System.Nullable(Of Single)
	
	Private _金額RMB As System.Nullable(Of Single)
	
	Private _未稅RMB As System.Nullable(Of Single)
	
	Private _稅額RMB As System.Nullable(Of Single)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
	Public Property D39序號() As Integer
		Get
			Return Me._D39序號
		End Get
		Set
			If ((Me._D39序號 = value)  _
						= false) Then
				Me._D39序號 = value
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
				Me._D13序號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")>  _
	Public Property D11序號() As System.Nullable(Of Integer)
		Get
			Return Me._D11序號
		End Get
		Set
			If (Me._D11序號.Equals(value) = false) Then
				Me._D11序號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 工單編號() As String
		Get
			Return Me._工單編號
		End Get
		Set
			If (String.Equals(Me._工單編號, value) = false) Then
				Me._工單編號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
	Public Property 工單組別() As Integer
		Get
			Return Me._工單組別
		End Get
		Set
			If ((Me._工單組別 = value)  _
						= false) Then
				Me._工單組別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 製程名稱() As String
		Get
			Return Me._製程名稱
		End Get
		Set
			If (String.Equals(Me._製程名稱, value) = false) Then
				Me._製程名稱 = value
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
				Me._廠商代號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
	Public Property 計價公式() As Byte
		Get
			Return Me._計價公式
		End Get
		Set
			If ((Me._計價公式 = value)  _
						= false) Then
				Me._計價公式 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
	Public Property 項目() As String
		Get
			Return Me._項目
		End Get
		Set
			If (String.Equals(Me._項目, value) = false) Then
				Me._項目 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>  _
	Public Property 項目順序() As System.Nullable(Of Integer)
		Get
			Return Me._項目順序
		End Get
		Set
			If (Me._項目順序.Equals(value) = false) Then
				Me._項目順序 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
	Public Property X42序號B() As Integer
		Get
			Return Me._X42序號B
		End Get
		Set
			If ((Me._X42序號B = value)  _
						= false) Then
				Me._X42序號B = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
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
				Me._摘要 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
	Public Property 數量() As String
		Get
			Return Me._數量
		End Get
		Set
			If (String.Equals(Me._數量, value) = false) Then
				Me._數量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購量", DbType:="Int NOT NULL")>  _
	Public Property 採購量() As Integer
		Get
			Return Me._採購量
		End Get
		Set
			If ((Me._採購量 = value)  _
						= false) Then
				Me._採購量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
	Public Property 出庫存() As Integer
		Get
			Return Me._出庫存
		End Get
		Set
			If ((Me._出庫存 = value)  _
						= false) Then
				Me._出庫存 = value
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
				Me._到貨量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")>  _
	Public Property 材料客供() As Boolean
		Get
			Return Me._材料客供
		End Get
		Set
			If ((Me._材料客供 = value)  _
						= false) Then
				Me._材料客供 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件型別", DbType:="TinyInt NOT NULL")>  _
	Public Property 配件型別() As Byte
		Get
			Return Me._配件型別
		End Get
		Set
			If ((Me._配件型別 = value)  _
						= false) Then
				Me._配件型別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件", DbType:="Bit")>  _
	Public Property 配件() As System.Nullable(Of Boolean)
		Get
			Return Me._配件
		End Get
		Set
			If (Me._配件.Equals(value) = false) Then
				Me._配件 = value
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt")>  _
	Public Property 營業稅別() As System.Nullable(Of Byte)
		Get
			Return Me._營業稅別
		End Get
		Set
			If (Me._營業稅別.Equals(value) = false) Then
				Me._營業稅別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2)")>  _
	Public Property 營業稅率() As System.Nullable(Of Decimal)
		Get
			Return Me._營業稅率
		End Get
		Set
			If (Me._營業稅率.Equals(value) = false) Then
				Me._營業稅率 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
	Public Property 帳款幣別() As System.Nullable(Of Byte)
		Get
			Return Me._帳款幣別
		End Get
		Set
			If (Me._帳款幣別.Equals(value) = false) Then
				Me._帳款幣別 = value
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")>
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._幣別, value) = False) Then
                Me._幣別 = value
            End If
        End Set
    End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>  _
	Public Property 匯率() As System.Nullable(Of Single)
		Get
			Return Me._匯率
		End Get
		Set
			If (Me._匯率.Equals(value) = false) Then
				Me._匯率 = value
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類別", DbType:="NVarChar(18)")>
    Public Property 類別() As String
        Get
            Return Me._類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._類別, value) = False) Then
                Me._類別 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")>
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If (Me._成本金額 <> value) Then
                Me._成本金額 = value
            End If
        End Set
    End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅", DbType:="Real")>  _
	Public Property 未稅() As System.Nullable(Of Single)
		Get
			Return Me._未稅
		End Get
		Set
			If (Me._未稅.Equals(value) = false) Then
				Me._未稅 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Real")>  _
	Public Property 稅額() As System.Nullable(Of Single)
		Get
			Return Me._稅額
		End Get
		Set
			If (Me._稅額.Equals(value) = false) Then
				Me._稅額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額RMB", DbType:="Real")>  _
	Public Property 金額RMB() As System.Nullable(Of Single)
		Get
			Return Me._金額RMB
		End Get
		Set
			If (Me._金額RMB.Equals(value) = false) Then
				Me._金額RMB = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Real")>  _
	Public Property 未稅RMB() As System.Nullable(Of Single)
		Get
			Return Me._未稅RMB
		End Get
		Set
			If (Me._未稅RMB.Equals(value) = false) Then
				Me._未稅RMB = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Real")>  _
	Public Property 稅額RMB() As System.Nullable(Of Single)
		Get
			Return Me._稅額RMB
		End Get
		Set
			If (Me._稅額RMB.Equals(value) = false) Then
				Me._稅額RMB = value
			End If
		End Set
	End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商() As String
        Get
            Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 幣別S() As String
        Get
            Return CType(CType(Me._帳款幣別, EI_中心幣別), EI_中心幣別).ToString()
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 稅別稅率S() As String
        Get
            Return Data_稅別稅率(Me._營業稅別, Me._營業稅率)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 幣稅率S() As String
        Get
            Return CType(CType(Me._帳款幣別, EI_中心幣別), EI_中心幣別).ToString() + Data_稅別稅率(Me._營業稅別, Me._營業稅率)
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 配件S() As String
        Get
            Return CType(Me._配件型別, EI_配件型別).ToString()
        End Get
    End Property

    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 計價公式S() As String
        Get
            Return CType(Me._計價公式, EI_計價公式).ToString()
        End Get
    End Property
End Class
End Namespace
