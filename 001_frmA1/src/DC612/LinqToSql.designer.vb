Option Strict On
Option Explicit On


Namespace DC612
    <System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX43產品異動明細")> _
    Public Class LX43產品異動明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _異動序號 As Integer

        Private _產品編號 As String

        Private _日期 As Date

        Private _數量 As Integer

        Private _異動狀態 As Byte

        Private _備註 As String

        Private _產品品名 As String

        Private _配件分類 As String

        Private _產品型式 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _關聯序號 As Integer

        Private _X42序號 As Integer

        Private _配件 As Boolean

        Private _結餘數量 As System.Nullable(Of Integer)

        Private _領料人員 As Integer

        Private _領料姓名 As String

        Private _ID As System.Nullable(Of Integer)

        Private _编号品名 As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property 異動序號() As Integer
            Get
                Return Me._異動序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._異動序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._異動序號 = value
                    Me.SendPropertyChanged("異動序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                If ((Me._日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 異動狀態() As Byte
            Get
                Return Me._異動狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._異動狀態 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._異動狀態 = value
                    Me.SendPropertyChanged("異動狀態")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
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

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(16)")> _
        Public Property 配件分類() As String
            Get
                Return Me._配件分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._配件分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._配件分類 = value
                    Me.SendPropertyChanged("配件分類")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")> _
        Public Property 關聯序號() As Integer
            Get
                Return Me._關聯序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._關聯序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._關聯序號 = value
                    Me.SendPropertyChanged("關聯序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件", DbType:="Bit NOT NULL")> _
        Public Property 配件() As Boolean
            Get
                Return Me._配件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._配件 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._配件 = value
                    Me.SendPropertyChanged("配件")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Int")> _
        Public Property 結餘數量() As System.Nullable(Of Integer)
            Get
                Return Me._結餘數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._結餘數量.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._結餘數量 = value
                    Me.SendPropertyChanged("結餘數量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料人員", DbType:="Int NOT NULL")> _
        Public Property 領料人員() As Integer
            Get
                Return Me._領料人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._領料人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._領料人員 = value
                    Me.SendPropertyChanged("領料人員")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料姓名", DbType:="NVarChar(12)")> _
        Public Property 領料姓名() As String
            Get
                Return Me._領料姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._領料姓名 = value
                    Me.SendPropertyChanged("領料姓名")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._编号品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._编号品名 = value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        <System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.BindableAttribute(True)> _
        Public ReadOnly Property 異動狀態S As String
            Get
                Return CType(Me._異動狀態, E1_異動狀態).ToString
            End Get
        End Property
    End Class

    <System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LSX42產品")> _
    Public Class LSX42產品
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _X42序號 As Integer

        Private _產品編號 As String

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _產品型式 As String

        Private _BOM As Integer

        Private _收貨 As System.Nullable(Of Boolean)

        Private _品圖 As Boolean

        Private _客戶料號 As String

        Private _產品系列 As String

        Private _出貨 As Boolean

        Private _轉採購 As Boolean

        Private _跨區 As Boolean

        Private _天數 As Integer

        Private _基本價 As Integer

        Private _高图 As String

        Private _低图 As String

        Private _ID As Global.System.Nullable(Of Integer)

        Private _编号品名 As String

        Private _產品品名 As String

        '###########################################################################################################################################################################

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM", DbType:="Int NOT NULL")> _
        Public Property BOM() As Integer
            Get
                Return Me._BOM
            End Get
            Set(ByVal value As Integer)
                If ((Me._BOM = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._BOM = value
                    Me.SendPropertyChanged("BOM")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨", DbType:="Bit")> _
        Public Property 收貨() As System.Nullable(Of Boolean)
            Get
                Return Me._收貨
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._收貨.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._收貨 = value
                    Me.SendPropertyChanged("收貨")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit NOT NULL")> _
        Public Property 品圖() As Boolean
            Get
                Return Me._品圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._品圖 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._品圖 = value
                    Me.SendPropertyChanged("品圖")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
        Public Property 客戶料號() As String
            Get
                Return Me._客戶料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶料號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶料號 = value
                    Me.SendPropertyChanged("客戶料號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20)")> _
        Public Property 產品系列() As String
            Get
                Return Me._產品系列
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品系列, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品系列 = value
                    Me.SendPropertyChanged("產品系列")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨", DbType:="Bit NOT NULL")> _
        Public Property 出貨() As Boolean
            Get
                Return Me._出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._出貨 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._出貨 = value
                    Me.SendPropertyChanged("出貨")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
        Public Property 轉採購() As Boolean
            Get
                Return Me._轉採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉採購 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._轉採購 = value
                    Me.SendPropertyChanged("轉採購")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跨區", DbType:="Bit NOT NULL")> _
        Public Property 跨區() As Boolean
            Get
                Return Me._跨區
            End Get
            Set(ByVal value As Boolean)
                If ((Me._跨區 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._跨區 = value
                    Me.SendPropertyChanged("跨區")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_天數", DbType:="Int NOT NULL")> _
        Public Property 天數() As Integer
            Get
                Return Me._天數
            End Get
            Set(ByVal value As Integer)
                If ((Me._天數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._天數 = value
                    Me.SendPropertyChanged("天數")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
        Public Property 高图() As String
            Get
                Return Me._高图
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._高图, value) = false) Then
                    Me.SendPropertyChanging
                    Me._高图 = value
                    Me.SendPropertyChanged("高图")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
        Public Property 低图() As String
            Get
                Return Me._低图
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._低图, value) = false) Then
                    Me.SendPropertyChanging
                    Me._低图 = value
                    Me.SendPropertyChanged("低图")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._编号品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._编号品名 = value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                End If
            End Set
        End Property

        '###########################################################################################################################################################################

        Public Event PropertyChanging As ComponentModel.PropertyChangingEventHandler Implements ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        '###########################################################################################################################################################################

        Protected Overridable Sub SendPropertyChanging()
            If PropertyChangingEvent IsNot Nothing Then RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If PropertyChangedEvent IsNot Nothing Then RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        '###########################################################################################################################################################################

        '執行時才加入ListBox時會動態新增的成員
        Dim m_check As Boolean = False
        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), ComponentModel.Bindable(True)> _
        Public Property 選 As Boolean
            Get
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                m_check = value
            End Set
        End Property

        '###########################################################################################################################################################################

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), ComponentModel.Bindable(True)> _
        Public ReadOnly Property 本圖ToArray As Byte()
            Get
                Return Gra_東莞.Gra_東莞2_本圖_ToArray(Me._X42序號)
            End Get
        End Property

        <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint), ComponentModel.Bindable(True)> _
        Public ReadOnly Property 本圖ToImage As Image
            Get
                Return Gra_東莞.Gra_東莞2_本圖_ToImage(Me._X42序號)
            End Get
        End Property

    End Class

    <System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX43庫存產品統計")> _
    Public Class LX43庫存產品統計
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs =
                      New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _X42序號 As Integer

        Private _產品編號 As String

        Private _產品型式 As String

        Private _庫存位置 As String

        Private _安全存量 As Integer

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _服務業務 As Integer

        Private _服務姓名 As String

        Private _最近備註 As String

        Private _結餘數量 As System.Nullable(Of Integer)

        Private _最近日期 As System.Nullable(Of Date)

        Private _最近序號 As System.Nullable(Of Integer)

        Private _ID As System.Nullable(Of Integer)

        Private _编号品名 As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")> _
        Public Property 庫存位置() As String
            Get
                Return Me._庫存位置
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._庫存位置, value) = false) Then
                    Me.SendPropertyChanging
                    Me._庫存位置 = value
                    Me.SendPropertyChanged("庫存位置")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL")> _
        Public Property 安全存量() As Integer
            Get
                Return Me._安全存量
            End Get
            Set(ByVal value As Integer)
                If ((Me._安全存量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._安全存量 = value
                    Me.SendPropertyChanged("安全存量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")> _
        Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._服務姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._服務姓名 = value
                    Me.SendPropertyChanged("服務姓名")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
        Public Property 最近備註() As String
            Get
                Return Me._最近備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._最近備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._最近備註 = value
                    Me.SendPropertyChanged("最近備註")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Int")> _
        Public Property 結餘數量() As System.Nullable(Of Integer)
            Get
                Return Me._結餘數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._結餘數量.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._結餘數量 = value
                    Me.SendPropertyChanged("結餘數量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近日期", DbType:="Date")> _
        Public Property 最近日期() As System.Nullable(Of Date)
            Get
                Return Me._最近日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._最近日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._最近日期 = value
                    Me.SendPropertyChanged("最近日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int")> _
        Public Property 最近序號() As System.Nullable(Of Integer)
            Get
                Return Me._最近序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._最近序號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._最近序號 = value
                    Me.SendPropertyChanged("最近序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As System.Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._ID.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")> _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._编号品名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._编号品名 = value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
