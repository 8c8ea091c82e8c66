' Represents a row of Acc32.應付沖帳 as a LINQ to SQL entity that supports inserts and updates: 序號 is
' the identity primary key, and each mapped setter raises PropertyChanging before and
' PropertyChanged after storing a new value. That order lets a DataContext copy the original
' values just before the first edit and lets bound controls refresh afterwards. Two unmapped
' read-only properties, 現金B and 分帳, are computed from stored fields on each read and never sent to
' the database.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic

Namespace DC68
    <System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.應付沖帳")> _
    Public Class 應付沖帳
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name serves every PropertyChanging event,
        ''' because change tracking only needs to know an edit is coming, not which column; this
        ''' avoids an allocation per set.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer

        Private _付款序號 As Integer

        Private _沖銷年月 As String

        ''' <summary>
        ''' Read by 現金B: any positive value makes that property True.
        ''' </summary>
        Private _D27序號 As Integer

        Private _金額 As Decimal

        Private _折讓 As Decimal

        Private _折讓原因 As String

        Private _備註 As String

        Private _分期 As Boolean

        ''' <summary>
        ''' Key used by 分帳 for its lookup; the setter notifies only under the name "廠商代號".
        ''' </summary>
        Private _廠商代號 As String

        Private _簡稱左 As String

        Private _账別 As String

        Private _D38序號 As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsDbGenerated keeps any value set in code out of the INSERT, and AutoSync.OnInsert
        ''' copies the identity the database generates back into _序號 after SubmitChanges, so a new
        ''' instance holds 0 until then unless code sets it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' Only a real change raises events, so assigning the same value neither triggers
                ' the tracking snapshot nor notifies bindings.
                If ((Me._序號 = value) _
                            = False) Then
                    ' Must precede the assignment: listeners copy the entity on this event, and
                    ' raising it afterwards would record the new value as the original.
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    ' The name passed must match the property exactly, or bindings listening for
                    ' "序號" are not refreshed.
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款序號", DbType:="Int NOT NULL")> _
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

        ''' <summary>
        ''' Char(4) NOT NULL: values shorter than four characters are stored space-padded.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷年月", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 沖銷年月() As String
            Get
                Return Me._沖銷年月
            End Get
            Set(ByVal value As String)
                ' Ordinal, case-sensitive comparison that tolerates Nothing, so changing only
                ' letter case still raises both events.
                If (String.Equals(Me._沖銷年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷年月 = value
                    Me.SendPropertyChanged("沖銷年月")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D27序號", DbType:="Int NOT NULL")> _
        Public Property D27序號() As Integer
            Get
                Return Me._D27序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D27序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D27序號 = value
                    Me.SendPropertyChanged("D27序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money NOT NULL maps to a non-nullable Decimal; the default before loading is 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Money NOT NULL")> _
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set(ByVal value As Decimal)
                If ((Me._折讓 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable NVarChar(12); length is not checked here, so an overlong string reaches the
        ''' database unchanged on submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._折讓原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分期", DbType:="Bit NOT NULL")> _
        Public Property 分期() As Boolean
            Get
                Return Me._分期
            End Get
            Set(ByVal value As Boolean)
                If ((Me._分期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._分期 = value
                    Me.SendPropertyChanged("分期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) NOT NULL with CanBeNull False; LINQ to SQL expects this set before an insert.
        ''' </summary>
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱左", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱左() As String
            Get
                Return Me._簡稱左
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱左, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱左 = value
                    Me.SendPropertyChanged("簡稱左")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_账別", DbType:="NVarChar(2)")> _
        Public Property 账別() As String
            Get
                Return Me._账別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._账別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._账別 = value
                    Me.SendPropertyChanged("账別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL, so a new instance sends 0 unless it is set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D38序號", DbType:="Int NOT NULL")> _
        Public Property D38序號() As Integer
            Get
                Return Me._D38序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D38序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D38序號 = value
                    Me.SendPropertyChanged("D38序號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field VB creates for the event; when it
            ' is Nothing, no handler is attached and nothing is raised.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new args object per call carries the property name so listeners can tell which
                ' member changed.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 現金B() As Boolean
            Get
                ' True only for a positive _D27序號: 0, the Integer default, and negatives give
                ' False, while 15 gives True.
                Return _D27序號 > 0
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 分帳() As String
            Get
                ' Recomputed from _廠商代號 by TOP_DC常駐.Take_廠商_採購分帳S on every read; setting 廠商代號
                ' raises no notification under "分帳".
                Return TOP_DC常駐.Take_廠商_採購分帳S(_廠商代號)
            End Get
        End Property
    End Class

End Namespace
