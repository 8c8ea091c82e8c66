Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Xml.Linq


Namespace DC221
<Table(Name:="VPublic.異動紀錄")> _
Public Class 異動紀錄
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _時間 As Date
    
    Private _使用者 As System.Nullable(Of Integer)
    
    Private _電腦 As String
    
    Private _動作 As Byte
    
    Private _摘要 As System.Xml.Linq.XElement
    
    Private _備註 As String
    
    Private _資料表 As System.Nullable(Of Integer)
    
    Private _PkeyChar As String
    
    Private _PKeyInt As System.Nullable(Of Integer)
    
    ' The values of 動作, as Get_異動_建檔 / 修改 / 刪除 read them (0, 1, 2).
    Public Enum E0_動作 As Byte
        新增 = 0
        修改 = 1
        刪除 = 2
    End Enum
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 時間() As Date
        Get
            Return Me._時間
        End Get
        Set
            If ((Me._時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._時間 = value
                Me.SendPropertyChanged("時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="Int")>  _
    Public Property 使用者() As System.Nullable(Of Integer)
        Get
            Return Me._使用者
        End Get
        Set
            If (Me._使用者.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._使用者 = value
                Me.SendPropertyChanged("使用者")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦", DbType:="NVarChar(20)")>  _
    Public Property 電腦() As String
        Get
            Return Me._電腦
        End Get
        Set
            If (String.Equals(Me._電腦, value) = false) Then
                Me.SendPropertyChanging
                Me._電腦 = value
                Me.SendPropertyChanged("電腦")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_動作", DbType:="TinyInt NOT NULL")>  _
    Public Property 動作() As Byte
        Get
            Return Me._動作
        End Get
        Set
            If ((Me._動作 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._動作 = value
                Me.SendPropertyChanged("動作")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 摘要() As System.Xml.Linq.XElement
        Get
            Return Me._摘要
        End Get
        Set
            If (Object.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(30)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料表", DbType:="Int")>  _
    Public Property 資料表() As System.Nullable(Of Integer)
        Get
            Return Me._資料表
        End Get
        Set
            If (Me._資料表.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._資料表 = value
                Me.SendPropertyChanged("資料表")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PkeyChar", DbType:="NVarChar(16)")>  _
    Public Property PkeyChar() As String
        Get
            Return Me._PkeyChar
        End Get
        Set
            If (String.Equals(Me._PkeyChar, value) = false) Then
                Me.SendPropertyChanging
                Me._PkeyChar = value
                Me.SendPropertyChanged("PkeyChar")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PKeyInt", DbType:="Int")>  _
    Public Property PKeyInt() As System.Nullable(Of Integer)
        Get
            Return Me._PKeyInt
        End Get
        Set
            If (Me._PKeyInt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PKeyInt = value
                Me.SendPropertyChanged("PKeyInt")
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

<Table(Name:="VPublic.V異動ByChar")> _
Public Class V異動ByChar
    
    Private _時間 As Date
    
    Private _使用者 As System.Nullable(Of Integer)
    
    Private _電腦 As String
    
    Private _摘要 As System.Xml.Linq.XElement
    
    Private _備註 As String
    
    Private _資料表 As System.Nullable(Of Integer)
    
    Private _PkeyChar As String
    
    Private _動作 As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 時間() As Date
        Get
            Return Me._時間
        End Get
        Set
            If ((Me._時間 = value)  _
                        = false) Then
                Me._時間 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="Int")>  _
    Public Property 使用者() As System.Nullable(Of Integer)
        Get
            Return Me._使用者
        End Get
        Set
            If (Me._使用者.Equals(value) = false) Then
                Me._使用者 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦", DbType:="NVarChar(20)")>  _
    Public Property 電腦() As String
        Get
            Return Me._電腦
        End Get
        Set
            If (String.Equals(Me._電腦, value) = false) Then
                Me._電腦 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 摘要() As System.Xml.Linq.XElement
        Get
            Return Me._摘要
        End Get
        Set
            If (Object.Equals(Me._摘要, value) = false) Then
                Me._摘要 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(30)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me._備註 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料表", DbType:="Int")>  _
    Public Property 資料表() As System.Nullable(Of Integer)
        Get
            Return Me._資料表
        End Get
        Set
            If (Me._資料表.Equals(value) = false) Then
                Me._資料表 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PkeyChar", DbType:="NVarChar(16)")>  _
    Public Property PkeyChar() As String
        Get
            Return Me._PkeyChar
        End Get
        Set
            If (String.Equals(Me._PkeyChar, value) = false) Then
                Me._PkeyChar = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_動作", DbType:="TinyInt NOT NULL")>  _
    Public Property 動作() As Byte
        Get
            Return Me._動作
        End Get
        Set
            If ((Me._動作 = value)  _
                        = false) Then
                Me._動作 = value
            End If
        End Set
    End Property
    
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>  _
    Public ReadOnly Property 姓名() As String
        Get
            Return Dim_Module.TOP_DC常駐.Take_員工_姓名(Me._使用者.Value)
        End Get
    End Property
End Class

<Table(Name:="VPublic.V異動ByInt")> _
Public Class V異動ByInt
    
    Private _時間 As Date
    
    Private _使用者 As System.Nullable(Of Integer)
    
    Private _電腦 As String
    
    Private _摘要 As System.Xml.Linq.XElement
    
    Private _備註 As String
    
    Private _資料表 As System.Nullable(Of Integer)
    
    Private _PkeyInt As System.Nullable(Of Integer)
    
    Private _動作 As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 時間() As Date
        Get
            Return Me._時間
        End Get
        Set
            If ((Me._時間 = value)  _
                        = false) Then
                Me._時間 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="Int")>  _
    Public Property 使用者() As System.Nullable(Of Integer)
        Get
            Return Me._使用者
        End Get
        Set
            If (Me._使用者.Equals(value) = false) Then
                Me._使用者 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦", DbType:="NVarChar(20)")>  _
    Public Property 電腦() As String
        Get
            Return Me._電腦
        End Get
        Set
            If (String.Equals(Me._電腦, value) = false) Then
                Me._電腦 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 摘要() As System.Xml.Linq.XElement
        Get
            Return Me._摘要
        End Get
        Set
            If (Object.Equals(Me._摘要, value) = false) Then
                Me._摘要 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(30)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me._備註 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料表", DbType:="Int")>  _
    Public Property 資料表() As System.Nullable(Of Integer)
        Get
            Return Me._資料表
        End Get
        Set
            If (Me._資料表.Equals(value) = false) Then
                Me._資料表 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PkeyInt", DbType:="Int")>  _
    Public Property PkeyInt() As System.Nullable(Of Integer)
        Get
            Return Me._PkeyInt
        End Get
        Set
            If (Me._PkeyInt.Equals(value) = false) Then
                Me._PkeyInt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_動作", DbType:="TinyInt NOT NULL")>  _
    Public Property 動作() As Byte
        Get
            Return Me._動作
        End Get
        Set
            If ((Me._動作 = value)  _
                        = false) Then
                Me._動作 = value
            End If
        End Set
    End Property
    
    <Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint), Bindable(true)>  _
    Public ReadOnly Property 姓名() As String
        Get
            Return Dim_Module.TOP_DC常駐.Take_員工_姓名(Me._使用者.Value)
        End Get
    End Property
End Class

<Table(Name:="VPublic.異動紀錄")> _
Public Class 異動紀錄B
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _時間 As Date
    
    Private _使用者 As String
    
    Private _電腦 As String
    
    Private _動作 As Byte
    
    Private _摘要 As System.Xml.Linq.XElement
    
    Private _資料表 As System.Nullable(Of Byte)
    
    Private _主鍵值 As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 時間() As Date
        Get
            Return Me._時間
        End Get
        Set
            If ((Me._時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._時間 = value
                Me.SendPropertyChanged("時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="NVarChar(12)")>  _
    Public Property 使用者() As String
        Get
            Return Me._使用者
        End Get
        Set
            If (String.Equals(Me._使用者, value) = false) Then
                Me.SendPropertyChanging
                Me._使用者 = value
                Me.SendPropertyChanged("使用者")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦", DbType:="NVarChar(20)")>  _
    Public Property 電腦() As String
        Get
            Return Me._電腦
        End Get
        Set
            If (String.Equals(Me._電腦, value) = false) Then
                Me.SendPropertyChanging
                Me._電腦 = value
                Me.SendPropertyChanged("電腦")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_動作", DbType:="TinyInt NOT NULL")>  _
    Public Property 動作() As Byte
        Get
            Return Me._動作
        End Get
        Set
            If ((Me._動作 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._動作 = value
                Me.SendPropertyChanged("動作")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property 摘要() As System.Xml.Linq.XElement
        Get
            Return Me._摘要
        End Get
        Set
            If (Object.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料表", DbType:="TinyInt")>  _
    Public Property 資料表() As System.Nullable(Of Byte)
        Get
            Return Me._資料表
        End Get
        Set
            If (Me._資料表.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._資料表 = value
                Me.SendPropertyChanged("資料表")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_主鍵值", DbType:="NVarChar(12)")>  _
    Public Property 主鍵值() As String
        Get
            Return Me._主鍵值
        End Get
        Set
            If (String.Equals(Me._主鍵值, value) = false) Then
                Me.SendPropertyChanging
                Me._主鍵值 = value
                Me.SendPropertyChanged("主鍵值")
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
