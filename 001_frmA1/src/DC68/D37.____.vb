' Defines three LINQ to SQL entity classes: one for the East.D37退款審核 table and two for the Acc32
' objects VF616已退明细 and VF614退款月份訂單. D37退款審核 and VF614退款月份訂單 implement INotifyPropertyChanging and
' INotifyPropertyChanged. In those two classes each mapped setter compares the new value with its
' backing field and, only on a difference, raises PropertyChanging, writes the field, then raises
' PropertyChanged with the property name. A DataContext uses that order to snapshot original
' values before an edit. VF616已退明细 only stores values, and VF614退款月份訂單 adds two read-only display
' properties built by Data_東莞 from the customer fields.
Imports System.ComponentModel

Namespace DC68

''' <summary>
''' Entity for East.D37退款審核 whose setters feed LINQ to SQL change tracking. Every mapped property
''' routes through SendPropertyChanging and SendPropertyChanged, so a DataContext that tracks these
''' objects learns of each edit as it happens instead of diffing a full copy of each entity at
''' submit time.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D37退款審核")>
Public Class D37退款審核
    Implements INotifyPropertyChanging, INotifyPropertyChanged
#Region " Fields "
    ''' <summary>
    ''' Because the mapping names this field as Storage, LINQ to SQL writes it directly when loading
    ''' rows and when syncing the identity value after insert, so those writes raise no events.
    ''' </summary>
    Private _序 As Integer
    Private _D11序號 As Integer
    Private _客戶代號 As String
    Private _廠商代號 As String
    Private _簽核人員 As Integer
    ''' <summary>
    ''' Nullable so that a NULL in the SmallDateTime column maps to Nothing rather than to a default
    ''' date.
    ''' </summary>
    Private _簽核日期 As Date?
    Private _簡稱左 As String
    ''' <summary>
    ''' Decimal holds the Money column without the rounding a floating type would add.
    ''' </summary>
    Private _退款金額 As Decimal
    ''' <summary>
    ''' A non-nullable Date, so a new instance holds Date.MinValue until a value is assigned.
    ''' </summary>
    Private _退款日期 As Date
    Private _應付月份 As String
#End Region
#Region " Events - Inotefy "
    Public Event PropertyChanging As PropertyChangingEventHandler _
                                  Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler _
                                 Implements INotifyPropertyChanged.PropertyChanged
#End Region
#Region " Methods - Inotefy "
    ''' <summary>
    ''' One shared, immutable args object with an empty property name is reused by every instance,
    ''' so PropertyChanging handlers cannot tell which property is about to change. Only the fact of
    ''' an impending change is reported.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
    ''' <summary>
    ''' Called by each setter before the field is written, which lets a listening DataContext
    ''' capture the original state while the old value is still in place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate Visual Basic generates for the event;
        ' Nothing means no handler is attached.
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Called by each setter after the field is written, passing the property name so bound
    ''' controls can refresh just that value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Testing for handlers first skips allocating a PropertyChangedEventArgs when nobody is
        ' listening.
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
#Region " Properties - Column - For RowChanging Events "
    ''' <summary>
    ''' Identity primary key. IsDbGenerated keeps the value out of the INSERT, and AutoSync.OnInsert
    ''' copies the generated number back into _序 after SubmitChanges. The key also identifies the
    ''' row in the DataContext identity cache and in UPDATE and DELETE statements.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Integer equality; assigning the current value leaves the object unchanged and raises
            ' no events.
            If ((Me._序 = value) = False) Then
                ' Changing must fire before the write; raising it afterwards would let a tracker
                ' record the new value as the original one.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL with no nullable type, so a row inserted without setting this sends 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D11序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(8) declared non-null. The setter checks neither length nor Nothing, so any limit is
    ''' enforced only when the database receives the value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and accepts Nothing on either side. For example,
            ' Nothing against Nothing is equal and raises nothing, while Nothing against "" is
            ' unequal and raises both events, unlike VB's = operator, which treats them as equal.
            If (Not (String.Equals(_客戶代號, value)) = True) Then
                Me.SendPropertyChanging()
                _客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unlike 客戶代號, this VarChar(8) column has no NOT NULL, so Nothing is a valid stored value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_廠商代號, value)) = True) Then
                Me.SendPropertyChanging()
                _廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL mapped to Integer, so this field cannot represent a missing value and defaults
    ''' to 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallDateTime stores time only to the minute, so seconds set here may not survive a round
    ''' trip through the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>
    Public Property 簽核日期() As Date?
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Date?)
            ' Nullable Equals treats two Nothing values as equal and Nothing against a date as
            ' unequal. Setting Nothing on a row that already has Nothing raises no events.
            If (_簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar(12) holds Unicode text, unlike the VarChar code columns, and is declared non-null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_簡稱左, value)) = True) Then
                Me.SendPropertyChanging()
                _簡稱左 = value
                Me.SendPropertyChanged("簡稱左")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Money NOT NULL mapped to a plain Decimal, so a new instance carries 0 until set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")>
    Public Property 退款金額() As Decimal
        Get
            Return Me._退款金額
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores scale. Assigning 5.00 when the field holds 5.0 counts as no
            ' change, so the field keeps 5.0 and no events fire.
            If ((Me._退款金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._退款金額 = value
                Me.SendPropertyChanged("退款金額")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The comparison below uses the whole Date including its time, while a SQL date column stores
    ''' only the day. Assigning the same day with a different time raises events even though the
    ''' saved value is identical.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款日期", DbType:="Date NOT NULL")>
    Public Property 退款日期() As Date
        Get
            Return Me._退款日期
        End Get
        Set(ByVal value As Date)
            If ((Me._退款日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._退款日期 = value
                Me.SendPropertyChanged("退款日期")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4) is fixed width, so SQL Server pads shorter values with trailing spaces when it
    ''' stores them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)>
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            ' The ordinal comparison counts padding. A value loaded as "12" plus two spaces
            ' differs from "12", so assigning "12" raises events and marks the entity changed.
            If (Not (String.Equals(_應付月份, value)) = True) Then
                Me.SendPropertyChanging()
                _應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property
#End Region

End Class

''' <summary>
''' Mapped to Acc32.VF616已退明细 without change notification and without any IsPrimaryKey column. LINQ
''' to SQL therefore cannot identity-track these objects or submit updates for them; they serve as
''' query results.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.VF616已退明细")>
Public Class VF616已退明细
#Region " Fields "
    ''' <summary>
    ''' Held as a plain Integer, with no link to a D37退款審核 object in this mapping.
    ''' </summary>
    Private _D37序號 As Integer
    Private _D11序號 As Integer
    Private _年 As String
    Private _年月 As String
    Private _應付月份 As String
    Private _退款日期 As Date
    Private _退款金額 As Decimal
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _訂單號碼 As String
    Private _X42序號 As Integer
    ''' <summary>
    ''' Nullable Integer matching the nullable Int column; Nothing stands for NULL.
    ''' </summary>
    Private _ID As Integer?
    Private _编号品名 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _簡稱左 As String
    Private _簽核人員 As Integer
    Private _簽核姓名 As String
    Private _簽核日期 As Date?
    Private _币別 As String
    ''' <summary>
    ''' Real maps to Single, about seven significant digits.
    ''' </summary>
    Private _匯率 As Single?
    Private _服務業務 As Integer
    Private _服務姓名 As String
    Private _訂單日期 As Date
    Private _訂單年 As String
    Private _訂單年月 As String
    Private _訂單月份 As String
#End Region
#Region " Properties - Column "
    ''' <summary>
    ''' Int NOT NULL; a missing value cannot be represented and reads as 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D37序號", DbType:="Int NOT NULL")>
    Public Property D37序號() As Integer
        Get
            Return Me._D37序號
        End Get
        Set(ByVal value As Integer)
            ' Compare-then-assign with no events, so the net effect equals a plain assignment. Any
            ' listener sees no notification of the change.
            If ((Me._D37序號 = value) = False) Then
                Me._D37序號 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D11序號 = value) = False) Then
                Me._D11序號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4) with no NOT NULL: Nothing is allowed, and non-null values come back space-padded to
    ''' four characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")>
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_年, value)) = True) Then
                _年 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(7), nullable; as with every Char column here, shorter stored values come back padded
    ''' with spaces.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")>
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_年月, value)) = True) Then
                _年月 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same Char(4) non-null column shape as 應付月份 in D37退款審核, with the same padding behaviour.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)>
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_應付月份, value)) = True) Then
                _應付月份 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Date NOT NULL; an unloaded instance holds Date.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款日期", DbType:="Date NOT NULL")>
    Public Property 退款日期() As Date
        Get
            Return Me._退款日期
        End Get
        Set(ByVal value As Date)
            If ((Me._退款日期 = value) = False) Then
                Me._退款日期 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")>
    Public Property 退款金額() As Decimal
        Get
            Return Me._退款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._退款金額 = value) = False) Then
                Me._退款金額 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(8) declared non-null, the same shape as 客戶代號 in the other two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_客戶代號, value)) = True) Then
                _客戶代號 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_客戶簡稱, value)) = True) Then
                _客戶簡稱 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar(30) declared non-null; the setter does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)>
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單號碼, value)) = True) Then
                _訂單號碼 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL, read into a plain Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) = False) Then
                Me._X42序號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The only nullable Int in this class; a NULL column value arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            ' Nullable Equals: two Nothing values match, and Nothing against a number does not.
            If (_ID.Equals(value) = False) Then
                _ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar(100), the widest text column here, nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")>
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_编号品名, value)) = True) Then
                _编号品名 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_廠商代號, value)) = True) Then
                _廠商代號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable NVarChar(12), unlike 簡稱左 and 客戶簡稱, which are declared non-null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_廠商簡稱, value)) = True) Then
                _廠商簡稱 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_簡稱左, value)) = True) Then
                _簡稱左 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) = False) Then
                Me._簽核人員 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable NVarChar(12) beside the non-null Int 簽核人員.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核姓名", DbType:="NVarChar(12)")>
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_簽核姓名, value)) = True) Then
                _簽核姓名 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallDateTime, nullable; precision is to the minute.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>
    Public Property 簽核日期() As Date?
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Date?)
            If (_簽核日期.Equals(value) = False) Then
                _簽核日期 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(3), nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_币別, value)) = True) Then
                _币別 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Real column mapped to Single?, so NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>
    Public Property 匯率() As Single?
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single?)
            ' Equals on a Single treats NaN as equal to NaN, unlike the = operator, so assigning
            ' NaN over NaN is a no-op.
            If (_匯率.Equals(value) = False) Then
                _匯率 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int NOT NULL mapped to Integer, next to the nullable NVarChar 服務姓名.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) = False) Then
                Me._服務業務 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_服務姓名, value)) = True) Then
                _服務姓名 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Date NOT NULL; the stored value carries no time part.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")>
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._訂單日期 = value) = False) Then
                Me._訂單日期 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4), nullable, padded with spaces when shorter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單年", DbType:="Char(4)")>
    Public Property 訂單年() As String
        Get
            Return Me._訂單年
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單年, value)) = True) Then
                _訂單年 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單年月", DbType:="Char(7)")>
    Public Property 訂單年月() As String
        Get
            Return Me._訂單年月
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單年月, value)) = True) Then
                _訂單年月 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(6), not Char, so stored values come back without padding spaces.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單月份", DbType:="VarChar(6)")>
    Public Property 訂單月份() As String
        Get
            Return Me._訂單月份
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單月份, value)) = True) Then
                _訂單月份 = value
            End If
        End Set
    End Property
#End Region

End Class

''' <summary>
''' Mapped to Acc32.VF614退款月份訂單 with a composite primary key of 訂單月份 and 客戶代號. The DataContext
''' identity cache keys these objects by that pair, so two rows sharing both values resolve to the
''' same instance.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.VF614退款月份訂單")>
Public Class VF614退款月份訂單
    Implements INotifyPropertyChanging, INotifyPropertyChanged
#Region " Fields "
    ''' <summary>
    ''' The RMB amounts use Double? for Float columns and Single? for the Real one, so the same
    ''' arithmetic can round differently across them.
    ''' </summary>
    Private _訂單年 As String
    Private _訂單年月 As String
    Private _訂單月份 As String
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _币別 As String
    Private _匯率 As Single?
    Private _服務業務 As Integer
    Private _服務姓名 As String
    Private _訂單金額 As Decimal?
    Private _應退金額 As Decimal?
    Private _已退金額 As Decimal?
    Private _未退金額 As Decimal?
    Private _應退RMB As Double?
    Private _已退RMB As Double?
    Private _未退RMB As Double?
    Private _請款金額 As Decimal
    Private _已收金額 As Decimal
    Private _已收RMB As Single?

#End Region
#Region " Constructor "
#End Region
#Region " Events - Inotefy "
    ''' <summary>
    ''' Declared separately from D37退款審核; each class raises its own events.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler _
                                  Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler _
                                 Implements INotifyPropertyChanged.PropertyChanged
#End Region
#Region " Methods - Inotefy "
    ''' <summary>
    ''' This class has its own shared empty-name args, with the same consequence: PropertyChanging
    ''' does not identify the property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
#Region " Properties - Column - For RowChanging Events "
    ''' <summary>
    ''' Char(4), nullable. The getter reads the field directly, as the others do through Me.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單年", DbType:="Char(4)")>
    Public Property 訂單年() As String
        Get
            Return _訂單年
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單年, value)) = True) Then
                Me.SendPropertyChanging()
                _訂單年 = value
                Me.SendPropertyChanged("訂單年")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單年月", DbType:="Char(7)")>
    Public Property 訂單年月() As String
        Get
            Return Me._訂單年月
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_訂單年月, value)) = True) Then
                Me.SendPropertyChanging()
                _訂單年月 = value
                Me.SendPropertyChanged("訂單年月")
            End If
        End Set
    End Property
    ''' <summary>
    ''' First half of the composite key. The mapping does not declare it non-null, but LINQ to SQL
    ''' needs a value here to build the object's identity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單月份", DbType:="VarChar(6)", IsPrimaryKey:=True)>
    Public Property 訂單月份() As String
        Get
            Return Me._訂單月份
        End Get
        Set(ByVal value As String)
            ' Changing a key member on an object the DataContext already tracks is refused when
            ' changes are submitted, so this setter suits only new or untracked objects.
            If (Not (String.Equals(_訂單月份, value)) = True) Then
                Me.SendPropertyChanging()
                _訂單月份 = value
                Me.SendPropertyChanged("訂單月份")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second half of the composite key, declared non-null; 代號 and 客戶 below are built from this
    ''' field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_客戶代號, value)) = True) Then
                Me.SendPropertyChanging()
                _客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_客戶簡稱, value)) = True) Then
                Me.SendPropertyChanging()
                _客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_币別, value)) = True) Then
                Me.SendPropertyChanging()
                _币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Real mapped to Single?; the Nullable Equals below lets Nothing be stored and compared
    ''' without error.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>
    Public Property 匯率() As Single?
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single?)
            If (_匯率.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(ByVal value As String)
            If (Not (String.Equals(_服務姓名, value)) = True) Then
                Me.SendPropertyChanging()
                _服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable Money, so a row with NULL yields Nothing rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")>
    Public Property 訂單金額() As Decimal?
        Get
            Return Me._訂單金額
        End Get
        Set(ByVal value As Decimal?)
            ' Nullable Equals uses Decimal equality, so 10.0 and 10.00 match and assigning one
            ' over the other raises nothing.
            If (_訂單金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _訂單金額 = value
                Me.SendPropertyChanged("訂單金額")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應退金額", DbType:="Money")>
    Public Property 應退金額() As Decimal?
        Get
            Return Me._應退金額
        End Get
        Set(ByVal value As Decimal?)
            If (_應退金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _應退金額 = value
                Me.SendPropertyChanged("應退金額")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable Money, like 應退金額 and 未退金額; callers summing these must handle Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已退金額", DbType:="Money")>
    Public Property 已退金額() As Decimal?
        Get
            Return Me._已退金額
        End Get
        Set(ByVal value As Decimal?)
            If (_已退金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _已退金額 = value
                Me.SendPropertyChanged("已退金額")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未退金額", DbType:="Money")>
    Public Property 未退金額() As Decimal?
        Get
            Return Me._未退金額
        End Get
        Set(ByVal value As Decimal?)
            If (_未退金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _未退金額 = value
                Me.SendPropertyChanged("未退金額")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Float columns map to Double?, while 已收RMB is Real and maps to Single?.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應退RMB", DbType:="Float")> _
    Public Property 應退RMB() As Double?
        Get
            Return Me._應退RMB
        End Get
        Set(ByVal value As Double?)
            ' Double equality is exact, so values that differ only in the last binary digit still
            ' count as a change.
            If (_應退RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _應退RMB = value
                Me.SendPropertyChanged("應退RMB")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已退RMB", DbType:="Float")> _
    Public Property 已退RMB() As Double?
        Get
            Return Me._已退RMB
        End Get
        Set(ByVal value As Double?)
            If (_已退RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _已退RMB = value
                Me.SendPropertyChanged("已退RMB")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未退RMB", DbType:="Float")> _
    Public Property 未退RMB() As Double?
        Get
            Return Me._未退RMB
        End Get
        Set(ByVal value As Double?)
            If (_未退RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _未退RMB = value
                Me.SendPropertyChanged("未退RMB")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Money NOT NULL mapped to a plain Decimal. LINQ to SQL throws when loading a row whose column
    ''' holds NULL into a non-nullable member.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款金額", DbType:="Money NOT NULL")>
    Public Property 請款金額() As Decimal
        Get
            Return Me._請款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._請款金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請款金額 = value
                Me.SendPropertyChanged("請款金額")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same non-nullable shape as 請款金額, unlike the nullable refund amounts above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收金額", DbType:="Money NOT NULL")>
    Public Property 已收金額() As Decimal
        Get
            Return Me._已收金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._已收金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已收金額 = value
                Me.SendPropertyChanged("已收金額")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The only Real among the RMB columns, so it keeps fewer digits than 應退RMB, 已退RMB and 未退RMB.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已收RMB", DbType:="Real")>
    Public Property 已收RMB() As Single?
        Get
            Return Me._已收RMB
        End Get
        Set(ByVal value As Single?)
            If (_已收RMB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                _已收RMB = value
                Me.SendPropertyChanged("已收RMB")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Not mapped as a column, so LINQ to SQL ignores it. Bindable exposes it to data binding, and
    ''' RefreshProperties.Repaint asks a property browser to redraw when it changes.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 代號() As String
        Get
            ' Recomputed on every read from _客戶代號, passing Nothing when the key is unset. Setting
            ' 客戶代號 raises PropertyChanged for 客戶代號 only, not for 代號.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    ''' <summary>
    ''' Read-only, unmapped display value; binding attributes match 代號.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 客戶() As String
        Get
            ' Depends on both _客戶代號 and _客戶簡稱, yet neither setter raises PropertyChanged for 客戶,
            ' so bound views refresh it only when rebound or repainted.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
#End Region

End Class

End Namespace
