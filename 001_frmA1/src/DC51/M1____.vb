' Maps table Stock.M1商品材料 as the parent side of three one-to-many associations. Each child
' collection (M3材料組件, MS2安全存量, M2廠商材料) is an EntitySet built in the constructor with attach and
' detach callbacks. These callbacks point a child's vM1商品材料 back at this object when it is added
' and clear it when it is removed. Scalar columns follow the same pattern: compare, raise
' Changing, write, raise Changed. 序號 is a database identity read back after insert. 計價方法E, Code128
' and 廠商數 are unmapped views computed from 計價方法, 料號 and the M2 collection.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC51

    <Table(Name:="Stock.M1商品材料")> _
    Public Class M1商品材料
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Shared by all instances and reused by SendPropertyChanging, as in the other entity
        ''' classes.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _料號 As String
        Private _品名規格 As String
        Private _分類 As String
        Private _分類2 As String
        Private _單位 As String
        Private _備註 As String
        ''' <summary>
        ''' Nullable because the Int column allows NULL. Nothing and 0 are distinct values for the
        ''' setter.
        ''' </summary>
        Private _進位才數 As System.Nullable(Of Integer)
        ''' <summary>
        ''' Raw byte stored in the TinyInt column. 計價方法E reads and writes it as an enum.
        ''' </summary>
        Private _計價方法 As Byte
        Private _組件 As Boolean
        Private _給大圖 As Boolean
        Private _給合版 As Boolean
        Private _給雕刻 As Boolean
        Private _停售 As Boolean
        Private _上架 As Boolean
        Private _條碼標籤 As Boolean
        Private _領料部門 As String
        Private _可採購 As Boolean
        Private _可銷售 As Boolean
        Private _可庫存 As Boolean
        ''' <summary>
        ''' Maps to a Money column, so the stored value has at most four decimal places.
        ''' </summary>
        Private _售單價 As Decimal
        ''' <summary>
        ''' These three sets are created once in the constructor and never replaced. The property
        ''' setters copy contents into them with Assign.
        ''' </summary>
        Private _dbM3材料組件 As EntitySet(Of M3材料組件)
        Private _dbMS2安全存量 As EntitySet(Of MS2安全存量)
        Private _dbM2廠商材料 As EntitySet(Of M2廠商材料)

        ''' <summary>
        ''' The sets must exist before any getter or setter runs. The setters call Assign on these
        ''' fields and would throw NullReferenceException if the fields were Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The first delegate runs when an entity is added to the set and the second when one
            ' is removed. This keeps the child's back reference consistent with the collection.
            Me._dbM3材料組件 = New EntitySet(Of M3材料組件)(AddressOf Me.attach_dbM3材料組件, AddressOf Me.detach_dbM3材料組件)
            Me._dbMS2安全存量 = New EntitySet(Of MS2安全存量)(AddressOf Me.attach_dbMS2安全存量, AddressOf Me.detach_dbMS2安全存量)
            Me._dbM2廠商材料 = New EntitySet(Of M2廠商材料)(AddressOf Me.attach_dbM2廠商材料, AddressOf Me.detach_dbM2廠商材料)
        End Sub

        ''' <summary>
        ''' The database generates the value through IDENTITY. AutoSync.OnInsert copies it back into
        ''' _序號 after insert, so a new object reads 0 until it has been submitted.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Column(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._料號 = value
                    Me.SendPropertyChanged("料號")
                End If
            End Set
        End Property

        <Column(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名規格 = value
                    Me.SendPropertyChanged("品名規格")
                End If
            End Set
        End Property

        <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類 = value
                    Me.SendPropertyChanged("分類")
                End If
            End Set
        End Property

        <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類2 = value
                    Me.SendPropertyChanged("分類2")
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
        ''' Nullable to match the Int column that allows NULL.
        ''' </summary>
        <Column(Storage:="_進位才數", DbType:="Int")> _
        Public Property 進位才數() As System.Nullable(Of Integer)
            Get
                Return Me._進位才數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._進位才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進位才數 = value
                    Me.SendPropertyChanged("進位才數")
                End If
            End Set
        End Property

        <Column(Storage:="_計價方法", DbType:="TinyInt NOT NULL")> _
        Public Property 計價方法() As Byte
            Get
                Return Me._計價方法
            End Get
            Set(ByVal value As Byte)
                If ((Me._計價方法 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價方法 = value
                    Me.SendPropertyChanged("計價方法")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL columns map to Boolean, so a newly constructed object holds False until
        ''' set.
        ''' </summary>
        <Column(Storage:="_組件", DbType:="Bit NOT NULL")> _
        Public Property 組件() As Boolean
            Get
                Return Me._組件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._組件 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組件 = value
                    Me.SendPropertyChanged("組件")
                End If
            End Set
        End Property

        <Column(Storage:="_給大圖", DbType:="Bit NOT NULL")> _
        Public Property 給大圖() As Boolean
            Get
                Return Me._給大圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給大圖 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給大圖 = value
                    Me.SendPropertyChanged("給大圖")
                End If
            End Set
        End Property

        <Column(Storage:="_給合版", DbType:="Bit NOT NULL")> _
        Public Property 給合版() As Boolean
            Get
                Return Me._給合版
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給合版 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給合版 = value
                    Me.SendPropertyChanged("給合版")
                End If
            End Set
        End Property

        <Column(Storage:="_給雕刻", DbType:="Bit NOT NULL")> _
        Public Property 給雕刻() As Boolean
            Get
                Return Me._給雕刻
            End Get
            Set(ByVal value As Boolean)
                If ((Me._給雕刻 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._給雕刻 = value
                    Me.SendPropertyChanged("給雕刻")
                End If
            End Set
        End Property

        <Column(Storage:="_停售", DbType:="Bit NOT NULL")> _
        Public Property 停售() As Boolean
            Get
                Return Me._停售
            End Get
            Set(ByVal value As Boolean)
                If ((Me._停售 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._停售 = value
                    Me.SendPropertyChanged("停售")
                End If
            End Set
        End Property

        <Column(Storage:="_上架", DbType:="Bit NOT NULL")> _
        Public Property 上架() As Boolean
            Get
                Return Me._上架
            End Get
            Set(ByVal value As Boolean)
                If ((Me._上架 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._上架 = value
                    Me.SendPropertyChanged("上架")
                End If
            End Set
        End Property

        <Column(Storage:="_條碼標籤", DbType:="Bit NOT NULL")> _
        Public Property 條碼標籤() As Boolean
            Get
                Return Me._條碼標籤
            End Get
            Set(ByVal value As Boolean)
                If ((Me._條碼標籤 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._條碼標籤 = value
                    Me.SendPropertyChanged("條碼標籤")
                End If
            End Set
        End Property

        <Column(Storage:="_領料部門", DbType:="NVarChar(20)")> _
        Public Property 領料部門() As String
            Get
                Return Me._領料部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料部門, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._領料部門 = value
                    Me.SendPropertyChanged("領料部門")
                End If
            End Set
        End Property

        <Column(Storage:="_可採購", DbType:="Bit NOT NULL")> _
        Public Property 可採購() As Boolean
            Get
                Return Me._可採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可採購 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可採購 = value
                    Me.SendPropertyChanged("可採購")
                End If
            End Set
        End Property

        <Column(Storage:="_可銷售", DbType:="Bit NOT NULL")> _
        Public Property 可銷售() As Boolean
            Get
                Return Me._可銷售
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可銷售 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可銷售 = value
                    Me.SendPropertyChanged("可銷售")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable here, whereas the same column name in LMS3出庫明細 is a nullable Bit.
        ''' </summary>
        <Column(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
        Public Property 可庫存() As Boolean
            Get
                Return Me._可庫存
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可庫存 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._可庫存 = value
                    Me.SendPropertyChanged("可庫存")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Money NOT NULL column means 售單價 defaults to 0 on a new object and can never be
        ''' Nothing.
        ''' </summary>
        <Column(Storage:="_售單價", DbType:="Money NOT NULL")> _
        Public Property 售單價() As Decimal
            Get
                Return Me._售單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._售單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._售單價 = value
                    Me.SendPropertyChanged("售單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This set joins on this object's 序號 against the child's M1序號P. The other two associations
        ''' use the child's M1序號.
        ''' </summary>
        <Association(Name:="M1商品材料_M3材料組件", Storage:="_dbM3材料組件", ThisKey:="序號", OtherKey:="M1序號P")> _
        Public Property dbM3材料組件() As EntitySet(Of M3材料組件)
            Get
                Return Me._dbM3材料組件
            End Get
            Set(ByVal value As EntitySet(Of M3材料組件))
                ' Assign copies the given entities into the existing set instead of swapping the
                ' object, so the callbacks wired in the constructor stay attached.
                Me._dbM3材料組件.Assign(value)
            End Set
        End Property

        <Association(Name:="M1商品材料_MS2安全存量", Storage:="_dbMS2安全存量", ThisKey:="序號", OtherKey:="M1序號")> _
        Public Property dbMS2安全存量() As EntitySet(Of MS2安全存量)
            Get
                Return Me._dbMS2安全存量
            End Get
            Set(ByVal value As EntitySet(Of MS2安全存量))
                Me._dbMS2安全存量.Assign(value)
            End Set
        End Property

        <Association(Name:="M1商品材料_M2廠商材料", Storage:="_dbM2廠商材料", ThisKey:="序號", OtherKey:="M1序號")> _
        Public Property dbM2廠商材料() As EntitySet(Of M2廠商材料)
            Get
                Return Me._dbM2廠商材料
            End Get
            Set(ByVal value As EntitySet(Of M2廠商材料))
                Me._dbM2廠商材料.Assign(value)
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter and by each attach/detach callback, so the parent is also marked
        ''' as changing when its collections change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Me.PropertyChangedEvent Is Nothing) = False) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

#Region "EntitySet"
        ''' <summary>
        ''' SendPropertyChanging runs first so the change tracker records this parent before the
        ''' child's back reference moves.
        ''' </summary>
        Private Sub attach_dbM3材料組件(ByVal entity As M3材料組件)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Me
        End Sub

        ''' <summary>
        ''' Setting the child's reference to Nothing is what detaches it on the child side.
        ''' </summary>
        Private Sub detach_dbM3材料組件(ByVal entity As M3材料組件)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Nothing
        End Sub

        Private Sub attach_dbMS2安全存量(ByVal entity As MS2安全存量)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Me
        End Sub

        Private Sub detach_dbMS2安全存量(ByVal entity As MS2安全存量)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Nothing
        End Sub

        ''' <summary>
        ''' When a child is added here, this assigns m1 to the child's vM1商品材料. That setter then
        ''' finds the value already assigned and returns without calling Add again, so the two sides
        ''' do not recurse.
        ''' </summary>
        Private Sub attach_dbM2廠商材料(ByVal entity As M2廠商材料)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Me
        End Sub

        ''' <summary>
        ''' Clearing the reference runs the M2廠商材料 setter, which resets its M1序號 to 0. Because that
        ''' association has DeleteOnNull, SubmitChanges deletes the orphaned row.
        ''' </summary>
        Private Sub detach_dbM2廠商材料(ByVal entity As M2廠商材料)
            Me.SendPropertyChanging()
            entity.vM1商品材料 = Nothing
        End Sub
#End Region


        ''' <summary>
        ''' This property has no Column attribute, so only the underlying byte is stored. The getter
        ''' converts through Vic.Func.EnumParse on each read. The setter goes through the 計價方法
        ''' property, so notifications name "計價方法", never "計價方法E".
        ''' </summary>
        Public Property 計價方法E() As EH_計價方法
            Get
                Return Vic.Func.EnumParse(Of EH_計價方法)(Me.計價方法)
            End Get
            Set(ByVal value As EH_計價方法)
                ' CByte throws OverflowException for an enum value outside 0 to 255.
                Me.計價方法 = CByte(value)
            End Set
        End Property

        ''' <summary>
        ''' A new FontEncoder is built on every read, and 料號 is passed as is, including Nothing. The
        ''' result is never cached, so it always reflects the current 料號.
        ''' </summary>
        Public ReadOnly Property Code128() As String
            Get
                Dim e As New FontEncoder

                Return e.Code128(Me.料號, 0, False)
            End Get
        End Property
        ''' <summary>
        ''' Reading Count on the EntitySet can trigger a deferred load of all vendor rows for this
        ''' item when the object is attached to a DataContext.
        ''' </summary>
        Public ReadOnly Property 廠商數() As Integer
            Get
                Return dbM2廠商材料.Count
            End Get
        End Property
    End Class

End Namespace
