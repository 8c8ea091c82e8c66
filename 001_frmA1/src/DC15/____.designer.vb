Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel
Imports System
Namespace DC15
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX451預設工單")> _
    Partial Public Class LX451預設工單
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

        Private _裝訂方式 As String

        Private _封面頁數 As Integer

        Private _彩色頁數 As Integer

        Private _雙色頁數 As Integer

        Private _單色頁數 As Integer

        Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Sub New()
            MyBase.New()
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
        Public Property 產品品名() As String
            Get
                Return Me._產品品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品品名 = value
                    Me.SendPropertyChanged("產品品名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")> _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品型式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
        Public Property 長mm() As Decimal
            Get
                Return Me._長mm
            End Get
            Set(ByVal value As Decimal)
                If (Me._長mm <> value) Then
                    Me.SendPropertyChanging()
                    Me._長mm = value
                    Me.SendPropertyChanged("長mm")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
        Public Property 寬mm() As Decimal
            Get
                Return Me._寬mm
            End Get
            Set(ByVal value As Decimal)
                If (Me._寬mm <> value) Then
                    Me.SendPropertyChanging()
                    Me._寬mm = value
                    Me.SendPropertyChanged("寬mm")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
        Public Property 高mm() As Decimal
            Get
                Return Me._高mm
            End Get
            Set(ByVal value As Decimal)
                If (Me._高mm <> value) Then
                    Me.SendPropertyChanging()
                    Me._高mm = value
                    Me.SendPropertyChanged("高mm")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
        Public Property 模() As Decimal
            Get
                Return Me._模
            End Get
            Set(ByVal value As Decimal)
                If (Me._模 <> value) Then
                    Me.SendPropertyChanging()
                    Me._模 = value
                    Me.SendPropertyChanged("模")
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)")> _
        Public Property 紙別() As String
            Get
                Return Me._紙別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別 = value
                    Me.SendPropertyChanged("紙別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼", DbType:="VarChar(50)")> _
        Public Property 條碼() As String
            Get
                Return Me._條碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._條碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._條碼 = value
                    Me.SendPropertyChanged("條碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色2", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色3", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色4", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色5", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色6", DbType:="NVarChar(16)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應品號", DbType:="NVarChar(50)")> _
        Public Property 對應品號() As String
            Get
                Return Me._對應品號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._對應品號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應品號 = value
                    Me.SendPropertyChanged("對應品號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格描述", DbType:="NVarChar(MAX)")> _
        Public Property 規格描述() As String
            Get
                Return Me._規格描述
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._規格描述, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._規格描述 = value
                    Me.SendPropertyChanged("規格描述")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單備註", DbType:="NVarChar(MAX)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工備註", DbType:="NVarChar(MAX)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗率", DbType:="Money NOT NULL")> _
        Public Property 損耗率() As Decimal
            Get
                Return Me._損耗率
            End Get
            Set(ByVal value As Decimal)
                If (Me._損耗率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._損耗率 = value
                    Me.SendPropertyChanged("損耗率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易日期", DbType:="Date")> _
        Public Property 交易日期() As System.Nullable(Of Date)
            Get
                Return Me._交易日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._交易日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._交易日期 = value
                    Me.SendPropertyChanged("交易日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定1", DbType:="NVarChar(30)")> _
        Public Property 自定1() As String
            Get
                Return Me._自定1
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定1, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定1 = value
                    Me.SendPropertyChanged("自定1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定2", DbType:="NVarChar(30)")> _
        Public Property 自定2() As String
            Get
                Return Me._自定2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定2 = value
                    Me.SendPropertyChanged("自定2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定3", DbType:="NVarChar(30)")> _
        Public Property 自定3() As String
            Get
                Return Me._自定3
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定3, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定3 = value
                    Me.SendPropertyChanged("自定3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定4", DbType:="NVarChar(30)")> _
        Public Property 自定4() As String
            Get
                Return Me._自定4
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定4, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定4 = value
                    Me.SendPropertyChanged("自定4")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定5", DbType:="NVarChar(30)")> _
        Public Property 自定5() As String
            Get
                Return Me._自定5
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定5, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定5 = value
                    Me.SendPropertyChanged("自定5")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定6", DbType:="NVarChar(30)")> _
        Public Property 自定6() As String
            Get
                Return Me._自定6
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定6, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定6 = value
                    Me.SendPropertyChanged("自定6")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定7", DbType:="NVarChar(30)")> _
        Public Property 自定7() As String
            Get
                Return Me._自定7
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定7, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定7 = value
                    Me.SendPropertyChanged("自定7")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定8", DbType:="NVarChar(30)")> _
        Public Property 自定8() As String
            Get
                Return Me._自定8
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定8, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定8 = value
                    Me.SendPropertyChanged("自定8")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自定9", DbType:="NVarChar(30)")> _
        Public Property 自定9() As String
            Get
                Return Me._自定9
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._自定9, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._自定9 = value
                    Me.SendPropertyChanged("自定9")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價台幣", DbType:="Money NOT NULL")> _
        Public Property 單價台幣() As Decimal
            Get
                Return Me._單價台幣
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價台幣 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價台幣 = value
                    Me.SendPropertyChanged("單價台幣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價美金", DbType:="Money NOT NULL")> _
        Public Property 單價美金() As Decimal
            Get
                Return Me._單價美金
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價美金 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價美金 = value
                    Me.SendPropertyChanged("單價美金")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價港幣", DbType:="Money NOT NULL")> _
        Public Property 單價港幣() As Decimal
            Get
                Return Me._單價港幣
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價港幣 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價港幣 = value
                    Me.SendPropertyChanged("單價港幣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價人民幣", DbType:="Money NOT NULL")> _
        Public Property 單價人民幣() As Decimal
            Get
                Return Me._單價人民幣
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價人民幣 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價人民幣 = value
                    Me.SendPropertyChanged("單價人民幣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價日圓", DbType:="Money NOT NULL")> _
        Public Property 單價日圓() As Decimal
            Get
                Return Me._單價日圓
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價日圓 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價日圓 = value
                    Me.SendPropertyChanged("單價日圓")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價英鎊", DbType:="Money NOT NULL")> _
        Public Property 單價英鎊() As Decimal
            Get
                Return Me._單價英鎊
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價英鎊 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價英鎊 = value
                    Me.SendPropertyChanged("單價英鎊")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價歐元", DbType:="Money NOT NULL")> _
        Public Property 單價歐元() As Decimal
            Get
                Return Me._單價歐元
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價歐元 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價歐元 = value
                    Me.SendPropertyChanged("單價歐元")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔", DbType:="NVarChar(50)")> _
        Public Property 圖檔() As String
            Get
                Return Me._圖檔
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._圖檔, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._圖檔 = value
                    Me.SendPropertyChanged("圖檔")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預設編號", DbType:="NVarChar(12)")> _
        Public Property 預設編號() As String
            Get
                Return Me._預設編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._預設編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預設編號 = value
                    Me.SendPropertyChanged("預設編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存位置", DbType:="NVarChar(12)")> _
        Public Property 庫存位置() As String
            Get
                Return Me._庫存位置
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._庫存位置, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._庫存位置 = value
                    Me.SendPropertyChanged("庫存位置")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_安全存量", DbType:="Int NOT NULL")> _
        Public Property 安全存量() As Integer
            Get
                Return Me._安全存量
            End Get
            Set(ByVal value As Integer)
                If ((Me._安全存量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._安全存量 = value
                    Me.SendPropertyChanged("安全存量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")> _
        Public Property 刀模編號() As String
            Get
                Return Me._刀模編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模編號 = value
                    Me.SendPropertyChanged("刀模編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上光類別", DbType:="NVarChar(30)")> _
        Public Property 上光類別() As String
            Get
                Return Me._上光類別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._上光類別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._上光類別 = value
                    Me.SendPropertyChanged("上光類別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_浪紙類別", DbType:="NVarChar(30)")> _
        Public Property 浪紙類別() As String
            Get
                Return Me._浪紙類別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._浪紙類別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._浪紙類別 = value
                    Me.SendPropertyChanged("浪紙類別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔B", DbType:="NVarChar(50)")> _
        Public Property 圖檔B() As String
            Get
                Return Me._圖檔B
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._圖檔B, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._圖檔B = value
                    Me.SendPropertyChanged("圖檔B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_封面頁數", DbType:="Int NOT NULL")> _
        Public Property 封面頁數() As Integer
            Get
                Return Me._封面頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._封面頁數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._封面頁數 = value
                    Me.SendPropertyChanged("封面頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_彩色頁數", DbType:="Int NOT NULL")> _
        Public Property 彩色頁數() As Integer
            Get
                Return Me._彩色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._彩色頁數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._彩色頁數 = value
                    Me.SendPropertyChanged("彩色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_雙色頁數", DbType:="Int NOT NULL")> _
        Public Property 雙色頁數() As Integer
            Get
                Return Me._雙色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._雙色頁數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._雙色頁數 = value
                    Me.SendPropertyChanged("雙色頁數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單色頁數", DbType:="Int NOT NULL")> _
        Public Property 單色頁數() As Integer
            Get
                Return Me._單色頁數
            End Get
            Set(ByVal value As Integer)
                If ((Me._單色頁數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單色頁數 = value
                    Me.SendPropertyChanged("單色頁數")
                End If
            End Set
        End Property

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
