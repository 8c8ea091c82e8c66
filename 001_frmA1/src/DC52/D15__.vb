' Maps rows of the Gra.D15傳出 table to objects for LINQ to SQL. A row holds an identity key 序, an
' integer D11序號, nullable string columns such as 生產網址 and 檔名, a port number, a DateTime 傳檔日期, a
' TinyInt 傳送程度 and a Bit 作廢. Each setter compares the new value with the stored one. Only when
' they differ does it raise PropertyChanging, write the field and raise PropertyChanged with the
' property's name, so a DataContext can track edits. D11序號 has no association here, so its setter
' has no guard and no related collection to keep in step.
Imports System.Data.Linq.Mapping

Namespace DC52
<Global.System.Data.Linq.Mapping.Table(Name:="Gra.D15傳出")>  _
Public Class D15傳出
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One args object serves every PropertyChanging raised by any instance, so no allocation
    ''' happens per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    ''' <summary>
    ''' Int NOT NULL with no Association attribute, so nothing here checks that the number matches
    ''' an existing row; the setter accepts any Integer.
    ''' </summary>
    Private _D11序號 As Integer

    Private _生產網址 As String

    Private _生產帳號 As String

    Private _生產密碼 As String

    Private _生產埠號 As Integer

    Private _傳檔日期 As Date

    Private _檔名 As String

    Private _本地檔名 As String

    Private _遠端檔名 As String

    Private _檔案大小 As String

    Private _備註 As String

    Private _傳送程度 As Byte

    Private _作廢 As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Generated by the database and copied back after insert by AutoSync.OnInsert; on a new object
    ''' it reads 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(value As Integer)
            If ((Me._D11序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(100). Longer text is not cut here, so a value over 100 characters fails
    ''' when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_生產網址", DbType:="NVarChar(100)")> _
    Public Property 生產網址() As String
        Get
            Return Me._生產網址
        End Get
        Set(value As String)
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side. Two Nothing values count as equal and raise nothing, while changing only
            ' letter case counts as a change.
            If (String.Equals(Me._生產網址, value) = false) Then
                Me.SendPropertyChanging
                Me._生產網址 = value
                Me.SendPropertyChanged("生產網址")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_生產帳號", DbType:="NVarChar(50)")> _
    Public Property 生產帳號() As String
        Get
            Return Me._生產帳號
        End Get
        Set(value As String)
            If (String.Equals(Me._生產帳號, value) = false) Then
                Me.SendPropertyChanging
                Me._生產帳號 = value
                Me.SendPropertyChanged("生產帳號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_生產密碼", DbType:="NVarChar(50)")> _
    Public Property 生產密碼() As String
        Get
            Return Me._生產密碼
        End Get
        Set(value As String)
            If (String.Equals(Me._生產密碼, value) = false) Then
                Me.SendPropertyChanging
                Me._生產密碼 = value
                Me.SendPropertyChanged("生產密碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_生產埠號", DbType:="Int NOT NULL")> _
    Public Property 生產埠號() As Integer
        Get
            Return Me._生產埠號
        End Get
        Set(value As Integer)
            If ((Me._生產埠號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._生產埠號 = value
                Me.SendPropertyChanged("生產埠號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime NOT NULL maps to SQL datetime, whose range starts centuries after Date's default
    ''' value. An object whose 傳檔日期 was never set keeps that default and fails on insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_傳檔日期", DbType:="DateTime NOT NULL")> _
    Public Property 傳檔日期() As Date
        Get
            Return Me._傳檔日期
        End Get
        Set(value As Date)
            If ((Me._傳檔日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._傳檔日期 = value
                Me.SendPropertyChanged("傳檔日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_檔名", DbType:="NVarChar(100)")> _
    Public Property 檔名() As String
        Get
            Return Me._檔名
        End Get
        Set(value As String)
            If (String.Equals(Me._檔名, value) = false) Then
                Me.SendPropertyChanging
                Me._檔名 = value
                Me.SendPropertyChanged("檔名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_本地檔名", DbType:="NVarChar(300)")> _
    Public Property 本地檔名() As String
        Get
            Return Me._本地檔名
        End Get
        Set(value As String)
            If (String.Equals(Me._本地檔名, value) = false) Then
                Me.SendPropertyChanging
                Me._本地檔名 = value
                Me.SendPropertyChanged("本地檔名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_遠端檔名", DbType:="NVarChar(300)")> _
    Public Property 遠端檔名() As String
        Get
            Return Me._遠端檔名
        End Get
        Set(value As String)
            If (String.Equals(Me._遠端檔名, value) = false) Then
                Me.SendPropertyChanging
                Me._遠端檔名 = value
                Me.SendPropertyChanged("遠端檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 檔案大小 is stored as NVarChar(20) text, so any ordering on it, in memory or in SQL, compares
    ''' strings: "9" sorts after "10".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_檔案大小", DbType:="NVarChar(20)")> _
    Public Property 檔案大小() As String
        Get
            Return Me._檔案大小
        End Get
        Set(value As String)
            If (String.Equals(Me._檔案大小, value) = false) Then
                Me.SendPropertyChanging
                Me._檔案大小 = value
                Me.SendPropertyChanged("檔案大小")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Column(Storage:="_備註", DbType:="NVarChar(100)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(value As String)
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so the type itself limits the value to 0 through 255. A larger number
    ''' fails at conversion before this setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_傳送程度", DbType:="TinyInt NOT NULL")> _
    Public Property 傳送程度() As Byte
        Get
            Return Me._傳送程度
        End Get
        Set(value As Byte)
            If ((Me._傳送程度 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._傳送程度 = value
                Me.SendPropertyChanged("傳送程度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL, so a new object is saved with False unless this is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Column(Storage:="_作廢", DbType:="Bit NOT NULL")> _
    Public Property 作廢() As Boolean
        Get
            Return Me._作廢
        End Get
        Set(value As Boolean)
            If ((Me._作廢 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._作廢 = value
                Me.SendPropertyChanged("作廢")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before each field write so a tracking DataContext can keep the original values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, D15傳出.emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Runs after the write and builds new args carrying the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

End Namespace
