Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Collections.Generic
Imports System.ComponentModel

Partial Public Class DC24製程價目DataContext
    Inherits System.Data.Linq.DataContext

End Class

Namespace DC24
    <Table(Name:="dbo.B0A製程科目")> _
    Partial Public Class B0A製程科目
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _製程序號 As Integer

        Private _製程順序 As System.Nullable(Of Integer)

        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _計價公式 As Byte

        Private _發包方式 As Byte

        Private _廠商分類 As String

        Private _進度管理 As Boolean

        Private _折數依據 As Byte

        Private _工作說明 As String

        Private _請款備註 As String

        Private _指送地點 As String

        Private _B1A一般牌價 As EntitySet(Of B1A一般牌價)

        Private _B2A面積牌價 As EntitySet(Of B2A面積牌價)

        Private _B3A紙張牌價 As EntitySet(Of B3A紙張牌價)

        Private _B4A印刷牌價 As EntitySet(Of B4A印刷牌價)

        Private _B5A裝訂牌價 As EntitySet(Of B5A裝訂牌價)

        Private _dbPA9轉發製程 As EntitySet(Of PA9轉發製程)

        Public Sub New()
            MyBase.New()
            Me._B1A一般牌價 = New EntitySet(Of B1A一般牌價)(AddressOf Me.attach_B1A一般牌價, AddressOf Me.detach_B1A一般牌價)
            Me._B2A面積牌價 = New EntitySet(Of B2A面積牌價)(AddressOf Me.attach_B2A面積牌價, AddressOf Me.detach_B2A面積牌價)
            Me._B3A紙張牌價 = New EntitySet(Of B3A紙張牌價)(AddressOf Me.attach_B3A紙張牌價, AddressOf Me.detach_B3A紙張牌價)
            Me._B4A印刷牌價 = New EntitySet(Of B4A印刷牌價)(AddressOf Me.attach_B4A印刷牌價, AddressOf Me.detach_B4A印刷牌價)
            Me._B5A裝訂牌價 = New EntitySet(Of B5A裝訂牌價)(AddressOf Me.attach_B5A裝訂牌價, AddressOf Me.detach_B5A裝訂牌價)
            Me._dbPA9轉發製程 = New EntitySet(Of PA9轉發製程)(AddressOf Me.attach_dbPA9轉發製程, AddressOf Me.detach_dbPA9轉發製程)
        End Sub

        <Column(Storage:="_製程序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        <Column(Storage:="_製程順序", DbType:="Int")> _
        Public Property 製程順序() As System.Nullable(Of Integer)
            Get
                Return Me._製程順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._製程順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        <Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If ((Me._製程大綱 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_計價公式", DbType:="TinyInt NOT NULL")> _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價公式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發包方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Column(Storage:="_廠商分類", DbType:="NVarChar(8)")> _
        Public Property 廠商分類() As String
            Get
                Return Me._廠商分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商分類 = value
                    Me.SendPropertyChanged("廠商分類")
                End If
            End Set
        End Property

        <Column(Storage:="_進度管理", DbType:="Bit NOT NULL")> _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set(ByVal value As Boolean)
                If ((Me._進度管理 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        <Column(Storage:="_折數依據", DbType:="TinyInt NOT NULL")> _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set(ByVal value As Byte)
                If ((Me._折數依據 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        <Column(Storage:="_工作說明", DbType:="NVarChar(MAX)")> _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        <Column(Storage:="_請款備註", DbType:="NVarChar(MAX)")> _
        Public Property 請款備註() As String
            Get
                Return Me._請款備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._請款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._請款備註 = value
                    Me.SendPropertyChanged("請款備註")
                End If
            End Set
        End Property

        <Column(Storage:="_指送地點", DbType:="NVarChar(200)")> _
        Public Property 指送地點() As String
            Get
                Return Me._指送地點
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指送地點, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._指送地點 = value
                    Me.SendPropertyChanged("指送地點")
                End If
            End Set
        End Property

        <Association(Name:="B0A製程科目_B1A一般牌價", Storage:="_B1A一般牌價", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbB1A一般牌價() As EntitySet(Of B1A一般牌價)
            Get
                Return Me._B1A一般牌價
            End Get
            Set(ByVal value As EntitySet(Of B1A一般牌價))
                Me._B1A一般牌價.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_B2A面積牌價", Storage:="_B2A面積牌價", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbB2A面積牌價() As EntitySet(Of B2A面積牌價)
            Get
                Return Me._B2A面積牌價
            End Get
            Set(ByVal value As EntitySet(Of B2A面積牌價))
                Me._B2A面積牌價.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_B3A紙張牌價", Storage:="_B3A紙張牌價", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbB3A紙張牌價() As EntitySet(Of B3A紙張牌價)
            Get
                Return Me._B3A紙張牌價
            End Get
            Set(ByVal value As EntitySet(Of B3A紙張牌價))
                Me._B3A紙張牌價.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_B4A印刷牌價", Storage:="_B4A印刷牌價", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbB4A印刷牌價() As EntitySet(Of B4A印刷牌價)
            Get
                Return Me._B4A印刷牌價
            End Get
            Set(ByVal value As EntitySet(Of B4A印刷牌價))
                Me._B4A印刷牌價.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_B5A裝訂牌價", Storage:="_B5A裝訂牌價", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbB5A裝訂牌價() As EntitySet(Of B5A裝訂牌價)
            Get
                Return Me._B5A裝訂牌價
            End Get
            Set(ByVal value As EntitySet(Of B5A裝訂牌價))
                Me._B5A裝訂牌價.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_PA9轉發製程", Storage:="_dbPA9轉發製程", ThisKey:="製程序號", OtherKey:="製程序號")> _
        Public Property dbPA9轉發製程() As EntitySet(Of PA9轉發製程)
            Get
                Return Me._dbPA9轉發製程
            End Get
            Set(ByVal value As EntitySet(Of PA9轉發製程))
                Me._dbPA9轉發製程.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        Private Sub attach_B1A一般牌價(ByVal entity As B1A一般牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_B1A一般牌價(ByVal entity As B1A一般牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub

        Private Sub attach_B2A面積牌價(ByVal entity As B2A面積牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_B2A面積牌價(ByVal entity As B2A面積牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub

        Private Sub attach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_B3A紙張牌價(ByVal entity As B3A紙張牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub

        Private Sub attach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_B4A印刷牌價(ByVal entity As B4A印刷牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub

        Private Sub attach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_B5A裝訂牌價(ByVal entity As B5A裝訂牌價)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub

        Private Sub attach_dbPA9轉發製程(ByVal entity As PA9轉發製程)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Me
        End Sub

        Private Sub detach_dbPA9轉發製程(ByVal entity As PA9轉發製程)
            Me.SendPropertyChanging()
            entity.vB0A製程科目 = Nothing
        End Sub
    End Class

    <Table(Name:="dbo.B1A一般牌價")> _
    Partial Public Class B1A一般牌價
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _一般序號 As Integer

        Private _製程序號 As Integer

        Private _工作類別 As String

        Private _單價依據 As Byte

        Private _銷售單價 As Decimal

        Private _基本量 As Integer

        Private _基本價 As Integer

        Private _順序 As System.Nullable(Of Integer)

        Private _BYC牌價級數 As EntitySet(Of BYC牌價級數)

        Private _BXC成本級數 As EntitySet(Of BXC成本級數)

        Private _B0A製程科目 As EntityRef(Of B0A製程科目)

        Public Sub New()
            MyBase.New()
            Me._BYC牌價級數 = New EntitySet(Of BYC牌價級數)(AddressOf Me.attach_BYC牌價級數, AddressOf Me.detach_BYC牌價級數)
            Me._BXC成本級數 = New EntitySet(Of BXC成本級數)(AddressOf Me.attach_BXC成本級數, AddressOf Me.detach_BXC成本級數)
            Me._B0A製程科目 = New EntityRef(Of B0A製程科目)()
        End Sub

        <Column(Storage:="_一般序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 一般序號() As Integer
            Get
                Return Me._一般序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._一般序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._一般序號 = value
                    Me.SendPropertyChanged("一般序號")
                End If
            End Set
        End Property

        <Column(Storage:="_製程序號", DbType:="Int NOT NULL")> _
        Public Property 製程序號() As Integer
            Get
                Return Me._製程序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._製程序號 = value) _
                            = False) Then
                    If Me._B0A製程科目.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._製程序號 = value
                    Me.SendPropertyChanged("製程序號")
                End If
            End Set
        End Property

        <Column(Storage:="_工作類別", DbType:="NVarChar(100)")> _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作類別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工作類別 = value
                    Me.SendPropertyChanged("工作類別")
                End If
            End Set
        End Property

        <Column(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
        Public Property 單價依據() As Byte
            Get
                Return Me._單價依據
            End Get
            Set(ByVal value As Byte)
                If ((Me._單價依據 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單價依據 = value
                    Me.SendPropertyChanged("單價依據")
                End If
            End Set
        End Property

        <Column(Storage:="_銷售單價", DbType:="Money NOT NULL")> _
        Public Property 銷售單價() As Decimal
            Get
                Return Me._銷售單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._銷售單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._銷售單價 = value
                    Me.SendPropertyChanged("銷售單價")
                End If
            End Set
        End Property

        <Column(Storage:="_基本量", DbType:="Int NOT NULL")> _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Association(Name:="B1A一般牌價_BYC牌價級數", Storage:="_BYC牌價級數", ThisKey:="一般序號", OtherKey:="價目序號")> _
        Public Property dbBYC牌價級數() As EntitySet(Of BYC牌價級數)
            Get
                Return Me._BYC牌價級數
            End Get
            Set(ByVal value As EntitySet(Of BYC牌價級數))
                Me._BYC牌價級數.Assign(value)
            End Set
        End Property

        <Association(Name:="B1A一般牌價_BXC成本級數", Storage:="_BXC成本級數", ThisKey:="一般序號", OtherKey:="價目序號")> _
        Public Property dbBXC成本級數() As EntitySet(Of BXC成本級數)
            Get
                Return Me._BXC成本級數
            End Get
            Set(ByVal value As EntitySet(Of BXC成本級數))
                Me._BXC成本級數.Assign(value)
            End Set
        End Property

        <Association(Name:="B0A製程科目_B1A一般牌價", Storage:="_B0A製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vB0A製程科目() As B0A製程科目
            Get
                Return Me._B0A製程科目.Entity
            End Get
            Set(ByVal value As B0A製程科目)
                Dim previousValue As B0A製程科目 = Me._B0A製程科目.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._B0A製程科目.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._B0A製程科目.Entity = Nothing
                        previousValue.dbB1A一般牌價.Remove(Me)
                    End If
                    Me._B0A製程科目.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.dbB1A一般牌價.Add(Me)
                        Me._製程序號 = value.製程序號
                    Else
                        Me._製程序號 = Nothing
                    End If
                    Me.SendPropertyChanged("vB0A製程科目")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        Private Sub attach_BYC牌價級數(ByVal entity As BYC牌價級數)
            Me.SendPropertyChanging()
            entity.vB1A一般牌價 = Me
        End Sub

        Private Sub detach_BYC牌價級數(ByVal entity As BYC牌價級數)
            Me.SendPropertyChanging()
            entity.vB1A一般牌價 = Nothing
        End Sub

        Private Sub attach_BXC成本級數(ByVal entity As BXC成本級數)
            Me.SendPropertyChanging()
            entity.vB1A一般牌價 = Me
        End Sub

        Private Sub detach_BXC成本級數(ByVal entity As BXC成本級數)
            Me.SendPropertyChanging()
            entity.vB1A一般牌價 = Nothing
        End Sub
    End Class
End Namespace
