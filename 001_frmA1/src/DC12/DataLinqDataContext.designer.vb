Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC12
    
    <Table(Name:="dbo.X17出貨備註")>  _
    Public Class X17出貨備註
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序 As Integer
        
        Private _客戶代號 As String
        
        Private _起始日期 As Date
        
        Private _出貨備註 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期", DbType:="Date NOT NULL")>  _
        Public Property 起始日期() As Date
            Get
                Return Me._起始日期
            End Get
            Set
                If ((Me._起始日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._起始日期 = value
                    Me.SendPropertyChanged("起始日期")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500)")>  _
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set
                If (String.Equals(Me._出貨備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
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
    
    <Table(Name:="dbo.X15客戶合版")>  _
    Public Class X15客戶合版
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _客戶代號 As String
        
        Private _早班車 As Boolean
        
        Private _訂單控制 As Byte
        
        Private _送貨地址 As Byte
        
        Private _貨運公司 As Integer
        
        Private _網站登入名稱 As String
        
        Private _網站登入密碼 As String
        
        Private _地區 As String
        
        Private _簡訊_負責人_姓名 As String
        
        Private _簡訊_財務者_姓名 As String
        
        Private _簡訊_業務者_姓名 As String
        
        Private _簡訊_收貨者_姓名 As String
        
        Private _簡訊_負責人_手機 As String
        
        Private _簡訊_財務者_手機 As String
        
        Private _簡訊_業務者_手機 As String
        
        Private _簡訊_收貨者_手機 As String
        
        Private _出貨方式 As String
        
        Private _vX11客戶資料 As EntityRef(Of X11客戶資料)
        
        Public Sub New()
            MyBase.New
            Me._vX11客戶資料 = CType(Nothing,EntityRef(Of X11客戶資料))
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")>  _
        Public Property 早班車() As Boolean
            Get
                Return Me._早班車
            End Get
            Set
                If ((Me._早班車 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._早班車 = value
                    Me.SendPropertyChanged("早班車")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單控制", DbType:="TinyInt NOT NULL")>  _
        Public Property 訂單控制() As Byte
            Get
                Return Me._訂單控制
            End Get
            Set
                If ((Me._訂單控制 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._訂單控制 = value
                    Me.SendPropertyChanged("訂單控制")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="TinyInt NOT NULL")>  _
        Public Property 送貨地點() As Byte
            Get
                Return Me._送貨地址
            End Get
            Set
                If ((Me._送貨地址 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地點")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨運公司", DbType:="Int NOT NULL")>  _
        Public Property 貨運公司() As Integer
            Get
                Return Me._貨運公司
            End Get
            Set
                If ((Me._貨運公司 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._貨運公司 = value
                    Me.SendPropertyChanged("貨運公司")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_網站登入名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 網站登入名稱() As String
            Get
                Return Me._網站登入名稱
            End Get
            Set
                If (String.Equals(Me._網站登入名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._網站登入名稱 = value
                    Me.SendPropertyChanged("網站登入名稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_網站登入密碼", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 網站登入密碼() As String
            Get
                Return Me._網站登入密碼
            End Get
            Set
                If (String.Equals(Me._網站登入密碼, value) = false) Then
                    Me.SendPropertyChanging
                    Me._網站登入密碼 = value
                    Me.SendPropertyChanged("網站登入密碼")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_地區", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 地區() As String
            Get
                Return Me._地區
            End Get
            Set
                If (String.Equals(Me._地區, value) = false) Then
                    Me.SendPropertyChanging
                    Me._地區 = value
                    Me.SendPropertyChanged("地區")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_負責人_姓名", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_負責人_姓名() As String
            Get
                Return Me._簡訊_負責人_姓名
            End Get
            Set
                If (String.Equals(Me._簡訊_負責人_姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_負責人_姓名 = value
                    Me.SendPropertyChanged("簡訊_負責人_姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_財務者_姓名", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_財務者_姓名() As String
            Get
                Return Me._簡訊_財務者_姓名
            End Get
            Set
                If (String.Equals(Me._簡訊_財務者_姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_財務者_姓名 = value
                    Me.SendPropertyChanged("簡訊_財務者_姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_業務者_姓名", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_業務者_姓名() As String
            Get
                Return Me._簡訊_業務者_姓名
            End Get
            Set
                If (String.Equals(Me._簡訊_業務者_姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_業務者_姓名 = value
                    Me.SendPropertyChanged("簡訊_業務者_姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_收貨者_姓名", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_收貨者_姓名() As String
            Get
                Return Me._簡訊_收貨者_姓名
            End Get
            Set
                If (String.Equals(Me._簡訊_收貨者_姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_收貨者_姓名 = value
                    Me.SendPropertyChanged("簡訊_收貨者_姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_負責人_手機", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_負責人_手機() As String
            Get
                Return Me._簡訊_負責人_手機
            End Get
            Set
                If (String.Equals(Me._簡訊_負責人_手機, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_負責人_手機 = value
                    Me.SendPropertyChanged("簡訊_負責人_手機")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_財務者_手機", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_財務者_手機() As String
            Get
                Return Me._簡訊_財務者_手機
            End Get
            Set
                If (String.Equals(Me._簡訊_財務者_手機, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_財務者_手機 = value
                    Me.SendPropertyChanged("簡訊_財務者_手機")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_業務者_手機", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_業務者_手機() As String
            Get
                Return Me._簡訊_業務者_手機
            End Get
            Set
                If (String.Equals(Me._簡訊_業務者_手機, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_業務者_手機 = value
                    Me.SendPropertyChanged("簡訊_業務者_手機")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_收貨者_手機", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 簡訊_收貨者_手機() As String
            Get
                Return Me._簡訊_收貨者_手機
            End Get
            Set
                If (String.Equals(Me._簡訊_收貨者_手機, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_收貨者_手機 = value
                    Me.SendPropertyChanged("簡訊_收貨者_手機")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
        Public Property 出貨方式() As String
            Get
                Return Me._出貨方式
            End Get
            Set
                If (String.Equals(Me._出貨方式, value) = false) Then
                    Me.SendPropertyChanging
                    Me._出貨方式 = value
                    Me.SendPropertyChanged("出貨方式")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶合版", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
        Public Property vX11客戶資料() As X11客戶資料
            Get
                Return Me._vX11客戶資料.Entity
            End Get
            Set
                Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._vX11客戶資料.Entity = Nothing
                        previousValue.dbX15客戶合版 = Nothing
                    End If
                    Me._vX11客戶資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.dbX15客戶合版 = Me
                        Me._客戶代號 = value.客戶代號
                    Else
                        Me._客戶代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX11客戶資料")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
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
    
    <Table(Name:="dbo.LSX15網站帳密")>  _
    Public Class LSX15網站帳密
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _客戶代號 As String
        
        Private _客戶簡稱 As String
        
        Private _客戶寶號 As String
        
        Private _網站登入名稱 As String
        
        Private _網站登入密碼 As String
        
        Private _簡訊_負責人_姓名 As String
        
        Private _簡訊_負責人_手機 As String
        
        Private _暫停交易 As Global.System.Nullable(Of Date)
        
        Private _地區 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶寶號", DbType:="NVarChar(40)")>  _
        Public Property 客戶寶號() As String
            Get
                Return Me._客戶寶號
            End Get
            Set
                If (String.Equals(Me._客戶寶號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶寶號 = value
                    Me.SendPropertyChanged("客戶寶號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_網站登入名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 網站登入名稱() As String
            Get
                Return Me._網站登入名稱
            End Get
            Set
                If (String.Equals(Me._網站登入名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._網站登入名稱 = value
                    Me.SendPropertyChanged("網站登入名稱")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_網站登入密碼", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
        Public Property 網站登入密碼() As String
            Get
                Return Me._網站登入密碼
            End Get
            Set
                If (String.Equals(Me._網站登入密碼, value) = false) Then
                    Me.SendPropertyChanging
                    Me._網站登入密碼 = value
                    Me.SendPropertyChanged("網站登入密碼")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_負責人_姓名", DbType:="NVarChar(20)")>  _
        Public Property 簡訊_負責人_姓名() As String
            Get
                Return Me._簡訊_負責人_姓名
            End Get
            Set
                If (String.Equals(Me._簡訊_負責人_姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_負責人_姓名 = value
                    Me.SendPropertyChanged("簡訊_負責人_姓名")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡訊_負責人_手機", DbType:="NVarChar(20)")>  _
        Public Property 簡訊_負責人_手機() As String
            Get
                Return Me._簡訊_負責人_手機
            End Get
            Set
                If (String.Equals(Me._簡訊_負責人_手機, value) = false) Then
                    Me.SendPropertyChanging
                    Me._簡訊_負責人_手機 = value
                    Me.SendPropertyChanged("簡訊_負責人_手機")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>  _
        Public Property 暫停交易() As Global.System.Nullable(Of Date)
            Get
                Return Me._暫停交易
            End Get
            Set
                If (Me._暫停交易.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_地區", DbType:="NVarChar(20)")>  _
        Public Property 地區() As String
            Get
                Return Me._地區
            End Get
            Set
                If (String.Equals(Me._地區, value) = false) Then
                    Me.SendPropertyChanging
                    Me._地區 = value
                    Me.SendPropertyChanged("地區")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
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
    
    <Table(Name:="dbo.X19已印帳單")>  _
    Public Class X19已印帳單
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _客戶代號 As String
        
        Private _月份 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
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
End Namespace
