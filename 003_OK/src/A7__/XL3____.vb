' Maps rows of dbo.XL3貨幣匯率 for LINQ to SQL, each keyed by 月份 together with the Boolean 銷進, so one
' month holds at most two rows. Each row carries one SmallMoney rate per currency plus a 鎖定 flag.
' Setters write only on a real change, raising PropertyChanging before the write and
' PropertyChanged after it for a DataContext or bound control to observe. Get匯率 picks one rate by
' a currency enum value, reading the backing fields directly without raising any event.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace A7帳款
<Table(Name:="dbo.XL3貨幣匯率")> _
Public Class XL3貨幣匯率
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared argument with an empty name is reused for every pre-change notification.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Private _月份 As String

    Private _銷進 As Boolean

    Private _台幣 As Decimal

    Private _美金 As Decimal

    Private _港幣 As Decimal

    Private _人民幣 As Decimal

    Private _日圓 As Decimal

    Private _英鎊 As Decimal

    Private _歐元 As Decimal

    Private _鎖定 As Boolean

    ''' <summary>
    ''' Char(4) is fixed-length, so a value shorter than four characters reads back padded with
    ''' spaces.
    ''' </summary>
    <Column(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Boolean half of the key, so there are exactly two possible rows for each 月份.
    ''' </summary>
    <Column(Storage:="_銷進", DbType:="Bit NOT NULL", IsPrimaryKey:=True)> _
    Public Property 銷進() As Boolean
        Get
            Return Me._銷進
        End Get
        Set(ByVal value As Boolean)
            If ((Me._銷進 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._銷進 = value
                Me.SendPropertyChanged("銷進")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each rate is SmallMoney: four decimal places and a range of about ±214,748.3647, so a larger
    ''' rate cannot be stored.
    ''' </summary>
    <Column(Storage:="_台幣", DbType:="SmallMoney NOT NULL")> _
    Public Property 台幣() As Decimal
        Get
            Return Me._台幣
        End Get
        Set(ByVal value As Decimal)
            ' Decimal = compares by value, so 1.50 and 1.5 count as equal and raise no events.
            If ((Me._台幣 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._台幣 = value
                Me.SendPropertyChanged("台幣")
            End If
        End Set
    End Property

    <Column(Storage:="_美金", DbType:="SmallMoney NOT NULL")> _
    Public Property 美金() As Decimal
        Get
            Return Me._美金
        End Get
        Set(ByVal value As Decimal)
            If ((Me._美金 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._美金 = value
                Me.SendPropertyChanged("美金")
            End If
        End Set
    End Property

    <Column(Storage:="_港幣", DbType:="SmallMoney NOT NULL")> _
    Public Property 港幣() As Decimal
        Get
            Return Me._港幣
        End Get
        Set(ByVal value As Decimal)
            If ((Me._港幣 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._港幣 = value
                Me.SendPropertyChanged("港幣")
            End If
        End Set
    End Property

    <Column(Storage:="_人民幣", DbType:="SmallMoney NOT NULL")> _
    Public Property 人民幣() As Decimal
        Get
            Return Me._人民幣
        End Get
        Set(ByVal value As Decimal)
            If ((Me._人民幣 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._人民幣 = value
                Me.SendPropertyChanged("人民幣")
            End If
        End Set
    End Property

    <Column(Storage:="_日圓", DbType:="SmallMoney NOT NULL")> _
    Public Property 日圓() As Decimal
        Get
            Return Me._日圓
        End Get
        Set(ByVal value As Decimal)
            If ((Me._日圓 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._日圓 = value
                Me.SendPropertyChanged("日圓")
            End If
        End Set
    End Property

    <Column(Storage:="_英鎊", DbType:="SmallMoney NOT NULL")> _
    Public Property 英鎊() As Decimal
        Get
            Return Me._英鎊
        End Get
        Set(ByVal value As Decimal)
            If ((Me._英鎊 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._英鎊 = value
                Me.SendPropertyChanged("英鎊")
            End If
        End Set
    End Property

    <Column(Storage:="_歐元", DbType:="SmallMoney NOT NULL")> _
    Public Property 歐元() As Decimal
        Get
            Return Me._歐元
        End Get
        Set(ByVal value As Decimal)
            If ((Me._歐元 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._歐元 = value
                Me.SendPropertyChanged("歐元")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only a stored flag. None of the setters here read it, so a row with 鎖定 True can still be
    ''' changed through this class.
    ''' </summary>
    <Column(Storage:="_鎖定", DbType:="Bit NOT NULL")> _
    Public Property 鎖定() As Boolean
        Get
            Return Me._鎖定
        End Get
        Set(ByVal value As Boolean)
            If ((Me._鎖定 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._鎖定 = value
                Me.SendPropertyChanged("鎖定")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a subclass can extend it. It raises only when a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Returns the rate field that matches etype. For example, 美金 returns _美金, while any value
    ''' outside the six named cases returns _台幣.
    ''' </summary>
    Public Function Get匯率(ByVal etype As frm.A1.E0_幣別) As Decimal
        Select Case etype
            Case frm.A1.E0_幣別.人民幣
                Return _人民幣
            Case frm.A1.E0_幣別.港幣
                Return _港幣
            Case frm.A1.E0_幣別.美金
                Return _美金
            Case frm.A1.E0_幣別.日圓
                Return _日圓
            Case frm.A1.E0_幣別.英鎊
                Return _英鎊
            Case frm.A1.E0_幣別.歐元
                Return _歐元
            ' Any value not listed falls through here, including the 台幣 member itself and any
            ' integer cast to the enum type. A currency added to the enum without its own case
            ' therefore yields the 台幣 rate.
            Case Else
                Return _台幣
        End Select
    End Function
End Class
End Namespace
