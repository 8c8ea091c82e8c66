' Maps an Account.應收沖帳 row for LINQ to SQL, recording an amount 金額 and a 折讓 with its 折讓原因 against
' one 收款明細, keyed by 收款序號 plus 目標. 收款序號 refers to 收款明細.序號 through v收款明細. Assigning v收款明細 moves
' this row between parents' db應收沖帳 collections and copies the parent's 序號 into the key. Once that
' reference is loaded or assigned, the key setter refuses direct changes. Every setter raises
' PropertyChanging before storing and PropertyChanged after, and does nothing when the value is
' unchanged.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
    <Table(Name:="Account.應收沖帳")>
    Public Class 應收沖帳
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _收款序號 As Integer

        Private _目標 As String

        Private _月結沖銷 As Boolean

        Private _金額 As Decimal

        Private _折讓 As Decimal

        Private _折讓原因 As String

        Private _備註 As String

        ''' <summary>
        ''' Starts as a default EntityRef with no entity, so 收款序號 can be set directly until a 收款明細
        ''' is loaded or assigned.
        ''' </summary>
        Private _v收款明細 As EntityRef(Of 收款明細)

        Public Sub New()
            MyBase.New()
            Me._v收款明細 = CType(Nothing, EntityRef(Of 收款明細))
        End Sub

        <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property 收款序號() As Integer
            Get
                Return Me._收款序號
            End Get
            Set(value As Integer)
                If ((Me._收款序號 = value) = False) Then
                    ' Thrown before any event is raised. After the reference exists, the key moves
                    ' only by assigning v收款明細, which keeps the key and the collection in step.
                    If Me._v收款明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._收款序號 = value
                    Me.SendPropertyChanged("收款序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The mapping declares CanBeNull False and VarChar(12), but the setter checks neither null
        ''' nor length. Such values would be rejected only when the database receives them.
        ''' </summary>
        <Column(Storage:="_目標", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
        Public Property 目標() As String
            Get
                Return Me._目標
            End Get
            Set(value As String)
                ' This uses String.Equals rather than =, so a Nothing on either side compares
                ' without throwing, and Nothing differs from a non-null string.
                If (String.Equals(Me._目標, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._目標 = value
                    Me.SendPropertyChanged("目標")
                End If
            End Set
        End Property

        <Column(Storage:="_月結沖銷", DbType:="Bit NOT NULL")>
        Public Property 月結沖銷() As Boolean
            Get
                Return Me._月結沖銷
            End Get
            Set(value As Boolean)
                If ((Me._月結沖銷 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._月結沖銷 = value
                    Me.SendPropertyChanged("月結沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 金額 and 折讓 are stored independently, and no code here relates them or checks their sign.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money NOT NULL")>
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(value As Decimal)
                If ((Me._金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Column(Storage:="_折讓", DbType:="Money NOT NULL")>
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set(value As Decimal)
                If ((Me._折讓 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike 目標, this column and 備註 may be null, and the setters accept Nothing.
        ''' </summary>
        <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")>
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set(value As String)
                If (String.Equals(Me._折讓原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(60)")>
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With DeleteOnNull, setting this reference to Nothing makes LINQ to SQL delete the row on
        ''' submit instead of saving it with an empty key. DeleteRule records the CASCADE rule for
        ''' the database side.
        ''' </summary>
        <Association(Name:="收款明細_應收沖帳", Storage:="_v收款明細", ThisKey:="收款序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property v收款明細() As 收款明細
            Get
                Return Me._v收款明細.Entity
            End Get
            Set(value As 收款明細)
                Dim previousValue As 收款明細 = Me._v收款明細.Entity
                ' Runs when the parent changes, or on the first assignment even if the value
                ' matches, so a new row can be explicitly bound to Nothing.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._v收款明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        ' Emptied before Remove(Me), so a callback into this setter with Nothing
                        ' returns at the equality test.
                        Me._v收款明細.Entity = Nothing
                        previousValue.db應收沖帳.Remove(Me)
                    End If
                    Me._v收款明細.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.db應收沖帳.Add(Me)
                        ' The field is written directly to bypass the guarded key setter. A 收款明細
                        ' with 序號 15 sets 收款序號 to 15, and Nothing sets it to 0.
                        Me._收款序號 = value.序號
                    Else
                        Me._收款序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v收款明細")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Always passes the shared empty-name args, so handlers cannot tell which property is
        ''' about to change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
