Option Strict On
Option Explicit On


Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext
End Class

Namespace DC21
<System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.預設項目")> _
Partial Public Class 預設項目
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _序 As Integer
    
    Private _欄位名稱 As String
    
    Private _欄位資料 As String
    
    Private _順序 As System.Nullable(Of Integer)
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_欄位名稱", DbType:="NVarChar(8)")>  _
    Public Property 欄位名稱() As String
        Get
            Return Me._欄位名稱
        End Get
        Set
            If (String.Equals(Me._欄位名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._欄位名稱 = value
                Me.SendPropertyChanged("欄位名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_欄位資料", DbType:="NVarChar(200)")>  _
    Public Property 欄位資料() As String
        Get
            Return Me._欄位資料
        End Get
        Set
            If (String.Equals(Me._欄位資料, value) = false) Then
                Me.SendPropertyChanging
                Me._欄位資料 = value
                Me.SendPropertyChanged("欄位資料")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set
            If (Me._順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler  Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.XL3貨幣匯率")> _
Partial Public Class XL3貨幣匯率
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _月份 As String
    
    Private _銷進 As Boolean
    
    Private _台幣 As Decimal
    
    Private _美金 As Decimal
    
    Private _港幣 As Decimal
    
    Private _人民幣 As Decimal
    
    Private _日圓 As Decimal
    
    Private _英鎊 As Decimal
    
    Private _歐元 As Decimal
    
    Private _鎖定 As Boolean
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set
            If (String.Equals(Me._月份, value) = false) Then
                Me.SendPropertyChanging
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷進", DbType:="Bit NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 銷進() As Boolean
        Get
            Return Me._銷進
        End Get
        Set
            If ((Me._銷進 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._銷進 = value
                Me.SendPropertyChanged("銷進")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台幣", DbType:="SmallMoney NOT NULL")>  _
    Public Property 台幣() As Decimal
        Get
            Return Me._台幣
        End Get
        Set
            If ((Me._台幣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._台幣 = value
                Me.SendPropertyChanged("台幣")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美金", DbType:="SmallMoney NOT NULL")>  _
    Public Property 美金() As Decimal
        Get
            Return Me._美金
        End Get
        Set
            If ((Me._美金 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._美金 = value
                Me.SendPropertyChanged("美金")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_港幣", DbType:="SmallMoney NOT NULL")>  _
    Public Property 港幣() As Decimal
        Get
            Return Me._港幣
        End Get
        Set
            If ((Me._港幣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._港幣 = value
                Me.SendPropertyChanged("港幣")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_人民幣", DbType:="SmallMoney NOT NULL")>  _
    Public Property 人民幣() As Decimal
        Get
            Return Me._人民幣
        End Get
        Set
            If ((Me._人民幣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._人民幣 = value
                Me.SendPropertyChanged("人民幣")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日圓", DbType:="SmallMoney NOT NULL")>  _
    Public Property 日圓() As Decimal
        Get
            Return Me._日圓
        End Get
        Set
            If ((Me._日圓 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日圓 = value
                Me.SendPropertyChanged("日圓")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_英鎊", DbType:="SmallMoney NOT NULL")>  _
    Public Property 英鎊() As Decimal
        Get
            Return Me._英鎊
        End Get
        Set
            If ((Me._英鎊 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._英鎊 = value
                Me.SendPropertyChanged("英鎊")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_歐元", DbType:="SmallMoney NOT NULL")>  _
    Public Property 歐元() As Decimal
        Get
            Return Me._歐元
        End Get
        Set
            If ((Me._歐元 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._歐元 = value
                Me.SendPropertyChanged("歐元")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_鎖定", DbType:="Bit NOT NULL")>  _
    Public Property 鎖定() As Boolean
        Get
            Return Me._鎖定
        End Get
        Set
            If ((Me._鎖定 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._鎖定 = value
                Me.SendPropertyChanged("鎖定")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler  Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LSX01員工")> _
Partial Public Class LSX01員工
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _序 As Integer
    
    Private _代號 As String
    
    Private _姓名 As String
    
    Private _檔名前導 As String
    
    Private _權限 As Integer
    
    Private _資料權限 As Byte
    
    Private _離職日期 As System.Nullable(Of Date)
    
    Private _職稱 As String
    
    Private _帳號 As String
    
    Private _密碼 As String
    
    Private _部門 As String
    
    Private _公司 As String
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set
            If (String.Equals(Me._代號, value) = false) Then
                Me.SendPropertyChanging
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set
            If (String.Equals(Me._姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)")>  _
    Public Property 檔名前導() As String
        Get
            Return Me._檔名前導
        End Get
        Set
            If (String.Equals(Me._檔名前導, value) = false) Then
                Me.SendPropertyChanging
                Me._檔名前導 = value
                Me.SendPropertyChanged("檔名前導")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限", DbType:="Int NOT NULL")>  _
    Public Property 權限() As Integer
        Get
            Return Me._權限
        End Get
        Set
            If ((Me._權限 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._權限 = value
                Me.SendPropertyChanged("權限")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料權限", DbType:="TinyInt NOT NULL")>  _
    Public Property 資料權限() As Byte
        Get
            Return Me._資料權限
        End Get
        Set
            If ((Me._資料權限 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._資料權限 = value
                Me.SendPropertyChanged("資料權限")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="Date")>  _
    Public Property 離職日期() As System.Nullable(Of Date)
        Get
            Return Me._離職日期
        End Get
        Set
            If (Me._離職日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職稱", DbType:="NVarChar(8)")>  _
    Public Property 職稱() As String
        Get
            Return Me._職稱
        End Get
        Set
            If (String.Equals(Me._職稱, value) = false) Then
                Me.SendPropertyChanging
                Me._職稱 = value
                Me.SendPropertyChanged("職稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set
            If (String.Equals(Me._帳號, value) = false) Then
                Me.SendPropertyChanging
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=false)>  _
    Public Property 密碼() As String
        Get
            Return Me._密碼
        End Get
        Set
            If (String.Equals(Me._密碼, value) = false) Then
                Me.SendPropertyChanging
                Me._密碼 = value
                Me.SendPropertyChanged("密碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(6) NOT NULL", CanBeNull:=false)>  _
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set
            If (String.Equals(Me._部門, value) = false) Then
                Me.SendPropertyChanging
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 公司() As String
        Get
            Return Me._公司
        End Get
        Set
            If (String.Equals(Me._公司, value) = false) Then
                Me.SendPropertyChanging
                Me._公司 = value
                Me.SendPropertyChanged("公司")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler  Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

Dim m_check As Boolean=False
<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(true)> _
Public Property 選() As Boolean
	Get
		return m_check
	End Get
	Set(ByVal Value As Boolean)
		m_check = Value
	End Set
End Property

	<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(true)> _
		Public ReadOnly Property 部門S() As String
		Get
			If TOP_是否分公司 Then 
				if string.IsNullOrEmpty(公司 & 部門) Then
					Return String.Empty
			Else
					Return 公司 & "-" & 部門
		End If
			Else
					if string.IsNullOrEmpty(部門) Then
					Return String.Empty
			Else
					Return 部門
		End If
			End If
		End Get
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X03業務分組")> _
Partial Public Class X03組別
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _組別 As Char
    
    Private _名稱 As String
    
    Private _X92序號 As Integer
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 組別() As Char
        Get
            Return Me._組別
        End Get
        Set
            If ((Me._組別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._組別 = value
                Me.SendPropertyChanged("組別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(8)")>  _
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set
            If (String.Equals(Me._名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X92序號", DbType:="Int NOT NULL")>  _
    Public Property X92序號() As Integer
        Get
            Return Me._X92序號
        End Get
        Set
            If ((Me._X92序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X92序號 = value
                Me.SendPropertyChanged("X92序號")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler  Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
