' Maps rows of Account.付款明細 onto a change-tracked LINQ to SQL entity whose key 序 is generated by
' the database on insert. It records the vendor code, payment date, a numeric payment method and
' category, an integer amount and a remark. Each setter raises PropertyChanging, assigns, then
' raises PropertyChanged only when the value actually changes, so a DataContext can snapshot the
' original values before the first edit. After an insert, LINQ to SQL writes the new identity
' value back into 序, so callers can read the key from the same object once changes are submitted.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC34
<Table(Name:="Account.付款明細")> Public Class 付款明細BC
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private _序 As Integer
    Private _廠商代號 As String
    Private _付款日期 As Date
    Private _付款方式 As Byte
    Private _款項類別 As Byte
    Private _金額 As Integer
    Private _備註 As String
    ''' <summary>
    ''' Because this is IsDbGenerated, a value assigned before insert is not sent to the database;
    ''' AutoSync.OnInsert makes LINQ to SQL read the identity back after the insert, e.g. an object
    ''' created with 序 = 0 holds the database-assigned number once changes are submitted.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If Me._序 <> value Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Declared NVarChar(8) here, whereas the vendor code in X21廠商資料 and VA3付款沖銷明細L is VarChar(8);
    ''' both hold up to 8 characters.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商代號, value) = False Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallDateTime stores time only to the minute, so any seconds are rounded when saved, and a
    ''' value read back can differ from the one assigned.
    ''' </summary>
    <Column(Storage:="_付款日期", DbType:="SmallDateTime NOT NULL")> Public Property 付款日期() As Date
        Get
            Return Me._付款日期
        End Get
        Set(ByVal value As Date)
            If Me._付款日期 <> value Then
                Me.SendPropertyChanging()
                Me._付款日期 = value
                Me.SendPropertyChanged("付款日期")
            End If
        End Set
    End Property
    ''' <summary>
    ''' TinyInt maps to a Byte code here, while VA3付款沖銷明細L exposes its 支付方式 as NVarChar(8) text.
    ''' </summary>
    <Column(Storage:="_付款方式", DbType:="TinyInt NOT NULL")> Public Property 付款方式() As Byte
        Get
            Return Me._付款方式
        End Get
        Set(ByVal value As Byte)
            If Me._付款方式 <> value Then
                Me.SendPropertyChanging()
                Me._付款方式 = value
                Me.SendPropertyChanged("付款方式")
            End If
        End Set
    End Property
    <Column(Storage:="_款項類別", DbType:="TinyInt NOT NULL")> Public Property 款項類別() As Byte
        Get
            Return Me._款項類別
        End Get
        Set(ByVal value As Byte)
            If Me._款項類別 <> value Then
                Me.SendPropertyChanging()
                Me._款項類別 = value
                Me.SendPropertyChanged("款項類別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL maps to Integer, so amounts here are whole numbers, unlike the Money/Decimal
    ''' amount columns in the other entities of this namespace.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Int NOT NULL")> Public Property 金額() As Integer
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Integer)
            If Me._金額 <> value Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    <Column(Storage:="_備註", DbType:="NVarChar(200)")> Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._備註, value) = False Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single shared instance with an empty name serves every PropertyChanging notification; only
    ''' PropertyChanged identifies the property that changed.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A fresh PropertyChangedEventArgs is built for each call because it carries the name of the
    ''' property that changed; nothing is raised while no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
