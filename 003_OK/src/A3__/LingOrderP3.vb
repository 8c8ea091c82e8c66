' A LINQ to SQL entity mapped to the table POrder.O3B另計費用, with one property per column that
' raises change notifications. Three EntityRef associations, to O2訂單明細, VO訂單明細 and VS2出貨明細, all
' share the single foreign key field _O2序號. Each association setter rewrites that key directly, so
' the key should be set either through an association or through O2序號, not both. Computed
' properties turn 尺寸 and 大圖另計 into sizes, display text and an area count. Check金額 combines these
' with 單價, 數量, 計價基數 and 基本價 into a charge, but it never writes the result back to 金額.
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A3訂單
    <Table(Name:="POrder.O3B另計費用")> _
Public Class O3B另計費用
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        ''' <summary>
        ''' One shared PropertyChangingEventArgs with an empty property name is reused for every
        ''' change, so listeners to PropertyChanging cannot tell from it which property is about to
        ''' change.
        ''' </summary>
        Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        ''' <summary>
        ''' The database generates this identity key, and AutoSync.OnInsert has LINQ to SQL read it
        ''' back after the insert, so a new entity holds 0 until changes are submitted.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Every column setter follows the same order: it does nothing when the value is
                ' unchanged, raises PropertyChanging before the field is written so the change
                ' tracker can record the old state, and raises PropertyChanged afterwards.
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        Private _O2序號 As Nullable(Of Integer)
        <Column(Storage:="_O2序號", DbType:="Int")> _
        Public Property O2序號() As Nullable(Of Integer)
            Get
                Return Me._O2序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable Equals compares HasValue as well as the value, so a switch between
                ' Nothing and 0 counts as a change.
                If Not Me._O2序號.Equals(value) Then
                    ' Once the v訂單明細 reference has been loaded or assigned, the key can no longer
                    ' be set here and must be changed through v訂單明細. The two view associations
                    ' that share this key are not checked here.
                    If Me._v訂單明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        Private _項目 As String
        <Column(Storage:="_項目", DbType:="NVarChar(50)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side, but Nothing and an
                ' empty string are not equal, so switching between them raises both events.
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        Private _摘要 As String
        <Column(Storage:="_摘要", DbType:="NVarChar(50)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        Private _單價 As Decimal
        <Column(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        Private _數量 As Integer
        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If (Me._數量 <> value) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        Private _單位 As String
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

        Private _金額 As Decimal
        ''' <summary>
        ''' 金額 is stored on its own. Changing 單價, 數量 or the pricing fields does not update it, and
        ''' Check金額 only returns a value.
        ''' </summary>
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        Private _PB2序號 As Nullable(Of Integer)
        <Column(Storage:="_PB2序號", DbType:="Int")> _
        Public Property PB2序號() As Nullable(Of Integer)
            Get
                Return Me._PB2序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' PB2序號 and PB3序號 are plain nullable columns with no association in this class, so
                ' nothing stops them from being set at any time.
                If Not Me._PB2序號.Equals(value) Then
                    Me.SendPropertyChanging()
                    Me._PB2序號 = value
                    Me.SendPropertyChanged("PB2序號")
                End If
            End Set
        End Property

        Private _PB3序號 As Nullable(Of Integer)
        <Column(Storage:="_PB3序號", DbType:="Int")> _
        Public Property PB3序號() As Nullable(Of Integer)
            Get
                Return Me._PB3序號
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If Not Me._PB3序號.Equals(value) Then
                    Me.SendPropertyChanging()
                    Me._PB3序號 = value
                    Me.SendPropertyChanged("PB3序號")
                End If
            End Set
        End Property

        Private _基本價 As Nullable(Of Decimal)
        <Column(Storage:="_基本價", DbType:="SmallMoney")> _
        Public Property 基本價() As Nullable(Of Decimal)
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If Not Me._基本價.Equals(value) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        Private _計價基數 As Nullable(Of Integer)
        <Column(Storage:="_計價基數", DbType:="Int")> _
        Public Property 計價基數() As Nullable(Of Integer)
            Get
                Return Me._計價基數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If Not Me._計價基數.Equals(value) Then
                    Me.SendPropertyChanging()
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is stored as a nullable Byte. 大圖另計E reads and writes the same field as the
        ''' frm.A1.E4_大圖另計 enum.
        ''' </summary>
        Private _大圖另計 As Nullable(Of Byte)
        <Column(Storage:="_大圖另計", DbType:="TinyInt")> _
        Public Property 大圖另計() As Nullable(Of Byte)
            Get
                Return Me._大圖另計
            End Get
            Set(ByVal value As Nullable(Of Byte))
                If Not Me._大圖另計.Equals(value) Then
                    Me.SendPropertyChanging()
                    Me._大圖另計 = value
                    Me.SendPropertyChanged("大圖另計")
                End If
            End Set
        End Property

        Private _尺寸 As String
        <Column(Storage:="_尺寸", DbType:="NVarChar(18)")> _
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property

        Private _攤提 As Boolean
        <Column(Storage:="_攤提", DbType:="Bit NOT NULL")> _
        Public Property 攤提() As Boolean
            Get
                Return Me._攤提
            End Get
            Set(ByVal value As Boolean)
                If (Me._攤提 <> value) Then
                    Me.SendPropertyChanging()
                    Me._攤提 = value
                    Me.SendPropertyChanged("攤提")
                End If
            End Set
        End Property

        ''' <summary>
        ''' HasLoadedOrAssignedValue on the EntityRef stays False until the related entity is loaded
        ''' or assigned. The O2序號 setter relies on this flag.
        ''' </summary>
        Private _v訂單明細 As EntityRef(Of O2訂單明細) = New EntityRef(Of O2訂單明細)()
        ''' <summary>
        ''' This association links ThisKey O2序號 to OtherKey 序號 on O2訂單明細, and it is the only one of
        ''' the three that declares a cascade delete rule.
        ''' </summary>
        <Association(Name:="O2訂單明細_O3B另計費用", Storage:="_v訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE")> _
        Public Property v訂單明細() As O2訂單明細
            Get
                Return Me._v訂單明細.Entity
            End Get
            Set(ByVal value As O2訂單明細)
                Dim previousValue As O2訂單明細 = Me._v訂單明細.Entity
                ' The setter also runs when the reference was never loaded or assigned, so a first
                ' assignment of Nothing still sets the key to Nothing and marks the reference as
                ' assigned.
                If (Not Object.Equals(previousValue, value) OrElse Me._v訂單明細.HasLoadedOrAssignedValue = False) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before this entity leaves the old parent's db另計費用
                    ' collection, so during that removal it no longer points at the old parent.
                    If (Not previousValue Is Nothing) Then
                        Me._v訂單明細.Entity = Nothing
                        previousValue.db另計費用.Remove(Me)
                    End If
                    Me._v訂單明細.Entity = value
                    If (Not value Is Nothing) Then
                        value.db另計費用.Add(Me)
                        ' Writing the field directly skips the O2序號 setter, which would throw now
                        ' that the reference is assigned, and it raises no O2序號 events. For
                        ' example, a parent with 序號 15 sets the key to 15, and Nothing sets it to
                        ' Nothing.
                        Me._O2序號 = value.序號
                    Else
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v訂單明細")
                End If
            End Set
        End Property

        Private _v訂單明細V As EntityRef(Of VO訂單明細) = New EntityRef(Of VO訂單明細)()
        ''' <summary>
        ''' This association uses the same key field as v訂單明細. Setting one of the three references
        ''' rewrites _O2序號 but leaves the other two references untouched, so they can point at rows
        ''' with a different key.
        ''' </summary>
        <Association(Name:="VO訂單明細_O3B另計費用", Storage:="_v訂單明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
        Public Property v訂單明細V() As VO訂單明細
            Get
                Return Me._v訂單明細V.Entity
            End Get
            Set(ByVal value As VO訂單明細)
                Dim previousValue As VO訂單明細 = Me._v訂單明細V.Entity
                If (Not Object.Equals(previousValue, value) OrElse Me._v訂單明細V.HasLoadedOrAssignedValue = False) Then
                    Me.SendPropertyChanging()
                    If (Not previousValue Is Nothing) Then
                        Me._v訂單明細V.Entity = Nothing
                        previousValue.db另計費用.Remove(Me)
                    End If
                    Me._v訂單明細V.Entity = value
                    If (Not value Is Nothing) Then
                        value.db另計費用.Add(Me)
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v訂單明細V")
                End If
            End Set
        End Property

        Private _v出貨明細V As EntityRef(Of VS2出貨明細) = New EntityRef(Of VS2出貨明細)()
        ''' <summary>
        ''' This is the third association on _O2序號, matched against VS2出貨明細.O2序號, and its setter
        ''' keeps the same order of steps.
        ''' </summary>
        <Association(Name:="VS2出貨明細_O3B另計費用", Storage:="_v出貨明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)> _
        Public Property v出貨明細V() As VS2出貨明細
            Get
                Return Me._v出貨明細V.Entity
            End Get
            Set(ByVal value As VS2出貨明細)
                Dim previousValue As VS2出貨明細 = Me._v出貨明細V.Entity
                If (Not Object.Equals(previousValue, value) OrElse Me._v出貨明細V.HasLoadedOrAssignedValue = False) Then
                    Me.SendPropertyChanging()
                    If (Not previousValue Is Nothing) Then
                        Me._v出貨明細V.Entity = Nothing
                        previousValue.db另計費用.Remove(Me)
                    End If
                    Me._v出貨明細V.Entity = value
                    If (Not value Is Nothing) Then
                        value.db另計費用.Add(Me)
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v出貨明細V")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the backing field that VB creates for the event. When it is
            ' Nothing, no listener is attached and nothing is raised.
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        ''' <summary>
        ''' Unlike PropertyChanging, each call creates new event arguments that carry the property
        ''' name, but only when a listener is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' 製程順序 always returns 0 and has no backing column.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 製程順序() As Integer
            Get
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' The getter returns 未定義 when the column is Nothing and otherwise converts the stored byte
        ''' with Vic.Func.EnumParse. The setter converts with CByte, which throws OverflowException
        ''' for values outside 0 to 255, and then goes through the 大圖另計 setter so the change events
        ''' fire.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public Property 大圖另計E() As frm.A1.E4_大圖另計
            Get
                If _大圖另計.HasValue Then
                    Return Vic.Func.EnumParse(Of frm.A1.E4_大圖另計)(_大圖另計.Value)
                End If
                Return frm.A1.E4_大圖另計.未定義
            End Get
            Set(ByVal value As frm.A1.E4_大圖另計)
                大圖另計 = CByte(value)
            End Set
        End Property
        ''' <summary>
        ''' _尺寸 is parsed again on every read, with 吋 passed as the unit, and the result is not
        ''' cached.
        ''' </summary>
        Public ReadOnly Property 尺寸V() As Vic.MathV.VSize
            Get
                Return Vic.MathV.VSize.Parse(_尺寸, Vic.MathV.LengthUnitType.吋)
            End Get
        End Property
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 寬高() As String
            Get
                Dim v As Vic.MathV.VSize = Vic.MathV.VSize.Parse(_尺寸, Vic.MathV.LengthUnitType.吋)
                ' A positive product means both parts are nonzero. Sizes of 24 and 36 give "24 X
                ' 36", 24 and 0 give "24" through the sum branch, and 0 and 0 give an empty
                ' string.
                If v.Value1 * v.Value2 > 0 Then
                    Return String.Format("{0} X {1}", v.Value1, v.Value2)
                ElseIf v.Value1 + v.Value2 > 0 Then
                    Return String.Format("{0}", v.Value1 + v.Value2)
                End If
                Return ""
            End Get
        End Property
        <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 總才數() As Integer
            Get
                ' The area is divided by 900 and rounded up per piece before it is multiplied by
                ' 數量. For example, an area of 1000 in 才 gives Ceiling(1.11) = 2, and with 數量 3 the
                ' result is 6. Sizes in any other unit are converted to 才 first.
                Dim v As Vic.MathV.VSize = 尺寸V
                ' A zero area returns 0 before any unit conversion is attempted.
                If v.AreaValue = 0 Then Return 0
                If v.LengthUnit = Vic.MathV.LengthUnitType.才 Then
                    Return CInt(Math.Ceiling(v.AreaValue / 900) * _數量)
                Else
                    Return CInt(Math.Ceiling(v.ConvertTo(Vic.MathV.LengthUnitType.才).AreaValue / 900) * _數量)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Check金額 multiplies 單價 by a count chosen by 大圖另計E. For 按基數 or 未定義, 數量 is first divided by
        ''' 計價基數 and rounded up, so 數量 25 with 計價基數 10 gives 3. A 計價基數 of 0 makes that Decimal
        ''' division throw DivideByZeroException.
        ''' </summary>
        Public Function Check金額() As Decimal
            Dim INT數量 As Decimal = _數量
            Dim D單價 As Decimal = _單價
            Select Case 大圖另計E
                Case frm.A1.E4_大圖另計.按基數,
                    frm.A1.E4_大圖另計.未定義
                    If 計價基數.HasValue() Then
                        INT數量 = Math.Ceiling(INT數量 / 計價基數.Value)
                    End If
                    D單價 *= INT數量
                Case frm.A1.E4_大圖另計.按數量
                    D單價 *= INT數量
                ' Every other enum value charges by area, using 總才數 in place of 數量.
                Case Else
                    D單價 *= 總才數
            End Select
            ' 基本價 acts as a minimum charge. For example, 單價 40 and 數量 2 under 按數量 give 80, which a
            ' 基本價 of 100 raises to 100. Nothing is written to 金額.
            If 基本價.HasValue Then D單價 = Math.Max(D單價, 基本價.Value)
            Return D單價
        End Function
    End Class
End Namespace
