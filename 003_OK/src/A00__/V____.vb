' Maps rows of VPublic.操作紀錄 onto objects for LINQ to SQL. Each object holds an identity key 序, a
' nullable integer 使用者, text columns 電腦名稱 and 備註, and two SmallDateTime columns 登入時間 and 登出時間.
' Each setter acts only on a real change: it raises PropertyChanging before the write and
' PropertyChanged with the property name after it. A change-tracking DataContext relies on that
' order to keep the old value.
Imports OK.A00系統
Namespace A00系統
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.操作紀錄")>  _
Partial Public Class 操作紀錄
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One empty-named args object is reused for every change, so PropertyChanging listeners learn
    ''' that something changes but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _使用者 As System.Nullable(Of Integer)
    
    Private _電腦名稱 As String
    
    Private _登入時間 As System.Nullable(Of Date)
    
    Private _登出時間 As System.Nullable(Of Date)
    
    Private _備註 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The database picks 序 on insert, and AutoSync.OnInsert copies the value back afterwards; a
    ''' new object holds 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            If ((Me._序 = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = Value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_使用者", DbType:="Int")>  _
    Public Property 使用者() As System.Nullable(Of Integer)
        Get
            Return Me._使用者
        End Get
        Set
            ' Nullable Equals treats Nothing and Nothing as equal and Nothing as different from
            ' any number, so Nothing to Nothing raises no events, while Nothing to 0 raises both.
            If (Me._使用者.Equals(Value) = false) Then
                Me.SendPropertyChanging
                Me._使用者 = Value
                Me.SendPropertyChanged("使用者")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦名稱", DbType:="NVarChar(20)")>  _
    Public Property 電腦名稱() As String
        Get
            Return Me._電腦名稱
        End Get
        Set
            If (String.Equals(Me._電腦名稱, Value) = false) Then
                Me.SendPropertyChanging
                Me._電腦名稱 = Value
                Me.SendPropertyChanged("電腦名稱")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL yet IsDbGenerated, so the database supplies it, and the property
    ''' stays Nullable to allow Nothing before then; SmallDateTime keeps only minutes, so seconds
    ''' set here are not stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_登入時間", DbType:="SmallDateTime NOT NULL", IsDbGenerated:=true)>  _
    Public Property 登入時間() As System.Nullable(Of Date)
        Get
            Return Me._登入時間
        End Get
        Set
            If (Me._登入時間.Equals(Value) = false) Then
                Me.SendPropertyChanging
                Me._登入時間 = Value
                Me.SendPropertyChanged("登入時間")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike 登入時間, this column accepts NULL, so Nothing is a valid stored value here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_登出時間", DbType:="SmallDateTime")>  _
    Public Property 登出時間() As System.Nullable(Of Date)
        Get
            Return Me._登出時間
        End Get
        Set
            If (Me._登出時間.Equals(Value) = false) Then
                Me.SendPropertyChanging
                Me._登出時間 = Value
                Me.SendPropertyChanged("登出時間")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column holds at most 10 characters; the setter checks no length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(10)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, Value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = Value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
