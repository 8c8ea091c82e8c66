' Maps rows of the dbo.VPW施工 table to a LINQ to SQL entity. Its column and reference setters raise
' PropertyChanging before a real value change and PropertyChanged after it, which is how the
' DataContext learns what to update. Set價格 packs the sixteen nullable P columns and the sixteen
' nullable B columns, eight at a time, through V.VPrice into the four text columns 單價A, 單價B, 基本價A
' and 基本價B, and OnValidate runs it before every insert or update. Get單價 and Get基本價 read a single
' slot back by parsing those text columns rather than the P or B fields, so they reflect the state
' as of the last Set價格 or load. The entity owns a set of MPW配件加工 children keyed by PW序號 and points
' to one CB製程科目 through the CB序號 foreign key.
Option Strict Off
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Imports Vic.VFunction
Imports Vic.Func
Imports frm.A1

Namespace A3訂單
''' <summary>
''' Implementing INotifyPropertyChanging lets the LINQ to SQL change tracker wait for the first
''' PropertyChanging notification before copying an entity's original values, so every setter must
''' raise that event before it writes its field.
''' </summary>
<Table(Name:="dbo.VPW施工")> _
Public Class VPW施工
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region " Private Members "
    ''' <summary>
    ''' Primary key filled in by the database; on a new entity it is 0 unless set, until the insert
    ''' is submitted and AutoSync copies the generated value back.
    ''' </summary>
    Private _序號 As Integer
    Private _分類 As String
    Private _項目 As String
    ''' <summary>
    ''' Foreign key behind _vCB製程科目; once that reference is loaded or assigned, the CB序號 setter
    ''' refuses changes, so the key and the reference cannot drift apart through this property.
    ''' </summary>
    Private _CB序號 As System.Nullable(Of Integer)
    Private _製程 As String
    Private _價格分級 As Boolean
    ''' <summary>
    ''' Raw TinyInt values in the range 0 to 255; 加工類型E and 計價方式E expose them as enum values.
    ''' </summary>
    Private _加工類型 As Byte
    Private _計價方式 As Byte
    Private _單位 As String
    Private _單價 As System.Nullable(Of Decimal)
    Private _基本價 As System.Nullable(Of Integer)
    ''' <summary>
    ''' Text columns holding the packed P and B prices; Set價格 overwrites all four from the P and B
    ''' fields, and Get單價 and Get基本價 read only these, never the P or B fields.
    ''' </summary>
    Private _單價A As String
    Private _單價B As String
    Private _基本價A As String
    Private _基本價B As String
    Private _備註 As String
    ''' <summary>
    ''' P1 to P8 feed 單價A and P9 to P16 feed 單價B when Set價格 runs.
    ''' </summary>
    Private _P1 As System.Nullable(Of Decimal)
    Private _P2 As System.Nullable(Of Decimal)
    Private _P3 As System.Nullable(Of Decimal)
    Private _P4 As System.Nullable(Of Decimal)
    Private _P5 As System.Nullable(Of Decimal)
    Private _P6 As System.Nullable(Of Decimal)
    Private _P7 As System.Nullable(Of Decimal)
    Private _P8 As System.Nullable(Of Decimal)
    Private _P9 As System.Nullable(Of Decimal)
    Private _P10 As System.Nullable(Of Decimal)
    Private _P11 As System.Nullable(Of Decimal)
    Private _P12 As System.Nullable(Of Decimal)
    Private _P13 As System.Nullable(Of Decimal)
    Private _P14 As System.Nullable(Of Decimal)
    Private _P15 As System.Nullable(Of Decimal)
    Private _P16 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' B1 to B8 feed 基本價A and B9 to B16 feed 基本價B when Set價格 runs.
    ''' </summary>
    Private _B1 As System.Nullable(Of Decimal)
    Private _B2 As System.Nullable(Of Decimal)
    Private _B3 As System.Nullable(Of Decimal)
    Private _B4 As System.Nullable(Of Decimal)
    Private _B5 As System.Nullable(Of Decimal)
    Private _B6 As System.Nullable(Of Decimal)
    Private _B7 As System.Nullable(Of Decimal)
    Private _B8 As System.Nullable(Of Decimal)
    Private _B9 As System.Nullable(Of Decimal)
    Private _B10 As System.Nullable(Of Decimal)
    Private _B11 As System.Nullable(Of Decimal)
    Private _B12 As System.Nullable(Of Decimal)
    Private _B13 As System.Nullable(Of Decimal)
    Private _B14 As System.Nullable(Of Decimal)
    Private _B15 As System.Nullable(Of Decimal)
    Private _B16 As System.Nullable(Of Decimal)
    Private _裁切小張 As Boolean
    Private _前置加工 As System.Nullable(Of Integer)
    Private _免費低才數 As System.Nullable(Of Integer)
    Private _免費高才數 As System.Nullable(Of Integer)
    Private _材料費 As System.Nullable(Of Decimal)
    Private _耗材費 As System.Nullable(Of Integer)
    Private _順序 As System.Nullable(Of Integer)

    ''' <summary>
    ''' Child rows whose PW序號 equals this 序號; the constructor creates the set with attach and detach
    ''' callbacks that maintain each child's back-reference.
    ''' </summary>
    Private _db配件加工 As EntitySet(Of MPW配件加工)

    ''' <summary>
    ''' Reference to the parent CB製程科目 row; EntityRef is a structure, so its default state means
    ''' neither loaded nor assigned.
    ''' </summary>
    Private _vCB製程科目 As EntityRef(Of CB製程科目)

#End Region

    ''' <summary>
    ''' One shared argument with an empty property name serves every PropertyChanging event, because
    ''' the change tracker only needs to know that some value on this entity is about to change, not
    ''' which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region " Child Property Definitions "
    ''' <summary>
    ''' LINQ to SQL also uses this parameterless constructor when it materialises rows, so the child
    ''' collection always exists and the parent reference always starts unassigned.
    ''' </summary>
    Public Sub New()

        ' Adding an MPW配件加工 to db配件加工 calls attach_db配件加工, and removing one calls detach_db配件加工,
        ' which keeps the child's v施工V in step with the collection.
        Me._db配件加工 = New EntitySet(Of MPW配件加工)(AddressOf Me.attach_db配件加工, AddressOf Me.detach_db配件加工)
        ' Resets the structure to its default, so HasLoadedOrAssignedValue is False and the CB序號
        ' setter is not blocked until a parent is loaded or assigned.
        Me._vCB製程科目 = Nothing

    End Sub
#End Region

    ''' <summary>
    ''' AutoSync.OnInsert makes LINQ to SQL read the generated identity back into _序號 after the
    ''' insert; IsDbGenerated keeps the column out of the INSERT statement.
    ''' </summary>
    <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' The comparison guards both events: assigning the current value raises nothing, so a
            ' no-op write does not mark the entity as changed.
            If ((Me._序號 = value) _
                        = False) Then
                ' Raised before the field changes so the tracker can snapshot the old value;
                ' moving it below the assignment would let the tracker record the new value as the
                ' original.
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <Column(Storage:="_分類", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and treats Nothing and an empty string as different, so
            ' changing Nothing to "" counts as a change and raises both events.
            If (String.Equals(Me._分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property

    <Column(Storage:="_項目", DbType:="NVarChar(40) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property

    <Column(Storage:="_CB序號", DbType:="Int")> _
    Public Property CB序號() As System.Nullable(Of Integer)
        Get
            Return Me._CB序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number, so going from Nothing to 0 is a change.
            If (Me._CB序號.Equals(value) = False) Then
                ' Changing the raw key while the parent reference is loaded or assigned would
                ' leave the two out of step, so the setter throws
                ' ForeignKeyReferenceAlreadyHasValueException; change vCB製程科目 instead.
                If Me._vCB製程科目.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CB序號 = value
                Me.SendPropertyChanged("CB序號")
            End If
        End Set
    End Property

    <Column(Storage:="_製程", DbType:="NVarChar(8)")> _
    Public Property 製程() As String
        Get
            Return Me._製程
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程, value) = False) Then
                Me.SendPropertyChanging()
                Me._製程 = value
                Me.SendPropertyChanged("製程")
            End If
        End Set
    End Property

    <Column(Storage:="_價格分級", DbType:="Bit NOT NULL")> _
    Public Property 價格分級() As Boolean
        Get
            Return Me._價格分級
        End Get
        Set(ByVal value As Boolean)
            If ((Me._價格分級 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價格分級 = value
                Me.SendPropertyChanged("價格分級")
            End If
        End Set
    End Property

    <Column(Storage:="_加工類型", DbType:="TinyInt NOT NULL")> _
    Public Property 加工類型() As Byte
        Get
            Return Me._加工類型
        End Get
        Set(ByVal value As Byte)
            If ((Me._加工類型 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._加工類型 = value
                Me.SendPropertyChanged("加工類型")
            End If
        End Set
    End Property

    <Column(Storage:="_計價方式", DbType:="TinyInt NOT NULL")> _
    Public Property 計價方式() As Byte
        Get
            Return Me._計價方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._計價方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價方式 = value
                Me.SendPropertyChanged("計價方式")
            End If
        End Set
    End Property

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
    ''' SmallMoney here, while the P and B columns use Money; both come back as Decimal.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="SmallMoney")> _
    Public Property 單價() As System.Nullable(Of Decimal)
        Get
            Return Me._單價
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._單價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價", DbType:="Int")> _
    Public Property 基本價() As System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._基本價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Set價格 fills this column just before submit, so a value written here directly is overwritten
    ''' on the next insert or update.
    ''' </summary>
    <Column(Storage:="_單價A", DbType:="NVarChar(4000)")> _
    Public Property 單價A() As String
        Get
            Return Me._單價A
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單價A, value) = False) Then
                Me.SendPropertyChanging()
                Me._單價A = value
                Me.SendPropertyChanged("單價A")
            End If
        End Set
    End Property

    <Column(Storage:="_單價B", DbType:="NVarChar(4000)")> _
    Public Property 單價B() As String
        Get
            Return Me._單價B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單價B, value) = False) Then
                Me.SendPropertyChanging()
                Me._單價B = value
                Me.SendPropertyChanged("單價B")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Like 單價A, recomputed from B1 to B8 on every insert or update, so direct writes do not
    ''' survive a submit.
    ''' </summary>
    <Column(Storage:="_基本價A", DbType:="NVarChar(4000)")> _
    Public Property 基本價A() As String
        Get
            Return Me._基本價A
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._基本價A, value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價A = value
                Me.SendPropertyChanged("基本價A")
            End If
        End Set
    End Property

    <Column(Storage:="_基本價B", DbType:="NVarChar(4000)")> _
    Public Property 基本價B() As String
        Get
            Return Me._基本價B
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._基本價B, value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價B = value
                Me.SendPropertyChanged("基本價B")
            End If
        End Set
    End Property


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

    ''' <summary>
    ''' A Nothing in any P column is packed with the 0D fallback by Set價格, so a missing price and a
    ''' zero price read back the same through Get單價.
    ''' </summary>
    <Column(Storage:="_P1", DbType:="Money")> _
    Public Property P1() As System.Nullable(Of Decimal)

        Get
            Return Me._P1
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P1 = value
                Me.SendPropertyChanged("P1")
            End If
        End Set
    End Property

    <Column(Storage:="_P2", DbType:="Money")> _
    Public Property P2() As System.Nullable(Of Decimal)
        Get
            Return Me._P2
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P2 = value
                Me.SendPropertyChanged("P2")
            End If
        End Set
    End Property

    <Column(Storage:="_P3", DbType:="Money")> _
    Public Property P3() As System.Nullable(Of Decimal)
        Get
            Return Me._P3
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P3 = value
                Me.SendPropertyChanged("P3")
            End If
        End Set
    End Property

    <Column(Storage:="_P4", DbType:="Money")> _
    Public Property P4() As System.Nullable(Of Decimal)
        Get
            Return Me._P4
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P4 = value
                Me.SendPropertyChanged("P4")
            End If
        End Set
    End Property

    <Column(Storage:="_P5", DbType:="Money")> _
    Public Property P5() As System.Nullable(Of Decimal)
        Get
            Return Me._P5
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P5 = value
                Me.SendPropertyChanged("P5")
            End If
        End Set
    End Property

    <Column(Storage:="_P6", DbType:="Money")> _
    Public Property P6() As System.Nullable(Of Decimal)
        Get
            Return Me._P6
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P6.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P6 = value
                Me.SendPropertyChanged("P6")
            End If
        End Set
    End Property

    <Column(Storage:="_P7", DbType:="Money")> _
    Public Property P7() As System.Nullable(Of Decimal)
        Get
            Return Me._P7
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P7.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P7 = value
                Me.SendPropertyChanged("P7")
            End If
        End Set
    End Property

    <Column(Storage:="_P8", DbType:="Money")> _
    Public Property P8() As System.Nullable(Of Decimal)
        Get
            Return Me._P8
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P8.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P8 = value
                Me.SendPropertyChanged("P8")
            End If
        End Set
    End Property

    <Column(Storage:="_P9", DbType:="Money")> _
    Public Property P9() As System.Nullable(Of Decimal)
        Get
            Return Me._P9
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P9.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P9 = value
                Me.SendPropertyChanged("P9")
            End If
        End Set
    End Property

    <Column(Storage:="_P10", DbType:="Money")> _
    Public Property P10() As System.Nullable(Of Decimal)
        Get
            Return Me._P10
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P10.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P10 = value
                Me.SendPropertyChanged("P10")
            End If
        End Set
    End Property

    <Column(Storage:="_P11", DbType:="Money")> _
    Public Property P11() As System.Nullable(Of Decimal)
        Get
            Return Me._P11
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P11.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P11 = value
                Me.SendPropertyChanged("P11")
            End If
        End Set
    End Property

    <Column(Storage:="_P12", DbType:="Money")> _
    Public Property P12() As System.Nullable(Of Decimal)
        Get
            Return Me._P12
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P12.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P12 = value
                Me.SendPropertyChanged("P12")
            End If
        End Set
    End Property

    <Column(Storage:="_P13", DbType:="Money")> _
    Public Property P13() As System.Nullable(Of Decimal)
        Get
            Return Me._P13
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P13.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P13 = value
                Me.SendPropertyChanged("P13")
            End If
        End Set
    End Property

    <Column(Storage:="_P14", DbType:="Money")> _
    Public Property P14() As System.Nullable(Of Decimal)
        Get
            Return Me._P14
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P14.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P14 = value
                Me.SendPropertyChanged("P14")
            End If
        End Set
    End Property

    <Column(Storage:="_P15", DbType:="Money")> _
    Public Property P15() As System.Nullable(Of Decimal)
        Get
            Return Me._P15
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P15.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P15 = value
                Me.SendPropertyChanged("P15")
            End If
        End Set
    End Property

    <Column(Storage:="_P16", DbType:="Money")> _
    Public Property P16() As System.Nullable(Of Decimal)
        Get
            Return Me._P16
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._P16.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P16 = value
                Me.SendPropertyChanged("P16")
            End If
        End Set
    End Property


    ''' <summary>
    ''' B1 to B16 are the base-price slots that Get基本價 reads back through 基本價A and 基本價B, with
    ''' Nothing packed the same way as for the P columns.
    ''' </summary>
    <Column(Storage:="_B1", DbType:="Money")> _
    Public Property B1() As System.Nullable(Of Decimal)
        Get
            Return Me._B1
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B1 = value
                Me.SendPropertyChanged("B1")
            End If
        End Set
    End Property

    <Column(Storage:="_B2", DbType:="Money")> _
    Public Property B2() As System.Nullable(Of Decimal)
        Get
            Return Me._B2
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B2 = value
                Me.SendPropertyChanged("B2")
            End If
        End Set
    End Property

    <Column(Storage:="_B3", DbType:="Money")> _
    Public Property B3() As System.Nullable(Of Decimal)
        Get
            Return Me._B3
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B3 = value
                Me.SendPropertyChanged("B3")
            End If
        End Set
    End Property

    <Column(Storage:="_B4", DbType:="Money")> _
    Public Property B4() As System.Nullable(Of Decimal)
        Get
            Return Me._B4
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B4 = value
                Me.SendPropertyChanged("B4")
            End If
        End Set
    End Property

    <Column(Storage:="_B5", DbType:="Money")> _
    Public Property B5() As System.Nullable(Of Decimal)
        Get
            Return Me._B5
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B5 = value
                Me.SendPropertyChanged("B5")
            End If
        End Set
    End Property

    <Column(Storage:="_B6", DbType:="Money")> _
    Public Property B6() As System.Nullable(Of Decimal)
        Get
            Return Me._B6
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B6.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B6 = value
                Me.SendPropertyChanged("B6")
            End If
        End Set
    End Property

    <Column(Storage:="_B7", DbType:="Money")> _
    Public Property B7() As System.Nullable(Of Decimal)
        Get
            Return Me._B7
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B7.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B7 = value
                Me.SendPropertyChanged("B7")
            End If
        End Set
    End Property

    <Column(Storage:="_B8", DbType:="Money")> _
    Public Property B8() As System.Nullable(Of Decimal)
        Get
            Return Me._B8
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B8.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B8 = value
                Me.SendPropertyChanged("B8")
            End If
        End Set
    End Property

    <Column(Storage:="_B9", DbType:="Money")> _
    Public Property B9() As System.Nullable(Of Decimal)
        Get
            Return Me._B9
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B9.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B9 = value
                Me.SendPropertyChanged("B9")
            End If
        End Set
    End Property

    <Column(Storage:="_B10", DbType:="Money")> _
    Public Property B10() As System.Nullable(Of Decimal)
        Get
            Return Me._B10
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B10.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B10 = value
                Me.SendPropertyChanged("B10")
            End If
        End Set
    End Property

    <Column(Storage:="_B11", DbType:="Money")> _
    Public Property B11() As System.Nullable(Of Decimal)
        Get
            Return Me._B11
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B11.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B11 = value
                Me.SendPropertyChanged("B11")
            End If
        End Set
    End Property

    <Column(Storage:="_B12", DbType:="Money")> _
    Public Property B12() As System.Nullable(Of Decimal)
        Get
            Return Me._B12
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B12.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B12 = value
                Me.SendPropertyChanged("B12")
            End If
        End Set
    End Property

    <Column(Storage:="_B13", DbType:="Money")> _
    Public Property B13() As System.Nullable(Of Decimal)
        Get
            Return Me._B13
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B13.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B13 = value
                Me.SendPropertyChanged("B13")
            End If
        End Set
    End Property

    <Column(Storage:="_B14", DbType:="Money")> _
    Public Property B14() As System.Nullable(Of Decimal)
        Get
            Return Me._B14
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B14.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B14 = value
                Me.SendPropertyChanged("B14")
            End If
        End Set
    End Property

    <Column(Storage:="_B15", DbType:="Money")> _
    Public Property B15() As System.Nullable(Of Decimal)
        Get
            Return Me._B15
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B15.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B15 = value
                Me.SendPropertyChanged("B15")
            End If
        End Set
    End Property

    <Column(Storage:="_B16", DbType:="Money")> _
    Public Property B16() As System.Nullable(Of Decimal)
        Get
            Return Me._B16
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._B16.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B16 = value
                Me.SendPropertyChanged("B16")
            End If
        End Set
    End Property

    <Column(Storage:="_裁切小張", DbType:="Bit NOT NULL")> _
    Public Property 裁切小張() As Boolean
        Get
            Return Me._裁切小張
        End Get
        Set(ByVal value As Boolean)
            If ((Me._裁切小張 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._裁切小張 = value
                Me.SendPropertyChanged("裁切小張")
            End If
        End Set
    End Property

    <Column(Storage:="_前置加工", DbType:="Int")> _
    Public Property 前置加工() As System.Nullable(Of Integer)
        Get
            Return Me._前置加工
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._前置加工.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._前置加工 = value
                Me.SendPropertyChanged("前置加工")
            End If
        End Set
    End Property

    <Column(Storage:="_免費低才數", DbType:="Int")> _
    Public Property 免費低才數() As System.Nullable(Of Integer)
        Get
            Return Me._免費低才數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._免費低才數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._免費低才數 = value
                Me.SendPropertyChanged("免費低才數")
            End If
        End Set
    End Property

    <Column(Storage:="_免費高才數", DbType:="Int")> _
    Public Property 免費高才數() As System.Nullable(Of Integer)
        Get
            Return Me._免費高才數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._免費高才數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._免費高才數 = value
                Me.SendPropertyChanged("免費高才數")
            End If
        End Set
    End Property

    <Column(Storage:="_材料費", DbType:="SmallMoney")> _
    Public Property 材料費() As System.Nullable(Of Decimal)
        Get
            Return Me._材料費
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._材料費.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._材料費 = value
                Me.SendPropertyChanged("材料費")
            End If
        End Set
    End Property

    <Column(Storage:="_耗材費", DbType:="Int")> _
    Public Property 耗材費() As System.Nullable(Of Integer)
        Get
            Return Me._耗材費
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._耗材費.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._耗材費 = value
                Me.SendPropertyChanged("耗材費")
            End If
        End Set
    End Property

    <Column(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter calls Assign, which copies the given collection into the existing EntitySet and
    ''' keeps the instance created in the constructor, together with its attach and detach
    ''' callbacks.
    ''' </summary>
    <Association(Name:="VPW施工_MPW配件加工", Storage:="_db配件加工", ThisKey:="序號", OtherKey:="PW序號")> _
    Public Property db配件加工() As EntitySet(Of MPW配件加工)
        Get
            Return Me._db配件加工
        End Get
        Set(ByVal value As EntitySet(Of MPW配件加工))
            Me._db配件加工.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Only the reference is changed by this setter; _CB序號 is not written here.
    ''' </summary>
    <Association(Name:="CB製程科目_VPW施工", Storage:="_vCB製程科目", ThisKey:="CB序號", OtherKey:="序號", IsForeignKey:=True)> _
    Public Property vCB製程科目() As CB製程科目
        Get
            ' Reading Entity can trigger the deferred load of the parent row when the object came
            ' from a DataContext with deferred loading enabled.
            Return Me._vCB製程科目.Entity
        End Get
        Set(ByVal value As CB製程科目)
            ' Reassigning the parent that is already set raises no events.
            If (Object.Equals(Me._vCB製程科目.Entity, value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._vCB製程科目.Entity = value
                Me.SendPropertyChanged("vCB製程科目")
            End If
        End Set
    End Property

#Region " INotifyProperty* Implementation "
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' An override must still raise the event, or the change tracker no longer sees edits before
    ''' they happen.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Each call creates a new argument carrying the property name, so bound controls can refresh
    ''' just that column.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
#End Region

#Region " Attach/Detach Child Event Handlers "
    ''' <summary>
    ''' Raises PropertyChanging on this parent before linking the child, then sets the child's v施工V
    ''' to this entity.
    ''' </summary>
    Private Sub attach_db配件加工(ByVal entity As MPW配件加工)
        Me.SendPropertyChanging()
        entity.v施工V = Me
    End Sub

    ''' <summary>
    ''' Runs when a child leaves db配件加工; this entity signals a change first, and then the child's
    ''' v施工V is set to Nothing.
    ''' </summary>
    Private Sub detach_db配件加工(ByVal entity As MPW配件加工)
        Me.SendPropertyChanging()
        entity.v施工V = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Read-only: it converts the stored byte through EnumParse on each read, so the value can only
    ''' be changed through 加工類型.
    ''' </summary>
    Public ReadOnly Property 加工類型E() As E4_加工類型
        Get
            Return EnumParse(Of E4_加工類型)(Me._加工類型)
        End Get
    End Property

    ''' <summary>
    ''' The setter goes through 計價方式 rather than the field, so the equality check and both change
    ''' events still apply.
    ''' </summary>
    Public Property 計價方式E() As E4_計價方式施工
        Get
            Return EnumParse(Of E4_計價方式施工)(Me._計價方式)
        End Get
        Set(ByVal value As E4_計價方式施工)
            ' The Integer is narrowed to Byte implicitly, which Option Strict Off permits; with
            ' default overflow checking, an enum value outside 0 to 255 throws OverflowException
            ' here.
            Me.計價方式 = CType(value, Integer)
        End Set
    End Property

    ''' <summary>
    ''' As New gives each of the four names its own V.VPrice instance. Set價格 fills them, and Get單價
    ''' and Get基本價 replace them with freshly parsed instances, so their contents at any moment
    ''' depend on which of these ran last.
    ''' </summary>
    Dim m_p1, m_p2, m_b1, m_b2 As New V.VPrice
    ''' <summary>
    ''' Packs the 32 numeric columns into four texts of eight values each. It writes the backing
    ''' fields directly, so no PropertyChanging or PropertyChanged event is raised for 單價A, 單價B,
    ''' 基本價A or 基本價B.
    ''' </summary>
    Public Sub Set價格()
        ' Each nullable column goes through IsNull with 0D as the fallback, so m_p1 receives eight
        ' Decimal values in slot order, with P1 in slot 0 and P8 in slot 7.
        m_p1.Set價格(IsNull(Me._P1, 0D), IsNull(Me._P2, 0D), IsNull(Me._P3, 0D), IsNull(Me._P4, 0D), _
                     IsNull(Me._P5, 0D), IsNull(Me._P6, 0D), IsNull(Me._P7, 0D), IsNull(Me._P8, 0D))
        ' P9 to P16 fill m_p2, so slot 0 of m_p2 holds P9; Get單價 reverses this with pno - 9.
        m_p2.Set價格(IsNull(Me._P9, 0D), IsNull(Me._P10, 0D), IsNull(Me._P11, 0D), IsNull(Me._P12, 0D), _
                     IsNull(Me._P13, 0D), IsNull(Me._P14, 0D), IsNull(Me._P15, 0D), IsNull(Me._P16, 0D))
        m_b1.Set價格(IsNull(Me._B1, 0D), IsNull(Me._B2, 0D), IsNull(Me._B3, 0D), IsNull(Me._B4, 0D), _
                     IsNull(Me._B5, 0D), IsNull(Me._B6, 0D), IsNull(Me._B7, 0D), IsNull(Me._B8, 0D))
        m_b2.Set價格(IsNull(Me._B9, 0D), IsNull(Me._B10, 0D), IsNull(Me._B11, 0D), IsNull(Me._B12, 0D), _
                     IsNull(Me._B13, 0D), IsNull(Me._B14, 0D), IsNull(Me._B15, 0D), IsNull(Me._B16, 0D))
        ' The text form of each V.VPrice is what is stored in the NVarChar(4000) columns and what
        ' V.VPrice.Parse later reads back.
        Me._單價A = m_p1.ToString
        Me._單價B = m_p2.ToString
        Me._基本價A = m_b1.ToString
        Me._基本價B = m_b2.ToString
        ' Commas are stripped and Val reads the leading number of what remains; when that number
        ' is 0 the column is stored as Nothing. For example, "0,0" becomes "00" and Val gives 0,
        ' so the column becomes Nothing, while "0,5" becomes "05" and Val gives 5, so the original
        ' text is kept with its commas.
        If Val(Me._單價A.Replace(",", "")) = 0 Then Me._單價A = Nothing
        If Val(Me._單價B.Replace(",", "")) = 0 Then Me._單價B = Nothing
        If Val(Me._基本價A.Replace(",", "")) = 0 Then Me._基本價A = Nothing
        If Val(Me._基本價B.Replace(",", "")) = 0 Then Me._基本價B = Nothing

    End Sub

    ''' <summary>
    ''' Returns price slot pno, counted from 1 to 16, by parsing 單價A or 單價B rather than reading P1
    ''' to P16, so an edit to a P column shows up here only after Set價格 has run again.
    ''' </summary>
    Public Function Get單價(ByVal pno As Integer) As Decimal
        ' Out-of-range numbers such as 0 or 17 return 0 instead of failing.
        If pno < 1 OrElse pno > 16 Then Return 0
        ' Slots 1 to 8 live in 單價A and slots 9 to 16 in 單價B.
        If pno < 9 Then
            ' Parsing replaces the m_p1 instance that Set價格 filled.
            m_p1 = V.VPrice.Parse(Me._單價A)
            ' When the parsed V.VPrice reports IsNull, the method returns 0 without reading a
            ' slot.
            If m_p1.IsNull Then Return 0
            ' pno 1 to 8 maps to index 0 to 7; for example, pno 3 reads index 2, which Set價格
            ' filled from P3.
            Return m_p1.Get價格(pno - 1)
        Else
            m_p2 = V.VPrice.Parse(Me._單價B)
            If m_p2.IsNull Then Return 0
            ' pno 9 to 16 maps to index 0 to 7 of 單價B; for example, pno 11 reads index 2, which
            ' was filled from P11.
            Return m_p2.Get價格(pno - 9)
        End If
    End Function

    ''' <summary>
    ''' Uses the same slot layout as Get單價, but over 基本價A and 基本價B, and returns the result as
    ''' Integer.
    ''' </summary>
    Public Function Get基本價(ByVal pno As Integer) As Integer
        If pno < 1 OrElse pno > 16 Then Return 0
        If pno < 9 Then
            m_b1 = V.VPrice.Parse(Me._基本價A)
            If m_b1.IsNull Then Return 0
            ' Index pno - 1, so pno 8 reads index 7, which was filled from B8.
            Return m_b1.Get價格(pno - 1)
        Else
            m_b2 = V.VPrice.Parse(Me._基本價B)
            If m_b2.IsNull Then Return 0
            ' pno 16 reads index 7 of 基本價B, which was filled from B16.
            Return m_b2.Get價格(pno - 9)
        End If
    End Function

    ''' <summary>
    ''' During SubmitChanges, LINQ to SQL calls a method named OnValidate that takes a ChangeAction
    ''' on each changed entity, so the packed price texts are refreshed just before they are
    ''' written.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        ' Deletes skip the repacking because the row's values are not written.
        If action = System.Data.Linq.ChangeAction.Insert OrElse action = System.Data.Linq.ChangeAction.Update Then
            '' 因為轉單價時如果空白容易發生轉換錯誤
            Set價格()
        End If
    End Sub

End Class
End Namespace
