' Maps rows of Stock.LMS3材料異動 for LINQ to SQL with 序號 as primary key, and reports every column
' change through INotifyPropertyChanging and INotifyPropertyChanged. Each setter keeps the same
' order: compare with the stored field, call SendPropertyChanging, write the field, then call
' SendPropertyChanged with the property name. An assignment of an equal value therefore raises
' nothing. The changing notice lets a DataContext record the entity before the field moves, and
' the changed notice refreshes bound controls. 選 and 異動狀態E at the end have no Column attribute and
' live only in memory.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports VicComponent
Imports Vic

Namespace DC51
<Table(Name:="Stock.LMS3材料異動")>
Public Class LMS3材料異動
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared PropertyChangingEventArgs with an empty name is reused for every changing notice,
    ''' so no allocation happens per set, but listeners learn no property name from it.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    Private _序號 As Integer
    ''' <summary>
    ''' 序號 is the entity's identity in LINQ to SQL; within one DataContext, rows loaded with the
    ''' same 序號 resolve to the same tracked instance.
    ''' </summary>
    <Column(Storage:="_序號", IsPrimaryKey:=True, DbType:="Int NOT NULL")>
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' The comparison runs first so listeners see no notices when the same value is
            ' assigned again.
            If (Me._序號 <> value) Then
                ' SendPropertyChanging must run before the field is written, because a listener
                ' copying the entity at that moment needs the old value.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    Private _日期 As Date
    <Column(Storage:="_日期", DbType:="Date NOT NULL")>
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Date)
            ' 日期 is a non-nullable Date, so an instance never given one holds the default Date
            ' value, and that value is what a Date NOT NULL column receives on insert.
            If (Me._日期 <> value) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    Private _M1序號 As Integer
    <Column(Storage:="_M1序號", DbType:="Int NOT NULL")>
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If (Me._M1序號 <> value) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    Private _MS1序號 As Integer
    <Column(Storage:="_MS1序號", DbType:="Int NOT NULL")>
    Public Property MS1序號() As Integer
        Get
            Return Me._MS1序號
        End Get
        Set(ByVal value As Integer)
            If (Me._MS1序號 <> value) Then
                Me.SendPropertyChanging()
                Me._MS1序號 = value
                Me.SendPropertyChanged("MS1序號")
            End If
        End Set
    End Property

    Private _名稱 As String
    <Column(Storage:="_名稱", DbType:="NVarChar(30)")>
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property

    Private _數量 As Decimal
    ''' <summary>
    ''' Decimal(14,4) allows 10 digits before the point and 4 after.
    ''' </summary>
    <Column(Storage:="_數量", DbType:="Decimal(14,4) NOT NULL")>
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If (Me._數量 <> value) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    Private _異動狀態 As Byte
    ''' <summary>
    ''' TinyInt maps to Byte, so 異動狀態 ranges from 0 to 255; 異動狀態E below reads it as an enum.
    ''' </summary>
    <Column(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")>
    Public Property 異動狀態() As Byte
        Get
            Return Me._異動狀態
        End Get
        Set(ByVal value As Byte)
            If (Me._異動狀態 <> value) Then
                Me.SendPropertyChanging()
                Me._異動狀態 = value
                Me.SendPropertyChanged("異動狀態")
            End If
        End Set
    End Property

    Private _關聯序號 As Nullable(Of Integer)
    <Column(Storage:="_關聯序號", DbType:="Int")>
    Public Property 關聯序號() As Nullable(Of Integer)
        Get
            Return Me._關聯序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Equals is used because the lifted <> yields Nothing when either side is Nothing, and
            ' If treats that as False, which would skip setting 關聯序號 to or from Nothing.
            If (Me._關聯序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._關聯序號 = value
                Me.SendPropertyChanged("關聯序號")
            End If
        End Set
    End Property

    Private _備註 As String
    <Column(Storage:="_備註", DbType:="NVarChar(60)")>
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            ' String.Equals counts Nothing and an empty string as different, so replacing one with
            ' the other raises both notices.
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    Private _料號 As String
    <Column(Storage:="_料號", DbType:="NVarChar(20)")>
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property

    Private _品名規格 As String
    <Column(Storage:="_品名規格", DbType:="NVarChar(60)")>
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property

    Private _分類 As String
    <Column(Storage:="_分類", DbType:="NVarChar(20)")>
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property

    Private _分類2 As String
    <Column(Storage:="_分類2", DbType:="NVarChar(20)")>
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類2, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類2 = value
                Me.SendPropertyChanged("分類2")
            End If
        End Set
    End Property

    Private _組件 As Nullable(Of Boolean)
    <Column(Storage:="_組件", DbType:="Bit")>
    Public Property 組件() As Nullable(Of Boolean)
        Get
            Return Me._組件
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._組件.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._組件 = value
                Me.SendPropertyChanged("組件")
            End If
        End Set
    End Property

    Private _單位 As String
    <Column(Storage:="_單位", DbType:="NVarChar(4)")>
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    Private _代號 As String
    ''' <summary>
    ''' VarChar(8) is non-Unicode, unlike the NVarChar columns around it, so characters outside the
    ''' column's code page are not stored as given.
    ''' </summary>
    <Column(Storage:="_代號", DbType:="VarChar(8)")>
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

    Private _姓名 As String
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

    Private _修改日期 As Nullable(Of Date)
    ''' <summary>
    ''' SmallDateTime keeps minutes only, so a stamp taken with seconds loses them on save.
    ''' </summary>
    <Column(Storage:="_修改日期", DbType:="SmallDateTime")>
    Public Property 修改日期() As Nullable(Of Date)
        Get
            Return Me._修改日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._修改日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._修改日期 = value
                Me.SendPropertyChanged("修改日期")
            End If
        End Set
    End Property

    Private _修改人員 As String
    <Column(Storage:="_修改人員", DbType:="NVarChar(12)")>
    Public Property 修改人員() As String
        Get
            Return Me._修改人員
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._修改人員, value) = False) Then
                Me.SendPropertyChanging()
                Me._修改人員 = value
                Me.SendPropertyChanged("修改人員")
            End If
        End Set
    End Property

    Private _PKeyInt As Nullable(Of Integer)
    <Column(Storage:="_PKeyInt", DbType:="Int")>
    Public Property PKeyInt() As Nullable(Of Integer)
        Get
            Return Me._PKeyInt
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._PKeyInt.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PKeyInt = value
                Me.SendPropertyChanged("PKeyInt")
            End If
        End Set
    End Property

    Private _領料數量單位 As String
    <Column(Storage:="_領料數量單位", DbType:="NVarChar(20)")>
    Public Property 領料數量單位() As String
        Get
            Return Me._領料數量單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._領料數量單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._領料數量單位 = value
                Me.SendPropertyChanged("領料數量單位")
            End If
        End Set
    End Property

    Private _領料人員 As Nullable(Of Integer)
    <Column(Storage:="_領料人員", DbType:="Int")>
    Public Property 領料人員() As Nullable(Of Integer)
        Get
            Return Me._領料人員
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._領料人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._領料人員 = value
                Me.SendPropertyChanged("領料人員")
            End If
        End Set
    End Property

    Private _領料部門 As String
    <Column(Storage:="_領料部門", DbType:="NVarChar(8)")>
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._領料部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._領料部門 = value
                Me.SendPropertyChanged("領料部門")
            End If
        End Set
    End Property

    Private _倉管 As String
    <Column(Storage:="_倉管", DbType:="NVarChar(50)")>
    Public Property 倉管() As String
        Get
            Return Me._倉管
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._倉管, value) = False) Then
                Me.SendPropertyChanging()
                Me._倉管 = value
                Me.SendPropertyChanged("倉管")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can change how the notice is sent. The test on
    ''' PropertyChangingEvent, the delegate behind the event, skips raising when no handler is
    ''' attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notice, each changed notice gets a new PropertyChangedEventArgs carrying
    ''' the property name, so bindings refresh only that property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub


    ''' <summary>
    ''' 選 has no Column attribute, so LINQ to SQL neither loads nor saves it. Every new instance
    ''' starts at False, and setting it raises no PropertyChanged.
    ''' </summary>
    <Bindable(True)> Public Property 選 As Boolean = False
    ''' <summary>
    ''' Computed on each read from 異動狀態 through Vic.EnumParse. The 異動狀態 setter raises
    ''' PropertyChanged only under the name 異動狀態, so a binding on 異動狀態E is not refreshed by that
    ''' notice.
    ''' </summary>
    <Bindable(True)> Public ReadOnly Property 異動狀態E As E1_異動狀態
        Get
            Return Vic.EnumParse(Of E1_異動狀態)(Me.異動狀態)
        End Get
    End Property

End Class
End Namespace
