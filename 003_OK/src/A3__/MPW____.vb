' Maps a Stock.MPW配件加工 row for LINQ to SQL as a pure link between one VM1大圖配件 and one VPW施工, with
' the composite key M1序號 plus PW序號 holding their 序號 values. Each key has a matching EntityRef. The
' key's setter throws once that reference is loaded or assigned, and after that point the key
' changes only through its association setter. Both association setters detach this row from the
' old parent's db配件加工 collection and attach it to the new one, copying the parent's 序號 into the
' key.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
    <Table(Name:="Stock.MPW配件加工")>
    Public Class MPW配件加工
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' This single shared args object carries an empty name because PropertyChanging only
        ''' signals that some change is coming.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _M1序號 As Integer

        Private _PW序號 As Integer

        Private _v大圖配件 As EntityRef(Of VM1大圖配件)

        Private _v施工V As EntityRef(Of VPW施工)

        Public Sub New()
            MyBase.New()
            ' Both references start empty and unassigned, so M1序號 and PW序號 may be set freely on a
            ' new object before any parent is attached.
            Me._v大圖配件 = CType(Nothing, EntityRef(Of VM1大圖配件))
            Me._v施工V = CType(Nothing, EntityRef(Of VPW施工))
        End Sub

        <Column(Storage:="_M1序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    If Me._v大圖配件.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._M1序號 = value
                    Me.SendPropertyChanged("M1序號")
                End If
            End Set
        End Property

        <Column(Storage:="_PW序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property PW序號() As Integer
            Get
                Return Me._PW序號
            End Get
            Set(value As Integer)
                If ((Me._PW序號 = value) = False) Then
                    ' This guard is checked before PropertyChanging is raised, so a rejected
                    ' change fires no events.
                    If Me._v施工V.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._PW序號 = value
                    Me.SendPropertyChanged("PW序號")
                End If
            End Set
        End Property

        <Association(Name:="VM1大圖配件_MPW配件加工", Storage:="_v大圖配件", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property v大圖配件() As VM1大圖配件
            Get
                Return Me._v大圖配件.Entity
            End Get
            Set(value As VM1大圖配件)
                Dim previousValue As VM1大圖配件 = Me._v大圖配件.Entity
                ' The second test makes a first assignment of an equal value, including Nothing,
                ' still run and mark the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._v大圖配件.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        ' Clearing first means a re-entrant call with Nothing from the old
                        ' collection's Remove sees no change and does nothing.
                        Me._v大圖配件.Entity = Nothing
                        previousValue.db配件加工.Remove(Me)
                    End If
                    Me._v大圖配件.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.db配件加工.Add(Me)
                        Me._M1序號 = value.序號
                    Else
                        ' With no parent the key falls back to Integer's default 0, which stays in
                        ' the composite key until another parent is assigned.
                        Me._M1序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v大圖配件")
                End If
            End Set
        End Property

        <Association(Name:="VPW施工_MPW配件加工", Storage:="_v施工V", ThisKey:="PW序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property v施工V() As VPW施工
            Get
                Return Me._v施工V.Entity
            End Get
            Set(value As VPW施工)
                Dim previousValue As VPW施工 = Me._v施工V.Entity
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._v施工V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._v施工V.Entity = Nothing
                        previousValue.db配件加工.Remove(Me)
                    End If
                    Me._v施工V.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.db配件加工.Add(Me)
                        ' Set straight into the field, not through PW序號, whose guard would throw
                        ' since _v施工V now holds a value. A VPW施工 with 序號 7 gives PW序號 7.
                        Me._PW序號 = value.序號
                    Else
                        Me._PW序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v施工V")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
