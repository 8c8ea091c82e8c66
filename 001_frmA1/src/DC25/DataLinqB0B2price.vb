' Maps rows of dbo.B0B2估價合版 to a LINQ to SQL entity whose key 估價編號 also points at a B0B估價編號
' parent. Each setter compares before writing and raises PropertyChanging, then PropertyChanged,
' so the DataContext can snapshot the row and mark it modified. vB0B估價編號 keeps the key and the
' parent's back-reference in step, and once it holds a parent the key can no longer be set
' directly. 貨運公司S is an unmapped, read-only lookup.
Imports System.Data.Linq.Mapping

Namespace DC25
    <System.Data.Linq.Mapping.Table(Name:="dbo.B0B2估價合版")> _
    Public Class B0B2估價合版
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty name serves every PropertyChanging event, so that
        ''' event never names the property that is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

#Region " 定義欄位 "
        Private _估價編號 As String
        Private _送貨地址 As Byte
        Private _貨運公司 As Integer
        Private _送貨方法 As String
        Private _B0B估價編號 As System.Data.Linq.EntityRef(Of B0B估價編號)
#End Region
        Public Sub New()
            MyBase.New()
            Me._B0B估價編號 = Nothing
        End Sub

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <Column(Storage:="_估價編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 估價編號() As String
            Get
                Return Me._估價編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._估價編號, value) = False) Then
                    ' With a parent loaded or assigned, changing the key directly throws, so
                    ' change it through vB0B估價編號 instead. Setting the same key again returns
                    ' before this check.
                    If Me._B0B估價編號.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._估價編號 = value
                    Me.SendPropertyChanged("估價編號")
                End If
            End Set
        End Property

        <Column(Storage:="_送貨地址", DbType:="TinyInt NOT NULL")> _
        Public Property 送貨地址() As Byte
            Get
                Return Me._送貨地址
            End Get
            Set(ByVal value As Byte)
                ' Writing the current value again, for example 3 over 3, raises no events and
                ' leaves the row unmodified.
                If ((Me._送貨地址 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        <Column(Storage:="_貨運公司", DbType:="Int NOT NULL")> _
        Public Property 貨運公司() As Integer
            Get
                Return Me._貨運公司
            End Get
            Set(ByVal value As Integer)
                If ((Me._貨運公司 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._貨運公司 = value
                    Me.SendPropertyChanged("貨運公司")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Storage binds the column to _送貨方法, while notifications use the property name 送貨方式.
        ''' </summary>
        <Column(Storage:="_送貨方法", DbType:="NVarChar(50)")> _
        Public Property 送貨方式() As String
            Get
                Return Me._送貨方法
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨方法, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方法 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DeleteOnNull makes the DataContext delete this row on submit when the parent reference
        ''' is set to Nothing.
        ''' </summary>
        <Association(Name:="B0B估價編號_B0B2估價合版", Storage:="_B0B估價編號", ThisKey:="估價編號", OtherKey:="估價編號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property vB0B估價編號() As B0B估價編號
            Get
                Return Me._B0B估價編號.Entity
            End Get
            Set(ByVal value As B0B估價編號)
                Dim previousValue As B0B估價編號 = Me._B0B估價編號.Entity
                ' The OrElse lets the first assignment run even when it equals the empty current
                ' value, which marks the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._B0B估價編號.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' This side's reference is cleared before the old parent's back-reference, so
                    ' this row no longer points at the old parent when that member runs.
                    If (Not (previousValue) Is Nothing) Then
                        Me._B0B估價編號.Entity = Nothing
                        previousValue.dbB0B2估價合版 = Nothing
                    End If
                    Me._B0B估價編號.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.dbB0B2估價合版 = Me
                        ' The key field is written directly, which skips the 估價編號 setter's check
                        ' and its notification.
                        Me._估價編號 = value.估價編號
                    Else
                        Me._估價編號 = Nothing
                    End If
                    Me.SendPropertyChanged("vB0B估價編號")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' The property is unmapped, so it is never saved or announced. Each read calls
        ''' Take_貨運公司_貨運公司 with the stored 貨運公司 value.
        ''' </summary>
        Public ReadOnly Property 貨運公司S() As String
            Get
                Return Dim_Module.TOP_DC常駐.Take_貨運公司_貨運公司(Me._貨運公司)
            End Get
        End Property
    End Class
End Namespace
