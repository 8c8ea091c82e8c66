Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC54
<Table(Name:="Gra.D23匯出V")> _
Public Class D23匯出V 
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _裝箱號碼 As Integer
    
    Private _發送日期 As String
    
    Private _客戶代號 As String
    
    Private _查貨號碼 As String
    
    Private _清單號碼 As String
    
    Private _收貨人代號 As String
    
    Private _收貨人名稱 As String
    
    Private _收貨人電話1 As String
    
    Private _收貨人電話2 As String
    
    Private _收貨人地址 As String
    
    Private _郵遞區號 As String
    
    Private _到著站 As String
    
    Private _件數 As Integer
    
    Private _重量 As String
    
    Private _備註 As String
    
    Private _代收貨款 As String
    
    Private _傳票區分 As String
    
    Private _指定日期 As String
    
    Private _指定時間 As String
    
    Private _已匯 As Boolean
    
    Private _廠商代號 As String
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝箱號碼", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 裝箱號碼() As Integer
        Get
            Return Me._裝箱號碼
        End Get
        Set
            If ((Me._裝箱號碼 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裝箱號碼 = value
                Me.SendPropertyChanged("裝箱號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發送日期", DbType:="NVarChar(8)")>  _
    Public Property 發送日期() As String
        Get
            Return Me._發送日期
        End Get
        Set
            If (String.Equals(Me._發送日期, value) = false) Then
                Me.SendPropertyChanging
                Me._發送日期 = value
                Me.SendPropertyChanged("發送日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="NVarChar(8)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨號碼", DbType:="NVarChar(50)")>  _
    Public Property 查貨號碼() As String
        Get
            Return Me._查貨號碼
        End Get
        Set
            If (String.Equals(Me._查貨號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._查貨號碼 = value
                Me.SendPropertyChanged("查貨號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_清單號碼", DbType:="NVarChar(20)")>  _
    Public Property 清單號碼() As String
        Get
            Return Me._清單號碼
        End Get
        Set
            If (String.Equals(Me._清單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._清單號碼 = value
                Me.SendPropertyChanged("清單號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 收貨人代號() As String
        Get
            Return Me._收貨人代號
        End Get
        Set
            If (String.Equals(Me._收貨人代號, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人代號 = value
                Me.SendPropertyChanged("收貨人代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人名稱", DbType:="NVarChar(40)")>  _
    Public Property 收貨人名稱() As String
        Get
            Return Me._收貨人名稱
        End Get
        Set
            If (String.Equals(Me._收貨人名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人名稱 = value
                Me.SendPropertyChanged("收貨人名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人電話1", DbType:="NVarChar(32)")>  _
    Public Property 收貨人電話1() As String
        Get
            Return Me._收貨人電話1
        End Get
        Set
            If (String.Equals(Me._收貨人電話1, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人電話1 = value
                Me.SendPropertyChanged("收貨人電話1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人電話2", DbType:="NVarChar(20)")>  _
    Public Property 收貨人電話2() As String
        Get
            Return Me._收貨人電話2
        End Get
        Set
            If (String.Equals(Me._收貨人電話2, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人電話2 = value
                Me.SendPropertyChanged("收貨人電話2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨人地址", DbType:="NVarChar(100)")>  _
    Public Property 收貨人地址() As String
        Get
            Return Me._收貨人地址
        End Get
        Set
            If (String.Equals(Me._收貨人地址, value) = false) Then
                Me.SendPropertyChanging
                Me._收貨人地址 = value
                Me.SendPropertyChanged("收貨人地址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)")>  _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set
            If (String.Equals(Me._郵遞區號, value) = false) Then
                Me.SendPropertyChanging
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到著站", DbType:="NVarChar(8)")>  _
    Public Property 到著站() As String
        Get
            Return Me._到著站
        End Get
        Set
            If (String.Equals(Me._到著站, value) = false) Then
                Me.SendPropertyChanging
                Me._到著站 = value
                Me.SendPropertyChanged("到著站")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")>  _
    Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set
            If ((Me._件數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_重量", DbType:="NVarChar(8)")>  _
    Public Property 重量() As String
        Get
            Return Me._重量
        End Get
        Set
            If (String.Equals(Me._重量, value) = false) Then
                Me.SendPropertyChanging
                Me._重量 = value
                Me.SendPropertyChanged("重量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代收貨款", DbType:="NVarChar(8)")>  _
    Public Property 代收貨款() As String
        Get
            Return Me._代收貨款
        End Get
        Set
            If (String.Equals(Me._代收貨款, value) = false) Then
                Me.SendPropertyChanging
                Me._代收貨款 = value
                Me.SendPropertyChanged("代收貨款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳票區分", DbType:="NVarChar(8)")>  _
    Public Property 傳票區分() As String
        Get
            Return Me._傳票區分
        End Get
        Set
            If (String.Equals(Me._傳票區分, value) = false) Then
                Me.SendPropertyChanging
                Me._傳票區分 = value
                Me.SendPropertyChanged("傳票區分")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指定日期", DbType:="NVarChar(8)")>  _
    Public Property 指定日期() As String
        Get
            Return Me._指定日期
        End Get
        Set
            If (String.Equals(Me._指定日期, value) = false) Then
                Me.SendPropertyChanging
                Me._指定日期 = value
                Me.SendPropertyChanged("指定日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指定時間", DbType:="NVarChar(8)")>  _
    Public Property 指定時間() As String
        Get
            Return Me._指定時間
        End Get
        Set
            If (String.Equals(Me._指定時間, value) = false) Then
                Me.SendPropertyChanging
                Me._指定時間 = value
                Me.SendPropertyChanged("指定時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已匯", DbType:="Bit NOT NULL")>  _
    Public Property 已匯() As Boolean
        Get
            Return Me._已匯
        End Get
        Set
            If ((Me._已匯 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已匯 = value
                Me.SendPropertyChanged("已匯")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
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
    
    Private m_選 As Boolean = False
    <Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_選
        End Get
        Set(ByVal value As Boolean)
            m_選 = value
        End Set
    End Property
    
End Class
End Namespace
