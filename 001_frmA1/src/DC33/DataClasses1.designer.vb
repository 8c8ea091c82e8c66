Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC33
<Table(Name:="Account.應收沖帳")> _
Partial Public Class 應收沖帳C
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _收款序號 As Integer
    
    Private _目標 As String
    
    Private _月結沖銷 As Boolean
    
    Private _金額 As Decimal
    
    Private _折讓 As Decimal
    
    Private _折讓原因 As String
    
    Private _備註 As String
    
    Private _收款明細 As EntityRef(Of 收款明細C)
    
    Public Sub New()
        MyBase.New
        Me._收款明細 = CType(Nothing,EntityRef(Of 收款明細C))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set
            If ((Me._收款序號 = value)  _
                        = false) Then
                If Me._收款明細.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目標", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property 目標() As String
        Get
            Return Me._目標
        End Get
        Set
            If (String.Equals(Me._目標, value) = false) Then
                Me.SendPropertyChanging
                Me._目標 = value
                Me.SendPropertyChanged("目標")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月結沖銷", DbType:="Bit NOT NULL")>  _
    Public Property 月結沖銷() As Boolean
        Get
            Return Me._月結沖銷
        End Get
        Set
            If ((Me._月結沖銷 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._月結沖銷 = value
                Me.SendPropertyChanged("月結沖銷")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Money NOT NULL")>  _
    Public Property 折讓() As Decimal
        Get
            Return Me._折讓
        End Get
        Set
            If ((Me._折讓 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓原因", DbType:="NVarChar(12)")>  _
    Public Property 折讓原因() As String
        Get
            Return Me._折讓原因
        End Get
        Set
            If (String.Equals(Me._折讓原因, value) = false) Then
                Me.SendPropertyChanging
                Me._折讓原因 = value
                Me.SendPropertyChanged("折讓原因")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")>  _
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="收款明細C_應收沖帳C", Storage:="_收款明細", ThisKey:="收款序號", OtherKey:="序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property 收款明細C() As 收款明細C
        Get
            Return Me._收款明細.Entity
        End Get
        Set
            Dim previousValue As 收款明細C = Me._收款明細.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._收款明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._收款明細.Entity = CType(Nothing,收款明細C)
                    previousValue.應收沖帳C.Remove(Me)
                End If
                Me._收款明細.Entity = value
                If (Not (value) Is Nothing) Then
                    value.應收沖帳C.Add(Me)
                    Me._收款序號 = value.序號
                Else
                    Me._收款序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("收款明細C")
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
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace

Namespace DC33
<Table(Name:="Account.VB9收票明細")> _
Partial Public Class VB9收票明細B
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _收款序號 As Integer
    
    Private _託收銀行 As String
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _收款日期 As Date
    
    Private _金額 As Integer
    
    Private _備註 As String
    
    Private _付款行 As String
    
    Private _帳號 As String
    
    Private _支票號碼 As String
    
    Private _到期日 As Date
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 收款序號() As Integer
        Get
            Return Me._收款序號
        End Get
        Set
            If ((Me._收款序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._收款序號 = value
                Me.SendPropertyChanged("收款序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_託收銀行", DbType:="NVarChar(50)")>  _
    Public Property 託收銀行() As String
        Get
            Return Me._託收銀行
        End Get
        Set
            If (String.Equals(Me._託收銀行, value) = false) Then
                Me.SendPropertyChanging
                Me._託收銀行 = value
                Me.SendPropertyChanged("託收銀行")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款日期", DbType:="Date NOT NULL")>  _
    Public Property 收款日期() As Date
        Get
            Return Me._收款日期
        End Get
        Set
            If ((Me._收款日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._收款日期 = value
                Me.SendPropertyChanged("收款日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Int NOT NULL")>  _
    Public Property 金額() As Integer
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款行", DbType:="NVarChar(50)")>  _
    Public Property 付款行() As String
        Get
            Return Me._付款行
        End Get
        Set
            If (String.Equals(Me._付款行, value) = false) Then
                Me.SendPropertyChanging
                Me._付款行 = value
                Me.SendPropertyChanged("付款行")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="NVarChar(50)")>  _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set
            If (String.Equals(Me._帳號, value) = false) Then
                Me.SendPropertyChanging
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支票號碼", DbType:="NVarChar(20)")>  _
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
    Private m_check As Boolean = False
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property
End Class
End Namespace
