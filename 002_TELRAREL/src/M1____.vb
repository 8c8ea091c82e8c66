' Maps one row of the Stock.M1商品材料 table to a LINQ to SQL entity with change notification. Every
' mapped setter follows one pattern: compare with the stored field, raise PropertyChanging,
' assign, then raise PropertyChanged with the property name. A DataContext or a bound UI can
' therefore see edits before and after they happen. Four EntitySet children hang off the identity
' key 序號. Their attach and detach callbacks set or clear each child's back-reference, so both ends
' of an association stay in step. The last four properties have no Column attribute, so they are
' not persisted; they convert the two TinyInt codes to enums, build a Code128 string from 料號 and
' count related M2廠商材料 rows.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' Each Column below names a Storage field. LINQ to SQL fills those private fields directly when it
''' materializes a row, so the setters and their change events run only for edits made by code after
''' loading.
''' </summary>
<Table(Name:="Stock.M1商品材料")> _
Public Class M1商品材料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging raise, so no allocation happens per
    ''' edit. Its property name is empty, so a listener learns only that this object is about to
    ''' change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' This is the identity primary key. It stays 0 on a new instance until the insert. Then
    ''' AutoSync.OnInsert copies the database-generated value back into this field, and child rows
    ''' joined on 序號 can pick it up.
    ''' </summary>
    Private _序號 As Integer

    Private _料號 As String

    Private _品名規格 As String

    Private _分類 As String

    Private _單位 As String

    Private _備註 As String

    ''' <summary>
    ''' This is the only nullable scalar field; Nothing stands for a NULL in the Int column.
    ''' </summary>
    Private _進位才數 As System.Nullable(Of Integer)

    ''' <summary>
    ''' Holds the raw TinyInt code. The 出庫類別E property reads and writes the same value as an EE_出庫類別
    ''' enum.
    ''' </summary>
    Private _出庫類別 As Byte

    ''' <summary>
    ''' Holds the raw TinyInt code. The 計價方法E property reads and writes the same value as an EE_計價方法
    ''' enum.
    ''' </summary>
    Private _計價方法 As Byte

    Private _組件 As Boolean

    Private _大圖 As Boolean

    Private _停售 As Boolean

    ''' <summary>
    ''' The price fields are declared here from 16 down to 1, and 基本價17 and 單價17 come later. Every
    ''' one is a non-nullable Decimal backed by SmallMoney NOT NULL, so a new instance starts with
    ''' each price at 0D.
    ''' </summary>
    Private _單價16 As Decimal

    Private _單價15 As Decimal

    Private _單價14 As Decimal

    Private _單價13 As Decimal

    Private _單價12 As Decimal

    Private _單價11 As Decimal

    Private _單價10 As Decimal

    Private _單價9 As Decimal

    Private _單價8 As Decimal

    Private _單價7 As Decimal

    Private _單價6 As Decimal

    Private _單價5 As Decimal

    Private _單價4 As Decimal

    Private _單價3 As Decimal

    Private _單價2 As Decimal

    Private _單價1 As Decimal

    Private _基本價16 As Decimal

    Private _基本價15 As Decimal

    Private _基本價14 As Decimal

    Private _基本價13 As Decimal

    Private _基本價12 As Decimal

    Private _基本價11 As Decimal

    Private _基本價10 As Decimal

    Private _基本價9 As Decimal

    Private _基本價8 As Decimal

    Private _基本價7 As Decimal

    Private _基本價6 As Decimal

    Private _基本價5 As Decimal

    Private _基本價4 As Decimal

    Private _基本價3 As Decimal

    Private _基本價2 As Decimal

    Private _基本價1 As Decimal

    Private _禁止單買 As Boolean

    Private _基本價17 As Decimal

    Private _單價17 As Decimal

    Private _上架 As Boolean

    Private _條碼標籤 As Boolean

    Private _分類2 As String

    Private _領料部門 As String

    ''' <summary>
    ''' These four sets are created once in the constructor and never replaced. The public setters
    ''' only copy contents into them through Assign.
    ''' </summary>
    Private _M2廠商材料 As EntitySet(Of M2廠商材料)

    Private _M3材料組件 As EntitySet(Of M3材料組件)

    Private _MS2安全存量 As EntitySet(Of MS2安全存量)

    Private _db配件加工 As EntitySet(Of db配件加工)

    Public Sub New()
        MyBase.New()

        ' EntitySet calls the first delegate when an entity is added to the set and the second
        ' when one is removed. Those callbacks point the child's back-reference at this object or
        ' clear it. Without them, adding a child here would leave its parent reference and foreign
        ' key unset.
        Me._M2廠商材料 = New EntitySet(Of M2廠商材料)(AddressOf Me.attach_M2廠商材料, AddressOf Me.detach_M2廠商材料)

        Me._M3材料組件 = New EntitySet(Of M3材料組件)(AddressOf Me.attach_M3材料組件, AddressOf Me.detach_M3材料組件)

        Me._MS2安全存量 = New EntitySet(Of MS2安全存量)(AddressOf Me.attach_MS2安全存量, AddressOf Me.detach_MS2安全存量)

        Me._db配件加工 = New EntitySet(Of db配件加工)(AddressOf Me.attach_db配件加工, AddressOf Me.detach_db配件加工)
    End Sub

    ''' <summary>
    ''' IsDbGenerated means the database supplies this value on insert. Code that sets it on a new
    ''' object does not decide the stored key.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get

        Set(ByVal value As Integer)
            ' A write of the value already held raises no events and changes nothing. For example,
            ' setting 序號 to 5 when it is already 5 leaves listeners untouched.
            If ((Me._序號 = value) _
                        = False) Then
                ' PropertyChanging must fire before the field changes, so a tracker can still read
                ' the original value. PropertyChanged fires after the assignment and carries the
                ' name.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does no length check; the NVarChar(20) limit is enforced only by the database
    ''' when changes are submitted.
    ''' </summary>
    <Column(Storage:="_料號", DbType:="NVarChar(20)")> _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get

        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
            ' counts as equal, but Nothing against "" does not, so changing Nothing to "" raises
            ' events. The comparison is ordinal, so a case-only edit such as "a" to "A" also
            ' counts as a change.
            If (String.Equals(Me._料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is limited to 60 characters, and nothing here trims or checks the value.
    ''' </summary>
    <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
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

    ''' <summary>
    ''' This column is NVarChar(8), the same size as 分類2 and 領料部門 further down.
    ''' </summary>
    <Column(Storage:="_分類", DbType:="NVarChar(8)")> _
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

    ''' <summary>
    ''' This column allows at most 4 characters, the shortest string column in the class.
    ''' </summary>
    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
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

    ''' <summary>
    ''' The column is NVarChar(60) and nullable, like every string column in this class.
    ''' </summary>
    <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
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

    <Column(Storage:="_進位才數", DbType:="Int")> _
    Public Property 進位才數() As System.Nullable(Of Integer)
        Get
            Return Me._進位才數
        End Get

        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats Nothing and Nothing as equal, but Nothing and 0 as different.
            ' Moving from Nothing to 0 therefore raises both events, and the column goes from NULL
            ' to 0.
            If (Me._進位才數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._進位才數 = value
                Me.SendPropertyChanged("進位才數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The TinyInt range 0 to 255 matches Byte exactly, so any Byte stored here fits the column.
    ''' </summary>
    <Column(Storage:="_出庫類別", DbType:="TinyInt NOT NULL")> _
    Public Property 出庫類別() As Byte
        Get
            Return Me._出庫類別
        End Get

        Set(ByVal value As Byte)
            If ((Me._出庫類別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出庫類別 = value
                Me.SendPropertyChanged("出庫類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the raw pricing code. 計價方法E is the enum view over the same field.
    ''' </summary>
    <Column(Storage:="_計價方法", DbType:="TinyInt NOT NULL")> _
    Public Property 計價方法() As Byte
        Get
            Return Me._計價方法
        End Get

        Set(ByVal value As Byte)
            If ((Me._計價方法 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價方法 = value
                Me.SendPropertyChanged("計價方法")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Bit NOT NULL column maps to a Boolean that defaults to False on a new instance.
    ''' </summary>
    <Column(Storage:="_組件", DbType:="Bit NOT NULL")> _
    Public Property 組件() As Boolean
        Get
            Return Me._組件
        End Get

        Set(ByVal value As Boolean)
            If ((Me._組件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._組件 = value
                Me.SendPropertyChanged("組件")
            End If
        End Set
    End Property

    <Column(Storage:="_大圖", DbType:="Bit NOT NULL")> _
    Public Property 大圖() As Boolean
        Get
            Return Me._大圖
        End Get

        Set(ByVal value As Boolean)
            If ((Me._大圖 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._大圖 = value
                Me.SendPropertyChanged("大圖")
            End If
        End Set
    End Property

    <Column(Storage:="_停售", DbType:="Bit NOT NULL")> _
    Public Property 停售() As Boolean
        Get
            Return Me._停售
        End Get

        Set(ByVal value As Boolean)
            If ((Me._停售 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._停售 = value
                Me.SendPropertyChanged("停售")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney holds four decimal places in a range of roughly plus or minus 214,748. This
    ''' property does not check the Decimal it is given against that range.
    ''' </summary>
    <Column(Storage:="_單價16", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價16() As Decimal
        Get
            Return Me._單價16
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價16 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價16 = value
                Me.SendPropertyChanged("單價16")
            End If
        End Set
    End Property

    <Column(Storage:="_單價15", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價15() As Decimal
        Get
            Return Me._單價15
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價15 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價15 = value
                Me.SendPropertyChanged("單價15")
            End If
        End Set
    End Property

    <Column(Storage:="_單價14", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價14() As Decimal
        Get
            Return Me._單價14
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價14 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價14 = value
                Me.SendPropertyChanged("單價14")
            End If
        End Set
    End Property

    <Column(Storage:="_單價13", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價13() As Decimal
        Get
            Return Me._單價13
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價13 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價13 = value
                Me.SendPropertyChanged("單價13")
            End If
        End Set
    End Property

    <Column(Storage:="_單價12", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價12() As Decimal
        Get
            Return Me._單價12
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價12 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價12 = value
                Me.SendPropertyChanged("單價12")
            End If
        End Set
    End Property

    <Column(Storage:="_單價11", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價11() As Decimal
        Get
            Return Me._單價11
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價11 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價11 = value
                Me.SendPropertyChanged("單價11")
            End If
        End Set
    End Property

    <Column(Storage:="_單價10", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價10() As Decimal
        Get
            Return Me._單價10
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價10 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價10 = value
                Me.SendPropertyChanged("單價10")
            End If
        End Set
    End Property

    <Column(Storage:="_單價9", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價9() As Decimal
        Get
            Return Me._單價9
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價9 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價9 = value
                Me.SendPropertyChanged("單價9")
            End If
        End Set
    End Property

    <Column(Storage:="_單價8", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價8() As Decimal
        Get
            Return Me._單價8
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價8 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價8 = value
                Me.SendPropertyChanged("單價8")
            End If
        End Set
    End Property

    <Column(Storage:="_單價7", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價7() As Decimal
        Get
            Return Me._單價7
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價7 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價7 = value
                Me.SendPropertyChanged("單價7")
            End If
        End Set
    End Property

    <Column(Storage:="_單價6", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價6() As Decimal
        Get
            Return Me._單價6
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價6 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價6 = value
                Me.SendPropertyChanged("單價6")
            End If
        End Set
    End Property

    <Column(Storage:="_單價5", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價5() As Decimal
        Get
            Return Me._單價5
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價5 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價5 = value
                Me.SendPropertyChanged("單價5")
            End If
        End Set
    End Property

    <Column(Storage:="_單價4", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價4() As Decimal
        Get
            Return Me._單價4
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價4 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價4 = value
                Me.SendPropertyChanged("單價4")
            End If
        End Set
    End Property

    <Column(Storage:="_單價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價3() As Decimal
        Get
            Return Me._單價3
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價3 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價3 = value
                Me.SendPropertyChanged("單價3")
            End If
        End Set
    End Property

    <Column(Storage:="_單價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價2() As Decimal
        Get
            Return Me._單價2
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價2 = value
                Me.SendPropertyChanged("單價2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 單價1 is the last of the descending 單價 block; 單價17 is declared separately further down.
    ''' </summary>
    <Column(Storage:="_單價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價1() As Decimal
        Get
            Return Me._單價1
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價1 = value
                Me.SendPropertyChanged("單價1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The 基本價 columns repeat the 單價 layout, with the same SmallMoney NOT NULL type, 16 down to 1,
    ''' and 17 declared later.
    ''' </summary>
    <Column(Storage:="_基本價16", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價16() As Decimal
        Get
            Return Me._基本價16
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價16 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價16 = value
                Me.SendPropertyChanged("基本價16")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價15", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價15() As Decimal
        Get
            Return Me._基本價15
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價15 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價15 = value
                Me.SendPropertyChanged("基本價15")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價14", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價14() As Decimal
        Get
            Return Me._基本價14
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價14 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價14 = value
                Me.SendPropertyChanged("基本價14")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價13", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價13() As Decimal
        Get
            Return Me._基本價13
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價13 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價13 = value
                Me.SendPropertyChanged("基本價13")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價12", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價12() As Decimal
        Get
            Return Me._基本價12
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價12 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價12 = value
                Me.SendPropertyChanged("基本價12")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價11", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價11() As Decimal
        Get
            Return Me._基本價11
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價11 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價11 = value
                Me.SendPropertyChanged("基本價11")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價10", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價10() As Decimal
        Get
            Return Me._基本價10
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價10 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價10 = value
                Me.SendPropertyChanged("基本價10")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價9", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價9() As Decimal
        Get
            Return Me._基本價9
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價9 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價9 = value
                Me.SendPropertyChanged("基本價9")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價8", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價8() As Decimal
        Get
            Return Me._基本價8
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價8 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價8 = value
                Me.SendPropertyChanged("基本價8")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價7", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價7() As Decimal
        Get
            Return Me._基本價7
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價7 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價7 = value
                Me.SendPropertyChanged("基本價7")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價6", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價6() As Decimal
        Get
            Return Me._基本價6
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價6 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價6 = value
                Me.SendPropertyChanged("基本價6")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價5", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價5() As Decimal
        Get
            Return Me._基本價5
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價5 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價5 = value
                Me.SendPropertyChanged("基本價5")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價4", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價4() As Decimal
        Get
            Return Me._基本價4
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價4 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價4 = value
                Me.SendPropertyChanged("基本價4")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價3() As Decimal
        Get
            Return Me._基本價3
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價3 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價3 = value
                Me.SendPropertyChanged("基本價3")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價2() As Decimal
        Get
            Return Me._基本價2
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價2 = value
                Me.SendPropertyChanged("基本價2")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價1() As Decimal
        Get
            Return Me._基本價1
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價1 = value
                Me.SendPropertyChanged("基本價1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Bit NOT NULL flag sits between the 基本價 block and the two 17 columns.
    ''' </summary>
    <Column(Storage:="_禁止單買", DbType:="Bit NOT NULL")> _
    Public Property 禁止單買() As Boolean
        Get
            Return Me._禁止單買
        End Get

        Set(ByVal value As Boolean)
            If ((Me._禁止單買 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._禁止單買 = value
                Me.SendPropertyChanged("禁止單買")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column is declared apart from 基本價16 to 基本價1 but uses the same type and setter pattern.
    ''' </summary>
    <Column(Storage:="_基本價17", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價17() As Decimal
        Get
            Return Me._基本價17
        End Get

        Set(ByVal value As Decimal)
            If ((Me._基本價17 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._基本價17 = value
                Me.SendPropertyChanged("基本價17")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column follows the same rules as 單價1 to 單價16. A new instance starts it at 0D.
    ''' </summary>
    <Column(Storage:="_單價17", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價17() As Decimal
        Get
            Return Me._單價17
        End Get

        Set(ByVal value As Decimal)
            If ((Me._單價17 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單價17 = value
                Me.SendPropertyChanged("單價17")
            End If
        End Set
    End Property

    <Column(Storage:="_上架", DbType:="Bit NOT NULL")> _
    Public Property 上架() As Boolean
        Get
            Return Me._上架
        End Get

        Set(ByVal value As Boolean)
            If ((Me._上架 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._上架 = value
                Me.SendPropertyChanged("上架")
            End If
        End Set
    End Property

    <Column(Storage:="_條碼標籤", DbType:="Bit NOT NULL")> _
    Public Property 條碼標籤() As Boolean
        Get
            Return Me._條碼標籤
        End Get

        Set(ByVal value As Boolean)
            If ((Me._條碼標籤 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._條碼標籤 = value
                Me.SendPropertyChanged("條碼標籤")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a second 8-character classification column, independent of 分類. Neither setter
    ''' touches the other field.
    ''' </summary>
    <Column(Storage:="_分類2", DbType:="NVarChar(8)")> _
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

    <Column(Storage:="_領料部門", DbType:="NVarChar(8)")> _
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

    ''' <summary>
    ''' Related M2廠商材料 rows are those whose M1序號 equals this object's 序號. The getter always returns
    ''' the same EntitySet, whose contents may be fetched from the database on first enumeration.
    ''' </summary>
    <Association(Name:="M1商品材料_M2廠商材料", Storage:="_M2廠商材料", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property dbM2廠商材料() As EntitySet(Of M2廠商材料)
        Get
            Return Me._M2廠商材料
        End Get

        Set(ByVal value As EntitySet(Of M2廠商材料))
            ' Assign replaces the contents of the existing set instead of the field itself. The
            ' attach and detach callbacks wired in the constructor therefore fire for each entity
            ' added or removed.
            Me._M2廠商材料.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The property is exposed as db材料配方 but stores M3材料組件 rows. They are joined on 序號 through
    ''' their M1序號P column rather than M1序號.
    ''' </summary>
    <Association(Name:="M1商品材料_M3材料組件", Storage:="_M3材料組件", ThisKey:="序號", OtherKey:="M1序號P")> _
    Public Property db材料配方() As EntitySet(Of M3材料組件)
        Get
            Return Me._M3材料組件
        End Get

        Set(ByVal value As EntitySet(Of M3材料組件))
            Me._M3材料組件.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' MS2安全存量 rows join on their M1序號 column. This is the only association whose property name
    ''' repeats its type name.
    ''' </summary>
    <Association(Name:="M1商品材料_MS2安全存量", Storage:="_MS2安全存量", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property MS2安全存量() As EntitySet(Of MS2安全存量)
        Get
            Return Me._MS2安全存量
        End Get

        Set(ByVal value As EntitySet(Of MS2安全存量))
            Me._MS2安全存量.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The property has the same name as its element type db配件加工. The join uses M1序號 like the M2
    ''' and MS2 associations.
    ''' </summary>
    <Association(Name:="M1商品材料_db配件加工", Storage:="_db配件加工", ThisKey:="序號", OtherKey:="M1序號")> _
    Public Property db配件加工() As EntitySet(Of db配件加工)
        Get
            Return Me._db配件加工
        End Get

        Set(ByVal value As EntitySet(Of db配件加工))
            Me._db配件加工.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every mapped setter and every attach and detach callback calls this before mutating.
    ''' Overriding it changes notification for all of them at once.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field that Visual Basic generates for the
        ' PropertyChanging event. With no subscriber, nothing is raised and no work is done.
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Setters pass their own property name as a literal string, so renaming a property without
    ''' updating that string leaves listeners receiving the old name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            ' Unlike the changing event, a fresh PropertyChangedEventArgs is built per call
            ' because each one carries a different name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' This object is announced as changing because its child collection is being modified. The
    ''' assignment then goes through the child's own setter. The back-reference on M2廠商材料 is named
    ''' vM1商品材料, while the other three child types use M1商品材料.
    ''' </summary>
    Private Sub attach_M2廠商材料(ByVal entity As M2廠商材料)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Me
    End Sub

    ''' <summary>
    ''' This runs when an entity leaves _M2廠商材料, whether through Remove or through Assign. Clearing
    ''' vM1商品材料 detaches the child from this parent.
    ''' </summary>
    Private Sub detach_M2廠商材料(ByVal entity As M2廠商材料)
        Me.SendPropertyChanging()
        entity.vM1商品材料 = Nothing
    End Sub

    ''' <summary>
    ''' The M3材料組件 back-reference is set here, so a component added through db材料配方 points back at
    ''' this object.
    ''' </summary>
    Private Sub attach_M3材料組件(ByVal entity As M3材料組件)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Me
    End Sub

    Private Sub detach_M3材料組件(ByVal entity As M3材料組件)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Nothing
    End Sub

    ''' <summary>
    ''' This has the same shape as the other attach callbacks: announce the change, then point the
    ''' child at Me.
    ''' </summary>
    Private Sub attach_MS2安全存量(ByVal entity As MS2安全存量)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Me
    End Sub

    Private Sub detach_MS2安全存量(ByVal entity As MS2安全存量)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Nothing
    End Sub

    ''' <summary>
    ''' Adding to db配件加工 sets the child's M1商品材料 to this object.
    ''' </summary>
    Private Sub attach_db配件加工(ByVal entity As db配件加工)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Me
    End Sub

    ''' <summary>
    ''' Removing from db配件加工 sets the child's M1商品材料 to Nothing.
    ''' </summary>
    Private Sub detach_db配件加工(ByVal entity As db配件加工)
        Me.SendPropertyChanging()
        entity.M1商品材料 = Nothing
    End Sub

    ''' <summary>
    ''' This property has no Column attribute, so it is neither loaded nor saved. The getter
    ''' converts the stored byte through Vic.Func.EnumParse. The setter writes through 出庫類別, so
    ''' listeners see the name "出庫類別", never "出庫類別E".
    ''' </summary>
    Public Property 出庫類別E As EE_出庫類別
        Get
            Return Vic.Func.EnumParse(Of EE_出庫類別)(出庫類別)
        End Get
        Set(value As EE_出庫類別)
            出庫類別 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the enum view over the 計價方法 byte. Writing it goes through the mapped 計價方法 setter,
    ''' including its equality check and both events.
    ''' </summary>
    Public Property 計價方法E As EE_計價方法
        Get
            Return Vic.Func.EnumParse(Of EE_計價方法)(計價方法)
        End Get
        Set(value As EE_計價方法)
            計價方法 = value
        End Set
    End Property

    ''' <summary>
    ''' The barcode string is rebuilt on every read from the current 料號 with a new OK.FontEncoder,
    ''' so it tracks edits to 料號 without any caching.
    ''' </summary>
    Public ReadOnly Property Code128 As String
        Get
            Dim aa As New OK.FontEncoder
            Return aa.Code128(料號, 0, False)
        End Get
    End Property

    '找出廠商!!!
    Public ReadOnly Property 廠商數 As Integer
        Get
            ' Count on the EntitySet may load the related M2廠商材料 rows first. The result is
            ' computed on each read and is not stored.
            Return dbM2廠商材料.Count
        End Get
    End Property
End Class
