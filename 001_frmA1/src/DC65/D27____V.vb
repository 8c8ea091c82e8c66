' Maps each row of East.D27採購明細V onto a LINQ to SQL entity that keeps its columns in private
' fields and exposes them through change-notifying properties, followed by read-only display
' properties computed from those fields. Every mapped setter works in the same order: compare with
' the stored value, raise PropertyChanging through SendPropertyChanging, store the value, then
' raise PropertyChanged through SendPropertyChanged with the property's name. The computed
' properties at the end read the backing fields directly and pass them to Data_東莞, Data_Module and
' Gra_東莞, so their results follow whatever the mapped properties last stored.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC65
''' <summary>
''' The Table attribute binds the class to East.D27採購明細V. The two interfaces let a DataContext learn
''' about edits through the events declared below, so it does not have to keep a copy of every
''' loaded row for comparison.
''' </summary>
<Table(Name:="East.D27採購明細V")> _
Public Class D27採購明細V
    Implements INotifyPropertyChanging, INotifyPropertyChanged


    ''' <summary>
    ''' This one instance is shared by every object of the class and reused for every
    ''' PropertyChanging event, which saves an allocation on each set. Because its property name is
    ''' empty, a handler learns which property changed only from the PropertyChanged event that
    ''' follows.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field for the primary-key column. The Storage strings in the Column attributes name
    ''' these fields, so renaming a field without updating its Storage string breaks the mapping.
    ''' </summary>
    Private _條碼號 As Integer

    Private _採購單號 As String

    Private _D27序號 As Integer

    ''' <summary>
    ''' A Nullable(Of Boolean) holds the three states of a nullable Bit column: True, False, or
    ''' Nothing for NULL.
    ''' </summary>
    Private _材料客供 As Nullable(Of Boolean)

    ''' <summary>
    ''' Byte matches the TinyInt column type, so only 0 through 255 can be stored.
    ''' </summary>
    Private _IPQC As Byte

    Private _結帳筆號 As Integer

    Private _付現金 As Boolean

    Private _沖銷序號 As Integer

    ''' <summary>
    ''' The image properties at the end read this field when 計價公式 is below 6.
    ''' </summary>
    Private _D39序號 As Integer

    Private _工單編號 As String

    Private _工單組別 As Nullable(Of Integer)

    Private _D11序號 As Nullable(Of Integer)

    Private _D13序號 As Nullable(Of Integer)

    ''' <summary>
    ''' Controls which Gra_東莞 helper 本圖ToArray and 本圖ToImage call, and 計價公式S shows it as text.
    ''' </summary>
    Private _計價公式 As Integer

    ''' <summary>
    ''' Both 廠號 and 廠商 read this field.
    ''' </summary>
    Private _廠商代號 As String

    Private _廠商簡稱 As String

    Private _採購備註 As String

    Private _付款備註 As String

    ''' <summary>
    ''' Single matches the Real column type and keeps about seven significant digits.
    ''' </summary>
    Private _成本單價 As Single

    Private _採購金額 As Nullable(Of Decimal)

    Private _天數 As Nullable(Of Integer)

    ''' <summary>
    ''' The image properties pass this nullable field to Gra_東莞 when 計價公式 is 6 or 9. They do not use
    ''' the non-nullable _X42序號.
    ''' </summary>
    Private _X42序號B As Nullable(Of Integer)

    Private _訂單量 As Nullable(Of Integer)

    Private _損耗量 As Nullable(Of Integer)

    Private _D13採購量 As Nullable(Of Integer)

    ''' <summary>
    ''' Decimal backs a Money NOT NULL column, so unlike the Money columns mapped to Nullable(Of
    ''' Decimal), this field can never hold Nothing.
    ''' </summary>
    Private _採購量 As Decimal

    Private _檢驗方式 As String

    Private _送貨樓層 As String

    Private _應到日期 As Nullable(Of Date)

    Private _庫存數量 As Nullable(Of Decimal)

    Private _出庫存 As Nullable(Of Integer)

    Private _到貨量 As Integer

    Private _入庫量 As Integer

    Private _在途量 As Integer

    Private _基本價 As Nullable(Of Integer)

    Private _訂配件 As Nullable(Of Boolean)

    Private _轉採購 As Nullable(Of Boolean)

    Private _工單名稱 As String

    Private _特徵急件 As Nullable(Of Boolean)

    Private _特徵重做 As Nullable(Of Boolean)

    Private _業務 As Nullable(Of Integer)

    Private _摘要 As String

    Private _可庫存 As Nullable(Of Boolean)

    Private _單位 As String

    ''' <summary>
    ''' 進度S passes this byte to Data_Module.Data_進度東莞.
    ''' </summary>
    Private _進度 As Byte

    Private _已對 As Boolean

    Private _可付款 As Boolean

    Private _備品 As Integer

    Private _轉發外 As Nullable(Of Boolean)

    Private _製程名稱 As String

    Private _品圖 As Nullable(Of Boolean)

    Private _配件分類 As String

    Private _訂單數量 As Nullable(Of Integer)

    Private _低图 As String

    Private _高图 As String

    ''' <summary>
    ''' Despite its name, this field is not the key. It maps to a nullable Int column, and 條碼號 is
    ''' the primary key.
    ''' </summary>
    Private _ID As Nullable(Of Integer)

    Private _到貨備品 As Integer

    Private _到貨金額 As Nullable(Of Decimal)

    Private _發出日期 As Nullable(Of Date)

    Private _應付月份 As String

    Private _币別 As String

    Private _單張價 As Single

    Private _財務對帳 As Boolean

    Private _付款廠代 As String

    ''' <summary>
    ''' Non-nullable counterpart of _X42序號B. None of the computed properties read it.
    ''' </summary>
    Private _X42序號 As Integer

    Private _訂單ID As Integer

    Private _統計ID As Nullable(Of Integer)

    Private _採購總量 As Nullable(Of Decimal)

    Private _退回原因 As String

    ''' <summary>
    ''' Raised just before a mapped field is overwritten, always with emptyChangingEventArgs as its
    ''' argument.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Raised after the field is overwritten. The name it carries comes from the string literal in
    ''' each setter.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
#Region "原始數據 / Intrinsic"
    ''' <summary>
    ''' Leaves every field at its default value (0, False or Nothing) until a query fills it or code
    ''' sets it. LINQ to SQL needs this parameterless constructor to create instances when it
    ''' materializes rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' 條碼號 is the only column marked IsPrimaryKey, so it is the identity LINQ to SQL uses to tell
    ''' rows apart. Within one DataContext, rows with the same value resolve to the same instance.
    ''' </summary>
    <Column(Storage:="_條碼號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set(ByVal value As Integer)
            ' Integer setters compare with = and do nothing when the value is unchanged. Setting 5
            ' over 5 raises neither event.
            If ((Me._條碼號 = value) _
                        = False) Then
                ' PropertyChanging must be raised before the assignment so that a listener still
                ' sees the old value. Swapping this line and the next would hand it the new value
                ' instead.
                Me.SendPropertyChanging
                Me._條碼號 = value
                ' This literal must match the property name exactly. If it doesn't, bound controls
                ' keep showing the old value.
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull false tells the mapping that this string column is NOT NULL. NChar(10) is fixed
    ''' width, so SQL Server returns shorter values padded with trailing spaces up to ten
    ''' characters.
    ''' </summary>
    <Column(Storage:="_採購單號", DbType:="NChar(10) NOT NULL", CanBeNull:=false)> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so setting Nothing over
            ' Nothing raises no events. The comparison is ordinal and case-sensitive, so "ab" set
            ' over a padded "ab " counts as a change and raises both events.
            If (String.Equals(Me._採購單號, value) = false) Then
                Me.SendPropertyChanging
                Me._採購單號 = value
                Me.SendPropertyChanged("採購單號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A plain Int NOT NULL column. Only 條碼號 is part of the key.
    ''' </summary>
    <Column(Storage:="_D27序號", DbType:="Int NOT NULL")> _
    Public Property D27序號() As Integer
        Get
            Return Me._D27序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D27序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._D27序號 = value
                Me.SendPropertyChanged("D27序號")
            End If
        End Set
    End Property

    <Column(Storage:="_材料客供", DbType:="Bit")> _
    Public Property 材料客供() As Nullable(Of Boolean)
        Get
            Return Me._材料客供
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Nullable Equals treats two Nothing values as equal but treats Nothing and False as
            ' different. Changing from Nothing to False therefore raises both events.
            If (Me._材料客供.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._材料客供 = value
                Me.SendPropertyChanged("材料客供")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Besides being mapped, this byte is cast to EI_IPQC by IPQCS to get its display text.
    ''' </summary>
    <Column(Storage:="_IPQC", DbType:="TinyInt NOT NULL")> _
    Public Property IPQC() As Byte
        Get
            Return Me._IPQC
        End Get
        Set(ByVal value As Byte)
            If ((Me._IPQC = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._IPQC = value
                Me.SendPropertyChanged("IPQC")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")> _
    Public Property 結帳筆號() As Integer
        Get
            Return Me._結帳筆號
        End Get
        Set(ByVal value As Integer)
            If ((Me._結帳筆號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._結帳筆號 = value
                Me.SendPropertyChanged("結帳筆號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so unlike 材料客供 this property cannot express NULL, and
    ''' a new instance starts at False.
    ''' </summary>
    <Column(Storage:="_付現金", DbType:="Bit NOT NULL")> _
    Public Property 付現金() As Boolean
        Get
            Return Me._付現金
        End Get
        Set(ByVal value As Boolean)
            If ((Me._付現金 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._付現金 = value
                Me.SendPropertyChanged("付現金")
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")> _
    Public Property 沖銷序號() As Integer
        Get
            Return Me._沖銷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._沖銷序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._沖銷序號 = value
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gra_東莞2_製程圖_ToArray and Gra_東莞2_製程圖_ToImage receive this value whenever 計價公式 is below 6.
    ''' </summary>
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D39序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts a string of any length. The 12-character limit is recorded only in the
    ''' DbType and is enforced by the database when changes are submitted.
    ''' </summary>
    <Column(Storage:="_工單編號", DbType:="NVarChar(12)")> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int columns like this one map to Nullable(Of Integer), so a fresh instance holds
    ''' Nothing rather than 0. The Equals check in the setter compares both presence and value.
    ''' </summary>
    <Column(Storage:="_工單組別", DbType:="Int")> _
    Public Property 工單組別() As Nullable(Of Integer)
        Get
            Return Me._工單組別
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._工單組別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
            End If
        End Set
    End Property

    <Column(Storage:="_D11序號", DbType:="Int")> _
    Public Property D11序號() As Nullable(Of Integer)
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._D11序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D13序號", DbType:="Int")> _
    Public Property D13序號() As Nullable(Of Integer)
        Get
            Return Me._D13序號
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._D13序號.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any Integer can be stored here. Of the values the image properties read, only 9, 6 and
    ''' anything below 6 produce an image.
    ''' </summary>
    <Column(Storage:="_計價公式", DbType:="Int NOT NULL")> _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價公式 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode column type, so only characters in the database code page survive a
    ''' round trip. 廠號 and 廠商 both derive their text from this value.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not reject Nothing. CanBeNull false only describes the column to the
    ''' mapping.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_採購備註", DbType:="NVarChar(200)")> _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._採購備註, value) = false) Then
                Me.SendPropertyChanging
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property

    <Column(Storage:="_付款備註", DbType:="NVarChar(100)")> _
    Public Property 付款備註() As String
        Get
            Return Me._付款備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._付款備註 = value
                Me.SendPropertyChanged("付款備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real maps to Single, and the = comparison is exact. For example, 1.1 set over a stored
    ''' 1.1000001 counts as a change and raises both events.
    ''' </summary>
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Single)
            If ((Me._成本單價 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Money column that allows NULL maps to Nullable(Of Decimal). Money keeps four decimal
    ''' places, so a value such as 12.34567 is stored as 12.3457.
    ''' </summary>
    <Column(Storage:="_採購金額", DbType:="Money")> _
    Public Property 採購金額() As Nullable(Of Decimal)
        Get
            Return Me._採購金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._採購金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購金額 = value
                Me.SendPropertyChanged("採購金額")
            End If
        End Set
    End Property

    <Column(Storage:="_天數", DbType:="Int")> _
    Public Property 天數() As Nullable(Of Integer)
        Get
            Return Me._天數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._天數.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._天數 = value
                Me.SendPropertyChanged("天數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The image properties pass this nullable value to Gra_東莞 unchanged when 計價公式 is 6 or 9.
    ''' </summary>
    <Column(Storage:="_X42序號B", DbType:="Int")> _
    Public Property X42序號B() As Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._X42序號B.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單量", DbType:="Int")> _
    Public Property 訂單量() As Nullable(Of Integer)
        Get
            Return Me._訂單量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._訂單量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單量 = value
                Me.SendPropertyChanged("訂單量")
            End If
        End Set
    End Property

    <Column(Storage:="_損耗量", DbType:="Int")> _
    Public Property 損耗量() As Nullable(Of Integer)
        Get
            Return Me._損耗量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._損耗量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._損耗量 = value
                Me.SendPropertyChanged("損耗量")
            End If
        End Set
    End Property

    <Column(Storage:="_D13採購量", DbType:="Int")> _
    Public Property D13採購量() As Nullable(Of Integer)
        Get
            Return Me._D13採購量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._D13採購量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores trailing zeros, so setting 2.50 over 2.5 raises no events.
    ''' </summary>
    <Column(Storage:="_採購量", DbType:="Money NOT NULL")> _
    Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._採購量 = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property

    <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
    Public Property 檢驗方式() As String
        Get
            Return Me._檢驗方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._檢驗方式, value) = false) Then
                Me.SendPropertyChanging
                Me._檢驗方式 = value
                Me.SendPropertyChanged("檢驗方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
    Public Property 送貨樓層() As String
        Get
            Return Me._送貨樓層
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨樓層, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨樓層 = value
                Me.SendPropertyChanged("送貨樓層")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date column holds no time of day. A value set here with a time component still compares as
    ''' different from the loaded date and raises both events.
    ''' </summary>
    <Column(Storage:="_應到日期", DbType:="Date")> _
    Public Property 應到日期() As Nullable(Of Date)
        Get
            Return Me._應到日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._應到日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._應到日期 = value
                Me.SendPropertyChanged("應到日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(38,4) keeps four digits after the point, so more precise values are rounded when
    ''' stored.
    ''' </summary>
    <Column(Storage:="_庫存數量", DbType:="Decimal(38,4)")> _
    Public Property 庫存數量() As Nullable(Of Decimal)
        Get
            Return Me._庫存數量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._庫存數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property

    <Column(Storage:="_出庫存", DbType:="Int")> _
    Public Property 出庫存() As Nullable(Of Integer)
        Get
            Return Me._出庫存
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._出庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 到貨量, 入庫量 and 在途量 are independent NOT NULL Int columns. Nothing in this class keeps them
    ''' consistent with one another.
    ''' </summary>
    <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨量 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._到貨量 = value
                Me.SendPropertyChanged("到貨量")
            End If
        End Set
    End Property

    <Column(Storage:="_入庫量", DbType:="Int NOT NULL")> _
    Public Property 入庫量() As Integer
        Get
            Return Me._入庫量
        End Get
        Set(ByVal value As Integer)
            If ((Me._入庫量 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._入庫量 = value
                Me.SendPropertyChanged("入庫量")
            End If
        End Set
    End Property

    <Column(Storage:="_在途量", DbType:="Int NOT NULL")> _
    Public Property 在途量() As Integer
        Get
            Return Me._在途量
        End Get
        Set(ByVal value As Integer)
            If ((Me._在途量 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._在途量 = value
                Me.SendPropertyChanged("在途量")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DbType:="Int")> _
    Public Property 基本價() As Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._基本價.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    <Column(Storage:="_訂配件", DbType:="Bit")> _
    Public Property 訂配件() As Nullable(Of Boolean)
        Get
            Return Me._訂配件
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._訂配件.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property

    <Column(Storage:="_轉採購", DbType:="Bit")> _
    Public Property 轉採購() As Nullable(Of Boolean)
        Get
            Return Me._轉採購
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._轉採購.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property

    <Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._工單名稱 = value
                Me.SendPropertyChanged("工單名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵急件", DbType:="Bit")> _
    Public Property 特徵急件() As Nullable(Of Boolean)
        Get
            Return Me._特徵急件
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._特徵急件.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property

    <Column(Storage:="_特徵重做", DbType:="Bit")> _
    Public Property 特徵重做() As Nullable(Of Boolean)
        Get
            Return Me._特徵重做
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._特徵重做.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property

    <Column(Storage:="_業務", DbType:="Int")> _
    Public Property 業務() As Nullable(Of Integer)
        Get
            Return Me._業務
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._業務.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._業務 = value
                Me.SendPropertyChanged("業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4000) is the largest sized NVarChar. The setter allows longer strings, but the
    ''' column cannot store them.
    ''' </summary>
    <Column(Storage:="_摘要", DbType:="NVarChar(4000)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    <Column(Storage:="_可庫存", DbType:="Bit")> _
    Public Property 可庫存() As Nullable(Of Boolean)
        Get
            Return Me._可庫存
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._可庫存.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The TinyInt range 0 to 255 limits this value. 進度S turns it into text through
    ''' Data_Module.Data_進度東莞.
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
    Public Property 已對() As Boolean
        Get
            Return Me._已對
        End Get
        Set(ByVal value As Boolean)
            If ((Me._已對 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._已對 = value
                Me.SendPropertyChanged("已對")
            End If
        End Set
    End Property

    <Column(Storage:="_可付款", DbType:="Bit NOT NULL")> _
    Public Property 可付款() As Boolean
        Get
            Return Me._可付款
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可付款 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._可付款 = value
                Me.SendPropertyChanged("可付款")
            End If
        End Set
    End Property

    <Column(Storage:="_備品", DbType:="Int NOT NULL")> _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._備品 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property

    <Column(Storage:="_轉發外", DbType:="Bit")> _
    Public Property 轉發外() As Nullable(Of Boolean)
        Get
            Return Me._轉發外
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._轉發外.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._轉發外 = value
                Me.SendPropertyChanged("轉發外")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The third string column marked CanBeNull false, along with 採購單號 and 廠商簡稱.
    ''' </summary>
    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_品圖", DbType:="Bit")> _
    Public Property 品圖() As Nullable(Of Boolean)
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._品圖.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    <Column(Storage:="_配件分類", DbType:="NVarChar(20)")> _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._配件分類, value) = false) Then
                Me.SendPropertyChanging
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._訂單數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) columns hold at most two characters. 低图 and 高图 have the same size.
    ''' </summary>
    <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._低图, value) = false) Then
                Me.SendPropertyChanging
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = false) Then
                Me.SendPropertyChanging
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    <Column(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_到貨備品", DbType:="Int NOT NULL")> _
    Public Property 到貨備品() As Integer
        Get
            Return Me._到貨備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨備品 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._到貨備品 = value
                Me.SendPropertyChanged("到貨備品")
            End If
        End Set
    End Property

    <Column(Storage:="_到貨金額", DbType:="Money")> _
    Public Property 到貨金額() As Nullable(Of Decimal)
        Get
            Return Me._到貨金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._到貨金額.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._到貨金額 = value
                Me.SendPropertyChanged("到貨金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps time only to the minute and covers a narrower range than .NET Date.
    ''' Seconds in a value set here are rounded when it is saved.
    ''' </summary>
    <Column(Storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As Nullable(Of Date)
        Get
            Return Me._發出日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._發出日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed width, so a value shorter than four characters comes back padded with
    ''' spaces. The ordinal String.Equals then sees the padded text as different from the unpadded
    ''' input.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = false) Then
                Me.SendPropertyChanging
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3) allows at most three non-Unicode characters.
    ''' </summary>
    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = false) Then
                Me.SendPropertyChanging
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    <Column(Storage:="_單張價", DbType:="Real NOT NULL")> _
    Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set(ByVal value As Single)
            If ((Me._單張價 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._單張價 = value
                Me.SendPropertyChanged("單張價")
            End If
        End Set
    End Property

    <Column(Storage:="_財務對帳", DbType:="Bit NOT NULL")> _
    Public Property 財務對帳() As Boolean
        Get
            Return Me._財務對帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._財務對帳 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._財務對帳 = value
                Me.SendPropertyChanged("財務對帳")
            End If
        End Set
    End Property

    <Column(Storage:="_付款廠代", DbType:="VarChar(8)")> _
    Public Property 付款廠代() As String
        Get
            Return Me._付款廠代
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款廠代, value) = false) Then
                Me.SendPropertyChanging
                Me._付款廠代 = value
                Me.SendPropertyChanged("付款廠代")
            End If
        End Set
    End Property

    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X42序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
    Public Property 訂單ID() As Integer
        Get
            Return Me._訂單ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._訂單ID = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._訂單ID = value
                Me.SendPropertyChanged("訂單ID")
            End If
        End Set
    End Property

    <Column(Storage:="_統計ID", DbType:="Int")> _
    Public Property 統計ID() As Nullable(Of Integer)
        Get
            Return Me._統計ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._統計ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._統計ID = value
                Me.SendPropertyChanged("統計ID")
            End If
        End Set
    End Property

    <Column(Storage:="_採購總量", DbType:="Money")> _
    Public Property 採購總量() As Nullable(Of Decimal)
        Get
            Return Me._採購總量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._採購總量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._採購總量 = value
                Me.SendPropertyChanged("採購總量")
            End If
        End Set
    End Property

    <Column(Storage:="_退回原因", DbType:="NVarChar(12)")> _
    Public Property 退回原因() As String
        Get
            Return Me._退回原因
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._退回原因, value) = false) Then
                Me.SendPropertyChanging
                Me._退回原因 = value
                Me.SendPropertyChanged("退回原因")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every mapped setter calls this before assigning. It is Overridable, so a subclass can add
    ''' work, but an override that does not call MyBase stops change listeners from hearing about
    ''' edits.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field that VB creates for the event. It is
        ' Nothing when no handler is attached, and in that case nothing is raised.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Called after every assignment. It builds a new PropertyChangedEventArgs on each call because
    ''' the property name differs from setter to setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
#End Region

#Region "自設 / Custom"

    ''' <summary>
    ''' Bindable and RefreshProperties.Repaint expose these read-only properties to data binding and
    ''' tell a property grid to repaint after a change. They raise no PropertyChanged of their own,
    ''' so a binding picks up a new 廠號 only when it reads the property again after 廠商代號 changes.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠號() As String
        Get
            ' Computed from _廠商代號 through Data_東莞 on every read. Nothing is cached.
            Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 廠商() As String
        Get
            ' Passes both _廠商代號 and _廠商簡稱 to Data_東莞, so a change to either field can change the
            ' result.
            Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 進度S() As String
        Get
            ' The text comes from Data_Module.Data_進度東莞 for the current _進度 byte and is looked up
            ' again on each read.
            Return Data_Module.Data_進度東莞(Me._進度)
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 計價公式S() As String
        Get
            ' Casts the stored integer to EI_計價公式 and returns the result of its ToString, computed
            ' on each read.
            Return CType(Me._計價公式, EI_計價公式).ToString
        End Get
    End Property

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property IPQCS() As String
        Get
            ' Applies the same conversion as 計價公式S to the IPQC byte, using EI_IPQC.
            Return CType(Me._IPQC, EI_IPQC).ToString
        End Get
    End Property

    ''' <summary>
    ''' Picks the image source from 計價公式. Both 9 and 6 key on _X42序號B but call different Gra_東莞
    ''' helpers, while any value below 6 keys on _D39序號 instead.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToArray() As Byte()
        Get
            ' For example, 計價公式 = 9 calls Gra_東莞2_材料圖_ToArray(_X42序號B) and 6 calls
            ' Gra_東莞2_本圖_ToArray(_X42序號B). Values of 3, 0 or even a negative number all take the <
            ' 6 branch with _D39序號.
            If Me._計價公式 = 9 Then
                Return Gra_東莞.Gra_東莞2_材料圖_ToArray(Me._X42序號B)
            ElseIf Me._計價公式 = 6 Then
                Return Gra_東莞.Gra_東莞2_本圖_ToArray(Me._X42序號B)
            ElseIf Me._計價公式 < 6 Then
                Return Gra_東莞.Gra_東莞2_製程圖_ToArray(Me._D39序號)
            End If
            ' Reached for 7, 8 and anything above 9, which return Nothing. Callers must handle a
            ' Nothing array.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Uses the same branching as 本圖ToArray so that the Image and the byte array come from the same
    ''' source. A change to the conditions in one property needs the same change in the other.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 本圖ToImage() As Image
        Get
            ' Each read calls Gra_東莞 again and returns whatever Image it produces. Nothing is
            ' cached here.
            If Me._計價公式 = 9 Then
                Return Gra_東莞.Gra_東莞2_材料圖_ToImage(Me._X42序號B)
            ElseIf Me._計價公式 = 6 Then
                Return Gra_東莞.Gra_東莞2_本圖_ToImage(Me._X42序號B)
            ElseIf Me._計價公式 < 6 Then
                Return Gra_東莞.Gra_東莞2_製程圖_ToImage(Me._D39序號)
            End If
            ' Same fallback as the array version: 7, 8 and values above 9 give Nothing.
            Return Nothing
        End Get
    End Property
#End Region
End Class
End Namespace
