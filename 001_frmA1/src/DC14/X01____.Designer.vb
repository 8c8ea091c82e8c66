Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC14
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X01人事資料")> _
Partial Public Class X01人事資料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
    End Sub

    Private _序 As Integer

    Private _代號 As String

    Private _姓名 As String

    Private _檔名前導 As String

    Private _身分證號 As String

    Private _出生日期 As System.Nullable(Of Date)

    Private _性別 As Boolean

    Private _學歷 As Byte

    Private _婚姻 As Boolean

    Private _住家電話 As String

    Private _行動電話 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _通訊地址 As String

    Private _電子信箱 As String

    Private _連絡人 As String

    Private _連絡人關係 As String

    Private _連絡人電話 As String

    Private _部門 As System.Nullable(Of Integer)

    Private _分機號碼 As String

    Private _職稱 As String

    Private _帳號 As String

    Private _密碼 As String

    Private _權限 As Integer

    Private _資料權限 As Byte

    Private _到職日期 As Date

    Private _離職日期 As System.Nullable(Of Date)

    Private _備註 As String

    Private _相片 As System.Data.Linq.Binary

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)")> _
    Public Property 檔名前導() As String
        Get
            Return Me._檔名前導
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檔名前導, value) = False) Then
                Me.SendPropertyChanging()
                Me._檔名前導 = value
                Me.SendPropertyChanged("檔名前導")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_身分證號", DbType:="VarChar(20)")> _
    Public Property 身分證號() As String
        Get
            Return Me._身分證號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._身分證號, value) = False) Then
                Me.SendPropertyChanging()
                Me._身分證號 = value
                Me.SendPropertyChanged("身分證號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出生日期", DbType:="Date")> _
    Public Property 出生日期() As System.Nullable(Of Date)
        Get
            Return Me._出生日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._出生日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出生日期 = value
                Me.SendPropertyChanged("出生日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_性別", DbType:="Bit NOT NULL")> _
    Public Property 性別() As Boolean
        Get
            Return Me._性別
        End Get
        Set(ByVal value As Boolean)
            If ((Me._性別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._性別 = value
                Me.SendPropertyChanged("性別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_學歷", DbType:="TinyInt NOT NULL")> _
    Public Property 學歷() As Byte
        Get
            Return Me._學歷
        End Get
        Set(ByVal value As Byte)
            If ((Me._學歷 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._學歷 = value
                Me.SendPropertyChanged("學歷")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_婚姻", DbType:="Bit NOT NULL")> _
    Public Property 婚姻() As Boolean
        Get
            Return Me._婚姻
        End Get
        Set(ByVal value As Boolean)
            If ((Me._婚姻 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._婚姻 = value
                Me.SendPropertyChanged("婚姻")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_住家電話", DbType:="NVarChar(16)")> _
    Public Property 住家電話() As String
        Get
            Return Me._住家電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._住家電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._住家電話 = value
                Me.SendPropertyChanged("住家電話")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_行動電話", DbType:="NVarChar(16)")> _
    Public Property 行動電話() As String
        Get
            Return Me._行動電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._行動電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._行動電話 = value
                Me.SendPropertyChanged("行動電話")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._郵遞區號, value) = False) Then
                Me.SendPropertyChanging()
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                Me.SendPropertyChanging()
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_通訊地址", DbType:="NVarChar(60)")> _
    Public Property 通訊地址() As String
        Get
            Return Me._通訊地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._通訊地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._通訊地址 = value
                Me.SendPropertyChanged("通訊地址")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._電子信箱, value) = False) Then
                Me.SendPropertyChanging()
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人", DbType:="NVarChar(12)")> _
    Public Property 連絡人() As String
        Get
            Return Me._連絡人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人 = value
                Me.SendPropertyChanged("連絡人")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人關係", DbType:="NVarChar(4)")> _
    Public Property 連絡人關係() As String
        Get
            Return Me._連絡人關係
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人關係, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人關係 = value
                Me.SendPropertyChanged("連絡人關係")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人電話", DbType:="NVarChar(32)")> _
    Public Property 連絡人電話() As String
        Get
            Return Me._連絡人電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._連絡人電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._連絡人電話 = value
                Me.SendPropertyChanged("連絡人電話")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="Int")> _
    Public Property 部門() As System.Nullable(Of Integer)
        Get
            Return Me._部門
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._部門.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分機號碼", DbType:="VarChar(4)")> _
    Public Property 分機號碼() As String
        Get
            Return Me._分機號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分機號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._分機號碼 = value
                Me.SendPropertyChanged("分機號碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職稱", DbType:="NVarChar(8)")> _
    Public Property 職稱() As String
        Get
            Return Me._職稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._職稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._職稱 = value
                Me.SendPropertyChanged("職稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._帳號, value) = False) Then
                Me.SendPropertyChanging()
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 密碼() As String
        Get
            Return Me._密碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._密碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._密碼 = value
                Me.SendPropertyChanged("密碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限", DbType:="Int NOT NULL")> _
    Public Property 權限() As Integer
        Get
            Return Me._權限
        End Get
        Set(ByVal value As Integer)
            If ((Me._權限 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._權限 = value
                Me.SendPropertyChanged("權限")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料權限", DbType:="TinyInt NOT NULL")> _
    Public Property 資料權限() As Byte
        Get
            Return Me._資料權限
        End Get
        Set(ByVal value As Byte)
            If ((Me._資料權限 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._資料權限 = value
                Me.SendPropertyChanged("資料權限")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到職日期", DbType:="Date NOT NULL")> _
    Public Property 到職日期() As Date
        Get
            Return Me._到職日期
        End Get
        Set(ByVal value As Date)
            If (Date.Compare(Me._到職日期, value) _
                        <> 0) Then
                Me.SendPropertyChanging()
                Me._到職日期 = value
                Me.SendPropertyChanged("到職日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="Date")> _
    Public Property 離職日期() As System.Nullable(Of Date)
        Get
            Return Me._離職日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._離職日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property 相片() As System.Data.Linq.Binary
        Get
            Return Me._相片
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._相片, value) = False) Then
                Me.SendPropertyChanging()
                Me._相片 = value
                Me.SendPropertyChanged("相片")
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

Namespace DC14
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.權限等級")> _
Partial Public Class 權限等級
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        Me._v權限內容 = New EntitySet(Of 權限內容)(AddressOf Me.attach_v權限內容, AddressOf Me.detach_v權限內容)
        Me._dbLS員工 = New EntitySet(Of LS員工)(AddressOf Me.attach_dbLS員工, AddressOf Me.detach_dbLS員工)
    End Sub

    Private _代號 As Integer

    Private _等級 As String

    Private _描述 As String

    Private _跨區 As Boolean

    Private _v權限內容 As EntitySet(Of 權限內容)

    Private _dbLS員工 As EntitySet(Of LS員工)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 代號() As Integer
        Get
            Return Me._代號
        End Get
        Set(ByVal value As Integer)
            If ((Me._代號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 等級() As String
        Get
            Return Me._等級
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級 = value
                Me.SendPropertyChanged("等級")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_描述", DbType:="NVarChar(30)")> _
    Public Property 描述() As String
        Get
            Return Me._描述
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._描述, value) = False) Then
                Me.SendPropertyChanging()
                Me._描述 = value
                Me.SendPropertyChanged("描述")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跨區", DbType:="Bit NOT NULL")> _
    Public Property 跨區() As Boolean
        Get
            Return Me._跨區
        End Get
        Set(ByVal value As Boolean)
            If ((Me._跨區 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._跨區 = value
                Me.SendPropertyChanged("跨區")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_權限內容", Storage:="_v權限內容", ThisKey:="代號", OtherKey:="代號")> _
    Public Property db權限內容() As EntitySet(Of 權限內容)
        Get
            Return Me._v權限內容
        End Get
        Set(ByVal value As EntitySet(Of 權限內容))
            Me._v權限內容.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_LS員工", Storage:="_dbLS員工", ThisKey:="代號", OtherKey:="權限代號")> _
    Public Property dbLS員工() As EntitySet(Of LS員工)
        Get
            Return Me._dbLS員工
        End Get
        Set(ByVal value As EntitySet(Of LS員工))
            Me._dbLS員工.Assign(value)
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

    Private Sub attach_v權限內容(ByVal entity As 權限內容)
        Me.SendPropertyChanging()
        entity.v權限等級 = Me
    End Sub

    Private Sub detach_v權限內容(ByVal entity As 權限內容)
        Me.SendPropertyChanging()
        entity.v權限等級 = Nothing
    End Sub

    Private Sub attach_dbLS員工(ByVal entity As LS員工)
        Me.SendPropertyChanging()
        entity.v權限等級 = Me
    End Sub

    Private Sub detach_dbLS員工(ByVal entity As LS員工)
        Me.SendPropertyChanging()
        entity.v權限等級 = Nothing
    End Sub
End Class
End Namespace
