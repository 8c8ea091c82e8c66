Namespace DCSYSA1
''' <summary>
''' Entity class that LINQ to SQL maps onto VPublic.系統參數A. Each property is bound to its private
''' field through the Storage name in its ColumnAttribute, so the DataContext fills fields directly
''' when loading rows, and setters run only for code that assigns a property. Every setter keeps the
''' same order: compare with the stored value, raise PropertyChanging, store the value, then raise
''' PropertyChanged with the property's name.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.系統參數A")>  _
Public Class 系統參數A
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance is reused for every PropertyChanging raise by every object of this
	''' class. Its property name is empty, so handlers learn only that this object is about to
	''' change, not which member will change.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Backing field for the primary-key column; Byte matches TinyInt, so the value ranges from 0
	''' to 255.
	''' </summary>
	Private _決算幣別 As Byte
	
	Private _合版幣別 As Byte
	
	Private _業務分組 As Boolean
	
	Private _免運費金額 As Integer
	
	Private _免運費大圖 As Integer
	
	Private _待開資料夾 As String
	
	Private _已開資料夾 As String
	
	Private _問題資料夾 As String
	
	Private _待開Excel資料夾 As String
	
	Private _已開Excel資料夾 As String
	
	Private _檔案客戶代號 As String
	
	Private _產品自定1 As String
	
	Private _產品自定2 As String
	
	Private _產品自定3 As String
	
	Private _產品自定4 As String
	
	Private _產品自定5 As String
	
	Private _產品自定6 As String
	
	Private _產品自定7 As String
	
	Private _產品自定8 As String
	
	Private _產品自定9 As String
	
	''' <summary>
	''' The fields 合版倍率2 through 合版倍率6 back SmallMoney columns, which keep four decimal places and
	''' stay within about ±214,748.3647. The setters do not check a Decimal against either limit.
	''' </summary>
	Private _合版倍率2 As Decimal
	
	Private _合版倍率3 As Decimal
	
	Private _合版倍率4 As Decimal
	
	Private _合版倍率5 As Decimal
	
	Private _合版倍率6 As Decimal
	
	Private _採購備註 As String
	
	Private _估價備註 As String
	
	Private _公版URL As String
	
	''' <summary>
	''' Only the base constructor runs, so strings start as Nothing, numbers as 0 and the Boolean as
	''' False. For the NOT NULL columns, those defaults are the values sent on insert if nothing is
	''' assigned first.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' IsPrimaryKey makes this value the row identity LINQ to SQL uses to track and match loaded
	''' objects. Changing it on an object already attached to a DataContext is rejected by that
	''' library when changes are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_決算幣別", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property 決算幣別() As Byte
		Get
			Return Me._決算幣別
		End Get
		Set
			' Byte values are compared by value. Assigning the value already stored skips both
			' notifications, so listeners see no change.
			If ((Me._決算幣別 = value)  _
						= false) Then
				' PropertyChanging must be raised before the field is overwritten, because a
				' listener such as the LINQ to SQL change tracker copies the old state here.
				' Raising it after the assignment would let the new value be recorded as the
				' original.
				Me.SendPropertyChanging
				Me._決算幣別 = value
				Me.SendPropertyChanged("決算幣別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版幣別", DbType:="TinyInt NOT NULL")>  _
	Public Property 合版幣別() As Byte
		Get
			Return Me._合版幣別
		End Get
		Set
			If ((Me._合版幣別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版幣別 = value
				Me.SendPropertyChanged("合版幣別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務分組", DbType:="Bit NOT NULL")>  _
	Public Property 業務分組() As Boolean
		Get
			Return Me._業務分組
		End Get
		Set
			If ((Me._業務分組 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._業務分組 = value
				Me.SendPropertyChanged("業務分組")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Int NOT NULL. The setter accepts any Integer, including negatives, with no range check.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費金額", DbType:="Int NOT NULL")>  _
	Public Property 免運費金額() As Integer
		Get
			Return Me._免運費金額
		End Get
		Set
			If ((Me._免運費金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._免運費金額 = value
				Me.SendPropertyChanged("免運費金額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費大圖", DbType:="Int NOT NULL")>  _
	Public Property 免運費大圖() As Integer
		Get
			Return Me._免運費大圖
		End Get
		Set
			If ((Me._免運費大圖 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._免運費大圖 = value
				Me.SendPropertyChanged("免運費大圖")
			End If
		End Set
	End Property
	
	''' <summary>
	''' 待開資料夾, 已開資料夾, 問題資料夾 and the two Excel columns are NVarChar(250). The setter neither trims
	''' nor measures the text; the 250-character limit exists only in the column declaration.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_待開資料夾", DbType:="NVarChar(250)")>  _
	Public Property 待開資料夾() As String
		Get
			Return Me._待開資料夾
		End Get
		Set
			' The shared String.Equals compares ordinally, is case-sensitive and accepts Nothing
			' on either side. Replacing "c:\data" with "C:\Data" raises both events, while
			' assigning Nothing over Nothing raises neither.
			If (String.Equals(Me._待開資料夾, value) = false) Then
				Me.SendPropertyChanging
				Me._待開資料夾 = value
				Me.SendPropertyChanged("待開資料夾")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已開資料夾", DbType:="NVarChar(250)")>  _
	Public Property 已開資料夾() As String
		Get
			Return Me._已開資料夾
		End Get
		Set
			If (String.Equals(Me._已開資料夾, value) = false) Then
				Me.SendPropertyChanging
				Me._已開資料夾 = value
				Me.SendPropertyChanged("已開資料夾")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_問題資料夾", DbType:="NVarChar(250)")>  _
	Public Property 問題資料夾() As String
		Get
			Return Me._問題資料夾
		End Get
		Set
			If (String.Equals(Me._問題資料夾, value) = false) Then
				Me.SendPropertyChanging
				Me._問題資料夾 = value
				Me.SendPropertyChanged("問題資料夾")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_待開Excel資料夾", DbType:="NVarChar(250)")>  _
	Public Property 待開Excel資料夾() As String
		Get
			Return Me._待開Excel資料夾
		End Get
		Set
			If (String.Equals(Me._待開Excel資料夾, value) = false) Then
				Me.SendPropertyChanging
				Me._待開Excel資料夾 = value
				Me.SendPropertyChanged("待開Excel資料夾")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已開Excel資料夾", DbType:="NVarChar(250)")>  _
	Public Property 已開Excel資料夾() As String
		Get
			Return Me._已開Excel資料夾
		End Get
		Set
			If (String.Equals(Me._已開Excel資料夾, value) = false) Then
				Me.SendPropertyChanging
				Me._已開Excel資料夾 = value
				Me.SendPropertyChanged("已開Excel資料夾")
			End If
		End Set
	End Property
	
	''' <summary>
	''' 檔案客戶代號 and the nine 產品自定 columns are NVarChar(8). A nine-character string still passes the
	''' setter unchanged, since only the database column holds the limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔案客戶代號", DbType:="NVarChar(8)")>  _
	Public Property 檔案客戶代號() As String
		Get
			Return Me._檔案客戶代號
		End Get
		Set
			If (String.Equals(Me._檔案客戶代號, value) = false) Then
				Me.SendPropertyChanging
				Me._檔案客戶代號 = value
				Me.SendPropertyChanged("檔案客戶代號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定1", DbType:="NVarChar(8)")>  _
	Public Property 產品自定1() As String
		Get
			Return Me._產品自定1
		End Get
		Set
			If (String.Equals(Me._產品自定1, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定1 = value
				Me.SendPropertyChanged("產品自定1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定2", DbType:="NVarChar(8)")>  _
	Public Property 產品自定2() As String
		Get
			Return Me._產品自定2
		End Get
		Set
			If (String.Equals(Me._產品自定2, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定2 = value
				Me.SendPropertyChanged("產品自定2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定3", DbType:="NVarChar(8)")>  _
	Public Property 產品自定3() As String
		Get
			Return Me._產品自定3
		End Get
		Set
			If (String.Equals(Me._產品自定3, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定3 = value
				Me.SendPropertyChanged("產品自定3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定4", DbType:="NVarChar(8)")>  _
	Public Property 產品自定4() As String
		Get
			Return Me._產品自定4
		End Get
		Set
			If (String.Equals(Me._產品自定4, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定4 = value
				Me.SendPropertyChanged("產品自定4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定5", DbType:="NVarChar(8)")>  _
	Public Property 產品自定5() As String
		Get
			Return Me._產品自定5
		End Get
		Set
			If (String.Equals(Me._產品自定5, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定5 = value
				Me.SendPropertyChanged("產品自定5")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定6", DbType:="NVarChar(8)")>  _
	Public Property 產品自定6() As String
		Get
			Return Me._產品自定6
		End Get
		Set
			If (String.Equals(Me._產品自定6, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定6 = value
				Me.SendPropertyChanged("產品自定6")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定7", DbType:="NVarChar(8)")>  _
	Public Property 產品自定7() As String
		Get
			Return Me._產品自定7
		End Get
		Set
			If (String.Equals(Me._產品自定7, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定7 = value
				Me.SendPropertyChanged("產品自定7")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定8", DbType:="NVarChar(8)")>  _
	Public Property 產品自定8() As String
		Get
			Return Me._產品自定8
		End Get
		Set
			If (String.Equals(Me._產品自定8, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定8 = value
				Me.SendPropertyChanged("產品自定8")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品自定9", DbType:="NVarChar(8)")>  _
	Public Property 產品自定9() As String
		Get
			Return Me._產品自定9
		End Get
		Set
			If (String.Equals(Me._產品自定9, value) = false) Then
				Me.SendPropertyChanging
				Me._產品自定9 = value
				Me.SendPropertyChanged("產品自定9")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Decimal = operator compares numeric value, not scale. Replacing 1.5 with 1.50 counts as
	''' equal and raises nothing, while replacing 1.5 with 1.55 raises both events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版倍率2", DbType:="SmallMoney NOT NULL")>  _
	Public Property 合版倍率2() As Decimal
		Get
			Return Me._合版倍率2
		End Get
		Set
			If ((Me._合版倍率2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版倍率2 = value
				Me.SendPropertyChanged("合版倍率2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版倍率3", DbType:="SmallMoney NOT NULL")>  _
	Public Property 合版倍率3() As Decimal
		Get
			Return Me._合版倍率3
		End Get
		Set
			If ((Me._合版倍率3 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版倍率3 = value
				Me.SendPropertyChanged("合版倍率3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版倍率4", DbType:="SmallMoney NOT NULL")>  _
	Public Property 合版倍率4() As Decimal
		Get
			Return Me._合版倍率4
		End Get
		Set
			If ((Me._合版倍率4 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版倍率4 = value
				Me.SendPropertyChanged("合版倍率4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版倍率5", DbType:="SmallMoney NOT NULL")>  _
	Public Property 合版倍率5() As Decimal
		Get
			Return Me._合版倍率5
		End Get
		Set
			If ((Me._合版倍率5 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版倍率5 = value
				Me.SendPropertyChanged("合版倍率5")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版倍率6", DbType:="SmallMoney NOT NULL")>  _
	Public Property 合版倍率6() As Decimal
		Get
			Return Me._合版倍率6
		End Get
		Set
			If ((Me._合版倍率6 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合版倍率6 = value
				Me.SendPropertyChanged("合版倍率6")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(MAX), so the mapping sets no length limit on these remarks.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(MAX)")>  _
	Public Property 採購備註() As String
		Get
			Return Me._採購備註
		End Get
		Set
			If (String.Equals(Me._採購備註, value) = false) Then
				Me.SendPropertyChanging
				Me._採購備註 = value
				Me.SendPropertyChanged("採購備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價備註", DbType:="NVarChar(MAX)")>  _
	Public Property 估價備註() As String
		Get
			Return Me._估價備註
		End Get
		Set
			If (String.Equals(Me._估價備註, value) = false) Then
				Me.SendPropertyChanging
				Me._估價備註 = value
				Me.SendPropertyChanged("估價備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公版URL", DbType:="NVarChar(250)")>  _
	Public Property 公版URL() As String
		Get
			Return Me._公版URL
		End Get
		Set
			If (String.Equals(Me._公版URL, value) = false) Then
				Me.SendPropertyChanging
				Me._公版URL = value
				Me.SendPropertyChanged("公版URL")
			End If
		End Set
	End Property
	
	''' <summary>
	''' VB backs this event with a hidden PropertyChangingEvent delegate field, which
	''' SendPropertyChanging reads to see whether anyone has subscribed.
	''' </summary>
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Every setter calls this method, and it is Overridable, so a derived class overriding it
	''' intercepts the pre-change notice for all properties at once. The Nothing test skips raising
	''' when no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the changing notice, each call builds new args carrying the name string passed by the
	''' setter. Those strings must match the property names exactly, or bound listeners refresh the
	''' wrong member or none.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
End Namespace
