' Maps database tables and one result row shape to LINQ to SQL classes, and exposes the tables
' through a typed DataContext. DC613高底图DataContext opens its connection from the application's
' connection-string setting or from a connection the caller supplies, and each table property
' returns a Table(Of T) whose queries run when enumerated. The entity classes in DC613 carry Table
' and Column attributes that the shared AttributeMappingSource reads. They raise PropertyChanging
' before and PropertyChanged after every real value change, so the context's change tracker can
' collect edits for SubmitChanges. Lsp_Select統計產品配件異動結果 has column mappings but no table mapping
' and raises no events.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC612
''' <summary>
''' A row shape with ColumnAttributes but no TableAttribute, so GetTable cannot serve it and the
''' context never tracks changes to it. Its setters only assign, so editing an instance never
''' reaches the database.
''' </summary>
Public Class Lsp_Select統計產品配件異動結果

    Private _X42序號 As Integer

    Private _產品編號 As String

    ''' <summary>
    ''' Nullable because the column is plain Int without NOT NULL; a database NULL arrives as an
    ''' instance with HasValue = False rather than as 0.
    ''' </summary>
    Private _結餘數量 As System.Nullable(Of Integer)

    ''' <summary>
    ''' A non-nullable Date, matching "Date NOT NULL"; an unset instance holds Date.MinValue.
    ''' </summary>
    Private _最近異動日 As Date

    Private _最近序號 As Integer

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage names the backing field, so LINQ to SQL writes _X42序號 directly while materializing a
    ''' row and skips the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(value As Integer)
            ' The equality guard makes assigning the current value a no-op; in this class the only
            ' effect is skipping a redundant write.
            If ((Me._X42序號 = value) _
                        = False) Then
                Me._X42序號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False together with "NOT NULL" declares that a row always carries a product
    ''' number; at most 100 characters fit the NVarChar(100) column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(value As String)
            ' Shared String.Equals treats two Nothing values as equal and compares ordinally and
            ' case-sensitively, so "ab" to "AB" counts as a change while Nothing to Nothing does
            ' not.
            If (String.Equals(Me._產品編號, value) = False) Then
                Me._產品編號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘數量", DbType:="Int")> _
    Public Property 結餘數量() As System.Nullable(Of Integer)
        Get
            Return Me._結餘數量
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Calling Equals on the Nullable works even when it holds no value:
            ' Nothing.Equals(Nothing) is True, and Nothing.Equals(5) is False, so a null-to-value
            ' change is still detected.
            If (Me._結餘數量.Equals(value) = False) Then
                Me._結餘數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近異動日", DbType:="Date NOT NULL")> _
    Public Property 最近異動日() As Date
        Get
            Return Me._最近異動日
        End Get
        Set(value As Date)
            ' VB Date equality compares ticks, so 2 p.m. and midnight on the same day count as
            ' different here even though the Date column keeps only the day.
            If ((Me._最近異動日 = value) _
                        = False) Then
                Me._最近異動日 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int NOT NULL")> _
    Public Property 最近序號() As Integer
        Get
            Return Me._最近序號
        End Get
        Set(value As Integer)
            If ((Me._最近序號 = value) _
                        = False) Then
                Me._最近序號 = value
            End If
        End Set
    End Property
End Class
End Namespace
''' <summary>
''' The DatabaseAttribute gives the database name used by the attribute mapping; the connection
''' itself comes from the constructor used.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="pelvino")> _
Public Class DC613高底图DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared so the attribute metadata is read once and reused by every context instance built
    ''' through the constructors that take no MappingSource.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Reads the connection string from the application's settings each time a context is created,
    ''' so changing that setting affects new contexts only.
    ''' </summary>
    Public Sub New()
        MyBase.New(Global.frm.A1.My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub
    ''' <summary>
    ''' Accepts either a connection string or a file path to a database, as the DataContext base
    ''' constructor does, with the shared attribute mapping.
    ''' </summary>
    Public Sub New(connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    ''' <summary>
    ''' Uses a connection the caller already owns; the context uses it without opening a new one, so
    ''' the caller controls its lifetime.
    ''' </summary>
    Public Sub New(connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    ''' <summary>
    ''' Lets a caller replace the attribute mapping, for example with an XML mapping, while the
    ''' parameter shadows the shared field inside this constructor.
    ''' </summary>
    Public Sub New(connection As String, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    Public Sub New(connection As System.Data.IDbConnection, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    ''' <summary>
    ''' GetTable returns the context's single Table instance for that entity type; the type must
    ''' carry a TableAttribute or the call fails when the mapping is resolved.
    ''' </summary>
    Public ReadOnly Property X42高低图() As Global.System.Data.Linq.Table(Of frm.A1.DC613.X42高低图)
        Get
            Return Me.GetTable(Of frm.A1.DC613.X42高低图)()
        End Get
    End Property
    ''' <summary>
    ''' Same pattern: a query built on this Table is translated to SQL only when it is enumerated,
    ''' and entities fetched through it are tracked by this context.
    ''' </summary>
    Public ReadOnly Property D39高低图() As Global.System.Data.Linq.Table(Of frm.A1.DC613.D39高低图)
        Get
            Return Me.GetTable(Of frm.A1.DC613.D39高低图)()
        End Get
    End Property
    ''' <summary>
    ''' Inserts go through InsertOnSubmit on this Table and reach the database at SubmitChanges.
    ''' </summary>
    Public ReadOnly Property D18訂單高圖() As Global.System.Data.Linq.Table(Of frm.A1.DC613.D18訂單高圖)
        Get
            Return Me.GetTable(Of frm.A1.DC613.D18訂單高圖)()
        End Get
    End Property
    Public ReadOnly Property D19產品高圖() As Global.System.Data.Linq.Table(Of frm.A1.DC613.D19產品高圖)
        Get
            Return Me.GetTable(Of frm.A1.DC613.D19產品高圖)()
        End Get
    End Property
    ''' <summary>
    ''' All six table properties build nothing themselves; they defer entirely to GetTable.
    ''' </summary>
    Public ReadOnly Property MO高低图() As Global.System.Data.Linq.Table(Of frm.A1.DC613.MO高低图)
        Get
            Return Me.GetTable(Of frm.A1.DC613.MO高低图)()
        End Get
    End Property
    Public ReadOnly Property M1高图() As Global.System.Data.Linq.Table(Of frm.A1.DC613.M1高图)
        Get
            Return Me.GetTable(Of frm.A1.DC613.M1高图)()
        End Get
    End Property

End Class
Namespace DC613
''' <summary>
''' Entity for dbo.X42產品配件; implementing INotifyPropertyChanging lets the change tracker wait until
''' a property is about to change before it copies the original values.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X42產品配件")> _
Public Class X42高低图
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event, because
    ''' the tracker only needs to know that some change is coming, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _高图 As String

    Private _低图 As String

    ''' <summary>
    ''' Nullable because the Date column allows NULL; HasValue = False means no value was stored.
    ''' </summary>
    Private _上傳日期 As System.Nullable(Of Date)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The key is an identity column: IsDbGenerated leaves it out of INSERT statements, and
    ''' AutoSync.OnInsert reads the new value back into _序號 after SubmitChanges, so a new entity
    ''' shows 0 until then and, say, 57 afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            ' Skipping equal values keeps the tracker from marking the entity modified when
            ' nothing changed.
            If ((Me._序號 = value) _
                        = False) Then
                ' PropertyChanging must fire before the field is overwritten so the tracker can
                ' snapshot the old value; assigning the field without raising it leaves the edit
                ' out of SubmitChanges.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) holds at most two characters; the setter does not check length, so a longer
    ''' string is accepted here and SQL Server rejects it at submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only this class maps 上傳日期; the other classes that share 高图 and 低图 do not.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上傳日期", DbType:="Date")> _
    Public Property 上傳日期() As System.Nullable(Of Date)
        Get
            Return Me._上傳日期
        End Get
        Set(value As System.Nullable(Of Date))
            ' Nullable Equals treats two missing values as equal, so clearing an already empty
            ' date raises no events.
            If (Me._上傳日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上傳日期 = value
                Me.SendPropertyChanged("上傳日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can add work before changes; the shared empty-name arguments are
    ''' reused rather than allocated per call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs carries the property name, so bound controls refresh just
    ''' that property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Entity for East.D39工單明細, mapping only the identity key and the two NVarChar(2) columns with the
''' same change-notification pattern as X42高低图.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D39工單明細")> _
Public Class D39高低图
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _高图 As String

    Private _低图 As String

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Identity key again: values a caller assigns before insert are never sent, and the generated
    ''' value replaces them after SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(value As String)
            ' Unlike SQL Server's usual case-insensitive string compare, this check is
            ' case-sensitive, so changing only the case marks the entity modified.
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised once per changed property, before the assignment in each setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' No listener means no arguments are allocated at all.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Entity for East.D18訂單高圖: an identity key, two required text columns and ten optional
''' NVarChar(50) columns named with suffixes 1 to 9 and then A.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D18訂單高圖")> _
Public Class D18訂單高圖
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _客戶代號 As String

    Private _訂單號碼 As String

    Private _資料夾與檔名1 As String

    Private _資料夾與檔名2 As String

    Private _資料夾與檔名3 As String

    Private _資料夾與檔名4 As String

    Private _資料夾與檔名5 As String

    Private _資料夾與檔名6 As String

    Private _資料夾與檔名7 As String

    Private _資料夾與檔名8 As String

    Private _資料夾與檔名9 As String

    Private _資料夾與檔名A As String

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The key is named 序 here rather than 序號, but it behaves the same: database-generated and
    ''' synced back on insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) is non-Unicode and holds at most eight characters; NOT NULL with CanBeNull:=False
    ''' means a row needs this value before it is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30) and not nullable, so an insert with Nothing here fails at the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each of the ten columns is nullable and limited to 50 characters; any may be left Nothing
    ''' independently of the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名1", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名1() As String
        Get
            Return Me._資料夾與檔名1
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名1, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名1 = value
                Me.SendPropertyChanged("資料夾與檔名1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名2", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名2() As String
        Get
            Return Me._資料夾與檔名2
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名2, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名2 = value
                Me.SendPropertyChanged("資料夾與檔名2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名3", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名3() As String
        Get
            Return Me._資料夾與檔名3
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名3, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名3 = value
                Me.SendPropertyChanged("資料夾與檔名3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名4", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名4() As String
        Get
            Return Me._資料夾與檔名4
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名4, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名4 = value
                Me.SendPropertyChanged("資料夾與檔名4")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名5", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名5() As String
        Get
            Return Me._資料夾與檔名5
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名5, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名5 = value
                Me.SendPropertyChanged("資料夾與檔名5")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名6", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名6() As String
        Get
            Return Me._資料夾與檔名6
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名6, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名6 = value
                Me.SendPropertyChanged("資料夾與檔名6")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名7", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名7() As String
        Get
            Return Me._資料夾與檔名7
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名7, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名7 = value
                Me.SendPropertyChanged("資料夾與檔名7")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名8", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名8() As String
        Get
            Return Me._資料夾與檔名8
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名8, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名8 = value
                Me.SendPropertyChanged("資料夾與檔名8")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名9", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名9() As String
        Get
            Return Me._資料夾與檔名9
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名9, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名9 = value
                Me.SendPropertyChanged("資料夾與檔名9")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The tenth column uses suffix A, so code looping over these by name must go 1 to 9 and then
    ''' A.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名A", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名A() As String
        Get
            Return Me._資料夾與檔名A
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名A, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名A = value
                Me.SendPropertyChanged("資料夾與檔名A")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Identical in shape to the other entities' notifier, kept per class because each class
    ''' declares its own events.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Entity for East.D19產品高圖 with a composite key of 目標 and 序號; the tracker identifies a row by the
''' pair, so (3, 1) and (3, 2) are distinct rows.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D19產品高圖")> _
Public Class D19產品高圖
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _目標 As Integer

    Private _序號 As Integer

    Private _資料夾與檔名1 As String

    Private _資料夾與檔名2 As String

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Not database-generated: the caller must set this key before InsertOnSubmit, and a tracked
    ''' entity's key part should not be changed after loading.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目標", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 目標() As Integer
        Get
            Return Me._目標
        End Get
        Set(value As Integer)
            If ((Me._目標 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._目標 = value
                Me.SendPropertyChanged("目標")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike 序號 in the other classes, this one is neither identity nor synced; the caller supplies
    ''' it as the second half of the key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Two optional NVarChar(50) columns, each limited to 50 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名1", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名1() As String
        Get
            Return Me._資料夾與檔名1
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名1, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名1 = value
                Me.SendPropertyChanged("資料夾與檔名1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料夾與檔名2", DbType:="NVarChar(50)")> _
    Public Property 資料夾與檔名2() As String
        Get
            Return Me._資料夾與檔名2
        End Get
        Set(value As String)
            If (String.Equals(Me._資料夾與檔名2, value) = False) Then
                Me.SendPropertyChanging()
                Me._資料夾與檔名2 = value
                Me.SendPropertyChanged("資料夾與檔名2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before any of the four properties changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Entity for Stock.MO材料採購 mapping only an identity key and one NVarChar(2) column, so updates
''' through it can touch 高图 alone.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.MO材料採購")> _
Public Class MO高低图
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序號 As Integer

    Private _高图 As String

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Database-generated key read back after insert, so a new instance reads 0 until
    ''' SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' At most two characters; Nothing is allowed because the column has no NOT NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Same property-name notification as the other entities, raised after the field is assigned.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
