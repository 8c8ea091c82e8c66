' Defines a LINQ to SQL context over one receivables database, along with the two entity classes
' it exposes. The context sits outside the DC31B namespace and hands out a monthly receivables
' table and a receipt write-off detail table through GetTable. Its one query method filters the
' detail table by customer and write-off month. VA7應收月結 has a key and raises change notifications
' so the context can track edits to it, while VA2收款沖銷明細L is a keyless set of auto-properties used
' for reading. Queries reach the database only when their results are enumerated.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Database(Name:="ixmelix")>
Public Class DC31B應收帳款DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared by every instance, so the attribute metadata is built once rather than per context.
    ''' The overloads that take a MappingSource use the caller's instead.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Uses the connection string from application settings. The other overloads let a caller
    ''' supply its own string or an already created connection.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.欣興印刷ConnectionString1, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each access returns the context's table for the entity; a query built on it issues no SQL
    ''' until it is enumerated.
    ''' </summary>
    Public ReadOnly Property VA7應收月結() As System.Data.Linq.Table(Of Global.frm.A1.DC31B.VA7應收月結)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31B.VA7應收月結)()
        End Get
    End Property

    Public ReadOnly Property VA2收款沖銷明細L() As System.Data.Linq.Table(Of Global.frm.A1.DC31B.VA2收款沖銷明細L)
        Get
            Return Me.GetTable(Of Global.frm.A1.DC31B.VA2收款沖銷明細L)()
        End Get
    End Property

''' <summary>
''' Returns the work-order numbers of the detail rows for one customer and one write-off month. The
''' month is compared against the NChar(4) 沖銷年月 column. No Distinct is applied, so a work order
''' appears once per matching row, and no match gives an empty array.
''' </summary>
Function Take_客戶月份工單編號(ByVal ss客代 As String, ByVal ssYYMM As String) As String()
    ' The filter runs as SQL when ToArray enumerates it, so the comparison with "0" follows the
    ' database collation and keeps only numbers that sort after "0".
    Dim q = From r In VA2收款沖銷明細L
            Where r.客戶代號 = ss客代 AndAlso r.沖銷年月 = ssYYMM AndAlso r.工單編號 > "0"
            Select r.工單編號
    Return q.ToArray
End Function
End Class

Namespace DC31B
''' <summary>
''' The primary key on 月份 is what LINQ to SQL requires before it will update or delete rows of this
''' class through SubmitChanges. Each setter reports changes so the context snapshots only entities
''' that are actually edited.
''' </summary>
<Table(Name:="Account.VA7應收月結")> _
Public Class VA7應收月結
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One instance is reused for every PropertyChanging event. The name stays empty because the
    ''' context only needs to know a change is coming so it can save the original values.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Private _月份 As String
    Private _未稅應收 As System.Nullable(Of Integer)
    Private _稅額 As System.Nullable(Of Integer)
    Private _含稅應收 As System.Nullable(Of Integer)
    Private _折讓 As System.Nullable(Of Integer)
    Private _已收款 As System.Nullable(Of Integer)
    Private _未收款 As System.Nullable(Of Integer)
    <Column(Storage:="_月份", DbType:="Char(4)", IsPrimaryKey:=True)>
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set(ByVal value As String)
            ' Raises PropertyChanging before the field is overwritten and PropertyChanged after.
            ' Equal values do nothing, so assigning the current value does not mark the entity as
            ' modified.
            If String.Equals(Me._月份, value) = False Then
                Me.SendPropertyChanging()
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property
    <Column(Storage:="_未稅應收", DbType:="Int")>
    Public Property 未稅應收() As System.Nullable(Of Integer)
        Get
            Return Me._未稅應收
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so setting Nothing on a null
            ' field raises no events, while setting 5 raises both.
            If Me._未稅應收.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._未稅應收 = value
                Me.SendPropertyChanged("未稅應收")
            End If
        End Set
    End Property

    <Column(Storage:="_稅額", DbType:="Int")>
    Public Property 稅額() As System.Nullable(Of Integer)
        Get
            Return Me._稅額
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._稅額.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._稅額 = value
                Me.SendPropertyChanged("稅額")
            End If
        End Set
    End Property
    <Column(Storage:="_含稅應收", DbType:="Int")>
    Public Property 含稅應收() As System.Nullable(Of Integer)
        Get
            Return Me._含稅應收
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._含稅應收.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._含稅應收 = value
                Me.SendPropertyChanged("含稅應收")
            End If
        End Set
    End Property

    <Column(Storage:="_折讓", DbType:="Int")>
    Public Property 折讓() As System.Nullable(Of Integer)
        Get
            Return Me._折讓
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._折讓.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._折讓 = value
                Me.SendPropertyChanged("折讓")
            End If
        End Set
    End Property

    <Column(Storage:="_已收款", DbType:="Int")>
    Public Property 已收款() As System.Nullable(Of Integer)
        Get
            Return Me._已收款
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._已收款.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._已收款 = value
                Me.SendPropertyChanged("已收款")
            End If
        End Set
    End Property
    <Column(Storage:="_未收款", DbType:="Int")>
    Public Property 未收款() As System.Nullable(Of Integer)
        Get
            Return Me._未收款
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._未收款.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._未收款 = value
                Me.SendPropertyChanged("未收款")
            End If
        End Set
    End Property
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Overridable so a derived class can extend it; every setter calls it before writing its
    ''' field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not Me.PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not Me.PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

''' <summary>
''' Declares no primary key and no change notification, so the context can query these rows but
''' SubmitChanges cannot insert, update or delete them.
''' </summary>
<Table(Name:="Account.VA2收款沖銷明細L")> _
Public Class VA2收款沖銷明細L
    <Column(Storage:="_收款序號", DbType:="Int NOT NULL")>
    Public Property 收款序號 As Integer
    <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號 As String
    <Column(Storage:="_收款日期", DbType:="SmallDateTime NOT NULL")>
    Public Property 收款日期 As Date
    <Column(Storage:="_收款方式", DbType:="TinyInt NOT NULL")>
    Public Property 收款方式 As Byte
    <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")>
    Public Property 款項類別 As Byte
    <Column(Storage:="_收款金額", DbType:="Int NOT NULL")>
    Public Property 收款金額 As Integer
    <Column(Storage:="_收款備註", DbType:="NVarChar(200)")>
    Public Property 收款備註 As String
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 客戶簡稱 As String
    <Column(Storage:="_沖銷年月", DbType:="NChar(4) NOT NULL", CanBeNull:=False)>
    Public Property 沖銷年月 As String
    <Column(Storage:="_沖銷金額", DbType:="Int NOT NULL")>
    Public Property 沖銷金額 As Integer
    <Column(Storage:="_沖銷折讓", DbType:="Int NOT NULL")>
    Public Property 沖銷折讓 As Integer
    <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")>
    Public Property 折讓原因 As String
    <Column(Storage:="_沖銷備註", DbType:="NVarChar(200)")>
    Public Property 沖銷備註 As String
    <Column(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 工單編號 As String
    <Column(Storage:="_工單名稱", DbType:="NVarChar(60) NOT NULL", CanBeNull:=False)>
    Public Property 工單名稱 As String
    <Column(Storage:="_工單金額", DbType:="Int NOT NULL")>
    Public Property 工單金額 As Integer
End Class
End Namespace
