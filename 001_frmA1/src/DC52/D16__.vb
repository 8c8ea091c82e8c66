' Maps one row of the Gra.D16配件 table to an object for LINQ to SQL. Each row points to one D11訂單
' row through D11序號. Every column property has a setter that does nothing when the value is
' unchanged. Otherwise it raises PropertyChanging, stores the field, then raises PropertyChanged,
' and the DataContext tracks changes through these events. The vD11訂單 property keeps both sides of
' the parent link in step: the parent's dbD16配件 collection and the D11序號 key. Once that link is
' loaded or assigned, D11序號 can no longer be set directly.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC52
    ''' <summary>
    ''' The Table attribute binds the class to the table, so a DataContext that uses attribute
    ''' mapping reads and writes this class's Column properties.
    ''' </summary>
    <Table(Name:="Gra.D16配件")> _
    Public Class D16配件 : Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region " Table 欄位 "

        ''' <summary>
        ''' Identity primary key. The database fills it on insert, and it is 0 before then.
        ''' </summary>
        Private _序 As Integer
        ''' <summary>
        ''' Foreign key to D11訂單.序. The vD11訂單 setter writes this field directly, which skips the
        ''' check in the D11序號 setter.
        ''' </summary>
        Private _D11序號 As Integer
        Private _M1序號 As Integer
        Private _數量 As Integer
        Private _單價 As Decimal
        Private _金額 As Decimal
        Private _單位 As String
        Private _順序 As Integer
        Private _備註 As String
        ''' <summary>
        ''' Nullable so that a NULL in the DateTime column maps to Nothing.
        ''' </summary>
        Private _完工日期 As Nullable(Of DateTime)
        Private _完工員工 As Integer
        Private _長 As Decimal
        Private _寬 As Decimal
        Private _才數 As Integer
        Private _成本單價 As Decimal
        Private _成本金額 As Decimal
        ''' <summary>
        ''' Byte matches TinyInt, so it holds 0 to 255.
        ''' </summary>
        Private _計價方法 As Byte
        Private _可庫存 As Boolean
        Private _順位 As String

#End Region

        '實作 INotifyPropertyChanging 介面
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every changing event.
        ''' Handlers of PropertyChanging therefore never learn which property is changing.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        '宣告 NotifyPropertyChanging
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden field that VB creates for the event. When no
            ' handler is attached, the call does nothing.
            If (PropertyChangingEvent IsNot Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        '實作 INotifyPropertyChanged 介面
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '宣告 NotifyPropertyChanged
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' A new args object is built on each call because it carries the property name.
            If (PropertyChangedEvent IsNot Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert makes LINQ to SQL read the identity value back
        ''' after the insert. It writes that value through Storage into _序, so the setter below is
        ''' not used for it.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, Storage:="_序", IsPrimaryKey:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal Value As Integer)
                ' The equality guard means that assigning the same value raises no events, so the
                ' entity is not marked as changed.
                If ((Me._序 = Value) = False) Then
                    ' PropertyChanging is raised before the field is written so the change tracker
                    ' can record the original state first.
                    Me.SendPropertyChanging()
                    Me._序 = Value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_D11序號", DBType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal Value As Integer)
                If ((Me._D11序號 = Value) = False) Then
                    ' Once the parent reference has been loaded or assigned, changing only the raw
                    ' key would disagree with the referenced entity, so the setter throws. Change
                    ' the parent through vD11訂單 instead.
                    If Me._vD11訂單.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                    End If
                    Me.SendPropertyChanging()
                    Me._D11序號 = Value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_M1序號", DBType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal Value As Integer)
                If ((Me._M1序號 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._M1序號 = Value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_數量", DBType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal Value As Integer)
                If ((Me._數量 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = Value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money maps to Decimal. No member of this class derives 金額 from 數量 and 單價, so callers
        ''' must keep them consistent themselves.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_單價", DBType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._單價 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = Value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_金額", DBType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._金額 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = Value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(4). The setter does not check string length.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_單位", DBType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal Value As String)
                ' The shared String.Equals handles Nothing on either side. Nothing and an empty
                ' string count as different, so switching between them raises events.
                If (String.Equals(Me._單位, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = Value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_順序", DBType:="Int NOT NULL")> _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal Value As Integer)
                If ((Me._順序 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = Value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_備註", DBType:="NVarChar(100)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal Value As String)
                If (String.Equals(Me._備註, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = Value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_完工日期", DbType:="DateTime")> _
        Public Property 完工日期() As Nullable(Of DateTime)
            Get
                Return Me._完工日期
            End Get
            Set(ByVal Value As Nullable(Of DateTime))
                ' Nullable Equals treats two Nothing values as equal and otherwise compares both
                ' HasValue and the value, so setting Nothing twice raises no events.
                If (Me._完工日期.Equals(Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工日期 = Value
                    Me.SendPropertyChanged("完工日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_完工員工", DBType:="Int NOT NULL")> _
        Public Property 完工員工() As Integer
            Get
                Return Me._完工員工
            End Get
            Set(ByVal Value As Integer)
                If ((Me._完工員工 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._完工員工 = Value
                    Me.SendPropertyChanged("完工員工")
                End If
            End Set
        End Property
        ''' <summary>
        ''' SmallMoney maps to Decimal but has a narrower range and four decimal places on the
        ''' database side.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_長", DBType:="SmallMoney NOT NULL")> _
        Public Property 長() As Decimal
            Get
                Return Me._長
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._長 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._長 = Value
                    Me.SendPropertyChanged("長")
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_寬", DBType:="SmallMoney NOT NULL")> _
        Public Property 寬() As Decimal
            Get
                Return Me._寬
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._寬 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._寬 = Value
                    Me.SendPropertyChanged("寬")
                End If
            End Set
        End Property
        ''' <summary>
        ''' 才數 is stored independently. No code here computes it from 長 and 寬.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_才數", DBType:="Int NOT NULL")> _
        Public Property 才數() As Integer
            Get
                Return Me._才數
            End Get
            Set(ByVal Value As Integer)
                If ((Me._才數 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._才數 = Value
                    Me.SendPropertyChanged("才數")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cost price, kept beside the selling price 單價. Nothing in this class links the two.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_成本單價", DBType:="Money NOT NULL")> _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._成本單價 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = Value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cost amount, stored as given. Like 金額, this class does not recompute it.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_成本金額", DBType:="Money NOT NULL")> _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal Value As Decimal)
                If ((Me._成本金額 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本金額 = Value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_計價方法", DBType:="TinyInt NOT NULL")> _
        Public Property 計價方法() As Byte
            Get
                Return Me._計價方法
            End Get
            Set(ByVal Value As Byte)
                If ((Me._計價方法 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價方法 = Value
                    Me.SendPropertyChanged("計價方法")
                End If
            End Set
        End Property
        <System.Data.Linq.Mapping.Column(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
        Public Property 可庫存() As Boolean
            Get
                Return Me._可庫存
            End Get
            Set(ByVal Value As Boolean)
                If ((Me._可庫存 = Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可庫存 = Value
                    Me.SendPropertyChanged("可庫存")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NChar(2) is fixed length, so a one-character value read back from the database comes
        ''' padded with a trailing space.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_順位", DbType:="NChar(2)")> _
        Public Property 順位() As String
            Get
                Return Me._順位
            End Get
            Set(ByVal Value As String)
                If (String.Equals(Me._順位, Value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順位 = Value
                    Me.SendPropertyChanged("順位")
                End If
            End Set
        End Property

        '預設傳回空白
        Private _vD11訂單 As EntityRef(Of D11訂單) = New EntityRef(Of D11訂單)

        ''' <summary>
        ''' The association joins this row's D11序號 to D11訂單.序. DeleteOnNull means that setting
        ''' vD11訂單 to Nothing and then submitting deletes this row rather than leaving it without a
        ''' parent.
        ''' </summary>
        <System.Data.Linq.Mapping.Association(Name:="D11訂單_D16配件", Storage:="_vD11訂單", ThisKey:="D11序號", OtherKey:="序", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vD11訂單() As D11訂單
            Get
                Return Me._vD11訂單.Entity
            End Get
            Set(ByVal value As D11訂單)
                ' The old parent is captured first so it can be detached after the reference is
                ' cleared.
                Dim previousValue As D11訂單 = Me._vD11訂單.Entity
                ' The body also runs when the reference has never been loaded or assigned. This
                ' way even a first assignment of the same value (for example Nothing) is recorded
                ' as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vD11訂單.HasLoadedOrAssignedValue = False)) Then
                    ' Raised once for the whole reassignment, before either side is touched.
                    Me.SendPropertyChanging()
                    If (previousValue IsNot Nothing) Then
                        ' The reference is cleared before the row is removed from the old parent's
                        ' collection, so this side no longer points at the old parent during that
                        ' removal.
                        Me._vD11訂單.Entity = Nothing
                        previousValue.dbD16配件.Remove(Me)
                    End If
                    Me._vD11訂單.Entity = value
                    If (value IsNot Nothing) Then
                        ' The row is added to the new parent's collection so that navigating from
                        ' either side gives the same answer.
                        value.dbD16配件.Add(Me)
                        ' The key is copied straight into the field, because the D11序號 setter
                        ' would now throw while the reference has a value. For example, a parent
                        ' with 序 = 42 sets _D11序號 to 42. A parent not yet inserted still has 序 = 0
                        ' until submit.
                        Me._D11序號 = value.序
                    Else
                        ' Detaching sets the key to 0, and with DeleteOnNull the row is deleted on
                        ' the next submit.
                        Me._D11序號 = 0
                    End If
                    ' Only vD11訂單 is announced. No PropertyChanged event is raised for D11序號, even
                    ' though its value may have changed.
                    Me.SendPropertyChanged("vD11訂單")
                End If
            End Set
        End Property

    End Class
End Namespace
