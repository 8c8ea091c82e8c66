' Maps rows of dbo.B2C工單面積明細 to objects for LINQ to SQL. Each public property reads and writes a
' private field that a ColumnAttribute ties to one column. Each setter raises PropertyChanging
' before a real change and PropertyChanged after it, so a DataContext or a bound view can track
' edits. Two EntityRef fields link the row to a B9C工單明細 and to a V9C工單明細 through the same key
' column B9C序號. Assigning either reference rewrites that key and sets the back-reference on the
' other entity. Once the B9C工單明細 reference holds a value, the key can no longer be set directly,
' so code that moves a row to another parent must assign v工單明細 instead.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

Namespace A4工單
''' <summary>
''' TableAttribute binds the class to dbo.B2C工單面積明細, which is what lets a DataContext using
''' attribute mapping treat the type as a table.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B2C工單面積明細")> _
Public Class B2C工單面積明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is shared by every object and every property, so PropertyChanging always
    ''' carries an empty property name. A listener learns that the object is about to change, but
    ''' not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Identity key filled by the database; on a new object it stays 0 until an insert syncs it
    ''' back.
    ''' </summary>
    Private _序 As Integer
    
    ''' <summary>
    ''' Key column shared by both associations below; v工單明細 and v工單明細V each write this field
    ''' directly when assigned.
    ''' </summary>
    Private _B9C序號 As Integer
    
    Private _工作類別 As String
    
    Private _面積尺寸 As String
    
    Private _價別 As Byte
    
    Private _單價依據 As Byte
    
    Private _成本基價1 As Decimal
    
    Private _成本基價2 As Decimal
    
    Private _成本基價3 As Decimal
    
    Private _參考基價 As Decimal
    
    Private _基本價 As Decimal
    
    Private _基本面積 As Decimal
    
    ''' <summary>
    ''' Nullable because the Int column allows NULL. Nothing here stands for SQL NULL, whereas the
    ''' NOT NULL integers default to 0.
    ''' </summary>
    Private _開單數量 As System.Nullable(Of Integer)
    
    Private _單位 As String
    
    Private _MO序號 As Integer
    
    Private _M1序號 As Integer
    
    Private _訂料尺寸 As String
    
    Private _訂料數量 As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Reference to the parent B9C工單明細 row. Its HasLoadedOrAssignedValue flag decides whether B9C序號
    ''' may still be set directly.
    ''' </summary>
    Private _v工單明細 As EntityRef(Of B9C工單明細)
    
    ''' <summary>
    ''' Second reference over the same key, pointing at a V9C工單明細. Its association has no
    ''' DeleteOnNull, so clearing it does not mark this row for deletion.
    ''' </summary>
    Private _v工單明細V As EntityRef(Of V9C工單明細)
    
    ''' <summary>
    ''' Both EntityRef fields must exist before any property is touched, because the B9C序號 setter
    ''' and the association setters read them; a fresh EntityRef reports no loaded or assigned
    ''' value.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._v工單明細 = New EntityRef(Of B9C工單明細)
        Me._v工單明細V = New EntityRef(Of V9C工單明細)
    End Sub
    
    ''' <summary>
    ''' Because IsDbGenerated is set, LINQ to SQL leaves this column out of the insert.
    ''' AutoSync.OnInsert then overwrites the field with the identity the database produced.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' Equality guard: assigning the current value raises no events and marks nothing as
            ' changed. Every scalar setter below follows the same pattern.
            If ((Me._序 = value)  _
                        = false) Then
                ' Changing is raised before the field is written, so a listener can still read the
                ' old value; Changed follows with the property name.
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL")> _
    Public Property B9C序號() As Integer
        Get
            Return Me._B9C序號
        End Get
        Set
            If ((Me._B9C序號 = value)  _
                        = false) Then
                ' Once v工單明細 has been loaded or assigned, changing only the raw key would leave
                ' that reference pointing at a different row than the key names, so the setter
                ' throws here. On a new object with no reference yet, for example, the key can be
                ' set freely.
                If Me._v工單明細.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._B9C序號 = value
                Me.SendPropertyChanged("B9C序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set
            ' The shared String.Equals compares ordinally and accepts Nothing on either side.
            ' Nothing to Nothing raises no event, but Nothing to an empty string counts as a
            ' change.
            If (String.Equals(Me._工作類別, value) = false) Then
                Me.SendPropertyChanging
                Me._工作類別 = value
                Me.SendPropertyChanged("工作類別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not check length, so a string longer than the declared NVarChar(18) is still
    ''' accepted here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面積尺寸", DbType:="NVarChar(18)")> _
    Public Property 面積尺寸() As String
        Get
            Return Me._面積尺寸
        End Get
        Set
            If (String.Equals(Me._面積尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._面積尺寸 = value
                Me.SendPropertyChanged("面積尺寸")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Byte covers exactly TinyInt's 0 to 255 range, so any value assigned here fits the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
    Public Property 價別() As Byte
        Get
            Return Me._價別
        End Get
        Set
            If ((Me._價別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._價別 = value
                Me.SendPropertyChanged("價別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")> _
    Public Property 單價依據() As Byte
        Get
            Return Me._單價依據
        End Get
        Set
            If ((Me._單價依據 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價依據 = value
                Me.SendPropertyChanged("單價依據")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney maps to Decimal; the setter applies no range or scale check against the column
    ''' type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價1", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價1() As Decimal
        Get
            Return Me._成本基價1
        End Get
        Set
            If ((Me._成本基價1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本基價1 = value
                Me.SendPropertyChanged("成本基價1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價2", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價2() As Decimal
        Get
            Return Me._成本基價2
        End Get
        Set
            If ((Me._成本基價2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本基價2 = value
                Me.SendPropertyChanged("成本基價2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價3", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本基價3() As Decimal
        Get
            Return Me._成本基價3
        End Get
        Set
            If ((Me._成本基價3 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._成本基價3 = value
                Me.SendPropertyChanged("成本基價3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考基價", DbType:="SmallMoney NOT NULL")> _
    Public Property 參考基價() As Decimal
        Get
            Return Me._參考基價
        End Get
        Set
            If ((Me._參考基價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._參考基價 = value
                Me.SendPropertyChanged("參考基價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney NOT NULL")> _
    Public Property 基本價() As Decimal
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本面積", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 基本面積() As Decimal
        Get
            Return Me._基本面積
        End Get
        Set
            ' Decimal equality ignores trailing zeros. With 基本面積 = 1.5, assigning 1.5000 compares
            ' equal, so no event fires and the field keeps 1.5.
            If ((Me._基本面積 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本面積 = value
                Me.SendPropertyChanged("基本面積")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int")> _
    Public Property 開單數量() As System.Nullable(Of Integer)
        Get
            Return Me._開單數量
        End Get
        Set
            ' Nullable Equals works on an empty value without throwing. Nothing against Nothing is
            ' equal, while Nothing against 0 is not, so clearing a count to Nothing is a real
            ' change.
            If (Me._開單數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._開單數量 = value
                Me.SendPropertyChanged("開單數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MO序號", DbType:="Int NOT NULL")> _
    Public Property MO序號() As Integer
        Get
            Return Me._MO序號
        End Get
        Set
            If ((Me._MO序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._MO序號 = value
                Me.SendPropertyChanged("MO序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set
            If ((Me._M1序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂料尺寸", DbType:="NVarChar(18)")> _
    Public Property 訂料尺寸() As String
        Get
            Return Me._訂料尺寸
        End Get
        Set
            If (String.Equals(Me._訂料尺寸, value) = false) Then
                Me.SendPropertyChanging
                Me._訂料尺寸 = value
                Me.SendPropertyChanged("訂料尺寸")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂料數量", DbType:="Int")> _
    Public Property 訂料數量() As System.Nullable(Of Integer)
        Get
            Return Me._訂料數量
        End Get
        Set
            If (Me._訂料數量.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂料數量 = value
                Me.SendPropertyChanged("訂料數量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Parent association: ThisKey B9C序號 matches 序號 on B9C工單明細. With DeleteOnNull, setting this
    ''' property to Nothing makes LINQ to SQL delete this row at SubmitChanges. DeleteRule CASCADE
    ''' is only recorded for schema creation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B2C工單面積明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)> _
    Public Property v工單明細() As B9C工單明細
        Get
            Return Me._v工單明細.Entity
        End Get
        Set
            Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
            ' The body runs when the entity differs, or when the reference has never been loaded
            ' or assigned. This means the first assignment, even of Nothing, still fires events
            ' and marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v工單明細.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' This side is cleared before the old parent's db工單面積明細 is reset. If that
                ' property's setter assigns back to v工單明細, previousValue and value are then both
                ' Nothing, the reference counts as assigned, and the guard above ends the round
                ' trip.
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細.Entity = Nothing
                    previousValue.db工單面積明細 = Nothing
                End If
                Me._v工單明細.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Point the new parent back at this row, then copy the parent's 序號 into the
                    ' key field.
                    value.db工單面積明細 = Me
                    ' Written to the field rather than through B9C序號, because that setter would
                    ' throw now that the reference holds a value. For the same reason, no
                    ' PropertyChanged is raised for B9C序號 itself.
                    Me._B9C序號 = value.序號
                Else
                    ' Detaching resets the key to 0, the Integer default, because the column is
                    ' NOT NULL.
                    Me._B9C序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("v工單明細")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Association to V9C工單明細 over the same B9C序號 key. Both association setters overwrite one key
    ''' field, so after assigning both to rows with different 序號, the key holds the 序號 of whichever
    ''' was set last.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="V9C工單明細_B2C工單面積明細", Storage:="_v工單明細V", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=true)> _
    Public Property v工單明細V() As V9C工單明細
        Get
            Return Me._v工單明細V.Entity
        End Get
        Set
            Dim previousValue As V9C工單明細 = Me._v工單明細V.Entity
            ' Same guard and detach order as v工單明細, with db面積明細 as the back-reference on V9C工單明細.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v工單明細V.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._v工單明細V.Entity = Nothing
                    previousValue.db面積明細 = Nothing
                End If
                Me._v工單明細V.Entity = value
                If (Not (value) Is Nothing) Then
                    value.db面積明細 = Me
                    Me._B9C序號 = value.序號
                Else
                    ' Clearing this reference also zeroes B9C序號, which v工單明細 reads as its key.
                    Me._B9C序號 = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("v工單明細V")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB declares for the event; checking it skips
        ' the raise when no handler is attached.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' The PropertyChangedEventArgs is built only when a handler is attached. It carries the
        ' caller's name, for example "v工單明細" from the association setter.
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
