' Maps two SQL Server tables, dbo.B4C工單印刷明細 and dbo.B5C工單裝訂明細, to LINQ to SQL entity classes whose
' attributes bind each property to a column through a private storage field. A setter writes only
' when the value differs, and then calls SendPropertyChanging, writes the field and calls
' SendPropertyChanged, in that order, which is the sequence a DataContext uses to track modified
' rows. Each class also holds an EntityRef to a parent B9C工單明細 row. Its own B9C序號 joins that
' parent's 序號, and the association setter keeps the key and the parent's back-reference in step.
' The identity column 序 is generated by the database and copied back after insert.
Namespace DC26

    ''' <summary>
    ''' Because the class implements both notification interfaces, a DataContext can track its
    ''' changes through these events rather than by comparing each row with a stored copy.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4C工單印刷明細")>
    Public Class B4C工單印刷明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name serves every PropertyChanging raise on
        ''' every row, so nothing is allocated per change. Listeners cannot tell from this event
        ''' which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Holds the identity key; it stays 0, the Integer default, until the database assigns a
        ''' value on insert.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Key that must match 序號 of the parent B9C工單明細. The v工單明細 setter writes it directly so
        ''' that it follows the attached parent.
        ''' </summary>
        Private _B9C序號 As Integer

        Private _紙張厚薄 As Byte

        Private _成品規格 As String

        Private _付印規格 As String

        Private _付印尺寸 As String

        Private _付印模數 As Integer

        Private _計價基數 As Integer

        Private _基本量 As Integer

        Private _印刷名稱 As String

        Private _印刷方式 As Byte

        Private _計價色數 As Decimal

        Private _印刷正數 As Integer

        Private _加工放損 As Integer

        Private _印刷放損 As Integer

        Private _總台數 As Decimal

        Private _總組數 As Integer

        Private _總版數 As Integer

        Private _前版數 As Integer

        Private _後版數 As Integer

        Private _磅數 As String

        Private _紙別名稱 As String

        Private _來紙規格 As String

        Private _來紙尺寸 As String

        Private _裁切開數 As Integer

        Private _張數 As Integer

        Private _單位 As Byte

        ''' <summary>
        ''' This is the only non-string column in this table that allows NULL, so its type is
        ''' Nullable(Of Boolean) rather than Boolean.
        ''' </summary>
        Private _版到 As System.Nullable(Of Boolean)

        Private _起始台號 As Integer

        Private _台號編台 As String

        Private _付印頁數 As Decimal

        ''' <summary>
        ''' Holds the parent row, either loaded lazily or assigned in code. The EntityRef also
        ''' records whether a value has been loaded or assigned, and both the B9C序號 and v工單明細
        ''' setters check that flag.
        ''' </summary>
        Private _v工單明細 As System.Data.Linq.EntityRef(Of B9C工單明細)

        Public Sub New()
            MyBase.New()
            ' Resets the EntityRef to its default state, neither loaded nor assigned.
            ' HasLoadedOrAssignedValue therefore starts False, and the key can be set directly
            ' until a parent is attached or loaded.
            Me._v工單明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B9C工單明細))
        End Sub

        ''' <summary>
        ''' AutoSync OnInsert makes LINQ to SQL read the generated identity back into _序 after
        ''' SubmitChanges inserts the row, so the key can be read right after submitting.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                ' Every setter here follows this guard. Assigning the current value raises no
                ' events and writes nothing, so the row is not marked as modified.
                If ((Me._序 = value) _
                            = False) Then
                    ' Changing is raised before the field is written, so a tracker listening to it
                    ' still sees the original value at that moment.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_B9C序號", DbType:="Int NOT NULL")>
        Public Property B9C序號() As Integer
            Get
                Return Me._B9C序號
            End Get
            Set(value As Integer)
                If ((Me._B9C序號 = value) _
                            = False) Then
                    ' Once a parent has been loaded or assigned, a hand-set key could disagree
                    ' with that reference, so this throws
                    ' ForeignKeyReferenceAlreadyHasValueException. Change the parent through v工單明細
                    ' instead. The throw happens only when the new value actually differs.
                    If Me._v工單明細.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._B9C序號 = value
                    Me.SendPropertyChanged("B9C序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so the type itself limits the value to 0 through 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set(value As Byte)
                If ((Me._紙張厚薄 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The shared String.Equals is ordinal and accepts Nothing on either side, so setting
        ''' Nothing over Nothing raises nothing. The setter does not check length, so a value longer
        ''' than the 14 characters of NVarChar(14) is only met at the database.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_成品規格", DbType:="NVarChar(14)")>
        Public Property 成品規格() As String
            Get
                Return Me._成品規格
            End Get
            Set(value As String)
                If (String.Equals(Me._成品規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成品規格 = value
                    Me.SendPropertyChanged("成品規格")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_付印規格", DbType:="NVarChar(14)")>
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set(value As String)
                If (String.Equals(Me._付印規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column and 來紙尺寸 allow 18 characters, four more than the NVarChar(14) columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_付印尺寸", DbType:="NVarChar(18)")>
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._付印尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_付印模數", DbType:="Int NOT NULL")>
        Public Property 付印模數() As Integer
            Get
                Return Me._付印模數
            End Get
            Set(value As Integer)
                If ((Me._付印模數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_計價基數", DbType:="Int NOT NULL")>
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set(value As Integer)
                If ((Me._計價基數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_基本量", DbType:="Int NOT NULL")>
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set(value As Integer)
                If ((Me._基本量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False tells LINQ to SQL that the column is NOT NULL, but the setter still
        ''' accepts Nothing. Such a value only meets that rule when the row is submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._印刷名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_印刷方式", DbType:="TinyInt NOT NULL")>
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set(value As Byte)
                If ((Me._印刷方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) leaves five digits before the point and four after, so 99999.9999 fits and
        ''' 100000 does not.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL")>
        Public Property 計價色數() As Decimal
            Get
                Return Me._計價色數
            End Get
            Set(value As Decimal)
                If ((Me._計價色數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_印刷正數", DbType:="Int NOT NULL")>
        Public Property 印刷正數() As Integer
            Get
                Return Me._印刷正數
            End Get
            Set(value As Integer)
                If ((Me._印刷正數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_加工放損", DbType:="Int NOT NULL")>
        Public Property 加工放損() As Integer
            Get
                Return Me._加工放損
            End Get
            Set(value As Integer)
                If ((Me._加工放損 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_印刷放損", DbType:="Int NOT NULL")>
        Public Property 印刷放損() As Integer
            Get
                Return Me._印刷放損
            End Get
            Set(value As Integer)
                If ((Me._印刷放損 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷放損 = value
                    Me.SendPropertyChanged("印刷放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,3) leaves six integer digits, so values up to 999999.999 fit here. The scale
        ''' is three, one less than 計價色數 with four.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_總台數", DbType:="Decimal(9,3) NOT NULL")>
        Public Property 總台數() As Decimal
            Get
                Return Me._總台數
            End Get
            Set(value As Decimal)
                If ((Me._總台數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總台數 = value
                    Me.SendPropertyChanged("總台數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_總組數", DbType:="Int NOT NULL")>
        Public Property 總組數() As Integer
            Get
                Return Me._總組數
            End Get
            Set(value As Integer)
                If ((Me._總組數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總組數 = value
                    Me.SendPropertyChanged("總組數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_總版數", DbType:="Int NOT NULL")>
        Public Property 總版數() As Integer
            Get
                Return Me._總版數
            End Get
            Set(value As Integer)
                If ((Me._總版數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._總版數 = value
                    Me.SendPropertyChanged("總版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_前版數", DbType:="Int NOT NULL")>
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set(value As Integer)
                If ((Me._前版數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_後版數", DbType:="Int NOT NULL")>
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set(value As Integer)
                If ((Me._後版數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_磅數", DbType:="NVarChar(8)")>
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_紙別名稱", DbType:="NVarChar(14)")>
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._紙別名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_來紙規格", DbType:="NVarChar(14)")>
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set(value As String)
                If (String.Equals(Me._來紙規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_來紙尺寸", DbType:="NVarChar(18)")>
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._來紙尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_裁切開數", DbType:="Int NOT NULL")>
        Public Property 裁切開數() As Integer
            Get
                Return Me._裁切開數
            End Get
            Set(value As Integer)
                If ((Me._裁切開數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_張數", DbType:="Int NOT NULL")>
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set(value As Integer)
                If ((Me._張數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_單位", DbType:="TinyInt NOT NULL")>
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set(value As Byte)
                If ((Me._單位 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_版到", DbType:="Bit")>
        Public Property 版到() As System.Nullable(Of Boolean)
            Get
                Return Me._版到
            End Get
            Set(value As System.Nullable(Of Boolean))
                ' Nullable.Equals counts two empty values as equal and an empty value as unequal
                ' to False. So Nothing to Nothing raises nothing, while Nothing to False raises
                ' both events.
                If (_版到.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_起始台號", DbType:="Int NOT NULL")>
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set(value As Integer)
                If ((Me._起始台號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(30) NOT NULL is the longest text column in this table. As with 印刷名稱, Nothing
        ''' passes the setter and is only met at submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)>
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set(value As String)
                If (String.Equals(Me._台號編台, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney maps to Decimal but keeps four decimal places and a range of about
        ''' ±214,748.3648, far narrower than Decimal. Larger values pass the setter but do not fit
        ''' the column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_付印頁數", DbType:="SmallMoney NOT NULL")>
        Public Property 付印頁數() As Decimal
            Get
                Return Me._付印頁數
            End Get
            Set(value As Decimal)
                If ((Me._付印頁數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._付印頁數 = value
                    Me.SendPropertyChanged("付印頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey B9C序號 joins OtherKey 序號 on B9C工單明細. DeleteOnNull makes LINQ to SQL delete this
        ''' row at SubmitChanges when the reference is set to Nothing. DeleteRule CASCADE is the
        ''' rule written into a database created from this mapping.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B4C工單印刷明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property v工單明細() As B9C工單明細
            Get
                Return Me._v工單明細.Entity
            End Get
            Set(value As B9C工單明細)
                ' Reading Entity runs the deferred load if the parent has not been fetched yet, so
                ' the comparison below sees the stored parent rather than an empty reference.
                Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
                ' The second test lets the first assignment through even when it equals the
                ' current value. Example: on a new row given Nothing, Object.Equals(Nothing,
                ' Nothing) is True, but HasLoadedOrAssignedValue is False, so the body runs and
                ' marks the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v工單明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' To detach from the old parent, this side is cleared first and the old
                    ' parent's db工單印刷明細 next. Any reaction on the parent therefore already finds
                    ' this reference empty.
                    If (Not (previousValue) Is Nothing) Then
                        Me._v工單明細.Entity = Nothing
                        previousValue.db工單印刷明細 = Nothing
                    End If
                    ' Assigning Entity sets HasLoadedOrAssignedValue to True. The new parent's
                    ' db工單印刷明細 is then pointed at this row, so both directions agree.
                    Me._v工單明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db工單印刷明細 = Me
                        ' This writes the field rather than the B9C序號 property, because the
                        ' property would now throw with the reference assigned. Example: a parent
                        ' with 序號 42 leaves _B9C序號 at 42, with no separate event for the key.
                        Me._B9C序號 = value.序號
                    Else
                        ' Nothing assigned to an Integer stores 0. A detached row therefore
                        ' carries key 0 until DeleteOnNull removes it at submit or a new parent is
                        ' assigned.
                        Me._B9C序號 = Nothing
                    End If
                    ' A single Changed event names v工單明細, even though the key field changed as
                    ' well.
                    Me.SendPropertyChanged("v工單明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PropertyChanging is always raised with the shared empty-name arguments, while
        ''' PropertyChanged below carries the real property name.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event only when a handler is attached, testing the hidden
        ''' PropertyChangingEvent field that VB generates for the event. It is Overridable, so a
        ''' subclass can add work before every change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Builds new arguments on each call because the name differs per property. Setters pass
        ''' the name as a string literal, so renaming a property also means editing that literal.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps dbo.B5C工單裝訂明細 with the same change notification, identity key and parent-reference
    ''' scheme as B4C工單印刷明細, over fewer columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B5C工單裝訂明細")>
    Public Class B5C工單裝訂明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One empty-name instance is reused for every PropertyChanging raise on rows of this
        ''' class, just as in B4C工單印刷明細.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Identity key; it stays 0 until the database assigns it on insert and AutoSync copies it
        ''' back.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Key of the parent B9C工單明細. The v工單明細 setter writes it directly so it always follows the
        ''' attached parent.
        ''' </summary>
        Private _B9C序號 As Integer

        Private _裝訂方式 As String

        Private _裝訂紙類 As Byte

        Private _基本價 As Integer

        ''' <summary>
        ''' A whole Int here, whereas B4C工單印刷明細 stores 總台數 as Decimal(9,3).
        ''' </summary>
        Private _台數 As Integer

        ''' <summary>
        ''' Text of up to four characters, unlike 單位 in B4C工單印刷明細, which is a TinyInt held as Byte.
        ''' </summary>
        Private _單位 As String

        Private _開單數量 As Integer

        ''' <summary>
        ''' Records the parent row and whether it has been loaded or assigned. The key and
        ''' association setters below depend on that flag.
        ''' </summary>
        Private _v工單明細 As System.Data.Linq.EntityRef(Of B9C工單明細)

        Public Sub New()
            MyBase.New()
            ' Starts the reference neither loaded nor assigned, so B9C序號 can be set directly until
            ' a parent is attached or loaded.
            Me._v工單明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B9C工單明細))
        End Sub

        ''' <summary>
        ''' The database generates this value. After SubmitChanges inserts the row, AutoSync
        ''' OnInsert copies it into _序.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                ' Equal values leave the row untouched. Only a real change raises Changing, writes
                ' the field and raises Changed.
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_B9C序號", DbType:="Int NOT NULL")>
        Public Property B9C序號() As Integer
            Get
                Return Me._B9C序號
            End Get
            Set(value As Integer)
                If ((Me._B9C序號 = value) _
                            = False) Then
                    ' Throws ForeignKeyReferenceAlreadyHasValueException once a parent is loaded
                    ' or assigned, so the key cannot drift from the reference. Change v工單明細
                    ' instead.
                    If Me._v工單明細.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._B9C序號 = value
                    Me.SendPropertyChanged("B9C序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Fifty characters is the widest column in this table. The setter neither trims nor checks
        ''' the length.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_裝訂方式", DbType:="NVarChar(50)")>
        Public Property 裝訂方式() As String
            Get
                Return Me._裝訂方式
            End Get
            Set(value As String)
                ' Ordinal, Nothing-safe comparison, so reassigning an identical string or Nothing
                ' over Nothing raises no events.
                If (String.Equals(Me._裝訂方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裝訂方式 = value
                    Me.SendPropertyChanged("裝訂方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as TinyInt, so the Byte type already keeps values within 0 through 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_裝訂紙類", DbType:="TinyInt NOT NULL")>
        Public Property 裝訂紙類() As Byte
            Get
                Return Me._裝訂紙類
            End Get
            Set(value As Byte)
                If ((Me._裝訂紙類 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._裝訂紙類 = value
                    Me.SendPropertyChanged("裝訂紙類")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_基本價", DbType:="Int NOT NULL")>
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(value As Integer)
                If ((Me._基本價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_台數", DbType:="Int NOT NULL")>
        Public Property 台數() As Integer
            Get
                Return Me._台數
            End Get
            Set(value As Integer)
                If ((Me._台數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._台數 = value
                    Me.SendPropertyChanged("台數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_單位", DbType:="NVarChar(4)")>
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_開單數量", DbType:="Int NOT NULL")>
        Public Property 開單數量() As Integer
            Get
                Return Me._開單數量
            End Get
            Set(value As Integer)
                If ((Me._開單數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._開單數量 = value
                    Me.SendPropertyChanged("開單數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Joins B9C序號 to the parent's 序號. Setting the reference to Nothing makes LINQ to SQL
        ''' delete this row on SubmitChanges, because DeleteOnNull is True.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B5C工單裝訂明細", Storage:="_v工單明細", ThisKey:="B9C序號", OtherKey:="序號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")>
        Public Property v工單明細() As B9C工單明細
            Get
                Return Me._v工單明細.Entity
            End Get
            Set(value As B9C工單明細)
                ' Reading Entity may first load the deferred parent, so previousValue is the real
                ' stored parent when one exists.
                Dim previousValue As B9C工單明細 = Me._v工單明細.Entity
                ' Lets the first assignment run even when it equals the current Nothing, so the
                ' reference becomes marked as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v工單明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' Clears this side before the old parent's db工單裝訂明細 back-reference, so the
                        ' old parent no longer points at this row.
                        Me._v工單明細.Entity = Nothing
                        previousValue.db工單裝訂明細 = Nothing
                    End If
                    Me._v工單明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Points the new parent's db工單裝訂明細 back at this row so that both
                        ' directions agree.
                        value.db工單裝訂明細 = Me
                        ' Writes the field directly, because the B9C序號 property would throw now
                        ' that the reference counts as assigned.
                        Me._B9C序號 = value.序號
                    Else
                        ' Nothing becomes 0 in the Integer key. The row stays detached with key 0
                        ' until it is deleted at submit or given a new parent.
                        Me._B9C序號 = Nothing
                    End If
                    Me.SendPropertyChanged("v工單明細")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanging with the shared empty arguments, and only when at least one
        ''' handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Each call carries the exact property name passed by the setter, so renamed properties
        ''' need their string literals updated to match.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
