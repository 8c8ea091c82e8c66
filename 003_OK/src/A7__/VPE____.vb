' Maps rows of Account.VPE付款票據 to LINQ to SQL objects. Each row is keyed by a single Integer 付款序號
' and holds dates, a required Money amount, supplier identifiers and optional text details.
' Setters skip unchanged values and otherwise raise PropertyChanging, assign, then raise
' PropertyChanged, which keeps DataContext change tracking accurate. A final unmapped 選 flag holds
' a per-object selection state that is never saved and raises no events.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace A7帳款
    ''' <summary>
    ''' The name tells LINQ to SQL which database object backs this class.
    ''' </summary>
    <Table(Name:="Account.VPE付款票據")> _
    Public Class VPE付款票據
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All fields here are filled by LINQ to SQL through Column Storage, bypassing the setters
        ''' on load.
        ''' </summary>
        Private _付款序號 As Integer

        ''' <summary>
        ''' Date fields default to Date.MinValue on a new object until set.
        ''' </summary>
        Private _付款日期 As Date

        Private _廠商代號 As String

        Private _廠商簡稱 As String

        Private _支票號碼 As String

        ''' <summary>
        ''' A non-nullable Decimal, matching Money NOT NULL, so it holds 0 rather than Nothing when
        ''' unset.
        ''' </summary>
        Private _金額 As Decimal

        Private _到期日 As Date

        Private _支票抬頭 As String

        Private _支付方式 As String

        Private _付款備註 As String

        Private _付款銀行 As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The sole key column, so each 付款序號 identifies one tracked object. Altering it on a loaded
        ''' object changes that identity.
        ''' </summary>
        <Column(Storage:="_付款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 付款序號() As Integer
            Get
                Return Me._付款序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._付款序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._付款序號 = value
                    Me.SendPropertyChanged("付款序號")
                End If

            End Set
        End Property

        <Column(Storage:="_付款日期", DbType:="Date NOT NULL")> _
        Public Property 付款日期() As Date
            Get
                Return Me._付款日期
            End Get
            Set(ByVal value As Date)
                ' Date equality compares the full value including time, so 2 PM and 3 PM on the
                ' same day count as different and raise events.
                If ((Me._付款日期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._付款日期 = value
                    Me.SendPropertyChanged("付款日期")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Required string: CanBeNull False and NOT NULL both reject a null value when saving.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If

            End Set
        End Property

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Optional column, so Nothing is allowed and distinct from "" in the setter's ordinal
        ''' comparison.
        ''' </summary>
        <Column(Storage:="_支票號碼", DbType:="NVarChar(12)")> _
        Public Property 支票號碼() As String
            Get
                Return Me._支票號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支票號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支票號碼 = value
                    Me.SendPropertyChanged("支票號碼")
                End If

            End Set
        End Property

        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                ' Decimal = ignores scale: replacing 100D with 100.00D compares equal, so no
                ' events fire and no update is recorded.
                If ((Me._金額 = value) _
                            = False) Then
                    ' Raised before the assignment so the tracker can record the old amount first.
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If

            End Set
        End Property

        <Column(Storage:="_到期日", DbType:="Date NOT NULL")> _
        Public Property 到期日() As Date
            Get
                Return Me._到期日
            End Get
            Set(ByVal value As Date)
                If ((Me._到期日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._到期日 = value
                    Me.SendPropertyChanged("到期日")
                End If

            End Set
        End Property

        ''' <summary>
        ''' Optional text columns like this accept Nothing and compare ordinally, case included.
        ''' </summary>
        <Column(Storage:="_支票抬頭", DbType:="NVarChar(40)")> _
        Public Property 支票抬頭() As String
            Get
                Return Me._支票抬頭
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支票抬頭, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支票抬頭 = value
                    Me.SendPropertyChanged("支票抬頭")
                End If

            End Set
        End Property

        <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If

            End Set
        End Property

        <Column(Storage:="_付款備註", DbType:="NVarChar(60)")> _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If

            End Set
        End Property

        <Column(Storage:="_付款銀行", DbType:="NVarChar(50)")> _
        Public Property 付款銀行() As String
            Get
                Return Me._付款銀行
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款銀行, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付款銀行 = value
                    Me.SendPropertyChanged("付款銀行")
                End If

            End Set
        End Property

#Region "Notify property changing"

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' One shared empty-name argument object for all instances. Listeners know only that a
        ''' change is coming.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            ' Skips raising when the event's hidden delegate field is Nothing, that is, when no
            ' handler is attached.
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
                ' Each notification allocates arguments naming the property that changed.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

#End Region


        '
        ' Non-SQL Properties added here
        '
        Private m_select As Boolean
        ''' <summary>
        ''' Bindable(True) marks 選 for data binding.
        ''' </summary>
        <Bindable(True)> _
        Public Property 選() As Boolean

            Get
                Return Me.m_select
            End Get
            Set(ByVal value As Boolean)
                ' The setter assigns directly with no notifications. A bound view is not told of
                ' the change through this class, and the DataContext never treats it as an edit.
                Me.m_select = value
            End Set

        End Property


    End Class
End Namespace
