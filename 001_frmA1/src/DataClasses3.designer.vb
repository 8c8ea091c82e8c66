Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="ixmelix")>  _
Partial Public Class DC34應付票據DataContext
    Inherits System.Data.Linq.DataContext
    
    Private Shared mappingSource As MappingSource = New AttributeMappingSource
    
#Region "可延伸性方法定義"
    Partial Private Sub OnCreated()
    End Sub
    #End Region
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString2, mappingSource)
        OnCreated
    End Sub
    
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub
    
    Public ReadOnly Property VB1付票明細() As Table(Of frm.A1.DC34.VB1付票明細)
        Get
            Return Me.GetTable(Of frm.A1.DC34.VB1付票明細)
        End Get
    End Property
    
    Public ReadOnly Property VB2付票銀行明細() As Table(Of frm.A1.DC34.VB2付票銀行明細)
        Get
            Return Me.GetTable(Of frm.A1.DC34.VB2付票銀行明細)
        End Get
    End Property
    
    Public ReadOnly Property X21廠商資料() As Table(Of frm.A1.DC34.X21廠商資料)
        Get
            Return Me.GetTable(Of frm.A1.DC34.X21廠商資料)
        End Get
    End Property
    
    Public ReadOnly Property VA3付款沖銷明細L() As Table(Of frm.A1.DC34.VA3付款沖銷明細L)
        Get
            Return Me.GetTable(Of frm.A1.DC34.VA3付款沖銷明細L)
        End Get
    End Property
    
    Public ReadOnly Property 付款明細BC() As Table(Of frm.A1.DC34.付款明細BC)
        Get
            Return Me.GetTable(Of frm.A1.DC34.付款明細BC)
        End Get
    End Property
    
    Public ReadOnly Property 應付沖帳BC() As Table(Of frm.A1.DC34.應付沖帳BC)
        Get
            Return Me.GetTable(Of frm.A1.DC34.應付沖帳BC)
        End Get
    End Property
    
    Public ReadOnly Property 應付票據BC() As Table(Of frm.A1.DC34.應付票據BC)
        Get
            Return Me.GetTable(Of frm.A1.DC34.應付票據BC)
        End Get
    End Property
End Class

Namespace DC34
<Table(Name:="Account.VB1付票明細")> _
Partial Public Class VB1付票明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _付款序號 As Integer
    
    Private _廠商代號 As String
    
    Private _廠商簡稱 As String
    
    Private _付款日期 As Date
    
    Private _金額 As Decimal
    
    Private _支票號碼 As String
    
    Private _到期日 As Date
    
    Private _付款銀行 As String
    
    Private _備註 As String
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 付款序號() As Integer
        Get
            Return Me._付款序號
        End Get
        Set
            If ((Me._付款序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._付款序號 = value
                Me.SendPropertyChanged("付款序號")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款日期", DbType:="Date NOT NULL")>  _
    Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set
            If ((Me._付款日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._付款日期 = value
                Me.SendPropertyChanged("付款日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set
            If ((Me._金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支票號碼", DbType:="NVarChar(12)")>  _
    Public Property 支票號碼() As String
        Get
            Return Me._支票號碼
        End Get
        Set
            If (String.Equals(Me._支票號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._支票號碼 = value
                Me.SendPropertyChanged("支票號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到期日", DbType:="Date NOT NULL")>  _
    Public Property 到期日() As Date
        Get
            Return Me._到期日
        End Get
        Set
            If ((Me._到期日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._到期日 = value
                Me.SendPropertyChanged("到期日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款銀行", DbType:="NVarChar(50)")>  _
    Public Property 付款銀行() As String
        Get
            Return Me._付款銀行
        End Get
        Set
            If (String.Equals(Me._付款銀行, value) = false) Then
                Me.SendPropertyChanging
                Me._付款銀行 = value
                Me.SendPropertyChanged("付款銀行")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(300)")>  _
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
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace

Namespace DC34
<Table(Name:="Account.VB2付票銀行明細")> _
Partial Public Class VB2付票銀行明細
    
    Private _到期日 As Date
    
    Private _付款銀行 As String
    
    Private _金額 As System.Nullable(Of Decimal)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到期日", DbType:="Date NOT NULL")>  _
    Public Property 到期日() As Date
        Get
            Return Me._到期日
        End Get
        Set
            If ((Me._到期日 = value)  _
                        = false) Then
                Me._到期日 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款銀行", DbType:="NVarChar(50)")>  _
    Public Property 付款銀行() As String
        Get
            Return Me._付款銀行
        End Get
        Set
            If (String.Equals(Me._付款銀行, value) = false) Then
                Me._付款銀行 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
    Public Property 金額() As System.Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set
            If (Me._金額.Equals(value) = false) Then
                Me._金額 = value
            End If
        End Set
    End Property
    
End Class
End Namespace
