' Maps two row types for LINQ to SQL. D02機台V binds to Gra.D02機台V and D06配方V binds to Gra.D06配方V,
' with each field tied to a column through its ColumnAttribute Storage name. Every mapped setter
' follows one sequence: it compares the new value with the field, and only when they differ does
' it raise PropertyChanging, write the field, then raise PropertyChanged with the property name.
' LINQ to SQL's change tracker and data-bound controls learn of column changes through these two
' events. Because of the Storage names, loading rows fills the private fields directly and raises
' no events. Both classes also add unmapped read-only properties that turn stored byte codes into
' EH_ enum values or their text, and D02機台V adds a check flag 選 that lives only in memory.
Namespace DC52
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D02機台V")> _
Partial Public Class D02機台V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _D02序號 As Integer
    ''' <summary>
    ''' D02序號 is the only member of D02機台V marked IsPrimaryKey, so LINQ to SQL uses it to identify
    ''' rows in its identity cache. Two rows with the same D02序號 read through one DataContext
    ''' resolve to the same object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D02序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D02序號() As Integer
        Get
            Return Me._D02序號
        End Get
        Set(ByVal value As Integer)
            ' An unchanged value does nothing: setting 5 over 5 raises neither event, so a no-op
            ' assignment never marks the row as changed. PropertyChanging must fire before the
            ' field is written so a listening tracker can still capture the old value.
            If ((Me._D02序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D02序號 = value
                Me.SendPropertyChanged("D02序號")
            End If
        End Set
    End Property

    Private _合圖雕 As Byte
    ''' <summary>
    ''' Stored as a TinyInt byte code (0 to 255); 類型S reads this same field to produce its display
    ''' text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If ((Me._合圖雕 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    Private _機台名稱 As String
    ''' <summary>
    ''' NOT NULL and CanBeNull:=False describe the column only. The setter still accepts Nothing and
    ''' does not check the 30-character limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台名稱", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 機台名稱() As String
        Get
            Return Me._機台名稱
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and case-sensitively and accepts Nothing on
            ' either side. Nothing over Nothing is equal and stays silent, while an empty string
            ' over Nothing counts as a change and fires both events.
            If (String.Equals(Me._機台名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._機台名稱 = value
                Me.SendPropertyChanged("機台名稱")
            End If
        End Set
    End Property

    Private _廠商代號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

    Private _廠商簡稱 As String
    ''' <summary>
    ''' CanBeNull is left at its default here, so Nothing is an ordinary value for this nullable
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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

    Private _工作項目 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作項目", DbType:="NVarChar(50)")> _
    Public Property 工作項目() As String
        Get
            Return Me._工作項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作項目 = value
                Me.SendPropertyChanged("工作項目")
            End If
        End Set
    End Property

    Private _計算價別 As Byte
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算價別", DbType:="TinyInt NOT NULL")> _
    Public Property 計算價別() As Byte
        Get
            Return Me._計算價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._計算價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計算價別 = value
                Me.SendPropertyChanged("計算價別")
            End If
        End Set
    End Property

    Private _單位 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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

    Private _M1序號 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    Private _順序 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 筆數 exists only on D02機台V and has no NOT NULL in its DbType, so rows may carry no count at
    ''' all.
    ''' </summary>
    Private _筆數 As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")> _
    Public Property 筆數() As System.Nullable(Of Integer)
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as different
            ' from any number. Null over null is silent, while null over 0, or 0 over null, fires
            ' both events.
            If (Me._筆數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._筆數 = value
                Me.SendPropertyChanged("筆數")
            End If
        End Set
    End Property

    Private _料號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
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

    Private _品名規格 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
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

    Private _分類 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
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

    Private _分類2 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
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

    Private _計價方法 As System.Nullable(Of Byte)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方法", DbType:="TinyInt")> _
    Public Property 計價方法() As System.Nullable(Of Byte)
        Get
            Return Me._計價方法
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._計價方法.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._計價方法 = value
                Me.SendPropertyChanged("計價方法")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These two events carry every column change out of the object, and SendPropertyChanging and
    ''' SendPropertyChanged are the only members here that raise them.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared args object with an empty name is reused for every PropertyChanging call. A
    ''' listener therefore learns that the row is about to change but not which property; only
    ''' PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Every mapped setter calls this before writing its field, so overriding it in a subclass
    ''' changes the pre-change notification for all columns at once.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the event. It is
        ' Nothing while no handler is attached, and then nothing is raised.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Allocates new event args on each call carrying the exact name passed in. That name must
    ''' match the property's own name, or bindings refresh the wrong column or none.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    '我加的勾選欄
    Public Sub New()
        ' LINQ to SQL also uses this parameterless constructor when it materializes rows, so both
        ' new and loaded rows start unchecked.
        m_check = False
    End Sub

    ''' <summary>
    ''' Backing field for 選. It has no ColumnAttribute, so it is never read from or written to the
    ''' database and is lost when a row is reloaded.
    ''' </summary>
    Dim m_check As Boolean

    ''' <summary>
    ''' Bindable lets grids show 選 as a column; RefreshProperties.Repaint asks a designer or
    ''' property grid to repaint when the value changes.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            ' The setter raises neither event, so checking a row does not mark it changed for
            ' SubmitChanges and does not notify INotifyPropertyChanged listeners. A bound grid
            ' sees the new value only when it reads the property again.
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' Unmapped and recomputed on every read from the current 合圖雕 field. It is never announced by
    ''' its own name: changing 合圖雕 raises PropertyChanged for "合圖雕" only.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 類型S() As String
        Get
            ' For an enum, ToString gives the member name when the byte matches a defined member,
            ' and otherwise the number as text. For example, if no member has the value 9, a code
            ' of 9 yields "9".
            Return CType(_合圖雕, EH_合圖雕).ToString()
        End Get
    End Property

End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D06配方V")> _
Partial Public Class D06配方V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _D06序號 As Integer
    ''' <summary>
    ''' D06序號 is the only key of D06配方V; D02序號 in this class is an ordinary column and plays no part
    ''' in the row's identity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D06序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D06序號() As Integer
        Get
            Return Me._D06序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D06序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D06序號 = value
                Me.SendPropertyChanged("D06序號")
            End If
        End Set
    End Property

    Private _PP序號 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")> _
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._PP序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PP序號 = value
                Me.SendPropertyChanged("PP序號")
            End If
        End Set
    End Property

    Private _D02序號 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D02序號", DbType:="Int NOT NULL")> _
    Public Property D02序號() As Integer
        Get
            Return Me._D02序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D02序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D02序號 = value
                Me.SendPropertyChanged("D02序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' D06配方V keeps its own copy of 合圖雕, so its 類型S reads this row's value and not anything on a
    ''' D02機台V object.
    ''' </summary>
    Private _合圖雕 As Byte
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If ((Me._合圖雕 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._合圖雕 = value
                Me.SendPropertyChanged("合圖雕")
            End If
        End Set
    End Property

    Private _機台名稱 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台名稱", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 機台名稱() As String
        Get
            Return Me._機台名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._機台名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._機台名稱 = value
                Me.SendPropertyChanged("機台名稱")
            End If
        End Set
    End Property

    Private _工作項目 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作項目", DbType:="NVarChar(50)")> _
    Public Property 工作項目() As String
        Get
            Return Me._工作項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作項目, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作項目 = value
                Me.SendPropertyChanged("工作項目")
            End If
        End Set
    End Property

    Private _計算價別 As Byte
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算價別", DbType:="TinyInt NOT NULL")> _
    Public Property 計算價別() As Byte
        Get
            Return Me._計算價別
        End Get
        Set(ByVal value As Byte)
            If ((Me._計算價別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計算價別 = value
                Me.SendPropertyChanged("計算價別")
            End If
        End Set
    End Property

    Private _單位 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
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

    Private _廠商代號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

    Private _廠商簡稱 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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

    Private _M1序號 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money holds four decimal places on the server, while Decimal here can hold more; this setter
    ''' does no rounding of its own.
    ''' </summary>
    Private _M1倍數 As Decimal
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1倍數", DbType:="Money NOT NULL")> _
    Public Property M1倍數() As Decimal
        Get
            Return Me._M1倍數
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores trailing zeros, so setting 1.50 over 1.5 counts as
            ' unchanged. No events fire and the field keeps its old scale, which shows whenever
            ' the value is formatted.
            If ((Me._M1倍數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._M1倍數 = value
                Me.SendPropertyChanged("M1倍數")
            End If
        End Set
    End Property

    Private _順序 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    Private _料號 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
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

    Private _品名規格 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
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

    Private _分類 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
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

    Private _分類2 As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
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

    ''' <summary>
    ''' In D06配方V this nullable code also drives 計價方法S and 計價方法E, both of which read this field
    ''' directly.
    ''' </summary>
    Private _計價方法 As System.Nullable(Of Byte)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方法", DbType:="TinyInt")> _
    Public Property 計價方法() As System.Nullable(Of Byte)
        Get
            Return Me._計價方法
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._計價方法.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._計價方法 = value
                Me.SendPropertyChanged("計價方法")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same empty-name args as in D02機台V, but this class keeps its own shared copy; the two classes
    ''' share no event state.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Same byte-to-EH_合圖雕 conversion as D02機台V.類型S, applied to this class's own field.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 類型S() As String
        Get
            Return CType(_合圖雕, EH_合圖雕).ToString()
        End Get
    End Property

    ''' <summary>
    ''' Text label for the nullable 計價方法 code, read through EH_計價方法 and recomputed on every read.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)> _
   Public ReadOnly Property 計價方法S() As String
        Get
            ' VB converts Nullable(Of Byte) to the enum by taking its value. A row whose 計價方法 is
            ' null therefore throws InvalidOperationException here instead of returning text. A
            ' set code converts like 類型S, giving the member name or the number as text.
            Return CType(_計價方法, EH_計價方法).ToString()
        End Get
    End Property

    ''' <summary>
    ''' Typed counterpart of 計價方法S, for code that compares or switches on enum members rather than
    ''' on strings.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)> _
   Public ReadOnly Property 計價方法E() As EH_計價方法
        Get
            ' The same nullable conversion applies, so this getter also throws for a row with no
            ' 計價方法. Check 計價方法.HasValue first when the column can be null.
            Return CType(_計價方法, EH_計價方法)
        End Get
    End Property


    ''' <summary>
    ''' Labels 計算價別 through EH_合版價別, an enum whose name differs from the property. The column is NOT
    ''' NULL, so every row has a byte to convert.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
  <System.ComponentModel.Bindable(True)> _
  Public ReadOnly Property 計算價別S() As String
        Get
            ' Converting a plain byte to an enum keeps any value, so an undefined code does not
            ' throw; ToString then returns its digits, for example "12" when no member has that
            ' value.
            Return CType(_計算價別, EH_合版價別).ToString()
        End Get
    End Property

    ''' <summary>
    ''' Typed form of 計算價別 for comparisons and Select Case on EH_合版價別 members.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
   <System.ComponentModel.Bindable(True)> _
   Public ReadOnly Property 計算價別E() As EH_合版價別
        Get
            ' The cast passes through any byte. A code not defined in EH_合版價別 arrives as an
            ' unnamed value that equals no named member, so Select Case falls to Case Else.
            Return CType(_計算價別, EH_合版價別)
        End Get
    End Property
End Class

End Namespace
