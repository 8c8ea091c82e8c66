Option Strict On
Option Explicit On


Namespace DC62
	
	Public Class Lsp_MS3出庫部門統計結果
		
		Private _領料部門 As String
		
		Private _料號 As String
		
		Private _品名規格 As String
		
		Private _單位 As String
		
		Private _M1序號 As Integer
		
		Private _來源 As String
		
		Private _總數量 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
		Public Property 領料部門() As String
			Get
				Return Me._領料部門
			End Get
			Set
				If (String.Equals(Me._領料部門, value) = false) Then
					Me._領料部門 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100)")>  _
		Public Property 料號() As String
			Get
				Return Me._料號
			End Get
			Set
				If (String.Equals(Me._料號, value) = false) Then
					Me._料號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
		Public Property 品名規格() As String
			Get
				Return Me._品名規格
			End Get
			Set
				If (String.Equals(Me._品名規格, value) = false) Then
					Me._品名規格 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位() As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me._單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					Me._M1序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源", DbType:="VarChar(3) NOT NULL", CanBeNull:=false)>  _
		Public Property 來源() As String
			Get
				Return Me._來源
			End Get
			Set
				If (String.Equals(Me._來源, value) = false) Then
					Me._來源 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總數量", DbType:="Decimal(0,0)")>  _
		Public Property 總數量() As System.Nullable(Of Decimal)
			Get
				Return Me._總數量
			End Get
			Set
				If (Me._總數量.Equals(value) = false) Then
					Me._總數量 = value
				End If
			End Set
		End Property
	End Class
	
	Public Class Lsp_MS3材料庫存統計結果
		
		Private _M1序號 As Integer
		
		Private _MS1序號 As Integer
		
		Private _結餘數量 As System.Nullable(Of Decimal)
		
		Private _最近序號 As Integer
		
		Private _最近日期 As Date
		
		Private _名稱 As String
		
		Private _分類 As String
		
		Private _分類2 As String
		
		Private _品名規格 As String
		
		Private _料號 As String
		
		Private _單位 As String
		
		Private _領料部門 As String
		
		Private _安全存量 As System.Nullable(Of Decimal)
		
		Private _備註 As String
		
		Private _結餘數量單位 As String
		
		Private _安全存量單位 As String
		
		Private _應補存量單位 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					Me._M1序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL")>  _
		Public Property MS1序號() As Integer
			Get
				Return Me._MS1序號
			End Get
			Set
				If ((Me._MS1序號 = value)  _
							= false) Then
					Me._MS1序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Decimal(0,0)")>  _
		Public Property 結餘數量() As System.Nullable(Of Decimal)
			Get
				Return Me._結餘數量
			End Get
			Set
				If (Me._結餘數量.Equals(value) = false) Then
					Me._結餘數量 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int NOT NULL")>  _
		Public Property 最近序號() As Integer
			Get
				Return Me._最近序號
			End Get
			Set
				If ((Me._最近序號 = value)  _
							= false) Then
					Me._最近序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近日期", DbType:="Date NOT NULL")>  _
		Public Property 最近日期() As Date
			Get
				Return Me._最近日期
			End Get
			Set
				If ((Me._最近日期 = value)  _
							= false) Then
					Me._最近日期 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")>  _
		Public Property 名稱() As String
			Get
				Return Me._名稱
			End Get
			Set
				If (String.Equals(Me._名稱, value) = false) Then
					Me._名稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")>  _
		Public Property 分類() As String
			Get
				Return Me._分類
			End Get
			Set
				If (String.Equals(Me._分類, value) = false) Then
					Me._分類 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")>  _
		Public Property 分類2() As String
			Get
				Return Me._分類2
			End Get
			Set
				If (String.Equals(Me._分類2, value) = false) Then
					Me._分類2 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
		Public Property 品名規格() As String
			Get
				Return Me._品名規格
			End Get
			Set
				If (String.Equals(Me._品名規格, value) = false) Then
					Me._品名規格 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100)")>  _
		Public Property 料號() As String
			Get
				Return Me._料號
			End Get
			Set
				If (String.Equals(Me._料號, value) = false) Then
					Me._料號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位() As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me._單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
		Public Property 領料部門() As String
			Get
				Return Me._領料部門
			End Get
			Set
				If (String.Equals(Me._領料部門, value) = false) Then
					Me._領料部門 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Decimal(0,0)")>  _
		Public Property 安全存量() As System.Nullable(Of Decimal)
			Get
				Return Me._安全存量
			End Get
			Set
				If (Me._安全存量.Equals(value) = false) Then
					Me._安全存量 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
		Public Property 備註() As String
			Get
				Return Me._備註
			End Get
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me._備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量單位", DbType:="NVarChar(20)")>  _
		Public Property 結餘數量單位() As String
			Get
				Return Me._結餘數量單位
			End Get
			Set
				If (String.Equals(Me._結餘數量單位, value) = false) Then
					Me._結餘數量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量單位", DbType:="NVarChar(20)")>  _
		Public Property 安全存量單位() As String
			Get
				Return Me._安全存量單位
			End Get
			Set
				If (String.Equals(Me._安全存量單位, value) = false) Then
					Me._安全存量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應補存量單位", DbType:="NVarChar(20)")>  _
		Public Property 應補存量單位() As String
			Get
				Return Me._應補存量單位
			End Get
			Set
				If (String.Equals(Me._應補存量單位, value) = false) Then
					Me._應補存量單位 = value
				End If
			End Set
		End Property
	End Class
	
	Public Class Lsp_MS3材料庫存異動結果
		
		Private _時序 As System.Nullable(Of Long)
		
		Private _序號 As Integer
		
		Private _M1序號 As Integer
		
		Private _MS1序號 As Integer
		
		Private _數量 As Decimal
		
		Private _日期 As Date
		
		Private _異動狀態 As Byte
		
		Private _關聯序號 As System.Nullable(Of Integer)
		
		Private _備註 As String
		
		Private _領料人員 As System.Nullable(Of Integer)
		
		Private _領料部門 As String
		
		Private _回收舊品 As Decimal
		
		Private _結餘數量 As System.Nullable(Of Decimal)
		
		Private _名稱 As String
		
		Private _分類 As String
		
		Private _分類2 As String
		
		Private _品名規格 As String
		
		Private _料號 As String
		
		Private _單位 As String
		
		Private _異動數量單位 As String
		
		Private _結餘數量單位 As String
		
		Private _安存數量單位 As String
		
		Private _安存備註 As String
		
		Private _修改日期 As System.Nullable(Of Date)
		
		Private _修改人員 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時序", DbType:="BigInt")>  _
		Public Property 時序() As System.Nullable(Of Long)
			Get
				Return Me._時序
			End Get
			Set
				If (Me._時序.Equals(value) = false) Then
					Me._時序 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL")>  _
		Public Property 序號() As Integer
			Get
				Return Me._序號
			End Get
			Set
				If ((Me._序號 = value)  _
							= false) Then
					Me._序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					Me._M1序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int NOT NULL")>  _
		Public Property MS1序號() As Integer
			Get
				Return Me._MS1序號
			End Get
			Set
				If ((Me._MS1序號 = value)  _
							= false) Then
					Me._MS1序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(0,0) NOT NULL")>  _
		Public Property 數量() As Decimal
			Get
				Return Me._數量
			End Get
			Set
				If ((Me._數量 = value)  _
							= false) Then
					Me._數量 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			Get
				Return Me._日期
			End Get
			Set
				If ((Me._日期 = value)  _
							= false) Then
					Me._日期 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")>  _
		Public Property 異動狀態() As Byte
			Get
				Return Me._異動狀態
			End Get
			Set
				If ((Me._異動狀態 = value)  _
							= false) Then
					Me._異動狀態 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int")>  _
		Public Property 關聯序號() As System.Nullable(Of Integer)
			Get
				Return Me._關聯序號
			End Get
			Set
				If (Me._關聯序號.Equals(value) = false) Then
					Me._關聯序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")>  _
		Public Property 備註() As String
			Get
				Return Me._備註
			End Get
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me._備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料人員", DbType:="Int")>  _
		Public Property 領料人員() As System.Nullable(Of Integer)
			Get
				Return Me._領料人員
			End Get
			Set
				If (Me._領料人員.Equals(value) = false) Then
					Me._領料人員 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")>  _
		Public Property 領料部門() As String
			Get
				Return Me._領料部門
			End Get
			Set
				If (String.Equals(Me._領料部門, value) = false) Then
					Me._領料部門 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回收舊品", DbType:="Money NOT NULL")>  _
		Public Property 回收舊品() As Decimal
			Get
				Return Me._回收舊品
			End Get
			Set
				If ((Me._回收舊品 = value)  _
							= false) Then
					Me._回收舊品 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Decimal(0,0)")>  _
		Public Property 結餘數量() As System.Nullable(Of Decimal)
			Get
				Return Me._結餘數量
			End Get
			Set
				If (Me._結餘數量.Equals(value) = false) Then
					Me._結餘數量 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(30)")>  _
		Public Property 名稱() As String
			Get
				Return Me._名稱
			End Get
			Set
				If (String.Equals(Me._名稱, value) = false) Then
					Me._名稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")>  _
		Public Property 分類() As String
			Get
				Return Me._分類
			End Get
			Set
				If (String.Equals(Me._分類, value) = false) Then
					Me._分類 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")>  _
		Public Property 分類2() As String
			Get
				Return Me._分類2
			End Get
			Set
				If (String.Equals(Me._分類2, value) = false) Then
					Me._分類2 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(100)")>  _
		Public Property 品名規格() As String
			Get
				Return Me._品名規格
			End Get
			Set
				If (String.Equals(Me._品名規格, value) = false) Then
					Me._品名規格 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 料號() As String
			Get
				Return Me._料號
			End Get
			Set
				If (String.Equals(Me._料號, value) = false) Then
					Me._料號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位() As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me._單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動數量單位", DbType:="NVarChar(20)")>  _
		Public Property 異動數量單位() As String
			Get
				Return Me._異動數量單位
			End Get
			Set
				If (String.Equals(Me._異動數量單位, value) = false) Then
					Me._異動數量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量單位", DbType:="NVarChar(20)")>  _
		Public Property 結餘數量單位() As String
			Get
				Return Me._結餘數量單位
			End Get
			Set
				If (String.Equals(Me._結餘數量單位, value) = false) Then
					Me._結餘數量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存數量單位", DbType:="NVarChar(20)")>  _
		Public Property 安存數量單位() As String
			Get
				Return Me._安存數量單位
			End Get
			Set
				If (String.Equals(Me._安存數量單位, value) = false) Then
					Me._安存數量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安存備註", DbType:="NVarChar(50)")>  _
		Public Property 安存備註() As String
			Get
				Return Me._安存備註
			End Get
			Set
				If (String.Equals(Me._安存備註, value) = false) Then
					Me._安存備註 = value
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
					Me._修改日期 = value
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
					Me._修改人員 = value
				End If
			End Set
		End Property
	End Class
	
End Namespace
