' LINQ to SQL entity classes, one per database table, map each class to a table through its Table
' attribute and each property to a column through its Column attribute. Each mapped setter does
' nothing if the new value equals the stored one. Otherwise it raises PropertyChanging with a
' shared empty-name argument before writing the backing field, then PropertyChanged with the
' property's name. A DataContext can use these events to track which entities are dirty before
' SubmitChanges. LX42產品選單 and X41產品分類 also carry an unmapped Boolean 選 for UI binding, which
' raises no events and is never persisted.
Imports System.Data.Linq.Mapping

Imports System.ComponentModel
Imports frm.A1.DC15
Namespace DC15
''' <summary>
''' Maps to dbo.LX42產品選單 with 序號 as the single-column primary key. Only the properties carrying a
''' Column attribute take part in queries and updates, so 選 is ignored by the mapping.
''' </summary>
<Table(Name:="dbo.LX42產品選單")> _
Public Class LX42產品選單
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every instance of this class and reused by every setter, so no new argument object
    ''' is allocated per change. Its property name is empty, so PropertyChanging handlers cannot
    ''' tell which member is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Named by Storage in the column attribute below, so LINQ to SQL writes loaded values straight
    ''' into this field and bypasses the setter. Loading a row therefore raises no change events.
    ''' </summary>
    Private _序號 As Integer

    Private _產品編號 As String

    Private _產品品名 As String

    Private _產品分類 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _X12序號 As Integer

    Private _收貨簡稱 As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Primary key, and not generated by the database, so the caller must supply it before an
    ''' insert. LINQ to SQL refuses to submit a changed identity member on an entity it already
    ''' tracks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' Guard so that assigning the value already held, for example 5 over 5, raises no
            ' events and leaves a tracked entity unmarked.
            If ((Me._序號 = value) _
                = False) Then
                ' Must run before the field is written so a change tracker listening to
                ' PropertyChanging can capture the original value. Swapping it with the assignment
                ' would hand the tracker the new value instead.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is NOT NULL and CanBeNull is False, so a new row whose 產品編號 is still Nothing
    ''' fails when it is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side. Nothing and "" count as
            ' different, so assigning "" to a field holding Nothing raises both events.
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable column of up to 100 characters. The setter does not check length; the database
    ''' applies the column size when the row is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")> _
    Public Property 產品分類() As String
        Get
            Return Me._產品分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar rather than NVarChar, so this column stores non-Unicode text of at most 8 characters
    ''' and cannot be null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer column that is not a key. The field starts at 0 on a new instance until it is
    ''' assigned or loaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")> _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X12序號 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收貨簡稱", DbType:="NVarChar(12)")> _
    Public Property 收貨簡稱() As String
        Get
            Return Me._收貨簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._收貨簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._收貨簡稱 = value
                Me.SendPropertyChanged("收貨簡稱")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can change how the notification is sent. It always passes the
    ''' shared empty-name argument.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A fresh argument carrying the property's name is built on each call, so PropertyChanged
    ''' handlers can tell which member changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub


    ''' <summary>
    ''' Plain field with no Storage mapping. Its value exists only in memory and is False for every
    ''' entity freshly loaded from the database.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' Bindable marks the property for data binding and Repaint asks a property grid to redraw on
    ''' change. The setter raises no PropertyChanged, so bound controls are not told of changes made
    ''' in code, and toggling it never marks the entity dirty.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property

End Class
''' <summary>
''' Maps to dbo.LX43產品庫存. X42序號 is the primary key, so each X42序號 value has at most one row here; no
''' association to another class is declared.
''' </summary>
<Table(Name:="dbo.LX43產品庫存")> _
Public Class LX43產品庫存
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _X42序號 As Integer

    ''' <summary>
    ''' Nullable because the 庫存量 column allows NULL. A database NULL arrives as Nothing rather than
    ''' 0.
    ''' </summary>
    Private _庫存量 As System.Nullable(Of Integer)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存量", DbType:="Int")> _
    Public Property 庫存量() As System.Nullable(Of Integer)
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal but Nothing and 0 as different.
            ' So assigning 0 when the field holds Nothing raises both events and writes 0.
            If (Me._庫存量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
''' <summary>
''' Maps to dbo.LX43產品異動明細 with 異動序號 as the primary key supplied by the caller. Every column here is
''' NOT NULL except 產品品名, 產品分類 and 產品型式.
''' </summary>
<Table(Name:="dbo.LX43產品異動明細")> _
Public Class LX43產品異動明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _異動序號 As Integer

    Private _產品編號 As String

    ''' <summary>
    ''' Backed by a SQL Date column, which stores only the day, so any time part set here is not
    ''' kept when the row is saved and reloaded.
    ''' </summary>
    Private _日期 As Date

    Private _數量 As Integer

    Private _異動狀態 As Byte

    Private _備註 As String

    Private _產品品名 As String

    Private _產品分類 As String

    Private _產品型式 As String

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _關聯序號 As Integer

    Private _X42序號 As Integer

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 異動序號() As Integer
        Get
            Return Me._異動序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._異動序號 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._異動序號 = value
                Me.SendPropertyChanged("異動序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")> _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            ' Compares the full Date value including time, so two values on the same day with
            ' different times count as a change even though the column would store them
            ' identically.
            If ((Me._日期 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._數量 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches the TinyInt column's range of 0 to 255, and the column cannot be null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
    Public Property 異動狀態() As Byte
        Get
            Return Me._異動狀態
        End Get
        Set(ByVal value As Byte)
            If ((Me._異動狀態 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._異動狀態 = value
                Me.SendPropertyChanged("異動狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL with CanBeNull False, so an insert with 備註 left as Nothing fails. Callers must
    ''' assign at least an empty string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")> _
    Public Property 產品分類() As String
        Get
            Return Me._產品分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品型式, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same non-Unicode, 8-character, non-null column as 客戶代號 in LX42產品選單.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike 客戶簡稱 in LX42產品選單, this column is NOT NULL, so it must be assigned before the row is
    ''' inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain non-null Integer column with no association declared in this mapping. It defaults to 0
    ''' until assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")> _
    Public Property 關聯序號() As Integer
        Get
            Return Me._關聯序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._關聯序號 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._關聯序號 = value
                Me.SendPropertyChanged("關聯序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-key Integer column here, unlike X42序號 in LX43產品庫存 where it is the primary key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
''' <summary>
''' Maps to dbo.X41產品分類. It is the only class here whose key is generated by the database rather
''' than supplied by the caller.
''' </summary>
<Table(Name:="dbo.X41產品分類")> _
Public Class X41產品分類
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _產品分類 As String

    Private _註解 As String

    Private _順序 As System.Nullable(Of Integer)

    Private _排序參數 As String

    Private _客戶類別 As String

    Private _分類業助 As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' IDENTITY with IsDbGenerated, so LINQ to SQL leaves this column out of INSERT statements.
    ''' AutoSync OnInsert reads the generated value back into _序 after SubmitChanges; for example, a
    ''' new entity holding 0 receives the identity value the database assigned.
    ''' </summary>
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

    ''' <summary>
    ''' Here 產品分類 is NOT NULL and limited to 16 characters, matching the size used for the nullable
    ''' 產品分類 columns in the other classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 產品分類() As String
        Get
            Return Me._產品分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_註解", DbType:="NVarChar(50)")> _
    Public Property 註解() As String
        Get
            Return Me._註解
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._註解, value) = False) Then
                Me.SendPropertyChanging()
                Me._註解 = value
                Me.SendPropertyChanged("註解")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable comparison: assigning Nothing over Nothing raises nothing, while Nothing
            ' over 3 or 3 over Nothing raises both events.
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no practical length limit, so any string length is accepted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_排序參數", DbType:="NVarChar(MAX)")> _
    Public Property 排序參數() As String
        Get
            Return Me._排序參數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._排序參數, value) = False) Then
                Me.SendPropertyChanging()
                Me._排序參數 = value
                Me.SendPropertyChanged("排序參數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶類別", DbType:="NVarChar(50)")> _
    Public Property 客戶類別() As String
        Get
            Return Me._客戶類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶類別, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶類別 = value
                Me.SendPropertyChanged("客戶類別")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類業助", DbType:="NVarChar(16)")> _
    Public Property 分類業助() As String
        Get
            Return Me._分類業助
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類業助, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類業助 = value
                Me.SendPropertyChanged("分類業助")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Same unmapped, in-memory selection flag as in LX42產品選單, defaulting to False for every loaded
    ''' or new entity.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' The same two attributes as on LX42產品選單.選, listed in the other order, which does not change
    ''' their effect.
    ''' </summary>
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
