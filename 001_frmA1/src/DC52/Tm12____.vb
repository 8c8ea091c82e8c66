' LINQ to SQL entity class mapped to table Gra.Tm12配件加工, with 條碼 as its primary key. Each mapped
' property keeps its value in the private field named by its Storage attribute. Every setter
' follows the same sequence: compare the new value with the stored one, raise PropertyChanging,
' write the field, then raise PropertyChanged with the property name. The DataContext change
' tracker relies on that sequence, because it uses PropertyChanging to record an entity's original
' values before the first modification. The partial part in the other file adds display strings
' computed from the two progress bytes.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC52
<Table(name:="Gra.Tm12配件加工")>
Partial Public Class Tm12配件加工
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name is reused for every PropertyChanging notification, so
    ''' listeners learn only that this object is about to change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Stores the key column. Nullable equality treats two empty values as equal and an empty value
    ''' as different from any value, so setting Nothing again raises no events, while Nothing to 5
    ''' raises both.
    ''' </summary>
    Private _條碼 As System.Nullable(Of Integer)

    Private _D11序號 As Integer

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _改後檔名 As String

    ''' <summary>
    ''' TinyInt maps to Byte, so the range is 0 to 255. The 進度加工S property in the other part reads
    ''' this field directly.
    ''' </summary>
    Private _進度加工 As Byte

    Private _進度配件 As Byte

    Private _秀出1 As String

    Private _秀出2 As String

    Private _完工日期 As System.Nullable(Of Date)

    Private _完工員工 As Integer

    Private _完工姓名 As String

    Private _價格 As Decimal

    Private _組數 As Decimal

    Private _數量 As Decimal

    Private _金額 As Decimal

    Private _成本單價 As Decimal

    Private _成本金額 As Decimal

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' LINQ to SQL uses this member as the row identity when it matches tracked entities for
    ''' updates and deletes.
    ''' </summary>
    <Column(Storage:="_條碼", DbType:="Int", IsPrimaryKey:=True)>
    Public Property 條碼() As System.Nullable(Of Integer)
        Get
            Return Me._條碼
        End Get
        Set
            If (Me._條碼.Equals(value) = False) _
                        Then
                ' PropertyChanging must fire before the field is written so a tracker can still
                ' read the old value. Swapping these lines would make it record the new value as
                ' the original.
                Me.SendPropertyChanging()
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    <Column(Storage:="_D11序號", DbType:="Int NOT NULL")>
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set
            ' The expression (a = b) = False is a not-equal test. Assigning an equal value skips
            ' both events, so neither binding nor change tracking sees a change.
            If ((Me._D11序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter checks neither length nor Nothing. The eight-character limit and the non-null
    ''' rule exist only in the mapping and in the column.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            ' The shared String.Equals compares ordinally and accepts Nothing on either side. "ab"
            ' to "AB" counts as a change, and so does Nothing to "", because Nothing and the empty
            ' string are unequal.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_改後檔名", DbType:="NVarChar(250)")>
    Public Property 改後檔名() As String
        Get
            Return Me._改後檔名
        End Get
        Set
            If (String.Equals(Me._改後檔名, value) = False) Then
                Me.SendPropertyChanging()
                Me._改後檔名 = value
                Me.SendPropertyChanged("改後檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This setter notifies only under the name "進度加工", not for the derived 進度加工S, so bound views
    ''' of the string refresh only if they listen for this name.
    ''' </summary>
    <Column(Storage:="_進度加工", DbType:="TinyInt NOT NULL")>
    Public Property 進度加工() As Byte
        Get
            Return Me._進度加工
        End Get
        Set
            If ((Me._進度加工 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度加工 = value
                Me.SendPropertyChanged("進度加工")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Works like 進度加工, and the 進度配件S property in the other part reads this field.
    ''' </summary>
    <Column(Storage:="_進度配件", DbType:="TinyInt NOT NULL")>
    Public Property 進度配件() As Byte
        Get
            Return Me._進度配件
        End Get
        Set
            If ((Me._進度配件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._進度配件 = value
                Me.SendPropertyChanged("進度配件")
            End If
        End Set
    End Property

    <Column(Storage:="_秀出1", DbType:="NVarChar(30)")>
    Public Property 秀出1() As String
        Get
            Return Me._秀出1
        End Get
        Set
            If (String.Equals(Me._秀出1, value) = False) Then
                Me.SendPropertyChanging()
                Me._秀出1 = value
                Me.SendPropertyChanged("秀出1")
            End If
        End Set
    End Property

    <Column(Storage:="_秀出2", DbType:="NVarChar(50)")>
    Public Property 秀出2() As String
        Get
            Return Me._秀出2
        End Get
        Set
            If (String.Equals(Me._秀出2, value) = False) Then
                Me.SendPropertyChanging()
                Me._秀出2 = value
                Me.SendPropertyChanged("秀出2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable DateTime: Nothing stands for a row without a value in this column, and the Equals
    ''' comparison behaves like the one for 條碼.
    ''' </summary>
    <Column(Storage:="_完工日期", DbType:="DateTime")>
    Public Property 完工日期() As System.Nullable(Of Date)
        Get
            Return Me._完工日期
        End Get
        Set
            If (Me._完工日期.Equals(value) = False) _
                        Then
                Me.SendPropertyChanging()
                Me._完工日期 = value
                Me.SendPropertyChanged("完工日期")
            End If
        End Set
    End Property

    <Column(Storage:="_完工員工", DbType:="Int NOT NULL")>
    Public Property 完工員工() As Integer
        Get
            Return Me._完工員工
        End Get
        Set
            If ((Me._完工員工 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._完工員工 = value
                Me.SendPropertyChanged("完工員工")
            End If
        End Set
    End Property

    <Column(Storage:="_完工姓名", DbType:="NVarChar(12)")>
    Public Property 完工姓名() As String
        Get
            Return Me._完工姓名
        End Get
        Set
            If (String.Equals(Me._完工姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._完工姓名 = value
                Me.SendPropertyChanged("完工姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Money columns map to Decimal. Decimal equality is numeric, so changing 1.0 to 1.00
    ''' raises no events even though the scale differs.
    ''' </summary>
    <Column(Storage:="_價格", DbType:="Money NOT NULL")>
    Public Property 價格() As Decimal
        Get
            Return Me._價格
        End Get
        Set
            If ((Me._價格 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._價格 = value
                Me.SendPropertyChanged("價格")
            End If
        End Set
    End Property

    <Column(Storage:="_組數", DbType:="Money NOT NULL")>
    Public Property 組數() As Decimal
        Get
            Return Me._組數
        End Get
        Set
            If ((Me._組數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._組數 = value
                Me.SendPropertyChanged("組數")
            End If
        End Set
    End Property

    <Column(Storage:="_數量", DbType:="Money NOT NULL")>
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set
            If ((Me._數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class derives 金額 or 成本金額 from 價格, 組數, 數量 or 成本單價; each amount is stored only
    ''' as it is assigned.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money NOT NULL")>
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set
            If ((Me._金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Column(Storage:="_成本單價", DbType:="Money NOT NULL")>
    Public Property 成本單價() As Decimal
        Get
            Return Me._成本單價
        End Get
        Set
            If ((Me._成本單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本單價 = value
                Me.SendPropertyChanged("成本單價")
            End If
        End Set
    End Property

    <Column(Storage:="_成本金額", DbType:="Money NOT NULL")>
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set
            If ((Me._成本金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._成本金額 = value
                Me.SendPropertyChanged("成本金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can change how pre-change notification is sent. When no handler is
    ''' attached, the check skips raising the event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this one allocates new arguments on each call so that handlers
    ''' receive the specific property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
