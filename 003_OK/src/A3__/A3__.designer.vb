Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Vic.MathV

Namespace A3訂單
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.O2訂單明細")> _
    Public Class O2訂單明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _序號 As Integer
        Private _O1序號 As System.Nullable(Of Integer)
        Private _單價 As Decimal
        Private _數量 As Integer
        Private _單位 As String
        Private _促銷序號 As System.Nullable(Of Integer)
        Private _折扣 As System.Nullable(Of Integer)
        Private _預交日期 As System.Nullable(Of Date)
        Private _送貨方式 As Integer
        Private _轉單 As Boolean
        Private _加強提示 As System.Nullable(Of Integer)
        Private _分批出貨 As Boolean
        Private _說明 As String
        Private _備註 As String
        Private _進度 As Byte
        Private _不列帳 As Boolean
        Private _不印單價 As Boolean
        Private _業績點數 As Decimal
        Private _美工人員 As System.Nullable(Of Integer)
        Private _品名 As String
        Private _AX42序號 As System.Nullable(Of Integer)
        Private _A批號 As String
        Private _BPP序號 As System.Nullable(Of Integer)
        Private _B單雙面 As System.Nullable(Of Boolean)
        Private _B樣式 As String
        Private _B免運費 As System.Nullable(Of Boolean)
        Private _CM1序號 As System.Nullable(Of Integer)
        Private _C尺寸 As String
        Private _C才數 As System.Nullable(Of Integer)
        Private _C基本價 As System.Nullable(Of Integer)
        Private _D急件 As System.Nullable(Of Boolean)
        Private _B模數 As Integer
        Private _計價數量 As Integer
        Private _金額 As Decimal
        Private _摘要 As String
        Private _DPW序號 As System.Nullable(Of Integer)
        Private _DC1序號 As System.Nullable(Of Integer)
        Private _狀態 As Integer
        Private _v備註說明 As EntityRef(Of O3C備註說明)
        Private _db送貨地址 As EntitySet(Of VO送貨地址)
        Private _O3A送貨地址 As EntitySet(Of O3A送貨地址)
        Private _db另計費用 As EntitySet(Of O3B另計費用)
        Private _db訂單製作 As EntitySet(Of OW訂單製作)
        Private _v訂單 As EntityRef(Of O1訂單)
        Private _v人事資料 As EntityRef(Of X01人事資料)
        Private _v送貨方式 As EntityRef(Of SS送貨方式)
        Private _v合版明細V As EntityRef(Of VPP合版明細)
        Private _v大圖工單 As EntityRef(Of C1大圖工單)
        Private _v產品資料 As EntityRef(Of X42產品資料)

        Public Sub New()
            _v備註說明 = Nothing
            _db送貨地址 = New EntitySet(Of VO送貨地址)(AddressOf attach_db送貨地址, AddressOf detach_db送貨地址)
            _O3A送貨地址 = New EntitySet(Of O3A送貨地址)(AddressOf attach_O3A送貨地址, AddressOf detach_O3A送貨地址)
            _db另計費用 = New EntitySet(Of O3B另計費用)(AddressOf attach_db另計費用, AddressOf detach_db另計費用)
            _db訂單製作 = New EntitySet(Of OW訂單製作)(AddressOf attach_db訂單製作, AddressOf detach_db訂單製作)
            _v訂單 = Nothing
            _v人事資料 = Nothing
            _v送貨方式 = Nothing
            _v合版明細V = Nothing
            _v大圖工單 = Nothing
            _v產品資料 = Nothing
        End Sub
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._O1序號.Equals(value) = False) Then
                    If Me._v訂單.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_促銷序號", DbType:="Int")> _
        Public Property 促銷序號() As System.Nullable(Of Integer)
            Get
                Return Me._促銷序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._促銷序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._促銷序號 = value
                    Me.SendPropertyChanged("促銷序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int")> _
        Public Property 折扣() As System.Nullable(Of Integer)
            Get
                Return Me._折扣
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._折扣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As Integer)
                If ((Me._送貨方式 = value) _
                            = False) Then
                    If Me._v送貨方式.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉單", DbType:="Bit NOT NULL")> _
        Public Property 轉單() As Boolean
            Get
                Return Me._轉單
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉單 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._轉單 = value
                    Me.SendPropertyChanged("轉單")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加強提示", DbType:="Int")> _
        Public Property 加強提示() As System.Nullable(Of Integer)
            Get
                Return Me._加強提示
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._加強提示.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加強提示 = value
                    Me.SendPropertyChanged("加強提示")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分批出貨", DbType:="Bit NOT NULL")> _
        Public Property 分批出貨() As Boolean
            Get
                Return Me._分批出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._分批出貨 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._分批出貨 = value
                    Me.SendPropertyChanged("分批出貨")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")> _
        Public Property 說明() As String
            Get
                Return Me._說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不列帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set(ByVal value As Boolean)
                If ((Me._不印單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業績點數", DbType:="Decimal(5,1) NOT NULL")> _
        Public Property 業績點數() As Decimal
            Get
                Return Me._業績點數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._業績點數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._業績點數 = value
                    Me.SendPropertyChanged("業績點數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美工人員", DbType:="Int")> _
        Public Property 美工人員() As System.Nullable(Of Integer)
            Get
                Return Me._美工人員
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._美工人員.Equals(value) = False) Then
                    If Me._v人事資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._美工人員 = value
                    Me.SendPropertyChanged("美工人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
        Public Property AX42序號() As System.Nullable(Of Integer)
            Get
                Return Me._AX42序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._AX42序號.Equals(value) = False) Then
                    If Me._v產品資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._AX42序號 = value
                    Me.SendPropertyChanged("AX42序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A批號", DbType:="NVarChar(30)")> _
        Public Property A批號() As String
            Get
                Return Me._A批號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A批號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A批號 = value
                    Me.SendPropertyChanged("A批號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP序號", DbType:="Int")> _
        Public Property BPP序號() As System.Nullable(Of Integer)
            Get
                Return Me._BPP序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._BPP序號.Equals(value) = False) Then
                    If Me._v合版明細V.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._BPP序號 = value
                    Me.SendPropertyChanged("BPP序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B單雙面", DbType:="Bit")> _
        Public Property B單雙面() As System.Nullable(Of Boolean)
            Get
                Return Me._B單雙面
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._B單雙面.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B單雙面 = value
                    Me.SendPropertyChanged("B單雙面")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B樣式", DbType:="NVarChar(20)")> _
        Public Property B樣式() As String
            Get
                Return Me._B樣式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._B樣式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B樣式 = value
                    Me.SendPropertyChanged("B樣式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B免運費", DbType:="Bit")> _
        Public Property B免運費() As System.Nullable(Of Boolean)
            Get
                Return Me._B免運費
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._B免運費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B免運費 = value
                    Me.SendPropertyChanged("B免運費")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CM1序號", DbType:="Int")> _
        Public Property CM1序號() As System.Nullable(Of Integer)
            Get
                Return Me._CM1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._CM1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CM1序號 = value
                    Me.SendPropertyChanged("CM1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C尺寸", DbType:="NVarChar(18)")> _
        Public Property C尺寸() As String
            Get
                Return Me._C尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C尺寸 = value
                    Me.SendPropertyChanged("C尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C才數", DbType:="Int")> _
        Public Property C才數() As System.Nullable(Of Integer)
            Get
                Return Me._C才數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._C才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C才數 = value
                    Me.SendPropertyChanged("C才數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C基本價", DbType:="Int")> _
        Public Property C基本價() As System.Nullable(Of Integer)
            Get
                Return Me._C基本價
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._C基本價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C基本價 = value
                    Me.SendPropertyChanged("C基本價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D急件", DbType:="Bit")> _
        Public Property D急件() As System.Nullable(Of Boolean)
            Get
                Return Me._D急件
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._D急件.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D急件 = value
                    Me.SendPropertyChanged("D急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B模數", DbType:="Int NOT NULL")> _
        Public Property B模數() As Integer
            Get
                Return Me._B模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._B模數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._B模數 = value
                    Me.SendPropertyChanged("B模數")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPW序號", DbType:="Int")> _
        Public Property DPW序號() As System.Nullable(Of Integer)
            Get
                Return Me._DPW序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DPW序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DPW序號 = value
                    Me.SendPropertyChanged("DPW序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DC1序號", DbType:="Int")> _
        Public Property DC1序號() As System.Nullable(Of Integer)
            Get
                Return Me._DC1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DC1序號.Equals(value) = False) Then
                    If Me._v大圖工單.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._DC1序號 = value
                    Me.SendPropertyChanged("DC1序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")> _
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set(ByVal value As Integer)
                If ((Me._狀態 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3C備註說明", Storage:="_v備註說明", ThisKey:="序號", OtherKey:="O2序號", IsUnique:=True, IsForeignKey:=False)> _
        Public Property v備註說明() As O3C備註說明
            Get
                Return Me._v備註說明.Entity
            End Get
            Set(ByVal value As O3C備註說明)
                Dim previousValue As O3C備註說明 = Me._v備註說明.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v備註說明.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v備註說明.Entity = Nothing
                        previousValue.v訂單明細 = Nothing
                    End If
                    Me._v備註說明.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v訂單明細 = Me
                    End If
                    Me.SendPropertyChanged("v備註說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_VO送貨地址", Storage:="_db送貨地址", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property db送貨地址V() As EntitySet(Of VO送貨地址)
            Get
                Return Me._db送貨地址
            End Get
            Set(ByVal value As EntitySet(Of VO送貨地址))
                Me._db送貨地址.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3A送貨地址", Storage:="_O3A送貨地址", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property db送貨地址() As EntitySet(Of O3A送貨地址)
            Get
                Return Me._O3A送貨地址
            End Get
            Set(ByVal value As EntitySet(Of O3A送貨地址))
                Me._O3A送貨地址.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3B另計費用", Storage:="_db另計費用", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property db另計費用() As EntitySet(Of O3B另計費用)
            Get
                Return Me._db另計費用
            End Get
            Set(ByVal value As EntitySet(Of O3B另計費用))
                Me._db另計費用.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_OW訂單製作", Storage:="_db訂單製作", ThisKey:="序號", OtherKey:="O2序號")> _
        Public Property db訂單製作() As EntitySet(Of OW訂單製作)
            Get
                Return Me._db訂單製作
            End Get
            Set(ByVal value As EntitySet(Of OW訂單製作))
                Me._db訂單製作.Assign(value)
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O1訂單_O2訂單明細", Storage:="_v訂單", ThisKey:="O1序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE")> _
        Public Property v訂單() As O1訂單
            Get
                Return Me._v訂單.Entity
            End Get
            Set(ByVal value As O1訂單)
                Dim previousValue As O1訂單 = Me._v訂單.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v訂單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v訂單.Entity = Nothing
                        previousValue.db訂單明細.Remove(Me)
                    End If
                    Me._v訂單.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db訂單明細.Add(Me)
                        Me._O1序號 = value.序號
                    Else
                        Me._O1序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v訂單")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_O2訂單明細", Storage:="_v人事資料", ThisKey:="美工人員", OtherKey:="序", IsForeignKey:=True)> _
     Public Property v美工人員() As X01人事資料
            Get
                Return Me._v人事資料.Entity
            End Get
            Set(ByVal value As X01人事資料)
                Dim previousValue As X01人事資料 = Me._v人事資料.Entity
                If (Object.Equals(previousValue, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._v人事資料.Entity = value
                    Me.SendPropertyChanged("v美工人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SS送貨方式_O2訂單明細", Storage:="_v送貨方式", ThisKey:="送貨方式", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v送貨方式() As SS送貨方式
            Get
                Return Me._v送貨方式.Entity
            End Get
            Set(ByVal value As SS送貨方式)
                Dim previousValue As SS送貨方式 = Me._v送貨方式.Entity
                If (Object.Equals(previousValue, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._v送貨方式.Entity = value
                    Me.SendPropertyChanged("v送貨方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP合版明細_O2訂單明細", Storage:="_v合版明細V", ThisKey:="BPP序號", OtherKey:="PP序號", IsForeignKey:=True)> _
        Public Property v合版明細V() As VPP合版明細
            Get
                Return Me._v合版明細V.Entity
            End Get
            Set(ByVal value As VPP合版明細)
                Dim previousValue As VPP合版明細 = Me._v合版明細V.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v合版明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v合版明細V.Entity = Nothing
                        previousValue.db訂單明細.Remove(Me)
                    End If
                    Me._v合版明細V.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db訂單明細.Add(Me)
                        Me._BPP序號 = value.PP序號
                    Else
                        Me._BPP序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v合版明細V")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="C1大圖工單_O2訂單明細", Storage:="_v大圖工單", ThisKey:="DC1序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v大圖工單() As C1大圖工單
            Get
                Return Me._v大圖工單.Entity
            End Get
            Set(ByVal value As C1大圖工單)
                Dim previousValue As C1大圖工單 = Me._v大圖工單.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v大圖工單.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v大圖工單.Entity = Nothing
                        previousValue.v訂單明細.Remove(Me)
                    End If
                    Me._v大圖工單.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v訂單明細.Add(Me)
                        Me._DC1序號 = value.序號
                    Else
                        Me._DC1序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v大圖工單")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_O2訂單明細", Storage:="_v產品資料", ThisKey:="AX42序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v產品資料() As X42產品資料
            Get
                Return Me._v產品資料.Entity
            End Get
            Set(ByVal value As X42產品資料)
                Dim previousValue As X42產品資料 = Me._v產品資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v產品資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v產品資料.Entity = Nothing
                        previousValue.db訂單明細.Remove(Me)
                    End If
                    Me._v產品資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db訂單明細.Add(Me)
                        Me._AX42序號 = value.序號
                    Else
                        Me._AX42序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v產品資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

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

        Private Sub attach_db送貨地址(ByVal entity As VO送貨地址)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Me
        End Sub

        Private Sub detach_db送貨地址(ByVal entity As VO送貨地址)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Nothing

        End Sub

        Private Sub attach_O3A送貨地址(ByVal entity As O3A送貨地址)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Me
        End Sub

        Private Sub detach_O3A送貨地址(ByVal entity As O3A送貨地址)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Nothing
        End Sub

        Private Sub attach_db另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Me
        End Sub

        Private Sub detach_db另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Nothing
        End Sub

        Private Sub attach_db訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Me
        End Sub

        Private Sub detach_db訂單製作(ByVal entity As OW訂單製作)
            Me.SendPropertyChanging()
            entity.v訂單明細 = Nothing
        End Sub

        <System.ComponentModel.BindableAttribute(True)> _
        Public Property 進度E() As E1_訂單進度
            Get
                Return Vic.Func.EnumParse(Of E1_訂單進度)(_進度)
            End Get
            Set(ByVal value As E1_訂單進度)
                進度 = CByte(value)
            End Set
        End Property

        Public ReadOnly Property 尺寸V() As VSize
            Get
                Return VSize.Parse(_C尺寸, CType(0, LengthUnitType))
            End Get
        End Property


        Public Property 補做() As Boolean
            Get
                Return (_狀態 And 4) <> 0
            End Get
            Set(ByVal value As Boolean)
                狀態 = 狀態 Or 4
                If Not value Then
                    狀態 = 狀態 Xor 4
                End If
            End Set
        End Property
        Public Property 派工單() As Boolean
            Get
                Return (_狀態 And 1024) <> 0
            End Get
            Set(ByVal value As Boolean)
                狀態 = 狀態 Or 1024
                If Not value Then
                    狀態 = 狀態 Xor 1024
                End If
            End Set
        End Property
    End Class
End Namespace
