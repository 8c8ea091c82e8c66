' Maps rows of Account.VA4應收帳款統計 to LINQ to SQL objects. Each object holds key fields, nullable
' Money amounts, non-null flags, a note and a TinyInt code. Setters compare the incoming value
' with the stored field and, when it differs, raise PropertyChanging, assign, then raise
' PropertyChanged with the name. This lets the DataContext track edits column by column. Two
' read-only properties at the end expose 帳款幣別 and 結帳方式 as enum values and are not mapped to any
' column.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace A7帳款
    ''' <summary>
    ''' LINQ to SQL resolves this class to the named database object for queries and submits.
    ''' </summary>
    <Table(Name:="Account.VA4應收帳款統計")> _
    Public Class VA4應收帳款統計
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Field values arrive directly from the database through Column Storage, not through the
        ''' setters.
        ''' </summary>
        Private _應收月份 As String

        Private _客戶代號 As String

        ''' <summary>
        ''' Must hold a value when written back, since the column is declared non-null.
        ''' </summary>
        Private _客戶簡稱 As String

        Private _未稅應收 As System.Nullable(Of Decimal)

        Private _稅額 As System.Nullable(Of Decimal)

        Private _折讓金額 As System.Nullable(Of Decimal)

        Private _已收款 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Value-typed fields default to 0 or False on a new object. Those values are sent as-is
        ''' for NOT NULL columns if never set.
        ''' </summary>
        Private _結帳方式 As Integer

        Private _關帳 As Boolean

        Private _沖銷 As Boolean

        Private _備註 As String

        ''' <summary>
        ''' Held as a Byte to match the TinyInt column, so it only takes 0 to 255.
        ''' </summary>
        Private _帳款幣別 As Byte

        Private _未收款 As System.Nullable(Of Decimal)

        Private _含稅總額 As System.Nullable(Of Decimal)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Key part one of three. The object's identity is the combination of 應收月份, 客戶代號 and 結帳方式.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)", IsPrimaryKey:=True)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If

            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8)", IsPrimaryKey:=True)> _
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
        ''' CanBeNull False declares this string required, even though the String type itself allows
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If

            End Set
        End Property

        ''' <summary>
        ''' No NOT NULL here, so an absent amount is Nothing rather than 0.
        ''' </summary>
        <Column(Storage:="_未稅應收", DbType:="Money")> _
        Public Property 未稅應收() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅應收
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._未稅應收.Equals(value) = False) Then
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

        ''' <summary>
        ''' This Integer column is also part of the key. Changing it on a tracked object changes the
        ''' identity the DataContext uses for that row.
        ''' </summary>
        <Column(Storage:="_結帳方式", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 結帳方式() As Integer
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Integer)
                ' Plain = comparison on value types: setting 3 over a stored 3 leaves the object
                ' untouched and raises no events.
                If ((Me._結帳方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If

            End Set
        End Property

        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                ' Boolean fields mapped to Bit NOT NULL always hold True or False, never Nothing.
                If ((Me._關帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If

            End Set
        End Property

        <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return Me._沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._沖銷 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If

            End Set
        End Property

        ''' <summary>
        ''' String.Equals treats Nothing and "" as different, so clearing this note to "" from
        ''' Nothing still counts as a change.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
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

        <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
        Public Property 帳款幣別() As Byte
            Get
                Return Me._帳款幣別
            End Get
            Set(ByVal value As Byte)
                ' Both sides are Byte, so a value equal to the stored code raises nothing.
                If ((Me._帳款幣別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._帳款幣別 = value
                    Me.SendPropertyChanged("帳款幣別")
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
        ''' The empty-name arguments are shared by every instance and every setter.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            ' The event's hidden delegate field is Nothing when no handler is attached, and then
            ' raising is skipped.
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
                ' New arguments per call carry the specific property name, for example "沖銷".
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

#End Region


        '
        ' Non-SQL Properties added here
        '
        Public ReadOnly Property 幣別E() As frm.A1.E0_幣別
            Get
                ' Converts the stored TinyInt code to E0_幣別 through Vic.Func.EnumParse on every
                ' call. Changing 帳款幣別 raises PropertyChanged only for "帳款幣別", not "幣別E", so
                ' bindings on this property are not told to refresh.
                Return Vic.Func.EnumParse(Of frm.A1.E0_幣別)(_帳款幣別)
            End Get
        End Property
        Public ReadOnly Property 結帳方式E() As frm.A1.E0_結帳方式
            Get
                ' Reads the raw key field and converts it to E0_結帳方式 through the same helper. No
                ' change event names "結帳方式E".
                Return Vic.Func.EnumParse(Of frm.A1.E0_結帳方式)(_結帳方式)
            End Get
        End Property


    End Class
End Namespace
