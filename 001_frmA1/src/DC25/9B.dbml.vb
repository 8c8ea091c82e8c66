' Maps each row of dbo.V9B估價明細 to a LINQ to SQL entity object whose properties mirror the columns
' one to one. Each Column attribute declares the column's storage field, SQL type and nullability.
' Every setter follows one sequence: compare the new value with the stored one, and only when they
' differ raise PropertyChanging, write the private field, then raise PropertyChanged with the
' property's name. A DataContext builds objects through the parameterless constructor and the
' Storage fields, and listens to the two events to learn which objects were edited before
' SubmitChanges writes them back. The class does no validation, so lengths, ranges and precision
' are checked only by the database when changes are submitted.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace DC25
''' <summary>
''' The Table attribute binds the class to dbo.V9B估價明細, so queries through a DataContext's
''' GetTable(Of V9B估價明細) read from that object, and inserts, updates and deletes for tracked
''' instances are written back to it.
''' </summary>
<Table(Name:="dbo.V9B估價明細")>  _
Public Class V9B估價明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances and reused by every setter, so raising PropertyChanging allocates
    ''' nothing. Its property name is String.Empty, so listeners learn that the object is about to
    ''' change but not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Each backing field is named in the Storage setting of its property's Column attribute, so
    ''' LINQ to SQL fills it directly when loading a row, without running the setter or raising any
    ''' event.
    ''' </summary>
    Private _序號 As Integer
    
    Private _估價編號 As String
    
    Private _開立時間 As Date
    
    Private _製程順序 As Integer
    
    Private _製程大綱 As Byte
    
    Private _製程名稱 As String
    
    Private _發包方式 As Byte
    
    Private _折數依據 As Byte
    
    Private _進度管理 As Boolean
    
    ''' <summary>
    ''' Nullable fields match columns without NOT NULL: a database NULL loads as Nothing, and 0 is a
    ''' distinct value from Nothing.
    ''' </summary>
    Private _項目順序 As System.Nullable(Of Integer)
    
    Private _項目 As String
    
    Private _計價公式 As Byte
    
    Private _摘要 As String
    
    ''' <summary>
    ''' Kept as text to match its NVarChar(20) column; nothing in this class parses it or does
    ''' arithmetic with it, so any string is accepted here and only its length is checked by the
    ''' server on submit.
    ''' </summary>
    Private _數量 As String
    
    Private _廠商代號 As String
    
    Private _營業稅別 As Byte
    
    Private _營業稅率 As Decimal
    
    Private _成本單價1 As Decimal
    
    Private _成本金額1 As Decimal
    
    Private _成本單價2 As Decimal
    
    Private _成本金額2 As Decimal
    
    Private _成本單價3 As Decimal
    
    Private _成本金額3 As Decimal
    
    Private _參考單價 As Decimal
    
    Private _參考金額 As Decimal
    
    Private _實際單價 As Decimal
    
    Private _實際金額 As Decimal
    
    Private _請款備註 As String
    
    Private _付款備註 As String
    
    Private _工作說明 As String
    
    Private _進度 As Byte
    
    Private _狀態 As Integer
    
    Private _廠商簡稱 As String
    
    Private _電話 As String
    
    Private _匯率 As System.Nullable(Of Decimal)
    
    Private _帳款幣別 As System.Nullable(Of Byte)
    
    Private _指送 As String
    
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one object per row it reads.
    ''' Fields start at 0, False, Nothing or Date.MinValue until the row is copied in. Date.MinValue
    ''' is outside the SmallDateTime range, so a new object inserted without setting 開立時間 fails on
    ''' submit.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey makes 序號 the identity LINQ to SQL uses to match a row to an already loaded
    ''' object and to find the row in UPDATE and DELETE statements. It is not marked as
    ''' database-generated, so a new object must be given its value before it is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set
            ' (a = b) = false is a not-equal test: assigning the value already stored returns
            ' without raising either event.
            If ((Me._序號 = value)  _
                        = false) Then
                ' PropertyChanging must fire before the field is overwritten, because the change
                ' tracker copies the object's original values when it sees this event. If the
                ' field were written first, the copy would already hold the new value and the edit
                ' would not be detected.
                Me.SendPropertyChanging
                Me._序號 = value
                ' The string must match the property name exactly, because data-binding listeners
                ' use it to refresh that one member; renaming the property without this string
                ' leaves bound controls showing a stale value.
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false tells LINQ to SQL the column rejects NULL, but the setter still accepts
    ''' Nothing, which then fails only at the server on submit. A value longer than 12 characters
    ''' also fails there. VarChar is non-Unicode, so characters outside the database code page may
    ''' not survive a round trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_估價編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 估價編號() As String
        Get
            Return Me._估價編號
        End Get
        Set
            ' Shared String.Equals is ordinal and case-sensitive and treats two Nothing values as
            ' equal, so it works while the field is still Nothing. Changing "A" to "a" counts as a
            ' change, and so does Nothing to String.Empty.
            If (String.Equals(Me._估價編號, value) = false) Then
                Me.SendPropertyChanging
                Me._估價編號 = value
                Me.SendPropertyChanged("估價編號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime stores whole minutes only, so seconds are rounded to the nearest minute and a
    ''' reloaded 開立時間 can differ from the Date that was assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL")>  _
    Public Property 開立時間() As Date
        Get
            Return Me._開立時間
        End Get
        Set
            ' Date equality compares full ticks, so two times one millisecond apart count as a
            ' change even when the column will store the same minute.
            If ((Me._開立時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._開立時間 = value
                Me.SendPropertyChanged("開立時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL")>  _
    Public Property 製程順序() As Integer
        Get
            Return Me._製程順序
        End Get
        Set
            If ((Me._製程順序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製程順序 = value
                Me.SendPropertyChanged("製程順序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, so the 0–255 range is enforced by the type itself. Under Option Strict
    ''' an Integer must be converted explicitly, and CByte(256) throws OverflowException.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>  _
    Public Property 製程大綱() As Byte
        Get
            Return Me._製程大綱
        End Get
        Set
            If ((Me._製程大綱 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._製程大綱 = value
                Me.SendPropertyChanged("製程大綱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set
            If ((Me._發包方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>  _
    Public Property 折數依據() As Byte
        Get
            Return Me._折數依據
        End Get
        Set
            If ((Me._折數依據 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._折數依據 = value
                Me.SendPropertyChanged("折數依據")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit maps to Boolean with NOT NULL, so the property always has a value and no third state
    ''' exists.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL")>  _
    Public Property 進度管理() As Boolean
        Get
            Return Me._進度管理
        End Get
        Set
            If ((Me._進度管理 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度管理 = value
                Me.SendPropertyChanged("進度管理")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>  _
    Public Property 項目順序() As System.Nullable(Of Integer)
        Get
            Return Me._項目順序
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing and 0 as different,
            ' so replacing 0 with Nothing raises both events and writes NULL.
            If (Me._項目順序.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._項目順序 = value
                Me.SendPropertyChanged("項目順序")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The DbType has no NOT NULL and CanBeNull is not set to false, so Nothing is accepted and
    ''' stored as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set
            If (String.Equals(Me._項目, value) = false) Then
                Me.SendPropertyChanging
                Me._項目 = value
                Me.SendPropertyChanged("項目")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
    Public Property 計價公式() As Byte
        Get
            Return Me._計價公式
        End Get
        Set
            If ((Me._計價公式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
    Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set
            If (String.Equals(Me._數量, value) = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            If (String.Equals(Me._廠商代號, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            If ((Me._營業稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(5,2) holds three digits before the point and two after: 999.99 is the largest value,
    ''' 1000 is rejected by the server on submit, and 5.125 is rounded to two places when stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            ' Decimal equality ignores trailing zeros, so assigning 5.00 when 5.0 is stored counts
            ' as no change and the field keeps 5.0.
            If ((Me._營業稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney keeps four decimal places within about ±214,748.3647, a far narrower range than
    ''' Decimal, so a larger unit price passes the setter and fails only on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")>  _
    Public Property 成本單價1() As Decimal
        Get
            Return Me._成本單價1
        End Get
        Set
            If ((Me._成本單價1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價1 = value
                Me.SendPropertyChanged("成本單價1")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money has four decimal places and a far wider range than SmallMoney. Nothing in this class
    ''' derives an amount from its unit price, so the two are set independently and can disagree.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL")>  _
    Public Property 成本金額1() As Decimal
        Get
            Return Me._成本金額1
        End Get
        Set
            If ((Me._成本金額1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本金額1 = value
                Me.SendPropertyChanged("成本金額1")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same SmallMoney limits as 成本單價1. The numbered price and amount pairs are separate columns
    ''' with no link between them in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")>  _
    Public Property 成本單價2() As Decimal
        Get
            Return Me._成本單價2
        End Get
        Set
            If ((Me._成本單價2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價2 = value
                Me.SendPropertyChanged("成本單價2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL")>  _
    Public Property 成本金額2() As Decimal
        Get
            Return Me._成本金額2
        End Get
        Set
            If ((Me._成本金額2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本金額2 = value
                Me.SendPropertyChanged("成本金額2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")>  _
    Public Property 成本單價3() As Decimal
        Get
            Return Me._成本單價3
        End Get
        Set
            If ((Me._成本單價3 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本單價3 = value
                Me.SendPropertyChanged("成本單價3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL")>  _
    Public Property 成本金額3() As Decimal
        Get
            Return Me._成本金額3
        End Get
        Set
            If ((Me._成本金額3 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本金額3 = value
                Me.SendPropertyChanged("成本金額3")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same SmallMoney limits as the cost unit prices, and likewise not tied to its amount column
    ''' by any code here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL")>  _
    Public Property 參考單價() As Decimal
        Get
            Return Me._參考單價
        End Get
        Set
            If ((Me._參考單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._參考單價 = value
                Me.SendPropertyChanged("參考單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL")>  _
    Public Property 參考金額() As Decimal
        Get
            Return Me._參考金額
        End Get
        Set
            If ((Me._參考金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._參考金額 = value
                Me.SendPropertyChanged("參考金額")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same SmallMoney limit; 實際金額 below is set separately and is not recalculated when this
    ''' changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")>  _
    Public Property 實際單價() As Decimal
        Get
            Return Me._實際單價
        End Get
        Set
            If ((Me._實際單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._實際單價 = value
                Me.SendPropertyChanged("實際單價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL")>  _
    Public Property 實際金額() As Decimal
        Get
            Return Me._實際金額
        End Get
        Set
            If ((Me._實際金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._實際金額 = value
                Me.SendPropertyChanged("實際金額")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The NVarChar(30) text columns accept Nothing, which is stored as NULL. Text over 30
    ''' characters passes the setter but fails on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(30)")>  _
    Public Property 請款備註() As String
        Get
            Return Me._請款備註
        End Get
        Set
            If (String.Equals(Me._請款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._請款備註 = value
                Me.SendPropertyChanged("請款備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(30)")>  _
    Public Property 付款備註() As String
        Get
            Return Me._付款備註
        End Get
        Set
            If (String.Equals(Me._付款備註, value) = false) Then
                Me.SendPropertyChanging
                Me._付款備註 = value
                Me.SendPropertyChanged("付款備註")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(30)")>  _
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set
            If (String.Equals(Me._工作說明, value) = false) Then
                Me.SendPropertyChanging
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt NOT NULL, so the Byte type limits it to 0–255 and it can never be NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set
            If ((Me._進度 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL, stored as Integer; nothing in this class restricts which values are allowed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>  _
    Public Property 狀態() As Integer
        Get
            Return Me._狀態
        End Get
        Set
            If ((Me._狀態 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set
            If (String.Equals(Me._電話, value) = false) Then
                Me.SendPropertyChanging
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same Decimal(5,2) ceiling of 999.99 as 營業稅率, but nullable, so Nothing writes NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
    Public Property 匯率() As System.Nullable(Of Decimal)
        Get
            Return Me._匯率
        End Get
        Set
            If (Me._匯率.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable TinyInt: Nothing stores NULL, and Nothing and 0 compare as different in the setter
    ''' below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set
            If (Me._帳款幣別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指送", DbType:="NVarChar(30)")>  _
    Public Property 指送() As String
        Get
            Return Me._指送
        End Get
        Set
            If (String.Equals(Me._指送, value) = false) Then
                Me.SendPropertyChanging
                Me._指送 = value
                Me.SendPropertyChanged("指送")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LINQ to SQL subscribes to PropertyChanging on objects it tracks. Because the class
    ''' implements INotifyPropertyChanging, the tracker can wait for this event before copying an
    ''' object, rather than copying every loaded object up front.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Raised after the field is written, so handlers that read the property see the new value.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a derived class can hook every property change. An override that does not
    ''' call MyBase.SendPropertyChanging stops the tracker from capturing original values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB generates for the event; it is
        ' Nothing while no handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the name each setter passes, so one method serves every property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' The event args are created only when a handler is attached, so setters on objects that
        ' nothing tracks or binds allocate nothing.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
