Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VC1大圖工單")> _
    Public Class VC1大圖工單
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

#Region "基本屬性"

        Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer

        Private _O1序號 As Global.System.Nullable(Of Integer)

        Private _O2序號 As Integer

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _品名 As String

        Private _摘要 As String

        Private _開單時間 As Date

        Private _檔名 As String

        Private _D急件 As Boolean

        Private _急件備註 As String

        Private _O2預交日期 As Global.System.Nullable(Of Date)

        Private _送貨方式 As Integer

        Private _送貨名稱 As String

        Private _送貨地點 As Global.System.Nullable(Of Byte)

        Private _指定地址 As String

        Private _班次 As String

        Private _開單人員 As String

        Private _尺寸 As String

        Private _才數 As Integer

        Private _計價數量 As Integer

        Private _數量 As Integer

        Private _單價 As Decimal

        Private _單位 As String

        Private _金額 As Decimal

        Private _機型代號 As String

        Private _機型 As String

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _廠商預交日期 As Global.System.Nullable(Of Date)

        Private _O2進度 As Byte

        Private _BPP序號 As Global.System.Nullable(Of Integer)

        Private _B免運費 As Global.System.Nullable(Of Boolean)

        Private _CM1序號 As Global.System.Nullable(Of Integer)

        Private _O2說明 As String

        Private _O2備註 As String

        Private _出貨單號 As Global.System.Nullable(Of Integer)

        Private _出貨進度 As Global.System.Nullable(Of Byte)

        Private _貨號 As String

        Private _送貨姓名 As String

        Private _未稅金額 As Decimal

        Private _會員等級 As Integer

        Private _收件人 As String

        Private _出貨標示 As String

        Private _ColorR As Byte

        Private _ColorG As Byte

        Private _ColorB As Byte

        Private _BColorR As Byte

        Private _BColorG As Byte

        Private _BColorB As Byte

        Private _db配件施工V As EntitySet(Of VC1配件施工)

        Private _db大圖製程V As EntitySet(Of VC2大圖製程)

        Private _v訂單明細V As EntityRef(Of VO訂單明細)

        Public Sub New()
            MyBase.New()
            Me._db配件施工V = New EntitySet(Of VC1配件施工)(AddressOf Me.attach_db配件施工V, AddressOf Me.detach_db配件施工V)
            Me._db大圖製程V = New EntitySet(Of VC2大圖製程)(AddressOf Me.attach_db大圖製程V, AddressOf Me.detach_db大圖製程V)
            Me._v訂單明細V = New EntityRef(Of VO訂單明細)()
        End Sub

        Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")> _
        Public Property O1序號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                If (Me._O1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL")> _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._O2序號 = value) _
                    = False) Then
                    If Me._v訂單明細V.HasLoadedOrAssignedValue Then
                        Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)", IsDbGenerated:=True)> _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單時間", DbType:="DateTime NOT NULL")> _
        Public Property 開單時間() As Date
            Get
                Return Me._開單時間
            End Get
            Set(ByVal value As Date)
                If (Date.Compare(Me._開單時間, value) = 0) = False Then
                    Me.SendPropertyChanging()
                    Me._開單時間 = value
                    Me.SendPropertyChanged("開單時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名", DbType:="NVarChar(250)")> _
        Public Property 檔名() As String
            Get
                Return Me._檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔名 = value
                    Me.SendPropertyChanged("檔名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D急件", DbType:="Bit NOT NULL")> _
        Public Property D急件() As Boolean
            Get
                Return Me._D急件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._D急件 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._D急件 = value
                    Me.SendPropertyChanged("D急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件備註", DbType:="NVarChar(30)")> _
        Public Property 急件備註() As String
            Get
                Return Me._急件備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._急件備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._急件備註 = value
                    Me.SendPropertyChanged("急件備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2預交日期", DbType:="SmallDateTime")> _
        Public Property O2預交日期() As Global.System.Nullable(Of Date)
            Get
                Return Me._O2預交日期
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                If (Me._O2預交日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2預交日期 = value
                    Me.SendPropertyChanged("O2預交日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As Integer)
                If ((Me._送貨方式 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
        Public Property 送貨名稱() As String
            Get
                Return Me._送貨名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨名稱 = value
                    Me.SendPropertyChanged("送貨名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt")> _
        Public Property 送貨地點() As Global.System.Nullable(Of Byte)
            Get
                Return Me._送貨地點
            End Get
            Set(ByVal value As Global.System.Nullable(Of Byte))
                If (Me._送貨地點.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地點 = value
                    Me.SendPropertyChanged("送貨地點")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指定地址", DbType:="NVarChar(86) NOT NULL", CanBeNull:=False)> _
        Public Property 指定地址() As String
            Get
                Return Me._指定地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._指定地址 = value
                    Me.SendPropertyChanged("指定地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班次", DbType:="NVarChar(10)")> _
        Public Property 班次() As String
            Get
                Return Me._班次
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._班次, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._班次 = value
                    Me.SendPropertyChanged("班次")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單人員", DbType:="NVarChar(12)")> _
        Public Property 開單人員() As String
            Get
                Return Me._開單人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._開單人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._開單人員 = value
                    Me.SendPropertyChanged("開單人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=False)> _
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_才數", DbType:="Int NOT NULL")> _
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set(ByVal value As Integer)
                If ((Me._才數 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._才數 = value
                    Me.SendPropertyChanged("才數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Int NOT NULL")> _
        Public Property 計價數量() As Integer
            Get
                Return Me._計價數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價數量 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._計價數量 = value
                    Me.SendPropertyChanged("計價數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If (Decimal.Compare(Me._單價, value) = 0) = False Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If (Decimal.Compare(Me._金額, value) = 0) = False Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機型代號", DbType:="NVarChar(8)")> _
        Public Property 機型代號() As String
            Get
                Return Me._機型代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._機型代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._機型代號 = value
                    Me.SendPropertyChanged("機型代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機型", DbType:="NVarChar(20)")> _
        Public Property 機型() As String
            Get
                Return Me._機型
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._機型, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._機型 = value
                    Me.SendPropertyChanged("機型")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商預交日期", DbType:="SmallDateTime")> _
        Public Property 廠商預交日期() As Global.System.Nullable(Of Date)
            Get
                Return Me._廠商預交日期
            End Get
            Set(ByVal value As Global.System.Nullable(Of Date))
                If (Me._廠商預交日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商預交日期 = value
                    Me.SendPropertyChanged("廠商預交日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2進度", DbType:="TinyInt NOT NULL")> _
        Public Property O2進度() As Byte
            Get
                Return Me._O2進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._O2進度 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._O2進度 = value
                    Me.SendPropertyChanged("O2進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP序號", DbType:="Int")> _
        Public Property BPP序號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._BPP序號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                If (Me._BPP序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._BPP序號 = value
                    Me.SendPropertyChanged("BPP序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B免運費", DbType:="Bit")> _
        Public Property B免運費() As Global.System.Nullable(Of Boolean)
            Get
                Return Me._B免運費
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                If (Me._B免運費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B免運費 = value
                    Me.SendPropertyChanged("B免運費")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CM1序號", DbType:="Int")> _
        Public Property CM1序號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._CM1序號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                If (Me._CM1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CM1序號 = value
                    Me.SendPropertyChanged("CM1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2說明", DbType:="NVarChar(MAX)")> _
        Public Property O2說明() As String
            Get
                Return Me._O2說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._O2說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2說明 = value
                    Me.SendPropertyChanged("O2說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2備註", DbType:="NVarChar(MAX)")> _
        Public Property O2備註() As String
            Get
                Return Me._O2備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._O2備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2備註 = value
                    Me.SendPropertyChanged("O2備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int")> _
        Public Property 出貨單號() As Global.System.Nullable(Of Integer)
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                If (Me._出貨單號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨進度", DbType:="TinyInt")> _
        Public Property 出貨進度() As Global.System.Nullable(Of Byte)
            Get
                Return Me._出貨進度
            End Get
            Set(ByVal value As Global.System.Nullable(Of Byte))
                If (Me._出貨進度.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨進度 = value
                    Me.SendPropertyChanged("出貨進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)")> _
        Public Property 貨號() As String
            Get
                Return Me._貨號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._貨號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._貨號 = value
                    Me.SendPropertyChanged("貨號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨姓名", DbType:="NVarChar(12)")> _
        Public Property 送貨姓名() As String
            Get
                Return Me._送貨姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨姓名 = value
                    Me.SendPropertyChanged("送貨姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Money NOT NULL")> _
        Public Property 未稅金額() As Decimal
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As Decimal)
                If (Decimal.Compare(Me._未稅金額, value) = 0) = False Then
                    Me.SendPropertyChanging()
                    Me._未稅金額 = value
                    Me.SendPropertyChanged("未稅金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL")> _
        Public Property 會員等級() As Integer
            Get
                Return Me._會員等級
            End Get
            Set(ByVal value As Integer)
                If ((Me._會員等級 = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._會員等級 = value
                    Me.SendPropertyChanged("會員等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件人", DbType:="NVarChar(72) NOT NULL", CanBeNull:=False)> _
        Public Property 收件人() As String
            Get
                Return Me._收件人
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._收件人, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._收件人 = value
                    Me.SendPropertyChanged("收件人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標示", DbType:="NVarChar(20)")> _
        Public Property 出貨標示() As String
            Get
                Return Me._出貨標示
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨標示, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨標示 = value
                    Me.SendPropertyChanged("出貨標示")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorR", DbType:="TinyInt NOT NULL")> _
        Public Property ColorR() As Byte
            Get
                Return Me._ColorR
            End Get
            Set(ByVal value As Byte)
                If ((Me._ColorR = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._ColorR = value
                    Me.SendPropertyChanged("ColorR")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorG", DbType:="TinyInt NOT NULL")> _
        Public Property ColorG() As Byte
            Get
                Return Me._ColorG
            End Get
            Set(ByVal value As Byte)
                If ((Me._ColorG = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._ColorG = value
                    Me.SendPropertyChanged("ColorG")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorB", DbType:="TinyInt NOT NULL")> _
        Public Property ColorB() As Byte
            Get
                Return Me._ColorB
            End Get
            Set(ByVal value As Byte)
                If ((Me._ColorB = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._ColorB = value
                    Me.SendPropertyChanged("ColorB")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorR", DbType:="TinyInt NOT NULL")> _
        Public Property BColorR() As Byte
            Get
                Return Me._BColorR
            End Get
            Set(ByVal value As Byte)
                If ((Me._BColorR = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._BColorR = value
                    Me.SendPropertyChanged("BColorR")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorG", DbType:="TinyInt NOT NULL")> _
        Public Property BColorG() As Byte
            Get
                Return Me._BColorG
            End Get
            Set(ByVal value As Byte)
                If ((Me._BColorG = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._BColorG = value
                    Me.SendPropertyChanged("BColorG")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorB", DbType:="TinyInt NOT NULL")> _
        Public Property BColorB() As Byte
            Get
                Return Me._BColorB
            End Get
            Set(ByVal value As Byte)
                If ((Me._BColorB = value) _
                    = False) Then
                    Me.SendPropertyChanging()
                    Me._BColorB = value
                    Me.SendPropertyChanged("BColorB")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1大圖工單_VC1配件施工", Storage:="_db配件施工V", ThisKey:="序號", OtherKey:="C1序號")> _
        Public Property db配件施工() As EntitySet(Of VC1配件施工)
            Get
                Return Me._db配件施工V
            End Get
            Set(ByVal value As EntitySet(Of VC1配件施工))
                Me._db配件施工V.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1大圖工單_VC2大圖製程", Storage:="_db大圖製程V", ThisKey:="序號", OtherKey:="C1序號")> _
        Public Property db大圖製程V() As EntitySet(Of VC2大圖製程)
            Get
                Return Me._db大圖製程V
            End Get
            Set(ByVal value As EntitySet(Of VC2大圖製程))
                Me._db大圖製程V.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VO訂單明細_VC1大圖工單", Storage:="_v訂單明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
        Public Property v訂單明細V() As VO訂單明細
            Get
                Return Me._v訂單明細V.Entity
            End Get
            Set(ByVal value As VO訂單明細)
                Dim previousValue As VO訂單明細 = Me._v訂單明細V.Entity
                If ((Object.Equals(previousValue, value) = False) _
                    OrElse (Me._v訂單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v訂單明細V.Entity = Nothing
                        previousValue.v大圖工單V = Nothing
                    End If
                    Me._v訂單明細V.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v大圖工單V = Me
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v訂單明細V")
                End If
            End Set
        End Property

        Private Sub attach_db配件施工V(ByVal entity As VC1配件施工)
            Me.SendPropertyChanging()
            entity.v大圖工單V = Me
        End Sub

        Private Sub detach_db配件施工V(ByVal entity As VC1配件施工)
            Me.SendPropertyChanging()
            entity.v大圖工單V = Nothing
        End Sub

        Private Sub attach_db大圖製程V(ByVal entity As VC2大圖製程)
            Me.SendPropertyChanging()
            entity.v大圖工單V = Me
        End Sub

        Private Sub detach_db大圖製程V(ByVal entity As VC2大圖製程)
            Me.SendPropertyChanging()
            entity.v大圖工單V = Nothing
        End Sub

#End Region

#Region "開單時間 Code128 條碼"

        Public ReadOnly Property Code128() As String
            Get
                Dim f As New FontEncoder
                Return f.Code128(開單時間.ToString("yyyyMMddHHmm_ss") & 開單時間.Millisecond.ToString("000"), 0, False)
            End Get
        End Property

        <System.ComponentModel.Bindable(True)>
        Public ReadOnly Property 條碼() As String
            Get
                Return 開單時間.ToString("yyyyMMddHHmm_ss") & 開單時間.Millisecond.ToString("000")
            End Get
        End Property


#End Region

#Region "交貨時間"
        <Bindable(True)>
        Public ReadOnly Property 交貨時間() As String
            Get
                If O2預交日期.HasValue = False Then Return ""
                If O2預交日期.Value.Minute = 0 Then
                    Return O2預交日期.Value.ToString("HH點")
                Else
                    Return O2預交日期.Value.ToString("HH點mm分")
                End If
            End Get
        End Property
#End Region

        ReadOnly Property O2進度E() As E1_訂單進度
            Get
                Return Vic.Func.EnumParse(Of E1_訂單進度)(_O2進度)
            End Get
        End Property
        ReadOnly Property 送貨地點E() As frm.A1.E1_送貨地點
            Get
                If _送貨地點.HasValue Then
                    Return Vic.Func.EnumParse(Of frm.A1.E1_送貨地點)(_送貨地點.Value)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        ReadOnly Property 出貨進度E() As frm.A1.E1_出貨進度
            Get
                If _出貨進度.HasValue Then
                    Return Vic.Func.EnumParse(Of frm.A1.E1_出貨進度)(_出貨進度.Value)
                Else
                    Return Nothing
                End If
            End Get
        End Property

#Region "狀況 出貨-傳檔-大圖製程-訂單大圖進度"
        <RefreshProperties(RefreshProperties.All)>
        <Bindable(True)>
        Public ReadOnly Property 狀況() As String
            Get
                If 出貨進度E >= frm.A1.E1_出貨進度.已出貨 Then Return "出貨"
                If O2進度E = E1_訂單進度.傳檔 Then Return O2進度E.ToString '傳檔的時候，狀況都顯示 傳檔

                If db大圖製程V.Count > 0 Then

                    Dim s = db大圖製程V.Where(Function(r) r.人員.HasValue = False).
                        OrderBy(Function(r) r.順序).
                        Select(Function(r) r.製程).FirstOrDefault
                    Return s
                Else
                    Return O2進度E.ToString
                End If
            End Get
        End Property
#End Region

#Region "寬高 包含計算式"
        <Bindable(True)>
        Public ReadOnly Property 寬高() As String
            Get
                Dim m = Vic.MathV.VSize.Parse(_尺寸, CType(0, Vic.MathV.LengthUnitType))

                If m.Value1 * m.Value2 > 0 Then
                    Return $"{m.Value1} X {m.Value2}"
                ElseIf m.Value1 + m.Value2 > 0 Then
                    Return $"{m.Value1 + m.Value2}"
                Else
                    Return ""
                End If

            End Get

        End Property
#End Region

#Region "才數*數量"
        <Bindable(True)>
        Public ReadOnly Property 總才數() As Integer
            Get
                Return _才數 * _數量
            End Get
        End Property
#End Region


    End Class


End Namespace
