Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq

Namespace DC26

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VC1工單狀態")>
    Partial Public Class VC1工單狀態
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _工單編號 As String

        Private _工單類別 As Byte

        Private _工單名稱 As String

        Private _工單日期 As Date

        Private _客戶代號 As String

        Private _組別 As Char

        Private _未稅總額 As Decimal

        Private _未稅成本 As Decimal

        Private _未稅毛利 As Decimal

        Private _未稅利率 As Decimal

        Private _工單備註 As String

        Private _加工備註 As String

        Private _付印時間 As Nullable(Of Date)

        Private _付印數量 As Integer

        Private _看印人員 As String

        Private _印版來源 As String

        Private _牌價等級 As String

        Private _估價編號 As String

        Private _狀態 As Integer

        Private _再版 As Nullable(Of Boolean)

        Private _補版 As Nullable(Of Boolean)

        Private _重做 As Nullable(Of Boolean)

        Private _全樣 As Nullable(Of Boolean)

        Private _打樣 As Nullable(Of Boolean)

        Private _改版 As Nullable(Of Boolean)

        Private _急件 As Nullable(Of Boolean)

        Private _印單價 As Nullable(Of Boolean)

        Private _印金額 As Nullable(Of Boolean)

        Private _附色樣 As Nullable(Of Boolean)

        Private _留版 As Nullable(Of Boolean)

        Private _版材打掉 As Nullable(Of Boolean)

        Private _採購 As Nullable(Of Boolean)

        Private _結案 As Nullable(Of Boolean)

        Private _列帳 As Nullable(Of Boolean)

        Private _完成對帳 As Nullable(Of Boolean)

        Private _應收沖銷 As Nullable(Of Boolean)

        Private _鎖定 As Nullable(Of Boolean)

        Private _台北 As Nullable(Of Boolean)

        Private _建檔人員 As String

        Private _建檔日期 As Nullable(Of Date)

        Private _修改人員 As String

        Private _修改日期 As Nullable(Of Date)

        Private _客戶簡稱 As String

        Private _業務 As Integer

        Private _工務 As Integer

        Private _業務姓名 As String

        Private _工務姓名 As String

        Private _原始成本 As Nullable(Of Decimal)

        Private _開單成本 As Nullable(Of Decimal)

        Private _付款成本 As Nullable(Of Decimal)

        Private _出貨日期 As Nullable(Of Date)

        Private _應收月份 As String

        Private _舊刀模 As Nullable(Of Boolean)

        Private _不用版 As Nullable(Of Boolean)

        Private _不用刀模 As Nullable(Of Boolean)

        Private _印版期限 As Byte

        Private _刀模期限 As Byte

        Private _訂單號碼 As String

        Private _應收稅別 As Byte

        Private _應收稅率 As Decimal

        Private _付印數量s As String

        Private _進度出貨 As Integer

        Private _看印 As Nullable(Of Boolean)

        Private _用版方式 As String

        Private _刀模方式 As String

        Private _印刷色樣 As String

        Private _顏色1 As String

        Private _顏色2 As String

        Private _顏色3 As String

        Private _顏色4 As String

        Private _顏色5 As String

        Private _顏色6 As String

        Private _裝訂方式 As String

        Private _封面頁數 As Integer

        Private _彩色頁數 As Integer

        Private _雙色頁數 As Integer

        Private _單色頁數 As Integer

        Private _入庫率 As Nullable(Of Integer)

        Private _dbVCO工單訂單簡表 As EntitySet(Of VCO工單訂單簡表)

#Region "可延伸的資料庫作業方法"
        Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        End Sub
        Partial Private Sub OnCreated()
        End Sub
#End Region

        Sub New()
            MyBase.New()
            Me._dbVCO工單訂單簡表 = New EntitySet(Of VCO工單訂單簡表)(AddressOf Me.attach_dbVCO工單訂單簡表, AddressOf Me.detach_dbVCO工單訂單簡表)
            Call OnCreated()
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單類別", DbType:="TinyInt NOT NULL")>
        Public Property 工單類別() As Byte
            Get
                Return Me._工單類別
            End Get
            Set(ByVal value As Byte)
                If ((Me._工單類別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單類別 = value
                    Me.SendPropertyChanged("工單類別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單日期", DbType:="Date NOT NULL")>
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                If ((Me._工單日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")>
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL")>
        Public Property 組別() As Char
            Get
                Return Me._組別
            End Get
            Set(ByVal value As Char)
                If ((Me._組別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL")>
        Public Property 未稅總額() As Decimal
            Get
                Return Me._未稅總額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._未稅總額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅總額 = value
                    Me.SendPropertyChanged("未稅總額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL")>
        Public Property 未稅成本() As Decimal
            Get
                Return Me._未稅成本
            End Get
            Set(ByVal value As Decimal)
                If ((Me._未稅成本 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅成本 = value
                    Me.SendPropertyChanged("未稅成本")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL")>
        Public Property 未稅毛利() As Decimal
            Get
                Return Me._未稅毛利
            End Get
            Set(ByVal value As Decimal)
                If ((Me._未稅毛利 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅毛利 = value
                    Me.SendPropertyChanged("未稅毛利")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 未稅利率() As Decimal
            Get
                Return Me._未稅利率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._未稅利率 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅利率 = value
                    Me.SendPropertyChanged("未稅利率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)")>
        Public Property 工單備註() As String
            Get
                Return Me._工單備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單備註 = value
                    Me.SendPropertyChanged("工單備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)")>
        Public Property 加工備註() As String
            Get
                Return Me._加工備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._加工備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加工備註 = value
                    Me.SendPropertyChanged("加工備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime")>
        Public Property 付印時間() As Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._付印時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int NOT NULL")>
        Public Property 付印數量() As Integer
            Get
                Return Me._付印數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._付印數量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印數量 = value
                    Me.SendPropertyChanged("付印數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印人員", DbType:="NVarChar(20)")>
        Public Property 看印人員() As String
            Get
                Return Me._看印人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._看印人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._看印人員 = value
                    Me.SendPropertyChanged("看印人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版來源", DbType:="NVarChar(8)")>
        Public Property 印版來源() As String
            Get
                Return Me._印版來源
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印版來源, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印版來源 = value
                    Me.SendPropertyChanged("印版來源")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 牌價等級() As String
            Get
                Return Me._牌價等級
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._牌價等級, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._牌價等級 = value
                    Me.SendPropertyChanged("牌價等級")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價編號", DbType:="VarChar(12)")>
        Public Property 估價編號() As String
            Get
                Return Me._估價編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._估價編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._估價編號 = value
                    Me.SendPropertyChanged("估價編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set(ByVal value As Integer)
                If ((Me._狀態 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_再版", DbType:="Bit")>
        Public Property 再版() As Nullable(Of Boolean)
            Get
                Return Me._再版
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._再版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._再版 = value
                    Me.SendPropertyChanged("再版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_補版", DbType:="Bit")>
        Public Property 補版() As Nullable(Of Boolean)
            Get
                Return Me._補版
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._補版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._補版 = value
                    Me.SendPropertyChanged("補版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_重做", DbType:="Bit")>
        Public Property 重做() As Nullable(Of Boolean)
            Get
                Return Me._重做
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._重做.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._重做 = value
                    Me.SendPropertyChanged("重做")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全樣", DbType:="Bit")>
        Public Property 全樣() As Nullable(Of Boolean)
            Get
                Return Me._全樣
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._全樣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._全樣 = value
                    Me.SendPropertyChanged("全樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_打樣", DbType:="Bit")>
        Public Property 打樣() As Nullable(Of Boolean)
            Get
                Return Me._打樣
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._打樣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._打樣 = value
                    Me.SendPropertyChanged("打樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_改版", DbType:="Bit")>
        Public Property 改版() As Nullable(Of Boolean)
            Get
                Return Me._改版
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._改版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._改版 = value
                    Me.SendPropertyChanged("改版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit")>
        Public Property 急件() As Nullable(Of Boolean)
            Get
                Return Me._急件
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._急件.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._急件 = value
                    Me.SendPropertyChanged("急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印單價", DbType:="Bit")>
        Public Property 印單價() As Nullable(Of Boolean)
            Get
                Return Me._印單價
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._印單價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印單價 = value
                    Me.SendPropertyChanged("印單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印金額", DbType:="Bit")>
        Public Property 印金額() As Nullable(Of Boolean)
            Get
                Return Me._印金額
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._印金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印金額 = value
                    Me.SendPropertyChanged("印金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_附色樣", DbType:="Bit")>
        Public Property 附色樣() As Nullable(Of Boolean)
            Get
                Return Me._附色樣
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._附色樣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._附色樣 = value
                    Me.SendPropertyChanged("附色樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_留版", DbType:="Bit")>
        Public Property 留版() As Nullable(Of Boolean)
            Get
                Return Me._留版
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._留版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._留版 = value
                    Me.SendPropertyChanged("留版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版材打掉", DbType:="Bit")>
        Public Property 版材打掉() As Nullable(Of Boolean)
            Get
                Return Me._版材打掉
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._版材打掉.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._版材打掉 = value
                    Me.SendPropertyChanged("版材打掉")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購", DbType:="Bit")>
        Public Property 採購() As Nullable(Of Boolean)
            Get
                Return Me._採購
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._採購.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._採購 = value
                    Me.SendPropertyChanged("採購")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結案", DbType:="Bit")>
        Public Property 結案() As Nullable(Of Boolean)
            Get
                Return Me._結案
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._結案.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結案 = value
                    Me.SendPropertyChanged("結案")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列帳", DbType:="Bit")>
        Public Property 列帳() As Nullable(Of Boolean)
            Get
                Return Me._列帳
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._列帳.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._列帳 = value
                    Me.SendPropertyChanged("列帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成對帳", DbType:="Bit")>
        Public Property 完成對帳() As Nullable(Of Boolean)
            Get
                Return Me._完成對帳
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._完成對帳.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完成對帳 = value
                    Me.SendPropertyChanged("完成對帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收沖銷", DbType:="Bit")>
        Public Property 應收沖銷() As Nullable(Of Boolean)
            Get
                Return Me._應收沖銷
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._應收沖銷.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收沖銷 = value
                    Me.SendPropertyChanged("應收沖銷")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_鎖定", DbType:="Bit")>
        Public Property 鎖定() As Nullable(Of Boolean)
            Get
                Return Me._鎖定
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._鎖定.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._鎖定 = value
                    Me.SendPropertyChanged("鎖定")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台北", DbType:="Bit")>
        Public Property 台北() As Nullable(Of Boolean)
            Get
                Return Me._台北
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._台北.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._台北 = value
                    Me.SendPropertyChanged("台北")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔人員", DbType:="NVarChar(12)")>
        Public Property 建檔人員() As String
            Get
                Return Me._建檔人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._建檔人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._建檔人員 = value
                    Me.SendPropertyChanged("建檔人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔日期", DbType:="SmallDateTime")>
        Public Property 建檔日期() As Nullable(Of Date)
            Get
                Return Me._建檔日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._建檔日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._建檔日期 = value
                    Me.SendPropertyChanged("建檔日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改人員", DbType:="NVarChar(12)")>
        Public Property 修改人員() As String
            Get
                Return Me._修改人員
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._修改人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._修改人員 = value
                    Me.SendPropertyChanged("修改人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改日期", DbType:="SmallDateTime")>
        Public Property 修改日期() As Nullable(Of Date)
            Get
                Return Me._修改日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._修改日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._修改日期 = value
                    Me.SendPropertyChanged("修改日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>
        Public Property 業務() As Integer
            Get
                Return Me._業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務 = value
                    Me.SendPropertyChanged("業務")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL")>
        Public Property 工務() As Integer
            Get
                Return Me._工務
            End Get
            Set(ByVal value As Integer)
                If ((Me._工務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工務 = value
                    Me.SendPropertyChanged("工務")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(12)")>
        Public Property 工務姓名() As String
            Get
                Return Me._工務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工務姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工務姓名 = value
                    Me.SendPropertyChanged("工務姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_原始成本", DbType:="Money")>
        Public Property 原始成本() As Nullable(Of Decimal)
            Get
                Return Me._原始成本
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._原始成本.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._原始成本 = value
                    Me.SendPropertyChanged("原始成本")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單成本", DbType:="Money")>
        Public Property 開單成本() As Nullable(Of Decimal)
            Get
                Return Me._開單成本
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._開單成本.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._開單成本 = value
                    Me.SendPropertyChanged("開單成本")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款成本", DbType:="Money")>
        Public Property 付款成本() As Nullable(Of Decimal)
            Get
                Return Me._付款成本
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._付款成本.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款成本 = value
                    Me.SendPropertyChanged("付款成本")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date")>
        Public Property 出貨日期() As Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._出貨日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")>
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_舊刀模", DbType:="Bit")>
        Public Property 舊刀模() As Nullable(Of Boolean)
            Get
                Return Me._舊刀模
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._舊刀模.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._舊刀模 = value
                    Me.SendPropertyChanged("舊刀模")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不用版", DbType:="Bit")>
        Public Property 不用版() As Nullable(Of Boolean)
            Get
                Return Me._不用版
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._不用版.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不用版 = value
                    Me.SendPropertyChanged("不用版")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不用刀模", DbType:="Bit")>
        Public Property 不用刀模() As Nullable(Of Boolean)
            Get
                Return Me._不用刀模
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._不用刀模.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不用刀模 = value
                    Me.SendPropertyChanged("不用刀模")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印版期限", DbType:="TinyInt NOT NULL")>
        Public Property 印版期限() As Byte
            Get
                Return Me._印版期限
            End Get
            Set(ByVal value As Byte)
                If ((Me._印版期限 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印版期限 = value
                    Me.SendPropertyChanged("印版期限")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模期限", DbType:="TinyInt NOT NULL")>
        Public Property 刀模期限() As Byte
            Get
                Return Me._刀模期限
            End Get
            Set(ByVal value As Byte)
                If ((Me._刀模期限 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模期限 = value
                    Me.SendPropertyChanged("刀模期限")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(20)")>
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅別", DbType:="TinyInt NOT NULL")>
        Public Property 應收稅別() As Byte
            Get
                Return Me._應收稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._應收稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收稅別 = value
                    Me.SendPropertyChanged("應收稅別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收稅率", DbType:="Decimal(5,2) NOT NULL")>
        Public Property 應收稅率() As Decimal
            Get
                Return Me._應收稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._應收稅率 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收稅率 = value
                    Me.SendPropertyChanged("應收稅率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量s", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)>
        Public Property 付印數量s() As String
            Get
                Return Me._付印數量s
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印數量s, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印數量s = value
                    Me.SendPropertyChanged("付印數量s")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="Int NOT NULL")>
        Public Property 進度出貨() As Integer
            Get
                Return Me._進度出貨
            End Get
            Set(ByVal value As Integer)
                If ((Me._進度出貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度出貨 = value
                    Me.SendPropertyChanged("進度出貨")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印", DbType:="Bit")>
        Public Property 看印() As Nullable(Of Boolean)
            Get
                Return Me._看印
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                If (Me._看印.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._看印 = value
                    Me.SendPropertyChanged("看印")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版方式", DbType:="NVarChar(20)")>
        Public Property 用版方式() As String
            Get
                Return Me._用版方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._用版方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._用版方式 = value
                    Me.SendPropertyChanged("用版方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模方式", DbType:="NVarChar(20)")>
        Public Property 刀模方式() As String
            Get
                Return Me._刀模方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模方式 = value
                    Me.SendPropertyChanged("刀模方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷色樣", DbType:="NVarChar(20)")>
        Public Property 印刷色樣() As String
            Get
                Return Me._印刷色樣
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷色樣, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷色樣 = value
                    Me.SendPropertyChanged("印刷色樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)")>
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色1, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)")>
        Public Property 顏色2() As String
            Get
                Return Me._顏色2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色2 = value
                    Me.SendPropertyChanged("顏色2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)")>
        Public Property 顏色3() As String
            Get
                Return Me._顏色3
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色3, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色3 = value
                    Me.SendPropertyChanged("顏色3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)")>
        Public Property 顏色4() As String
            Get
                Return Me._顏色4
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色4, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色4 = value
                    Me.SendPropertyChanged("顏色4")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)")>
        Public Property 顏色5() As String
            Get
                Return Me._顏色5
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色5, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色5 = value
                    Me.SendPropertyChanged("顏色5")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)")>
        Public Property 顏色6() As String
            Get
                Return Me._顏色6
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色6, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色6 = value
                    Me.SendPropertyChanged("顏色6")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)")>
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._裝訂方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_封面頁數", DbType:="Int NOT NULL")>
        Public Property 封面頁數() As Integer
            Get
                Return Me._封面頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._封面頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._封面頁數 = value
                    Me.SendPropertyChanged("封面頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_彩色頁數", DbType:="Int NOT NULL")>
        Public Property 彩色頁數() As Integer
            Get
                Return Me._彩色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._彩色頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._彩色頁數 = value
                    Me.SendPropertyChanged("彩色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙色頁數", DbType:="Int NOT NULL")>
        Public Property 雙色頁數() As Integer
            Get
                Return Me._雙色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._雙色頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._雙色頁數 = value
                    Me.SendPropertyChanged("雙色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單色頁數", DbType:="Int NOT NULL")>
        Public Property 單色頁數() As Integer
            Get
                Return Me._單色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._單色頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫率", DbType:="Int")>
        Public Property 入庫率() As Nullable(Of Integer)
            Get
                Return Me._入庫率
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._入庫率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._入庫率 = value
                    Me.SendPropertyChanged("入庫率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VCO工單訂單簡表", Storage:="_dbVCO工單訂單簡表", ThisKey:="工單編號", OtherKey:="工單編號")>
        Public Property dbVCO工單訂單簡表() As EntitySet(Of VCO工單訂單簡表)
            Get
                Return Me._dbVCO工單訂單簡表
            End Get
            Set(ByVal value As EntitySet(Of VCO工單訂單簡表))
                Me._dbVCO工單訂單簡表.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Private Sub attach_dbVCO工單訂單簡表(ByVal entity As VCO工單訂單簡表)
            Me.SendPropertyChanging()
            entity.vVC1工單狀態 = Me
        End Sub

        Private Sub detach_dbVCO工單訂單簡表(ByVal entity As VCO工單訂單簡表)
            Me.SendPropertyChanging()
            entity.vVC1工單狀態 = Nothing
        End Sub

    End Class

End Namespace
