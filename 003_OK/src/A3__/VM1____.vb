' Maps a Stock.VM1材料單價 row for LINQ to SQL, holding a 單價 for each pair of 序號 and 等級. 序號 is both
' part of the key and the foreign key to VM1大圖配件.序號. Setting v大圖配件 moves this row between parents'
' db材料單價 collections and copies the parent's 序號 into the key. A direct 序號 change is refused once
' that reference is loaded or assigned.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
    <Table(Name:="Stock.VM1材料單價")>
    Public Class VM1材料單價
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' This field serves as both key part and foreign key, so the association setter writes it
        ''' as well as the 序號 property.
        ''' </summary>
        Private _序號 As Integer

        Private _等級 As String

        Private _單價 As Decimal

        Private _v大圖配件 As EntityRef(Of VM1大圖配件)

        Public Sub New()
            MyBase.New()
            Me._v大圖配件 = CType(Nothing, EntityRef(Of VM1大圖配件))
        End Sub

        <Column(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(value As Integer)
                If ((Me._序號 = value) = False) Then
                    If Me._v大圖配件.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Part of the key, yet its column is not marked NOT NULL and the setter accepts Nothing.
        ''' </summary>
        <Column(Storage:="_等級", DbType:="NVarChar(128)", IsPrimaryKey:=True)>
        Public Property 等級() As String
            Get
                Return Me._等級
            End Get
            Set(value As String)
                ' The shared String.Equals treats Nothing and Nothing as equal and does not throw
                ' when either side is Nothing.
                If (String.Equals(Me._等級, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._等級 = value
                    Me.SendPropertyChanged("等級")
                End If
            End Set
        End Property

        <Column(Storage:="_單價", DbType:="SmallMoney NOT NULL")>
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(value As Decimal)
                If ((Me._單價 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        <Association(Name:="VM1大圖配件_VM1材料單價", Storage:="_v大圖配件", ThisKey:="序號", OtherKey:="序號", IsForeignKey:=True)>
        Public Property v大圖配件() As VM1大圖配件
            Get
                Return Me._v大圖配件.Entity
            End Get
            Set(value As VM1大圖配件)
                Dim previousValue As VM1大圖配件 = Me._v大圖配件.Entity
                ' Runs when the parent differs, or when no value was ever loaded or assigned, so
                ' assigning Nothing to a new object still records the assignment.
                If ((Object.Equals(previousValue, value) = False) OrElse (Me._v大圖配件.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        ' The reference is emptied before Remove(Me), so any call back into this
                        ' setter from the collection finds nothing left to change.
                        Me._v大圖配件.Entity = Nothing
                        previousValue.db材料單價.Remove(Me)
                    End If
                    Me._v大圖配件.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.db材料單價.Add(Me)
                        Me._序號 = value.序號
                    Else
                        ' Detaching sets 序號 to 0 while 等級 keeps its value.
                        Me._序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v大圖配件")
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
