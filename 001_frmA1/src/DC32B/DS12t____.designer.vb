Option Strict Off
Option Explicit On

Namespace DC32B
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VA8應付月結")>  _
Public Class VA8應付月結
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private _月份 As String
    
    Private _未稅應付 As System.Nullable(Of Integer)
    
    Private _稅額 As System.Nullable(Of Integer)
    
    Private _含稅應付 As System.Nullable(Of Integer)
    
    Private _折讓 As System.Nullable(Of Integer)
    
    Private _已付款 As System.Nullable(Of Integer)
    
    Private _未付款 As System.Nullable(Of Integer)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(4)", IsPrimaryKey:=true)>  _
    Public Property 月份() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._月份
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._月份, value) = false) Then
                Me.SendPropertyChanging
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅應付", DbType:="Int")>  _
    Public Property 未稅應付() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未稅應付
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未稅應付.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未稅應付 = value
                Me.SendPropertyChanged("未稅應付")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Int")>  _
    Public Property 稅額() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._稅額
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._稅額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._稅額 = value
                Me.SendPropertyChanged("稅額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_含稅應付", DbType:="Int")>  _
    Public Property 含稅應付() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._含稅應付
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._含稅應付.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._含稅應付 = value
                Me.SendPropertyChanged("含稅應付")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Int")>  _
    Public Property 折讓() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._折讓
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._折讓.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已付款", DbType:="Int")>  _
    Public Property 已付款() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._已付款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._已付款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._已付款 = value
                Me.SendPropertyChanged("已付款")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未付款", DbType:="Int")>  _
    Public Property 未付款() As System.Nullable(Of Integer)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._未付款
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._未付款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未付款 = value
                Me.SendPropertyChanged("未付款")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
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
End Class

End Namespace
