' Maps two database tables to LINQ to SQL entity classes. D34印刷明細 is a change-tracked row: each
' column setter compares the new value with the stored one and, when they differ, raises
' PropertyChanging, writes the field, then raises PropertyChanged with the property name. Its
' D39序號 column and its vD39工單明細 reference describe the same link to a D39工單明細 row. The reference
' setter keeps the key field in step with the reference. The key setter refuses changes once the
' reference is loaded or assigned. VC02工單組別 is a plain mapped class with no notifications and no
' primary key.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC64
''' <summary>
''' Binds the class to the East.D34印刷明細 table; through the two interfaces a DataContext is told of
''' edits as they happen, instead of having to keep and compare copies of the original values.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.D34印刷明細")>  _
Public Class D34印刷明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' event, so listeners learn that the entity is about to change but not which property, and no
    ''' allocation is made per set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _D39序號 As Integer
    
    Private _紙張厚薄 As Byte
    
    Private _付印規格 As String
    
    Private _付印尺寸 As String
    
    Private _付印模數 As Decimal
    
    Private _計價基數 As Integer
    
    Private _基本量 As Integer
    
    Private _印刷名稱 As String
    
    Private _印刷方式 As Byte
    
    Private _計價色數 As Decimal
    
    Private _印刷正數 As Integer
    
    Private _印刷校車 As Integer
    
    Private _加工放損 As Integer
    
    Private _前版數 As Integer
    
    Private _後版數 As Integer
    
    Private _磅數 As String
    
    Private _紙別名稱 As String
    
    Private _來紙尺寸 As String
    
    Private _裁切開數 As Integer
    
    Private _張數 As Integer
    
    Private _版到 As Boolean
    
    Private _已裁 As Boolean
    
    Private _反印 As Boolean
    
    Private _印刷版號 As String
    
    ''' <summary>
    ''' Holds the parent D39工單明細 object; its HasLoadedOrAssignedValue flag decides whether D39序號 may
    ''' still be set directly.
    ''' </summary>
    Private _vD39工單明細 As EntityRef(Of D39工單明細)
    
    Public Sub New()
        MyBase.New
        ' EntityRef is a structure; assigning a fresh one here makes the starting state explicit:
        ' no entity and HasLoadedOrAssignedValue False, so D39序號 can be set freely until a parent
        ' is attached or loaded.
        Me._vD39工單明細 = New EntityRef(Of D39工單明細)
    End Sub
    
    ''' <summary>
    ''' The key is an identity column produced by the database: LINQ to SQL leaves it out of INSERT
    ''' statements and, because of AutoSync OnInsert, reads the generated number back into _序 after
    ''' the insert, so a new object shows 0 until SubmitChanges succeeds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' PropertyChanging is raised before the write so the change tracker can capture the
            ' row's original values first; writing first would record the new value as the
            ' original. Setting the same number again raises nothing.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set
            If ((Me._D39序號 = value)  _
                        = false) Then
                ' Once a parent object is loaded or assigned, the key may change only through
                ' vD39工單明細, so the object and the number cannot disagree; after assigning a parent
                ' whose 序號 is 7, setting D39序號 to 8 throws, while setting 7 again fails the
                ' equality test above and does nothing.
                If Me._vD39工單明細.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>  _
    Public Property 紙張厚薄() As Byte
        Get
            Return Me._紙張厚薄
        End Get
        Set
            If ((Me._紙張厚薄 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._紙張厚薄 = value
                Me.SendPropertyChanged("紙張厚薄")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable text of at most 14 characters; nothing here checks the length, so the limit is
    ''' applied only on the database side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")>  _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set
            ' String.Equals compares ordinally and treats Nothing and an empty string as
            ' different, so replacing Nothing with "" counts as a change and raises both events,
            ' whereas VB's = operator would treat the two as equal.
            If (String.Equals(Me._付印規格, value) = false) Then
                Me.SendPropertyChanging
                Me._付印規格 = value
                Me.SendPropertyChanged("付印規格")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")>  _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set
            If (String.Equals(Me._付印尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._付印尺寸 = value
                Me.SendPropertyChanged("付印尺寸")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(9,2) holds at most seven digits before the point and two after, though the property
    ''' itself accepts any Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="Decimal(9,2) NOT NULL")>  _
    Public Property 付印模數() As Decimal
        Get
            Return Me._付印模數
        End Get
        Set
            ' Decimal equality ignores scale: 1.5 and 1.50 compare equal, so setting 1.50 over 1.5
            ' raises no events and the field keeps 1.5.
            If ((Me._付印模數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._付印模數 = value
                Me.SendPropertyChanged("付印模數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")>  _
    Public Property 計價基數() As Integer
        Get
            Return Me._計價基數
        End Get
        Set
            If ((Me._計價基數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價基數 = value
                Me.SendPropertyChanged("計價基數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
    Public Property 基本量() As Integer
        Get
            Return Me._基本量
        End Get
        Set
            If ((Me._基本量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本量 = value
                Me.SendPropertyChanged("基本量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other text columns this one is declared non-null, yet the setter still accepts
    ''' Nothing; a row must carry a value here before it is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 印刷名稱() As String
        Get
            Return Me._印刷名稱
        End Get
        Set
            If (String.Equals(Me._印刷名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷名稱 = value
                Me.SendPropertyChanged("印刷名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")>  _
    Public Property 印刷方式() As Byte
        Get
            Return Me._印刷方式
        End Get
        Set
            If ((Me._印刷方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷方式 = value
                Me.SendPropertyChanged("印刷方式")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney is a four-decimal money type on the database side, mapped to Decimal here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價色數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 計價色數() As Decimal
        Get
            Return Me._計價色數
        End Get
        Set
            If ((Me._計價色數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價色數 = value
                Me.SendPropertyChanged("計價色數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷正數", DbType:="Int NOT NULL")>  _
    Public Property 印刷正數() As Integer
        Get
            Return Me._印刷正數
        End Get
        Set
            If ((Me._印刷正數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷正數 = value
                Me.SendPropertyChanged("印刷正數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷校車", DbType:="Int NOT NULL")>  _
    Public Property 印刷校車() As Integer
        Get
            Return Me._印刷校車
        End Get
        Set
            If ((Me._印刷校車 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._印刷校車 = value
                Me.SendPropertyChanged("印刷校車")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工放損", DbType:="Int NOT NULL")>  _
    Public Property 加工放損() As Integer
        Get
            Return Me._加工放損
        End Get
        Set
            If ((Me._加工放損 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._加工放損 = value
                Me.SendPropertyChanged("加工放損")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL")>  _
    Public Property 前版數() As Integer
        Get
            Return Me._前版數
        End Get
        Set
            If ((Me._前版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._前版數 = value
                Me.SendPropertyChanged("前版數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL")>  _
    Public Property 後版數() As Integer
        Get
            Return Me._後版數
        End Get
        Set
            If ((Me._後版數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._後版數 = value
                Me.SendPropertyChanged("後版數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set
            If (String.Equals(Me._磅數, value) = false) Then
                Me.SendPropertyChanging
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
    Public Property 紙別名稱() As String
        Get
            Return Me._紙別名稱
        End Get
        Set
            If (String.Equals(Me._紙別名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._紙別名稱 = value
                Me.SendPropertyChanged("紙別名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>  _
    Public Property 來紙尺寸() As String
        Get
            Return Me._來紙尺寸
        End Get
        Set
            If (String.Equals(Me._來紙尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._來紙尺寸 = value
                Me.SendPropertyChanged("來紙尺寸")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL")>  _
    Public Property 裁切開數() As Integer
        Get
            Return Me._裁切開數
        End Get
        Set
            If ((Me._裁切開數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._裁切開數 = value
                Me.SendPropertyChanged("裁切開數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
    Public Property 張數() As Integer
        Get
            Return Me._張數
        End Get
        Set
            If ((Me._張數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._張數 = value
                Me.SendPropertyChanged("張數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit columns map to Boolean; a new object starts with False in 版到, 已裁 and 反印 until they are
    ''' set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit NOT NULL")>  _
    Public Property 版到() As Boolean
        Get
            Return Me._版到
        End Get
        Set
            If ((Me._版到 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._版到 = value
                Me.SendPropertyChanged("版到")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已裁", DbType:="Bit NOT NULL")>  _
    Public Property 已裁() As Boolean
        Get
            Return Me._已裁
        End Get
        Set
            If ((Me._已裁 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已裁 = value
                Me.SendPropertyChanged("已裁")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_反印", DbType:="Bit NOT NULL")>  _
    Public Property 反印() As Boolean
        Get
            Return Me._反印
        End Get
        Set
            If ((Me._反印 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._反印 = value
                Me.SendPropertyChanged("反印")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版號", DbType:="NVarChar(30)")>  _
    Public Property 印刷版號() As String
        Get
            Return Me._印刷版號
        End Get
        Set
            If (String.Equals(Me._印刷版號, value) = false) Then
                Me.SendPropertyChanging
                Me._印刷版號 = value
                Me.SendPropertyChanged("印刷版號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Links D39序號 here to 序號 on D39工單明細. DeleteOnNull True makes LINQ to SQL delete this row on
    ''' SubmitChanges when the reference is set to Nothing, instead of leaving a row without a
    ''' parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D39工單明細_D34印刷明細", Storage:="_vD39工單明細", ThisKey:="D39序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
    Public Property vD39工單明細() As D39工單明細
        Get
            ' Reading Entity may trigger a deferred load of the parent when the object is attached
            ' to a DataContext that allows one.
            Return Me._vD39工單明細.Entity
        End Get
        Set
            Dim previousValue As D39工單明細 = Me._vD39工單明細.Entity
            ' The second test lets the setter run even for an equal value while nothing has been
            ' loaded or assigned; for a new object with D39序號 5 and an untouched reference,
            ' assigning Nothing still gets through, marks the reference as assigned and resets the
            ' key to 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._vD39工單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Detaches from the previous parent first: this side's Entity is cleared before
                ' that parent's dbD34印刷明細, so anything reading this side during that update
                ' already sees no link.
                If (Not (previousValue) Is Nothing) Then
                    Me._vD39工單明細.Entity = Nothing
                    previousValue.dbD34印刷明細 = Nothing
                End If
                Me._vD39工單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The new parent's dbD34印刷明細 is pointed back at this row, keeping both ends of
                    ' the link consistent in memory before anything is saved.
                    value.dbD34印刷明細 = Me
                    ' The key is copied straight into the field, bypassing the D39序號 setter, which
                    ' would throw here because the reference now holds an assigned value; no
                    ' separate D39序號 change event is raised.
                    Me._D39序號 = value.序號
                Else
                    ' CType(Nothing, Integer) is 0, so clearing the parent leaves D39序號 at 0.
                    Me._D39序號 = CType(Nothing,Integer)
                End If
                ' A single PropertyChanging precedes the whole swap, so the tracker snapshots the
                ' row once even though both the reference and the key change.
                Me.SendPropertyChanged("vD39工單明細")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable, so a subclass can run its own work before every change that the setters report.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike SendPropertyChanging, this builds new args carrying the property name, so a listener
    ''' can tell which value changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps East.VC02工單組別 with no primary key and no change notifications; LINQ to SQL can read such
''' rows but refuses to insert, update or delete them through a DataContext, so these setters only
''' fill objects built from query results or in code.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VC02工單組別")>  _
Public Class VC02工單組別
    
    Private _工單編號 As String
    
    Private _工單組別 As Integer
    
    Private _工單名稱 As String
    
    Private _筆數 As Integer
    
    Private _模數 As Decimal
    
    ''' <summary>
    ''' VarChar rather than NVarChar, non-null, at most 12 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            ' The equality checks in these setters guard no side effect; assigning an equal value
            ' simply leaves the field as it is.
            If (String.Equals(Me._工單編號, value) = false) Then
                Me._工單編號 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
    Public Property 工單組別() As Integer
        Get
            Return Me._工單組別
        End Get
        Set
            If ((Me._工單組別 = value)  _
                        = false) Then
                Me._工單組別 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set
            If (String.Equals(Me._工單名稱, value) = false) Then
                Me._工單名稱 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int NOT NULL")>  _
    Public Property 筆數() As Integer
        Get
            Return Me._筆數
        End Get
        Set
            If ((Me._筆數 = value)  _
                        = false) Then
                Me._筆數 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money keeps four decimal places in the database, whereas 付印模數 in D34印刷明細 maps to a
    ''' two-decimal column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Money NOT NULL")>  _
    Public Property 模數() As Decimal
        Get
            Return Me._模數
        End Get
        Set
            If ((Me._模數 = value)  _
                        = false) Then
                Me._模數 = value
            End If
        End Set
    End Property
End Class

End Namespace
