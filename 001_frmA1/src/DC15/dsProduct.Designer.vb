Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC15
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X42產品資料")>  _
    Partial Public Class X42產品資料
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序號 As Integer
        
        Private _產品編號 As String
        
        Private _產品品名 As String
        
        Private _產品分類 As String
        
        Private _產品型式 As String
        
        Private _長mm As Decimal
        
        Private _寬mm As Decimal
        
        Private _高mm As Decimal
        
        Private _模 As Decimal
        
        Private _客戶代號 As String
        
        Private _磅數 As String
        
        Private _紙別 As String
        
        Private _條碼 As String
        
        Private _顏色1 As String
        
        Private _顏色2 As String
        
        Private _顏色3 As String
        
        Private _顏色4 As String
        
        Private _顏色5 As String
        
        Private _顏色6 As String
        
        Private _對應品號 As String
        
        Private _規格描述 As String
        
        Private _工單備註 As String
        
        Private _加工備註 As String
        
        Private _單位 As String
        
        Private _損耗率 As Decimal
        
        Private _交易日期 As System.Nullable(Of Date)
        
        Private _自定1 As String
        
        Private _自定2 As String
        
        Private _自定3 As String
        
        Private _自定4 As String
        
        Private _自定5 As String
        
        Private _自定6 As String
        
        Private _自定7 As String
        
        Private _自定8 As String
        
        Private _自定9 As String
        
        Private _單價台幣 As Decimal
        
        Private _單價美金 As Decimal
        
        Private _單價港幣 As Decimal
        
        Private _單價人民幣 As Decimal
        
        Private _單價日圓 As Decimal
        
        Private _單價英鎊 As Decimal
        
        Private _單價歐元 As Decimal
        
        Private _圖檔 As String
        
        Private _預設編號 As String
        
        Private _庫存位置 As String
        
        Private _安全存量 As Integer
        
        Private _付印尺寸 As String
        
        Private _刀模編號 As String
        
        Private _X12序號 As Integer
        
        Private _上光類別 As String
        
        Private _浪紙類別 As String
        
        Private _圖檔B As String
        
        Private _dbX43產品異動 As EntitySet(Of X43產品異動)
        
    #Region "可延伸性方法定義"
    Partial Private Sub On序號Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub On序號Changed()
        End Sub
    Partial Private Sub On產品編號Changing(ByVal value As String)
        End Sub
    Partial Private Sub On產品編號Changed()
        End Sub
    Partial Private Sub On產品品名Changing(ByVal value As String)
        End Sub
    Partial Private Sub On產品品名Changed()
        End Sub
    Partial Private Sub On產品分類Changing(ByVal value As String)
        End Sub
    Partial Private Sub On產品分類Changed()
        End Sub
    Partial Private Sub On產品型式Changing(ByVal value As String)
        End Sub
    Partial Private Sub On產品型式Changed()
        End Sub
    Partial Private Sub On長mmChanging(ByVal value As Decimal)
        End Sub
    Partial Private Sub On長mmChanged()
        End Sub
    Partial Private Sub On寬mmChanging(ByVal value As Decimal)
        End Sub
    Partial Private Sub On寬mmChanged()
        End Sub
    Partial Private Sub On高mmChanging(ByVal value As Decimal)
        End Sub
    Partial Private Sub On高mmChanged()
        End Sub
    Partial Private Sub On模Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On模Changed()
        End Sub
    Partial Private Sub On客戶代號Changing(ByVal value As String)
        End Sub
    Partial Private Sub On客戶代號Changed()
        End Sub
    Partial Private Sub On磅數Changing(ByVal value As String)
        End Sub
    Partial Private Sub On磅數Changed()
        End Sub
    Partial Private Sub On紙別Changing(ByVal value As String)
        End Sub
    Partial Private Sub On紙別Changed()
        End Sub
    Partial Private Sub On條碼Changing(ByVal value As String)
        End Sub
    Partial Private Sub On條碼Changed()
        End Sub
    Partial Private Sub On顏色1Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色1Changed()
        End Sub
    Partial Private Sub On顏色2Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色2Changed()
        End Sub
    Partial Private Sub On顏色3Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色3Changed()
        End Sub
    Partial Private Sub On顏色4Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色4Changed()
        End Sub
    Partial Private Sub On顏色5Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色5Changed()
        End Sub
    Partial Private Sub On顏色6Changing(ByVal value As String)
        End Sub
    Partial Private Sub On顏色6Changed()
        End Sub
    Partial Private Sub On對應品號Changing(ByVal value As String)
        End Sub
    Partial Private Sub On對應品號Changed()
        End Sub
    Partial Private Sub On規格描述Changing(ByVal value As String)
        End Sub
    Partial Private Sub On規格描述Changed()
        End Sub
    Partial Private Sub On工單備註Changing(ByVal value As String)
        End Sub
    Partial Private Sub On工單備註Changed()
        End Sub
    Partial Private Sub On加工備註Changing(ByVal value As String)
        End Sub
    Partial Private Sub On加工備註Changed()
        End Sub
    Partial Private Sub On單位Changing(ByVal value As String)
        End Sub
    Partial Private Sub On單位Changed()
        End Sub
    Partial Private Sub On損耗率Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On損耗率Changed()
        End Sub
    Partial Private Sub On交易日期Changing(ByVal value As System.Nullable(Of Date))
        End Sub
    Partial Private Sub On交易日期Changed()
        End Sub
    Partial Private Sub On自定1Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定1Changed()
        End Sub
    Partial Private Sub On自定2Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定2Changed()
        End Sub
    Partial Private Sub On自定3Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定3Changed()
        End Sub
    Partial Private Sub On自定4Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定4Changed()
        End Sub
    Partial Private Sub On自定5Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定5Changed()
        End Sub
    Partial Private Sub On自定6Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定6Changed()
        End Sub
    Partial Private Sub On自定7Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定7Changed()
        End Sub
    Partial Private Sub On自定8Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定8Changed()
        End Sub
    Partial Private Sub On自定9Changing(ByVal value As String)
        End Sub
    Partial Private Sub On自定9Changed()
        End Sub
    Partial Private Sub On單價台幣Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價台幣Changed()
        End Sub
    Partial Private Sub On單價美金Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價美金Changed()
        End Sub
    Partial Private Sub On單價港幣Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價港幣Changed()
        End Sub
    Partial Private Sub On單價人民幣Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價人民幣Changed()
        End Sub
    Partial Private Sub On單價日圓Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價日圓Changed()
        End Sub
    Partial Private Sub On單價英鎊Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價英鎊Changed()
        End Sub
    Partial Private Sub On單價歐元Changing(ByVal value As Decimal)
        End Sub
    Partial Private Sub On單價歐元Changed()
        End Sub
    Partial Private Sub On圖檔Changing(ByVal value As String)
        End Sub
    Partial Private Sub On圖檔Changed()
        End Sub
    Partial Private Sub On預設編號Changing(ByVal value As String)
        End Sub
    Partial Private Sub On預設編號Changed()
        End Sub
    Partial Private Sub On庫存位置Changing(ByVal value As String)
        End Sub
    Partial Private Sub On庫存位置Changed()
        End Sub
    Partial Private Sub On安全存量Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub On安全存量Changed()
        End Sub
    Partial Private Sub On付印尺寸Changing(ByVal value As String)
        End Sub
    Partial Private Sub On付印尺寸Changed()
        End Sub
    Partial Private Sub On刀模編號Changing(ByVal value As String)
        End Sub
    Partial Private Sub On刀模編號Changed()
        End Sub
    Partial Private Sub OnX12序號Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub OnX12序號Changed()
        End Sub
    Partial Private Sub On上光類別Changing(ByVal value As String)
        End Sub
    Partial Private Sub On上光類別Changed()
        End Sub
    Partial Private Sub On浪紙類別Changing(ByVal value As String)
        End Sub
    Partial Private Sub On浪紙類別Changed()
        End Sub
    Partial Private Sub On圖檔BChanging(ByVal value As String)
        End Sub
    Partial Private Sub On圖檔BChanged()
        End Sub
    #End Region
        
        Public Sub New()
            MyBase.New
            Me._dbX43產品異動 = New EntitySet(Of X43產品異動)(AddressOf Me.attach_dbX43產品異動, AddressOf Me.detach_dbX43產品異動)
        End Sub
        
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If ((Me._序號 = value)  _
                            = false) Then
                    Me.On序號Changing(value)
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                    Me.On序號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me.On產品編號Changing(value)
                    Me.SendPropertyChanging
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                    Me.On產品編號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")>  _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set
                If (String.Equals(Me._產品品名, value) = false) Then
                    Me.On產品品名Changing(value)
                    Me.SendPropertyChanging
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                    Me.On產品品名Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")>  _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set
                If (String.Equals(Me._產品分類, value) = false) Then
                    Me.On產品分類Changing(value)
                    Me.SendPropertyChanging
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                    Me.On產品分類Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set
                If (String.Equals(Me._產品型式, value) = false) Then
                    Me.On產品型式Changing(value)
                    Me.SendPropertyChanging
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                    Me.On產品型式Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")>  _
        Public Property 長mm() As Decimal
            Get
                Return Me._長mm
            End Get
            Set
                If ((Me._長mm = value)  _
                            = false) Then
                    Me.On長mmChanging(value)
                    Me.SendPropertyChanging
                    Me._長mm = value
                    Me.SendPropertyChanged("長mm")
                    Me.On長mmChanged
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")>  _
        Public Property 寬mm() As Decimal
            Get
                Return Me._寬mm
            End Get
            Set
                If ((Me._寬mm = value)  _
                            = false) Then
                    Me.On寬mmChanging(value)
                    Me.SendPropertyChanging
                    Me._寬mm = value
                    Me.SendPropertyChanged("寬mm")
                    Me.On寬mmChanged
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")>  _
        Public Property 高mm() As Decimal
            Get
                Return Me._高mm
            End Get
            Set
                If ((Me._高mm = value)  _
                            = false) Then
                    Me.On高mmChanging(value)
                    Me.SendPropertyChanging
                    Me._高mm = value
                    Me.SendPropertyChanged("高mm")
                    Me.On高mmChanged
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模", DbType:="SmallMoney NOT NULL")>  _
        Public Property 模() As Decimal
            Get
                Return Me._模
            End Get
            Set
                If ((Me._模 = value)  _
                            = false) Then
                    Me.On模Changing(value)
                    Me.SendPropertyChanging
                    Me._模 = value
                    Me.SendPropertyChanged("模")
                    Me.On模Changed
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
                    Me.On客戶代號Changing(value)
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                    Me.On客戶代號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.On磅數Changing(value)
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                    Me.On磅數Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)")>  _
        Public Property 紙別() As String
            Get
                Return Me._紙別
            End Get
            Set
                If (String.Equals(Me._紙別, value) = false) Then
                    Me.On紙別Changing(value)
                    Me.SendPropertyChanging
                    Me._紙別 = value
                    Me.SendPropertyChanged("紙別")
                    Me.On紙別Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")>  _
        Public Property 條碼() As String
            Get
                Return Me._條碼
            End Get
            Set
                If (String.Equals(Me._條碼, value) = false) Then
                    Me.On條碼Changing(value)
                    Me.SendPropertyChanging
                    Me._條碼 = value
                    Me.SendPropertyChanged("條碼")
                    Me.On條碼Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)")>  _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set
                If (String.Equals(Me._顏色1, value) = false) Then
                    Me.On顏色1Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                    Me.On顏色1Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)")>  _
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set
                If (String.Equals(Me._顏色2, value) = false) Then
                    Me.On顏色2Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                    Me.On顏色2Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)")>  _
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set
                If (String.Equals(Me._顏色3, value) = false) Then
                    Me.On顏色3Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                    Me.On顏色3Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)")>  _
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set
                If (String.Equals(Me._顏色4, value) = false) Then
                    Me.On顏色4Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                    Me.On顏色4Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)")>  _
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set
                If (String.Equals(Me._顏色5, value) = false) Then
                    Me.On顏色5Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                    Me.On顏色5Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)")>  _
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set
                If (String.Equals(Me._顏色6, value) = false) Then
                    Me.On顏色6Changing(value)
                    Me.SendPropertyChanging
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                    Me.On顏色6Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應品號", DbType:="NVarChar(50)")>  _
        Public Property 對應品號() As String
            Get
                Return Me._對應品號
            End Get
            Set
                If (String.Equals(Me._對應品號, value) = false) Then
                    Me.On對應品號Changing(value)
                    Me.SendPropertyChanging
                    Me._對應品號 = value
                    Me.SendPropertyChanged("對應品號")
                    Me.On對應品號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格描述", DbType:="NVarChar(MAX)")>  _
        Public Property 規格描述() As String
            Get
                Return Me._規格描述
            End Get
            Set
                If (String.Equals(Me._規格描述, value) = false) Then
                    Me.On規格描述Changing(value)
                    Me.SendPropertyChanging
                    Me._規格描述 = value
                    Me.SendPropertyChanged("規格描述")
                    Me.On規格描述Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)")>  _
        Public Property 工單備註() As String
            Get
                Return Me._工單備註
            End Get
            Set
                If (String.Equals(Me._工單備註, value) = false) Then
                    Me.On工單備註Changing(value)
                    Me.SendPropertyChanging
                    Me._工單備註 = value
                    Me.SendPropertyChanged("工單備註")
                    Me.On工單備註Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)")>  _
        Public Property 加工備註() As String
            Get
                Return Me._加工備註
            End Get
            Set
                If (String.Equals(Me._加工備註, value) = false) Then
                    Me.On加工備註Changing(value)
                    Me.SendPropertyChanging
                    Me._加工備註 = value
                    Me.SendPropertyChanged("加工備註")
                    Me.On加工備註Changed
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
                    Me.On單位Changing(value)
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                    Me.On單位Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗率", DbType:="Money NOT NULL")>  _
        Public Property 損耗率() As Decimal
            Get
                Return Me._損耗率
            End Get
            Set
                If ((Me._損耗率 = value)  _
                            = false) Then
                    Me.On損耗率Changing(value)
                    Me.SendPropertyChanging
                    Me._損耗率 = value
                    Me.SendPropertyChanged("損耗率")
                    Me.On損耗率Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易日期", DbType:="Date")>  _
        Public Property 交易日期() As System.Nullable(Of Date)
            Get
                Return Me._交易日期
            End Get
            Set
                If (Me._交易日期.Equals(value) = false) Then
                    Me.On交易日期Changing(value)
                    Me.SendPropertyChanging
                    Me._交易日期 = value
                    Me.SendPropertyChanged("交易日期")
                    Me.On交易日期Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定1", DbType:="NVarChar(30)")>  _
        Public Property 自定1() As String
            Get
                Return Me._自定1
            End Get
            Set
                If (String.Equals(Me._自定1, value) = false) Then
                    Me.On自定1Changing(value)
                    Me.SendPropertyChanging
                    Me._自定1 = value
                    Me.SendPropertyChanged("自定1")
                    Me.On自定1Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定2", DbType:="NVarChar(30)")>  _
        Public Property 自定2() As String
            Get
                Return Me._自定2
            End Get
            Set
                If (String.Equals(Me._自定2, value) = false) Then
                    Me.On自定2Changing(value)
                    Me.SendPropertyChanging
                    Me._自定2 = value
                    Me.SendPropertyChanged("自定2")
                    Me.On自定2Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定3", DbType:="NVarChar(30)")>  _
        Public Property 自定3() As String
            Get
                Return Me._自定3
            End Get
            Set
                If (String.Equals(Me._自定3, value) = false) Then
                    Me.On自定3Changing(value)
                    Me.SendPropertyChanging
                    Me._自定3 = value
                    Me.SendPropertyChanged("自定3")
                    Me.On自定3Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定4", DbType:="NVarChar(30)")>  _
        Public Property 自定4() As String
            Get
                Return Me._自定4
            End Get
            Set
                If (String.Equals(Me._自定4, value) = false) Then
                    Me.On自定4Changing(value)
                    Me.SendPropertyChanging
                    Me._自定4 = value
                    Me.SendPropertyChanged("自定4")
                    Me.On自定4Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定5", DbType:="NVarChar(30)")>  _
        Public Property 自定5() As String
            Get
                Return Me._自定5
            End Get
            Set
                If (String.Equals(Me._自定5, value) = false) Then
                    Me.On自定5Changing(value)
                    Me.SendPropertyChanging
                    Me._自定5 = value
                    Me.SendPropertyChanged("自定5")
                    Me.On自定5Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定6", DbType:="NVarChar(30)")>  _
        Public Property 自定6() As String
            Get
                Return Me._自定6
            End Get
            Set
                If (String.Equals(Me._自定6, value) = false) Then
                    Me.On自定6Changing(value)
                    Me.SendPropertyChanging
                    Me._自定6 = value
                    Me.SendPropertyChanged("自定6")
                    Me.On自定6Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定7", DbType:="NVarChar(30)")>  _
        Public Property 自定7() As String
            Get
                Return Me._自定7
            End Get
            Set
                If (String.Equals(Me._自定7, value) = false) Then
                    Me.On自定7Changing(value)
                    Me.SendPropertyChanging
                    Me._自定7 = value
                    Me.SendPropertyChanged("自定7")
                    Me.On自定7Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定8", DbType:="NVarChar(30)")>  _
        Public Property 自定8() As String
            Get
                Return Me._自定8
            End Get
            Set
                If (String.Equals(Me._自定8, value) = false) Then
                    Me.On自定8Changing(value)
                    Me.SendPropertyChanging
                    Me._自定8 = value
                    Me.SendPropertyChanged("自定8")
                    Me.On自定8Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定9", DbType:="NVarChar(30)")>  _
        Public Property 自定9() As String
            Get
                Return Me._自定9
            End Get
            Set
                If (String.Equals(Me._自定9, value) = false) Then
                    Me.On自定9Changing(value)
                    Me.SendPropertyChanging
                    Me._自定9 = value
                    Me.SendPropertyChanged("自定9")
                    Me.On自定9Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價台幣", DbType:="Money NOT NULL")>  _
        Public Property 單價台幣() As Decimal
            Get
                Return Me._單價台幣
            End Get
            Set
                If ((Me._單價台幣 = value)  _
                            = false) Then
                    Me.On單價台幣Changing(value)
                    Me.SendPropertyChanging
                    Me._單價台幣 = value
                    Me.SendPropertyChanged("單價台幣")
                    Me.On單價台幣Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價美金", DbType:="Money NOT NULL")>  _
        Public Property 單價美金() As Decimal
            Get
                Return Me._單價美金
            End Get
            Set
                If ((Me._單價美金 = value)  _
                            = false) Then
                    Me.On單價美金Changing(value)
                    Me.SendPropertyChanging
                    Me._單價美金 = value
                    Me.SendPropertyChanged("單價美金")
                    Me.On單價美金Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價港幣", DbType:="Money NOT NULL")>  _
        Public Property 單價港幣() As Decimal
            Get
                Return Me._單價港幣
            End Get
            Set
                If ((Me._單價港幣 = value)  _
                            = false) Then
                    Me.On單價港幣Changing(value)
                    Me.SendPropertyChanging
                    Me._單價港幣 = value
                    Me.SendPropertyChanged("單價港幣")
                    Me.On單價港幣Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價人民幣", DbType:="Money NOT NULL")>  _
        Public Property 單價人民幣() As Decimal
            Get
                Return Me._單價人民幣
            End Get
            Set
                If ((Me._單價人民幣 = value)  _
                            = false) Then
                    Me.On單價人民幣Changing(value)
                    Me.SendPropertyChanging
                    Me._單價人民幣 = value
                    Me.SendPropertyChanged("單價人民幣")
                    Me.On單價人民幣Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價日圓", DbType:="Money NOT NULL")>  _
        Public Property 單價日圓() As Decimal
            Get
                Return Me._單價日圓
            End Get
            Set
                If ((Me._單價日圓 = value)  _
                            = false) Then
                    Me.On單價日圓Changing(value)
                    Me.SendPropertyChanging
                    Me._單價日圓 = value
                    Me.SendPropertyChanged("單價日圓")
                    Me.On單價日圓Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價英鎊", DbType:="Money NOT NULL")>  _
        Public Property 單價英鎊() As Decimal
            Get
                Return Me._單價英鎊
            End Get
            Set
                If ((Me._單價英鎊 = value)  _
                            = false) Then
                    Me.On單價英鎊Changing(value)
                    Me.SendPropertyChanging
                    Me._單價英鎊 = value
                    Me.SendPropertyChanged("單價英鎊")
                    Me.On單價英鎊Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價歐元", DbType:="Money NOT NULL")>  _
        Public Property 單價歐元() As Decimal
            Get
                Return Me._單價歐元
            End Get
            Set
                If ((Me._單價歐元 = value)  _
                            = false) Then
                    Me.On單價歐元Changing(value)
                    Me.SendPropertyChanging
                    Me._單價歐元 = value
                    Me.SendPropertyChanged("單價歐元")
                    Me.On單價歐元Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔", DbType:="NVarChar(50)")>  _
        Public Property 圖檔() As String
            Get
                Return Me._圖檔
            End Get
            Set
                If (String.Equals(Me._圖檔, value) = false) Then
                    Me.On圖檔Changing(value)
                    Me.SendPropertyChanging
                    Me._圖檔 = value
                    Me.SendPropertyChanged("圖檔")
                    Me.On圖檔Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預設編號", DbType:="NVarChar(12)")>  _
        Public Property 預設編號() As String
            Get
                Return Me._預設編號
            End Get
            Set
                If (String.Equals(Me._預設編號, value) = false) Then
                    Me.On預設編號Changing(value)
                    Me.SendPropertyChanging
                    Me._預設編號 = value
                    Me.SendPropertyChanged("預設編號")
                    Me.On預設編號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")>  _
        Public Property 庫存位置() As String
            Get
                Return Me._庫存位置
            End Get
            Set
                If (String.Equals(Me._庫存位置, value) = false) Then
                    Me.On庫存位置Changing(value)
                    Me.SendPropertyChanging
                    Me._庫存位置 = value
                    Me.SendPropertyChanged("庫存位置")
                    Me.On庫存位置Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL")>  _
        Public Property 安全存量() As Integer
            Get
                Return Me._安全存量
            End Get
            Set
                If ((Me._安全存量 = value)  _
                            = false) Then
                    Me.On安全存量Changing(value)
                    Me.SendPropertyChanging
                    Me._安全存量 = value
                    Me.SendPropertyChanged("安全存量")
                    Me.On安全存量Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")>  _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set
                If (String.Equals(Me._付印尺寸, value) = false) Then
                    Me.On付印尺寸Changing(value)
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                    Me.On付印尺寸Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")>  _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set
                If (String.Equals(Me._刀模編號, value) = false) Then
                    Me.On刀模編號Changing(value)
                    Me.SendPropertyChanging
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                    Me.On刀模編號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set
                If ((Me._X12序號 = value)  _
                            = false) Then
                    Me.OnX12序號Changing(value)
                    Me.SendPropertyChanging
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                    Me.OnX12序號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光類別", DbType:="NVarChar(30)")>  _
        Public Property 上光類別() As String
            Get
                Return Me._上光類別
            End Get
            Set
                If (String.Equals(Me._上光類別, value) = false) Then
                    Me.On上光類別Changing(value)
                    Me.SendPropertyChanging
                    Me._上光類別 = value
                    Me.SendPropertyChanged("上光類別")
                    Me.On上光類別Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_浪紙類別", DbType:="NVarChar(30)")>  _
        Public Property 浪紙類別() As String
            Get
                Return Me._浪紙類別
            End Get
            Set
                If (String.Equals(Me._浪紙類別, value) = false) Then
                    Me.On浪紙類別Changing(value)
                    Me.SendPropertyChanging
                    Me._浪紙類別 = value
                    Me.SendPropertyChanged("浪紙類別")
                    Me.On浪紙類別Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔B", DbType:="NVarChar(50)")>  _
        Public Property 圖檔B() As String
            Get
                Return Me._圖檔B
            End Get
            Set
                If (String.Equals(Me._圖檔B, value) = false) Then
                    Me.On圖檔BChanging(value)
                    Me.SendPropertyChanging
                    Me._圖檔B = value
                    Me.SendPropertyChanged("圖檔B")
                    Me.On圖檔BChanged
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_X43產品異動", Storage:="_dbX43產品異動", ThisKey:="序號", OtherKey:="X42序號")>  _
        Public Property dbX43產品異動() As EntitySet(Of X43產品異動)
            Get
                Return Me._dbX43產品異動
            End Get
            Set
                Me._dbX43產品異動.Assign(value)
            End Set
        End Property
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        Private Sub attach_dbX43產品異動(ByVal entity As X43產品異動)
            Me.SendPropertyChanging
            entity.vX42產品資料 = Me
        End Sub
        
        Private Sub detach_dbX43產品異動(ByVal entity As X43產品異動)
            Me.SendPropertyChanging
            entity.vX42產品資料 = Nothing
        End Sub
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X43產品異動")>  _
    Partial Public Class X43產品異動
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _異動序號 As Integer
        
        Private _X42序號 As Integer
        
        Private _日期 As Date
        
        Private _數量 As Integer
        
        Private _異動狀態 As Byte
        
        Private _關聯序號 As Integer
        
        Private _備註 As String
        
        Private _vX42產品資料 As EntityRef(Of X42產品資料)
        
    #Region "可延伸性方法定義"
    Partial Private Sub On異動序號Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub On異動序號Changed()
        End Sub
    Partial Private Sub OnX42序號Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub OnX42序號Changed()
        End Sub
    Partial Private Sub On日期Changing(ByVal value As Date)
        End Sub
    Partial Private Sub On日期Changed()
        End Sub
    Partial Private Sub On數量Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub On數量Changed()
        End Sub
    Partial Private Sub On異動狀態Changing(ByVal value As Byte)
        End Sub
    Partial Private Sub On異動狀態Changed()
        End Sub
    Partial Private Sub On關聯序號Changing(ByVal value As Integer)
        End Sub
    Partial Private Sub On關聯序號Changed()
        End Sub
    Partial Private Sub On備註Changing(ByVal value As String)
        End Sub
    Partial Private Sub On備註Changed()
        End Sub
    #End Region
        
        Public Sub New()
            MyBase.New
            Me._vX42產品資料 = New EntityRef(Of X42產品資料)
        End Sub
        
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 異動序號() As Integer
            Get
                Return Me._異動序號
            End Get
            Set
                If ((Me._異動序號 = value)  _
                            = false) Then
                    Me.On異動序號Changing(value)
                    Me.SendPropertyChanging
                    Me._異動序號 = value
                    Me.SendPropertyChanged("異動序號")
                    Me.On異動序號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>  _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set
                If ((Me._X42序號 = value)  _
                            = false) Then
                    If Me._vX42產品資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.OnX42序號Changing(value)
                    Me.SendPropertyChanging
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                    Me.OnX42序號Changed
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
                    Me.On日期Changing(value)
                    Me.SendPropertyChanging
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                    Me.On日期Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set
                If ((Me._數量 = value)  _
                            = false) Then
                    Me.On數量Changing(value)
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                    Me.On數量Changed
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
                    Me.On異動狀態Changing(value)
                    Me.SendPropertyChanging
                    Me._異動狀態 = value
                    Me.SendPropertyChanged("異動狀態")
                    Me.On異動狀態Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")>  _
        Public Property 關聯序號() As Integer
            Get
                Return Me._關聯序號
            End Get
            Set
                If ((Me._關聯序號 = value)  _
                            = false) Then
                    Me.On關聯序號Changing(value)
                    Me.SendPropertyChanging
                    Me._關聯序號 = value
                    Me.SendPropertyChanged("關聯序號")
                    Me.On關聯序號Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If (String.Equals(Me._備註, value) = false) Then
                    Me.On備註Changing(value)
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                    Me.On備註Changed
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X42產品資料_X43產品異動", Storage:="_vX42產品資料", ThisKey:="X42序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
        Public Property vX42產品資料() As X42產品資料
            Get
                Return Me._vX42產品資料.Entity
            End Get
            Set
                Dim previousValue As X42產品資料 = Me._vX42產品資料.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._vX42產品資料.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._vX42產品資料.Entity = Nothing
                        previousValue.dbX43產品異動.Remove(Me)
                    End If
                    Me._vX42產品資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.dbX43產品異動.Add(Me)
                        Me._X42序號 = value.序號
                    Else
                        Me._X42序號 = CType(Nothing,Integer)
                    End If
                    Me.SendPropertyChanged("vX42產品資料")
                End If
            End Set
        End Property
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
