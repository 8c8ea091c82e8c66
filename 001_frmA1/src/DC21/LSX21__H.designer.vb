Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC21
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LSX21廠商H")>  _
    Partial Public Class LSX21廠商H
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _廠商分類 As String

        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        Private _帳款幣別 As Byte

        Private _結帳日 As Byte

        Private _發包方式 As Byte

        Private _暫停交易 As System.Nullable(Of Date)

        Private _異動日期 As System.Nullable(Of Integer)

        Private _稅列成本 As Boolean

        Private _統一編號 As String

        Private _廠商寶號 As String

        Private _生產方式 As System.Nullable(Of Byte)

        Private _生產網址 As String

        Private _生產帳號 As String

        Private _生產密碼 As String

        Private _生產埠號 As System.Nullable(Of Integer)

        Private _共用資料夾 As String

        Private _更名參數 As String

        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(200)")>  _
        Public Property 廠商分類() As String
            Get
                Return Me._廠商分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商分類 = value
                    Me.SendPropertyChanged("廠商分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._營業稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>  _
        Public Property 結帳日() As Byte
            Get
                Return Me._結帳日
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._結帳日 = value
                    Me.SendPropertyChanged("結帳日")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>  _
        Public Property 暫停交易() As System.Nullable(Of Date)
            Get
                Return Me._暫停交易
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._暫停交易.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._暫停交易 = value
                    Me.SendPropertyChanged("暫停交易")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動日期", DbType:="Int")>  _
        Public Property 異動日期() As System.Nullable(Of Integer)
            Get
                Return Me._異動日期
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._異動日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._異動日期 = value
                    Me.SendPropertyChanged("異動日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅列成本", DbType:="Bit NOT NULL")>  _
        Public Property 稅列成本() As Boolean
            Get
                Return Me._稅列成本
            End Get
            Set(ByVal value As Boolean)
                If ((Me._稅列成本 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._稅列成本 = value
                    Me.SendPropertyChanged("稅列成本")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")>  _
        Public Property 統一編號() As String
            Get
                Return Me._統一編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._統一編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._統一編號 = value
                    Me.SendPropertyChanged("統一編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商寶號", DbType:="NVarChar(40)")>  _
        Public Property 廠商寶號() As String
            Get
                Return Me._廠商寶號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商寶號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商寶號 = value
                    Me.SendPropertyChanged("廠商寶號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產方式", DbType:="TinyInt")>  _
        Public Property 生產方式() As System.Nullable(Of Byte)
            Get
                Return Me._生產方式
            End Get
            Set(ByVal value As System.Nullable(Of Byte))
                If (Me._生產方式.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產方式 = value
                    Me.SendPropertyChanged("生產方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產網址", DbType:="NVarChar(100)")>  _
        Public Property 生產網址() As String
            Get
                Return Me._生產網址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產網址, value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產網址 = value
                    Me.SendPropertyChanged("生產網址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產帳號", DbType:="NVarChar(50)")>  _
        Public Property 生產帳號() As String
            Get
                Return Me._生產帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產帳號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產帳號 = value
                    Me.SendPropertyChanged("生產帳號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產密碼", DbType:="NVarChar(50)")>  _
        Public Property 生產密碼() As String
            Get
                Return Me._生產密碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._生產密碼, value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產密碼 = value
                    Me.SendPropertyChanged("生產密碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_生產埠號", DbType:="Int")>  _
        Public Property 生產埠號() As System.Nullable(Of Integer)
            Get
                Return Me._生產埠號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._生產埠號.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._生產埠號 = value
                    Me.SendPropertyChanged("生產埠號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_共用資料夾", DbType:="NVarChar(300)")>  _
        Public Property 共用資料夾() As String
            Get
                Return Me._共用資料夾
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._共用資料夾, value) = false) Then
                    Me.SendPropertyChanging
                    Me._共用資料夾 = value
                    Me.SendPropertyChanged("共用資料夾")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_更名參數", DbType:="NVarChar(50)")>  _
        Public Property 更名參數() As String
            Get
                Return Me._更名參數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._更名參數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._更名參數 = value
                    Me.SendPropertyChanged("更名參數")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, LSX21廠商H.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
