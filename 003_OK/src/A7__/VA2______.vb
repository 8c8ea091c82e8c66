' Maps rows of Account.VA2現金帳款統計 to LINQ to SQL objects with the same eight columns and the same
' 客戶代號 plus 應收月份 key as VA1月結帳款統計. Here, though, 客戶代號 is declared NOT NULL. Each setter skips
' unchanged values. Otherwise it raises PropertyChanging, stores the value, then raises
' PropertyChanged, so a DataContext can snapshot original values and later send only changed
' columns in an update.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace A7帳款
    ''' <summary>
    ''' LINQ to SQL uses this name for every query and update issued for this class.
    ''' </summary>
    <Table(Name:="Account.VA2現金帳款統計")> _
    Public Class VA2現金帳款統計
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' LINQ to SQL fills these fields through the Column Storage settings, bypassing the
        ''' setters during loads.
        ''' </summary>
        Private _客戶代號 As String

        Private _應收月份 As String

        Private _未稅應收 As System.Nullable(Of Decimal)

        Private _稅額 As System.Nullable(Of Decimal)

        Private _折讓金額 As System.Nullable(Of Decimal)

        Private _已收款 As System.Nullable(Of Decimal)

        Private _未收款 As System.Nullable(Of Decimal)

        Private _含稅總額 As System.Nullable(Of Decimal)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' CanBeNull False and NOT NULL mark this key column as never null, unlike the matching
        ''' column in VA1月結帳款統計. Leaving it Nothing on an object to be inserted conflicts with that
        ''' declaration.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If

            End Set
        End Property

        ''' <summary>
        ''' The second half of the composite key. Char(4) is fixed width, so the database pads
        ''' shorter values with spaces when it stores them.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)", IsPrimaryKey:=True)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                ' Because the comparison is ordinal, "AB" and "ab" count as different and raise
                ' both events.
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If

            End Set
        End Property

        <Column(Storage:="_未稅應收", DbType:="Money")> _
        Public Property 未稅應收() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅應收
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Decimal equality ignores trailing zeros. Setting 1.50D over a stored 1.5D
                ' therefore tests equal, and no event fires or column change is recorded.
                If (Me._未稅應收.Equals(value) = False) Then
                    ' This event must precede the assignment, so the tracker captures the old
                    ' amount before it is overwritten.
                    Me.SendPropertyChanging()
                    Me._未稅應收 = value
                    Me.SendPropertyChanged("未稅應收")
                End If

            End Set
        End Property

        <Column(Storage:="_稅額", DbType:="Money")> _
        Public Property 稅額() As System.Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._稅額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If

            End Set
        End Property

        <Column(Storage:="_折讓金額", DbType:="Money")> _
        Public Property 折讓金額() As System.Nullable(Of Decimal)
            Get
                Return Me._折讓金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._折讓金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓金額 = value
                    Me.SendPropertyChanged("折讓金額")
                End If

            End Set
        End Property

        <Column(Storage:="_已收款", DbType:="Money")> _
        Public Property 已收款() As System.Nullable(Of Decimal)
            Get
                Return Me._已收款
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._已收款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已收款 = value
                    Me.SendPropertyChanged("已收款")
                End If

            End Set
        End Property

        <Column(Storage:="_未收款", DbType:="Money")> _
        Public Property 未收款() As System.Nullable(Of Decimal)
            Get
                Return Me._未收款
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未收款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未收款 = value
                    Me.SendPropertyChanged("未收款")
                End If

            End Set
        End Property

        <Column(Storage:="_含稅總額", DbType:="Money")> _
        Public Property 含稅總額() As System.Nullable(Of Decimal)
            Get
                Return Me._含稅總額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._含稅總額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._含稅總額 = value
                    Me.SendPropertyChanged("含稅總額")
                End If

            End Set
        End Property


#Region "Notify property changing"

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Shared across all instances and never modified. Its empty name tells listeners only that
        ''' something in the object is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            ' Testing the event's hidden delegate field skips raising when no handler is attached.
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = True) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

#End Region

#Region "Notify property changed"

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = True) Then
                ' Listeners receive the exact property name, so a bound control can refresh just
                ' that column.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

#End Region

    End Class
End Namespace
