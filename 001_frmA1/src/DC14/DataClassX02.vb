' Maps three database tables to LINQ to SQL entity classes. Every property setter compares the new
' value with the stored field and does nothing when they match. Otherwise it raises
' PropertyChanging before the write and PropertyChanged with the property name after it, so a
' DataContext tracking these objects can capture the original values first. 權限內容 and LS員工 each
' hold an EntityRef to a 權限等級. Their v權限等級 setters keep both sides of that link in step and copy
' the parent's 代號 into the local key field. Each foreign-key property refuses direct changes once
' its reference has been loaded or assigned.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC14
''' <summary>
''' Each instance is one row of VPublic.權限內容, keyed by the database-generated 序 and tied through 代號
''' to one 權限等級 row.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.權限內容")> _
Public Class 權限內容
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' so listeners learn that the object is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _代號 As Integer

    Private _項目 As String

    Private _權限 As Integer

    ''' <summary>
    ''' Holds the related 權限等級, which is loaded lazily or assigned. _代號 must always equal that
    ''' entity's 代號 whenever HasLoadedOrAssignedValue is True.
    ''' </summary>
    Private _db權限等級 As EntityRef(Of 權限等級)

    Public Sub New()
        MyBase.New()
        ' Starts the reference empty, with no entity and HasLoadedOrAssignedValue False, so the 代號
        ' setter accepts direct values until the association is touched.
        Me._db權限等級 = New EntityRef(Of 權限等級)()
    End Sub

    ''' <summary>
    ''' Identity primary key. The database generates it, and AutoSync.OnInsert writes the generated
    ''' number back after insert, replacing whatever was set beforehand.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Guard so that assigning the current value raises no events and the change tracker
            ' does not record a change that didn't happen.
            If ((Me._序 = value) _
                        = False) Then
                ' The changing notification must come before the write so a tracker can snapshot
                ' the old value. The changed notification follows it.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="Int NOT NULL")> _
    Public Property 代號() As Integer
        Get
            Return Me._代號
        End Get
        Set(ByVal value As Integer)
            If ((Me._代號 = value) _
                        = False) Then
                ' Once the association is loaded or assigned, the key must be changed through
                ' v權限等級. A direct change would make _代號 disagree with the referenced entity, so
                ' ForeignKeyReferenceAlreadyHasValueException is thrown and nothing is written.
                If Me._db權限等級.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The NOT NULL and length-8 limits are not checked here; the database enforces them on submit.
    ''' The shared String.Equals tolerates Nothing on either side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string compare unequal here, so switching between them does
            ' raise both events.
            If (String.Equals(Me._項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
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

    ''' <summary>
    ''' Links 代號 here to 代號 on 權限等級. With DeleteOnNull True, setting v權限等級 to Nothing marks this row
    ''' for deletion on submit instead of leaving it without a parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_權限內容", Storage:="_db權限等級", ThisKey:="代號", OtherKey:="代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
    Public Property v權限等級() As 權限等級
        Get
            Return Me._db權限等級.Entity
        End Get
        Set(ByVal value As 權限等級)
            Dim previousValue As 權限等級 = Me._db權限等級.Entity
            ' Also runs when the reference was never loaded or assigned, so assigning the same
            ' entity to an untouched reference still records the assignment.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._db權限等級.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old parent is detached first. Entity is cleared before removing this row
                ' from its db權限內容 collection, so during the removal this object no longer points
                ' at the old parent.
                If (Not (previousValue) Is Nothing) Then
                    Me._db權限等級.Entity = Nothing
                    previousValue.db權限內容.Remove(Me)
                End If
                Me._db權限等級.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Joins the new parent's collection and writes the parent's key straight into
                    ' _代號. The 代號 setter would throw here because the reference now has a value.
                    ' Example: assigning a 權限等級 whose 代號 is 3 leaves 代號 reading 3.
                    value.db權限內容.Add(Me)
                    Me._代號 = value.代號
                Else
                    ' CType(Nothing, Integer) is 0, so clearing the reference leaves 代號 at 0.
                    Me._代號 = CType(Nothing, Integer)
                End If
                ' Only v權限等級 is announced. The matching change to _代號 raises no PropertyChanged of
                ' its own.
                Me.SendPropertyChanged("v權限等級")
            End If
        End Set
    End Property

#Region "INotifyPropertyChanged 成員"
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "INotifyPropertyChanging 成員"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
#End Region

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing field VB creates for the event. It is Nothing when
        ' no handler is attached, and then nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is built per call so each notification carries the name of the property
    ''' that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
''' <summary>
''' Each instance is one row of dbo.LS員工. The primary key is the pair 權限代號 plus 員工序號, and 權限代號 also
''' serves as the foreign key to 權限等級.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LS員工")>  _
Public Class LS員工
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _權限代號 As Integer

    Private _權限等級 As String

    Private _員工序號 As Integer

    Private _員工代號 As String

    Private _員工姓名 As String

    Private _員工帳號 As String

    Private _v權限等級 As EntityRef(Of 權限等級)

    Public Sub New()
        MyBase.New()
        Me._v權限等級 = New EntityRef(Of 權限等級)()
    End Sub

    ''' <summary>
    ''' Half of the composite key. Unlike 序 elsewhere it is not generated, so the caller or the
    ''' v權限等級 setter must supply it before insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限代號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 權限代號() As Integer
        Get
            Return Me._權限代號
        End Get
        Set(ByVal value As Integer)
            If ((Me._權限代號 = value) _
                        = False) Then
                ' Same rule as 代號 in 權限內容: after the reference is loaded or assigned, change the
                ' key only through v權限等級.
                If Me._v權限等級.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._權限代號 = value
                Me.SendPropertyChanged("權限代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A plain text column with no tie to the v權限等級 reference. Setting it leaves 權限代號 and the
    ''' association unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 權限等級() As String
        Get
            Return Me._權限等級
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._權限等級, value) = False) Then
                Me.SendPropertyChanging()
                Me._權限等級 = value
                Me.SendPropertyChanged("權限等級")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second half of the composite key. The same 員工序號 may repeat under different 權限代號 values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_員工序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 員工序號() As Integer
        Get
            Return Me._員工序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._員工序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._員工序號 = value
                Me.SendPropertyChanged("員工序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_員工代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 員工代號() As String
        Get
            Return Me._員工代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._員工代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._員工代號 = value
                Me.SendPropertyChanged("員工代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_員工姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 員工姓名() As String
        Get
            Return Me._員工姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._員工姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._員工姓名 = value
                Me.SendPropertyChanged("員工姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_員工帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 員工帳號() As String
        Get
            Return Me._員工帳號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._員工帳號, value) = False) Then
                Me.SendPropertyChanging()
                Me._員工帳號 = value
                Me.SendPropertyChanged("員工帳號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matches 權限代號 here against 代號 on 權限等級. There is no DeleteOnNull, so setting Nothing only
    ''' clears the key and does not delete the employee row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="權限等級_LS員工", Storage:="_v權限等級", ThisKey:="權限代號", OtherKey:="代號", IsForeignKey:=True)> _
    Public Property v權限等級() As 權限等級
        Get
            Return Me._v權限等級.Entity
        End Get
        Set(ByVal value As 權限等級)
            Dim previousValue As 權限等級 = Me._v權限等級.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v權限等級.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Same detach order as in 權限內容, but against the old parent's dbLS員工 collection.
                If (Not (previousValue) Is Nothing) Then
                    Me._v權限等級.Entity = Nothing
                    previousValue.dbLS員工.Remove(Me)
                End If
                Me._v權限等級.Entity = value
                If (Not (value) Is Nothing) Then
                    value.dbLS員工.Add(Me)
                    ' The parent's 代號 becomes this row's 權限代號, which is part of the primary key.
                    ' Example: a parent with 代號 5 gives 權限代號 5.
                    Me._權限代號 = value.代號
                Else
                    ' Clearing the reference sets 權限代號 to 0, which also changes the key this row
                    ' would be saved under.
                    Me._權限代號 = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("v權限等級")
            End If
        End Set
    End Property

#Region "INotifyPropertyChanged 成員"
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "INotifyPropertyChanging 成員"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
#End Region

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'薪資所需資料庫中人事資料連結
<Table(Name:="dbo.X01人事資料")>
Public Class X01人事資料_B薪資
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared empty-name args, as in the other classes, reused for every PropertyChanging raise.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each field backs one column. Columns without NOT NULL that hold dates or bits use Nullable
    ''' fields, so Nothing stands for database NULL.
    ''' </summary>
    Private _序 As Integer
    Private _代號 As String
    Private _姓名 As String
    Private _身分證號 As String
    Private _出生日期 As Nullable(Of Date)
    Private _性別 As Nullable(Of Boolean)
    Private _住家電話 As String
    Private _行動電話 As String
    Private _郵遞區號 As String
    Private _縣市鄉鎮 As String
    Private _通訊地址 As String
    Private _電子信箱 As String
    Private _連絡人 As String
    Private _連絡人關係 As String
    Private _連絡人電話 As String
    Private _部門 As String
    Private _分機號碼 As String
    Private _職稱 As String
    Private _帳號 As String
    Private _密碼 As String
    Private _權限 As Integer
    Private _到職日期 As Date
    ''' <summary>
    ''' Nothing here is written as NULL in the nullable SmallDateTime column.
    ''' </summary>
    Private _離職日期 As Nullable(Of Date)
    Private _備註 As String
    Private _相片 As Binary

    ''' <summary>
    ''' This class has no associations, so the constructor has no reference to prepare.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Database-generated identity key, refreshed from the database after insert just like 序 in
    ''' 權限內容.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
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

    <Column(Storage:="_身分證號", DbType:="NVarChar(20)")>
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

    <Column(Storage:="_出生日期", DbType:="SmallDateTime")>
    Public Property 出生日期() As Nullable(Of Date)
        Get
            Return Me._出生日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and otherwise compares the dates.
            ' Setting Nothing twice raises events only the first time.
            If (_出生日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._出生日期 = value
                Me.SendPropertyChanged("出生日期")
            End If
        End Set
    End Property

    <Column(Storage:="_性別", DbType:="Bit")>
    Public Property 性別() As Nullable(Of Boolean)
        Get
            Return Me._性別
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Three distinct states, True, False and Nothing, each compared separately, so moving
            ' from False to Nothing counts as a change.
            If (_性別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._性別 = value
                Me.SendPropertyChanged("性別")
            End If
        End Set
    End Property

    <Column(Storage:="_住家電話", DbType:="NVarChar(16)")>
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

    <Column(Storage:="_行動電話", DbType:="NVarChar(16)")>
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

    <Column(Storage:="_郵遞區號", DbType:="NVarChar(6)")>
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

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(12)")>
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

    <Column(Storage:="_通訊地址", DbType:="NVarChar(60)")>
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

    <Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>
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

    <Column(Storage:="_連絡人", DbType:="NVarChar(12)")>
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

    <Column(Storage:="_連絡人關係", DbType:="NVarChar(4)")>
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

    <Column(Storage:="_連絡人電話", DbType:="NVarChar(32)")>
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

    <Column(Storage:="_部門", DbType:="NVarChar(6)")>
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    <Column(Storage:="_分機號碼", DbType:="NChar(4)")>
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

    <Column(Storage:="_職稱", DbType:="NVarChar(6)")>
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

    ''' <summary>
    ''' NOT NULL with CanBeNull False, but the setter accepts Nothing; the database rejects it on
    ''' submit.
    ''' </summary>
    <Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)>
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

    <Column(Storage:="_權限", DbType:="Int NOT NULL")>
    Public Property 權限() As Integer
        Get
            Return Me._權限
        End Get
        Set(ByVal value As Integer)
            If ((Me._權限 = value) = False) Then
                Me.SendPropertyChanging()
                Me._權限 = value
                Me.SendPropertyChanged("權限")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Not nullable, so a new instance holds Date's default value, which lies outside the
    ''' SmallDateTime range. It must be set before insert or the submit fails.
    ''' </summary>
    <Column(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL")>
    Public Property 到職日期() As Date
        Get
            Return Me._到職日期
        End Get
        Set(ByVal value As Date)
            ' Date equality compares the full value including time, so the same day at a different
            ' time counts as a change.
            If ((Me._到職日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._到職日期 = value
                Me.SendPropertyChanged("到職日期")
            End If
        End Set
    End Property

    <Column(Storage:="_離職日期", DbType:="SmallDateTime")>
    Public Property 離職日期() As Nullable(Of Date)
        Get
            Return Me._離職日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (_離職日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unbounded text column. As with the other strings, the setter compares by value with no
    ''' length check.
    ''' </summary>
    <Column(Storage:="_備註", DbType:="NVarChar(MAX)")>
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

    ''' <summary>
    ''' UpdateCheck.Never leaves the photo out of the optimistic concurrency check on update, so a
    ''' concurrent change to it alone causes no conflict.
    ''' </summary>
    <Column(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>
    Public Property 相片() As Binary
        Get
            Return Me._相片
        End Get
        Set(ByVal value As Binary)
            ' Object.Equals handles Nothing on either side before comparing the two Binary values.
            If (Object.Equals(Me._相片, value) = False) Then
                Me.SendPropertyChanging()
                Me._相片 = value
                Me.SendPropertyChanged("相片")
            End If
        End Set
    End Property

#Region "INotifyPropertyChanged 成員"
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "INotifyPropertyChanging 成員"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
#End Region

    ''' <summary>
    ''' Raises the changing event only when a handler is attached, reusing the shared empty-name
    ''' args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raises the changed event with the given property name only when a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
