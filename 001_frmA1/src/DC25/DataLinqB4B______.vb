' Maps rows of dbo.B4B估價印刷明細 to a LINQ to SQL entity keyed by the database-generated 序 and linked
' to a B9B估價明細 parent through B9B序號. Every mapped setter follows one pattern: it skips an
' unchanged value, raises PropertyChanging, writes the field, then raises PropertyChanged with the
' property name, and the DataContext's change tracker relies on these events. The vB9B估價明細
' association keeps B9B序號 and the parent's dbB4B估價印刷明細 back-reference consistent. After it holds a
' parent, B9B序號 cannot be set directly. The DbType attributes fix the ranges the database accepts
' on submit.
Imports System.Data.Linq.Mapping
Namespace DC25
    <System.Data.Linq.Mapping.Table(Name:="dbo.B4B估價印刷明細")> _
    Public Class B4B估價印刷明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This instance is shared across all rows. Its empty property name means PropertyChanging
        ''' events never say which property is changing, only that the row is about to be modified.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

#Region " 定義欄位 "
        Private _序 As Integer
        Private _B9B序號 As Integer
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
        ''' Nullable(Of Boolean) lets a NULL Bit column round-trip as Nothing instead of becoming
        ''' False.
        ''' </summary>
        Private _版到 As System.Nullable(Of Boolean)
        Private _起始台號 As Integer
        Private _台號編台 As String
        Private _付印頁數 As Decimal
        ''' <summary>
        ''' Holds the parent B9B估價明細, either loaded by LINQ to SQL or set through vB9B估價明細. Its
        ''' HasLoadedOrAssignedValue flag decides whether B9B序號 may be written directly.
        ''' </summary>
        Private _vB9B估價明細 As System.Data.Linq.EntityRef(Of B9B估價明細)
#End Region
        Public Sub New()
            MyBase.New()
            ' EntityRef is a structure, so Nothing resets it to its default, with no entity and
            ' HasLoadedOrAssignedValue False.
            Me._vB9B估價明細 = Nothing
        End Sub

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' IsDbGenerated with AutoSync.OnInsert means the database assigns this identity value and
        ''' LINQ to SQL copies it back after the insert. Until then a new row reads 0 unless it has
        ''' been set.
        ''' </summary>
        <Column(Storage:="_序", DbType:="Int NOT NULL IDENTITY", AutoSync:=AutoSync.OnInsert, IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' This is an Integer comparison, so assigning the same value, for example 5 over
                ' 5, raises no events and leaves the row unmodified for SubmitChanges.
                If ((Me._序 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_B9B序號", DbType:="Int NOT NULL")> _
        Public Property B9B序號() As Integer
            Get
                Return Me._B9B序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._B9B序號 = value) = False) Then
                    ' With a parent loaded or assigned, B9B序號 must follow the parent's 序號, so a
                    ' direct change throws ForeignKeyReferenceAlreadyHasValueException. Change the
                    ' parent through vB9B估價明細 instead. Rewriting the same number returns earlier
                    ' without throwing.
                    If Me._vB9B估價明細.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._B9B序號 = value
                    Me.SendPropertyChanged("B9B序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt matches the Byte range of 0 to 255, so any Byte value fits the column.
        ''' </summary>
        <Column(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")> _
        Public Property 紙張厚薄() As Byte
            Get
                Return Me._紙張厚薄
            End Get
            Set(ByVal value As Byte)
                If ((Me._紙張厚薄 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙張厚薄 = value
                    Me.SendPropertyChanged("紙張厚薄")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is NVarChar(14). A longer string passes this setter, but SQL Server rejects
        ''' it as truncation when the row is submitted.
        ''' </summary>
        <Column(Storage:="_成品規格", DbType:="NVarChar(14)")> _
        Public Property 成品規格() As String
            Get
                Return Me._成品規格
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals compares ordinally and handles Nothing. Nothing against
                ' Nothing counts as no change, while Nothing against an empty string is a change
                ' and raises both events.
                If (String.Equals(Me._成品規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成品規格 = value
                    Me.SendPropertyChanged("成品規格")
                End If
            End Set
        End Property

        <Column(Storage:="_付印規格", DbType:="NVarChar(14)")> _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(18) allows four more characters than the 14-character 成品規格 and 付印規格 columns.
        ''' 來紙尺寸 uses the same limit.
        ''' </summary>
        <Column(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付印尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_付印模數", DbType:="Int NOT NULL")> _
        Public Property 付印模數() As Integer
            Get
                Return Me._付印模數
            End Get
            Set(ByVal value As Integer)
                If ((Me._付印模數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' As with every Int NOT NULL column here, an unset value is stored as 0 rather than NULL,
        ''' because Integer cannot hold Nothing.
        ''' </summary>
        <Column(Storage:="_計價基數", DbType:="Int NOT NULL")> _
        Public Property 計價基數() As Integer
            Get
                Return Me._計價基數
            End Get
            Set(ByVal value As Integer)
                If ((Me._計價基數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價基數 = value
                    Me.SendPropertyChanged("計價基數")
                End If
            End Set
        End Property

        <Column(Storage:="_基本量", DbType:="Int NOT NULL")> _
        Public Property 基本量() As Integer
            Get
                Return Me._基本量
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本量 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._基本量 = value
                    Me.SendPropertyChanged("基本量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False plus NOT NULL means Nothing passes this setter but the database refuses
        ''' the row on submit. Callers must supply text of at most 8 characters.
        ''' </summary>
        <Column(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")> _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._印刷方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,4) holds at most five integer digits and four decimals, so 100000 or more does
        ''' not fit the column.
        ''' </summary>
        <Column(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL")> _
        Public Property 計價色數() As Decimal
            Get
                Return Me._計價色數
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores trailing zeros, so 4.5 and 4.50 count as the same value
                ' and raise nothing.
                If ((Me._計價色數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._計價色數 = value
                    Me.SendPropertyChanged("計價色數")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷正數", DbType:="Int NOT NULL")> _
        Public Property 印刷正數() As Integer
            Get
                Return Me._印刷正數
            End Get
            Set(ByVal value As Integer)
                If ((Me._印刷正數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷正數 = value
                    Me.SendPropertyChanged("印刷正數")
                End If
            End Set
        End Property

        <Column(Storage:="_加工放損", DbType:="Int NOT NULL")> _
        Public Property 加工放損() As Integer
            Get
                Return Me._加工放損
            End Get
            Set(ByVal value As Integer)
                If ((Me._加工放損 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加工放損 = value
                    Me.SendPropertyChanged("加工放損")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷放損", DbType:="Int NOT NULL")> _
        Public Property 印刷放損() As Integer
            Get
                Return Me._印刷放損
            End Get
            Set(ByVal value As Integer)
                If ((Me._印刷放損 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷放損 = value
                    Me.SendPropertyChanged("印刷放損")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(9,3) allows at most six integer digits and three decimals, so values of 1000000
        ''' or more do not fit.
        ''' </summary>
        <Column(Storage:="_總台數", DbType:="Decimal(9,3) NOT NULL")> _
        Public Property 總台數() As Decimal
            Get
                Return Me._總台數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._總台數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._總台數 = value
                    Me.SendPropertyChanged("總台數")
                End If
            End Set
        End Property

        <Column(Storage:="_總組數", DbType:="Int NOT NULL")> _
        Public Property 總組數() As Integer
            Get
                Return Me._總組數
            End Get
            Set(ByVal value As Integer)
                If ((Me._總組數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._總組數 = value
                    Me.SendPropertyChanged("總組數")
                End If
            End Set
        End Property

        <Column(Storage:="_總版數", DbType:="Int NOT NULL")> _
        Public Property 總版數() As Integer
            Get
                Return Me._總版數
            End Get
            Set(ByVal value As Integer)
                If ((Me._總版數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._總版數 = value
                    Me.SendPropertyChanged("總版數")
                End If
            End Set
        End Property

        <Column(Storage:="_前版數", DbType:="Int NOT NULL")> _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set(ByVal value As Integer)
                If ((Me._前版數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        <Column(Storage:="_後版數", DbType:="Int NOT NULL")> _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set(ByVal value As Integer)
                If ((Me._後版數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Column(Storage:="_紙別名稱", DbType:="NVarChar(14)")> _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_來紙規格", DbType:="NVarChar(14)")> _
        Public Property 來紙規格() As String
            Get
                Return Me._來紙規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來紙規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來紙規格 = value
                    Me.SendPropertyChanged("來紙規格")
                End If
            End Set
        End Property

        <Column(Storage:="_來紙尺寸", DbType:="NVarChar(18)")> _
        Public Property 來紙尺寸() As String
            Get
                Return Me._來紙尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來紙尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來紙尺寸 = value
                    Me.SendPropertyChanged("來紙尺寸")
                End If
            End Set
        End Property

        <Column(Storage:="_裁切開數", DbType:="Int NOT NULL")> _
        Public Property 裁切開數() As Integer
            Get
                Return Me._裁切開數
            End Get
            Set(ByVal value As Integer)
                If ((Me._裁切開數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裁切開數 = value
                    Me.SendPropertyChanged("裁切開數")
                End If
            End Set
        End Property

        <Column(Storage:="_張數", DbType:="Int NOT NULL")> _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set(ByVal value As Integer)
                If ((Me._張數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

        <Column(Storage:="_單位", DbType:="TinyInt NOT NULL")> _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set(ByVal value As Byte)
                If ((Me._單位 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the only nullable value-type column. Bit maps NULL to Nothing, so the property
        ''' has three states: True, False and Nothing.
        ''' </summary>
        <Column(Storage:="_版到", DbType:="Bit")> _
        Public Property 版到() As System.Nullable(Of Boolean)
            Get
                Return Me._版到
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                ' Nullable Equals treats two Nothing values as equal and Nothing against False as
                ' different, so clearing a False value raises both events.
                If (Me._版到.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        <Column(Storage:="_起始台號", DbType:="Int NOT NULL")> _
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set(ByVal value As Integer)
                If ((Me._起始台號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is NOT NULL with CanBeNull False and holds up to 30 characters. The database
        ''' does not accept Nothing on submit.
        ''' </summary>
        <Column(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._台號編台, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney keeps four decimals within about ±214,748.3648, a narrower range than the
        ''' Decimal property type, so larger 付印頁數 values fail on submit.
        ''' </summary>
        <Column(Storage:="_付印頁數", DbType:="SmallMoney NOT NULL")> _
        Public Property 付印頁數() As Decimal
            Get
                Return Me._付印頁數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._付印頁數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印頁數 = value
                    Me.SendPropertyChanged("付印頁數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey B9B序號 is matched to the parent's 序號, and IsForeignKey marks this side as the one
        ''' holding the key. No DeleteOnNull is set, so clearing the parent leaves this row in place
        ''' with B9B序號 at 0 instead of deleting it on submit.
        ''' </summary>
        <Association(Name:="B9B估價明細_B4B估價印刷明細", Storage:="_vB9B估價明細", ThisKey:="B9B序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property vB9B估價明細() As B9B估價明細
            Get
                ' Reading may trigger LINQ to SQL's deferred load of the parent when the row came
                ' from a DataContext with deferred loading on. Otherwise it returns whatever was
                ' assigned, or Nothing.
                Return Me._vB9B估價明細.Entity
            End Get
            Set(ByVal value As B9B估價明細)
                ' The old parent is captured before any change so it can be detached after the
                ' reference is replaced.
                Dim previousValue As B9B估價明細 = Me._vB9B估價明細.Entity
                ' The OrElse lets the first assignment proceed even when it equals the current
                ' empty reference. Even assigning Nothing therefore marks the reference as
                ' assigned and locks B9B序號.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vB9B估價明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' This side is cleared before the old parent's dbB4B估價印刷明細, so when the
                    ' parent's member runs this row no longer points back at it.
                    If (Not (previousValue) Is Nothing) Then
                        Me._vB9B估價明細.Entity = Nothing
                        previousValue.dbB4B估價印刷明細 = Nothing
                    End If
                    Me._vB9B估價明細.Entity = value
                    ' Not (value) Is Nothing parses as Not (value Is Nothing), because Is binds
                    ' tighter than Not.
                    If (Not (value) Is Nothing) Then
                        value.dbB4B估價印刷明細 = Me
                        ' The key is copied straight into the field, bypassing the B9B序號 setter,
                        ' so no "B9B序號" notification is raised and the foreign-key check is not
                        ' hit. For example, assigning a parent whose 序號 is 42 makes B9B序號 read 42.
                        Me._B9B序號 = value.序號
                    Else
                        ' Nothing assigned to an Integer field becomes 0, so after detaching,
                        ' B9B序號 reads 0.
                        Me._B9B序號 = Nothing
                    End If
                    ' Only the association name is announced, so listeners watching B9B序號 are not
                    ' told that it changed.
                    Me.SendPropertyChanged("vB9B估價明細")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is VB's hidden backing field for the event and stays Nothing
            ' until a handler subscribes, as the DataContext does to track the row.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' A new PropertyChangedEventArgs is created per call because it carries the property
            ' name, unlike the shared changing args.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
