' Maps one row of Gra.D22出貨明細 for LINQ to SQL as a child of D21出貨單號, linked through the 出貨單號 key.
' Column setters skip unchanged values and raise PropertyChanging before and PropertyChanged after
' writing the field, so a tracking DataContext sees each change. The vD21出貨單號 setter keeps both
' sides consistent: it removes this row from the old parent's dbD22出貨明細, adds it to the new one
' and copies the parent's key. The parent's attach and detach callbacks drive this same setter
' from the collection side.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Namespace DC54
    <Table(Name:="Gra.D22出貨明細")> _
    Public Class D22出貨明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private _序 As Integer
        Private _出貨單號 As Integer
        Private _D11序號 As Integer
        Private _D12序號 As Integer
        Private _順序 As Integer
        Private _vD21出貨單號 As EntityRef(Of D21出貨單號) = New EntityRef(Of D21出貨單號)()

        ''' <summary>
        ''' 序 is a database identity key. It stays 0 on a new object until the insert is submitted,
        ''' when AutoSync.OnInsert reads the generated value back.
        ''' </summary>
        <Column(storage:="_序", AutoSync:=AutoSync.onInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(storage:="_出貨單號", DbType:="Int NOT NULL")> _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Integer)
                If ((Me._出貨單號 = value) _
                            = False) Then
                    ' After the parent reference has been loaded or assigned, the raw key is
                    ' locked to keep it consistent with vD21出貨單號. Change the parent through that
                    ' property instead.
                    If Me._vD21出貨單號.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        <Column(storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property

        <Column(storage:="_D12序號", DbType:="Int NOT NULL")> _
        Public Property D12序號() As Integer
            Get
                Return Me._D12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D12序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D12序號 = value
                    Me.SendPropertyChanged("D12序號")
                End If
            End Set
        End Property

        <Column(storage:="_順序", DbType:="Int NOT NULL")> _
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
        ''' With DeleteOnNull, setting vD21出貨單號 to Nothing and submitting deletes this row rather
        ''' than leaving it without a parent. DeleteRule CASCADE describes the matching database
        ''' rule.
        ''' </summary>
        <Association(Name:="D21出貨單號_D22出貨明細", Storage:="_vD21出貨單號", ThisKey:="出貨單號", OtherKey:="出貨單號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vD21出貨單號() As D21出貨單號
            Get
                Return Me._vD21出貨單號.Entity
            End Get
            Set(ByVal value As D21出貨單號)
                Dim previousValue As D21出貨單號 = Me._vD21出貨單號.Entity
                If ((Object.Equals(previousValue, value) _
                            = False) _
                            OrElse (Me._vD21出貨單號.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (previousValue Is Nothing) = False Then
                        Me._vD21出貨單號.Entity = Nothing
                        previousValue.dbD22出貨明細.Remove(Me)
                    End If
                    Me._vD21出貨單號.Entity = value
                    If (value Is Nothing) = False Then
                        value.dbD22出貨明細.Add(Me)
                        ' The key is written to the field directly to avoid the locked 出貨單號
                        ' setter. For example, a parent whose 出貨單號 is 105 gives this row 出貨單號 105;
                        ' an unsaved parent still holds 0 here.
                        Me._出貨單號 = value.出貨單號
                    Else
                        ' Nothing becomes 0 in the Integer key when the parent is cleared.
                        Me._出貨單號 = Nothing
                    End If
                    Me.SendPropertyChanged("vD21出貨單號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
