' Maps one trading-status row per customer: code, short name, grade name, checkout method, latest
' date, day count, unpaid amount and balance. It is keyed by customer code alone and has no
' associations, so its key setter has no foreign-key guard. Every setter follows the same order:
' compare, raise PropertyChanging, write, raise PropertyChanged. Three properties are named
' differently from their storage fields, and each of them reports its property name, not its field
' name, in PropertyChanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="")> _
Public Class VX交易現況
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared args reused for every changing notice; it carries no property name, so listeners
    ''' cannot tell from it which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _等級名稱 As String

    Private _結帳方式 As Byte

    Private _最近交易日 As Global.System.Nullable(Of Date)

    Private _距今日數 As Integer

    Private _未收款 As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Backing field for 目前餘額; the Storage values below tie each renamed property to its field.
    ''' </summary>
    Private _沖銷餘額 As Global.System.Nullable(Of Decimal)


#Region "無變更"
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Sole primary key, with no linked entity whose state could block changing it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._結帳方式 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name given, LINQ to SQL takes the column name from the property, so this maps column
    ''' 最近訂單日 while storing into _最近交易日.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近交易日", DbType:="Date")> _
    Public Property 最近訂單日() As Global.System.Nullable(Of Date)
        Get
            Return Me._最近交易日
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Nothing and Nothing compare equal, so only a real change raises events.
            If (Me._最近交易日.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._最近交易日 = value
                ' Reports 最近訂單日, the public member name, rather than the field name.
                Me.SendPropertyChanged("最近訂單日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, so this is a plain Integer even when 最近訂單日 is Nothing; the value comes from
    ''' the column and is not computed here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_距今日數", DbType:="Int NOT NULL")> _
    Public Property 距今日數() As Integer
        Get
            Return Me._距今日數
        End Get
        Set(ByVal value As Integer)
            If ((Me._距今日數 = value) _
                            = false) Then
                Me.SendPropertyChanging
                Me._距今日數 = value
                Me.SendPropertyChanged("距今日數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column 目前未收款 through the property name while storing into _未收款.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收款", DbType:="Money")> _
    Public Property 目前未收款() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._未收款
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._未收款.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._未收款 = value
                Me.SendPropertyChanged("目前未收款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: property and column 目前餘額 over field _沖銷餘額.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷餘額", DbType:="Money")> _
    Public Property 目前餘額() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._沖銷餘額
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._沖銷餘額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._沖銷餘額 = value
                Me.SendPropertyChanged("目前餘額")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "自動產生"
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object per call, because each one carries the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
#End Region
End Class

End Namespace
