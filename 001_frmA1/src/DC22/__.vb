' Maps four SQL tables to LINQ to SQL entity classes that report their own edits to a change
' tracker. Every mapped setter follows the same order: compare the new value with the old one,
' raise PropertyChanging, write the field, then raise PropertyChanged with the property name.
' X01人事 and X02分組人員 are joined through db分組 on one side and v人事 on the other. The EntitySet
' callbacks and the reference setters keep both sides, and the scalar key columns, in step. 異動紀錄
' also has read-only display properties, built from its stored keys and from lookups outside the
' class.
Imports System.Data.Linq.Mapping
Namespace DC22

    ''' <summary>
    ''' Each instance stands for one row of VPublic.操作紀錄. Only 序 is produced by the database; the
    ''' other five columns are written exactly as they are set.
    ''' </summary>
    <Table(Name:="VPublic.操作紀錄")> _
    Public Class 操作紀錄
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The Storage names in the Column attributes point at these fields. LINQ to SQL therefore
        ''' fills them directly when it loads a row, which skips the setters and raises no change
        ''' events.
        ''' </summary>
        Private _序 As Integer

        Private _使用者 As System.Nullable(Of Integer)

        Private _電腦名稱 As String

        Private _登入時間 As Date

        Private _登出時間 As System.Nullable(Of Date)

        Private _備註 As String

        ''' <summary>
        ''' Because the column is IDENTITY with IsDbGenerated, a value set before insert is not
        ''' sent. AutoSync.OnInsert reads the generated number back into _序 once SubmitChanges
        ''' inserts the row.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Comparing first means that assigning the current value raises no events and does
                ' not mark the entity as modified. SendPropertyChanging has to run before the
                ' field is written, so that a tracker listening to PropertyChanging can still see
                ' the original value.
                If ((Me._序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_使用者", DbType:="Int")> _
        Public Property 使用者() As System.Nullable(Of Integer)
            Get
                Return Me._使用者
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals treats two empty values as equal. So setting Nothing over
                ' Nothing is ignored, while going from Nothing to 0 counts as a change.
                If (Me._使用者.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._使用者 = value
                    Me.SendPropertyChanged("使用者")
                End If
            End Set
        End Property

        <Column(Storage:="_電腦名稱", DbType:="NVarChar(20)")> _
        Public Property 電腦名稱() As String
            Get
                Return Me._電腦名稱
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side without throwing and
                ' compares ordinally, so a change in letter case alone counts as a change.
                If (String.Equals(Me._電腦名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電腦名稱 = value
                    Me.SendPropertyChanged("電腦名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps time only to the minute in SQL Server. A value saved and read back
        ''' can therefore differ in its seconds from the value that was set.
        ''' </summary>
        <Column(Storage:="_登入時間", DbType:="SmallDateTime NOT NULL")> _
        Public Property 登入時間() As Date
            Get
                Return Me._登入時間
            End Get
            Set(ByVal value As Date)
                If ((Me._登入時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._登入時間 = value
                    Me.SendPropertyChanged("登入時間")
                End If
            End Set
        End Property

        <Column(Storage:="_登出時間", DbType:="SmallDateTime")> _
        Public Property 登出時間() As System.Nullable(Of Date)
            Get
                Return Me._登出時間
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._登出時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._登出時間 = value
                    Me.SendPropertyChanged("登出時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does not check length; the NVarChar(10) limit applies only in the database.
        ''' </summary>
        <Column(Storage:="_備註", DbType:="NVarChar(10)")> _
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

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' One shared args object with an empty property name is reused for every change, so it is
        ''' never reallocated. As a result, PropertyChanging handlers cannot tell which property is
        ''' about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' PropertyChangingEvent is the hidden delegate field that Visual Basic creates for the
        ''' event. Testing it skips the raise when no handler is attached, and subclasses can
        ''' override this method to intercept it.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        ''' <summary>
        ''' Unlike the changing event, each call builds new args that carry the property name, so
        ''' listeners know which column changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If

        End Sub
    End Class

    ''' <summary>
    ''' Each instance stands for one row of VPublic.異動紀錄. The key of the row it refers to can be
    ''' stored in either of two columns, PKeyInt or PkeyChar, and KeyValue merges them for display.
    ''' </summary>
    <Table(Name:="VPublic.異動紀錄")> _
    Public Class 異動紀錄
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _序 As Integer

        Private _時間 As Date

        Private _使用者 As System.Nullable(Of Integer)

        Private _電腦 As String

        ''' <summary>
        ''' Stored as TinyInt NOT NULL, so the range is 0 to 255 and there is no empty value.
        ''' </summary>
        Private _動作 As Byte

        Private _摘要 As System.Xml.Linq.XElement

        Private _備註 As String

        Private _資料表 As System.Nullable(Of Integer)

        Private _PkeyChar As String

        Private _PKeyInt As System.Nullable(Of Integer)

        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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

        <Column(Storage:="_時間", DbType:="SmallDateTime NOT NULL")> _
        Public Property 時間() As Date
            Get
                Return Me._時間
            End Get
            Set(ByVal value As Date)
                If ((Me._時間 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._時間 = value
                    Me.SendPropertyChanged("時間")
                End If
            End Set
        End Property

        <Column(Storage:="_使用者", DbType:="Int")> _
        Public Property 使用者() As System.Nullable(Of Integer)
            Get
                Return Me._使用者
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._使用者.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._使用者 = value
                    Me.SendPropertyChanged("使用者")
                End If
            End Set
        End Property

        <Column(Storage:="_電腦", DbType:="NVarChar(20)")> _
        Public Property 電腦() As String
            Get
                Return Me._電腦
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電腦, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電腦 = value
                    Me.SendPropertyChanged("電腦")
                End If
            End Set
        End Property

        <Column(Storage:="_動作", DbType:="TinyInt NOT NULL")> _
        Public Property 動作() As Byte
            Get
                Return Me._動作
            End Get
            Set(ByVal value As Byte)
                If ((Me._動作 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._動作 = value
                    Me.SendPropertyChanged("動作")
                End If
            End Set
        End Property

        ''' <summary>
        ''' XElement does not override Equals, so this comparison is by reference. A new but
        ''' identical element still counts as a change, while editing the existing element in place
        ''' never reaches this setter. UpdateCheck.Never leaves the Xml column out of the
        ''' concurrency check when updating.
        ''' </summary>
        <Column(Storage:="_摘要", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)> _
        Public Property 摘要() As System.Xml.Linq.XElement
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As System.Xml.Linq.XElement)
                If (Object.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(30)")> _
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

        <Column(Storage:="_資料表", DbType:="Int")> _
        Public Property 資料表() As System.Nullable(Of Integer)
            Get
                Return Me._資料表
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._資料表.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._資料表 = value
                    Me.SendPropertyChanged("資料表")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PkeyChar and PKeyInt are independent columns; nothing here stops both from being filled
        ''' at once.
        ''' </summary>
        <Column(Storage:="_PkeyChar", DbType:="NVarChar(16)")> _
        Public Property PkeyChar() As String
            Get
                Return Me._PkeyChar
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._PkeyChar, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PkeyChar = value
                    Me.SendPropertyChanged("PkeyChar")
                End If
            End Set
        End Property

        <Column(Storage:="_PKeyInt", DbType:="Int")> _
        Public Property PKeyInt() As System.Nullable(Of Integer)
            Get
                Return Me._PKeyInt
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._PKeyInt.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._PKeyInt = value
                    Me.SendPropertyChanged("PKeyInt")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' This property is not a Column, so it is never saved; it is only offered to data binding.
        ''' The integer key takes priority: PKeyInt = 42 with PkeyChar = "A" gives "42". When
        ''' PKeyInt is empty, PkeyChar is returned as stored, including Nothing.
        ''' </summary>
        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property KeyValue As String
            Get
                If Me._PKeyInt IsNot Nothing Then
                    Return Me._PKeyInt.ToString
                Else
                    Return Me._PkeyChar
                End If
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 帳號() As String
            Get
                ' The nullable 使用者 is passed unchanged. The lookup runs on every read, because
                ' nothing is cached.
                Return Dim_Module.TOP_DC常駐.Take_員工_帳號(Me._使用者)
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 姓名() As String
            Get
                ' Unlike 帳號, this converts 使用者 to a plain Integer with CInt before calling the
                ' lookup.
                Return Dim_Module.TOP_DC常駐.Take_員工_姓名(CInt(Me._使用者))
            End Get
        End Property

        <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 資料表S() As String
            Get
                ' An empty 資料表 is first passed through Vic.VFunction.IsNull with a fallback of 0.
                ' The result is cast to the E0_SQLTable enum, and enum ToString gives the member's
                ' name, or its digits when no member has that value.
                Dim strSt As String = CType(Vic.VFunction.IsNull(Me._資料表, 0), Lib_異動_鎖定.E0_SQLTable).ToString
                If String.IsNullOrEmpty(strSt) Then Return String.Empty
                ' The two-character prefixes "I_" and "H_" are removed: a name such as "I_ABC"
                ' shows as "ABC", and a name without either prefix is returned unchanged.
                If strSt.StartsWith("I_") OrElse strSt.StartsWith("H_") Then Return strSt.Substring(2)
                Return strSt
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Each instance stands for one row of dbo.X01人事資料. It owns a collection of X02分組人員 rows and
    ''' refers to one X92部門 and one 權限等級 through the foreign keys 部門 and 權限.
    ''' </summary>
    <Table(Name:="dbo.X01人事資料")> _
    Public Class X01人事
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _序 As Integer

        Private _代號 As String

        Private _姓名 As String

        Private _部門 As System.Nullable(Of Integer)

        Private _職稱 As String

        Private _帳號 As String

        Private _密碼 As String

        Private _權限 As Integer

        Private _資料權限 As Byte

        Private _離職日期 As System.Nullable(Of Date)

        Private _dbX02分組人員 As System.Data.Linq.EntitySet(Of X02分組人員)

        Private _X92部門 As System.Data.Linq.EntityRef(Of X92部門)

        Private _v權限等級 As System.Data.Linq.EntityRef(Of 權限等級)

        Public Sub New()
            MyBase.New()
            ' The EntitySet is given attach and detach callbacks, so adding an X02分組人員 to db分組, or
            ' removing one, also sets or clears that row's v人事. The two EntityRefs start out
            ' unloaded until they are read or assigned.
            Me._dbX02分組人員 = New System.Data.Linq.EntitySet(Of X02分組人員)(AddressOf Me.attach_dbX02分組人員, AddressOf Me.detach_dbX02分組人員)

            Me._X92部門 = New System.Data.Linq.EntityRef(Of X92部門)()

            Me._v權限等級 = New System.Data.Linq.EntityRef(Of 權限等級)()

        End Sub

        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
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

        ''' <summary>
        ''' The column is NOT NULL, yet the setter accepts Nothing like any other value.
        ''' </summary>
        <Column(Storage:="_代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_部門", DbType:="Int")> _
        Public Property 部門() As System.Nullable(Of Integer)
            Get
                Return Me._部門
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._部門.Equals(value) = False) Then
                    ' Once the v部門 reference has been loaded or assigned, changing the raw key
                    ' throws. This stops 部門 and the referenced department from disagreeing, so
                    ' callers must change the department through v部門. The check runs only when the
                    ' value actually differs.
                    If Me._X92部門.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If

                    Me.SendPropertyChanging()
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        <Column(Storage:="_職稱", DbType:="NVarChar(8)")> _
        Public Property 職稱() As String
            Get
                Return Me._職稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._職稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._職稱 = value
                    Me.SendPropertyChanged("職稱")
                End If
            End Set
        End Property

        <Column(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._帳號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        <Column(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False)> _
        Public Property 密碼() As String
            Get
                Return Me._密碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._密碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._密碼 = value
                    Me.SendPropertyChanged("密碼")
                End If
            End Set
        End Property

        <Column(Storage:="_權限", DbType:="Int NOT NULL")> _
        Public Property 權限() As Integer
            Get
                Return Me._權限
            End Get
            Set(ByVal value As Integer)
                If ((Me._權限 = value) _
                            = False) Then
                    ' The same guard as 部門: once v權限等級 is loaded or assigned, 權限 can only change
                    ' through that reference.
                    If Me._v權限等級.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If

                    Me.SendPropertyChanging()
                    Me._權限 = value
                    Me.SendPropertyChanged("權限")
                End If
            End Set
        End Property

        <Column(Storage:="_資料權限", DbType:="TinyInt NOT NULL")> _
        Public Property 資料權限() As Byte
            Get
                Return Me._資料權限
            End Get
            Set(ByVal value As Byte)
                If ((Me._資料權限 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._資料權限 = value
                    Me.SendPropertyChanged("資料權限")
                End If
            End Set
        End Property

        <Column(Storage:="_離職日期", DbType:="Date")> _
        Public Property 離職日期() As System.Nullable(Of Date)
            Get
                Return Me._離職日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._離職日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._離職日期 = value
                    Me.SendPropertyChanged("離職日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A one-to-many link that matches X02分組人員.人員 to this row's 序. The setter copies the given
        ''' entities into the existing set rather than replacing the field, so the set keeps its
        ''' attach and detach callbacks.
        ''' </summary>
        <Association(Name:="X01人事_X02分組人員", Storage:="_dbX02分組人員", ThisKey:="序", OtherKey:="人員")> _
        Public Property db分組 As System.Data.Linq.EntitySet(Of X02分組人員)
            Get
                Return Me._dbX02分組人員
            End Get
            Set(ByVal value As System.Data.Linq.EntitySet(Of X02分組人員))
                Me._dbX02分組人員.Assign(value)
            End Set
        End Property

        <Association(Name:="X92部門_X01人事", Storage:="_X92部門", ThisKey:="部門", OtherKey:="序", IsForeignKey:=True)> _
        Public Property v部門 As X92部門
            Get
                Return Me._X92部門.Entity
            End Get
            Set(ByVal value As X92部門)
                ' The condition also passes when the reference has never been loaded. So the first
                ' assignment always goes through, even when the value is Nothing and the current
                ' one is Nothing.
                Dim previousValue As X92部門 = Me._X92部門.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X92部門.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' Entity is cleared before the old department's collection is updated. If
                        ' that removal sets v部門 back to Nothing, the re-entrant call finds an
                        ' equal, already-loaded value and returns without doing anything.
                        Me._X92部門.Entity = Nothing
                        previousValue.db人事.Remove(Me)
                    End If

                    Me._X92部門.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db人事.Add(Me)
                        ' The key is written to the field directly, because the 部門 setter would
                        ' throw now that the reference is assigned. A department whose 序 is 5
                        ' leaves _部門 = 5.
                        Me._部門 = value.序
                    Else
                        ' A reference set to Nothing leaves the nullable key empty rather than 0.
                        Me._部門 = Nothing
                    End If

                    Me.SendPropertyChanged("v部門")
                End If
            End Set
        End Property

        <Association(Name:="權限等級_X01人事", Storage:="_v權限等級", ThisKey:="權限", OtherKey:="代號", IsForeignKey:=True)> _
        Public Property v權限等級 As 權限等級
            Get
                Return Me._v權限等級.Entity
            End Get
            Set(ByVal value As 權限等級)
                Dim previousValue As 權限等級 = Me._v權限等級.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v權限等級.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._v權限等級.Entity = Nothing
                        previousValue.db人事.Remove(Me)
                    End If

                    Me._v權限等級.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db人事.Add(Me)
                        ' 權限 is linked to the 代號 of 權限等級, not to a 序 column.
                        Me._權限 = value.代號
                    Else
                        ' _權限 is a plain Integer, so assigning Nothing stores 0, not an empty
                        ' value.
                        Me._權限 = Nothing
                    End If

                    Me.SendPropertyChanged("v權限等級")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' The EntitySet calls this when an entity is added to db分組. Setting entity.v人事 to this
        ''' object also copies 序 into that row's 人員.
        ''' </summary>
        Private Sub attach_dbX02分組人員(ByVal entity As X02分組人員)
            Me.SendPropertyChanging()
            entity.v人事 = Me
        End Sub

        ''' <summary>
        ''' Called on removal from db分組. Clearing v人事 makes the X02分組人員 setter reset its 人員 to 0.
        ''' </summary>
        Private Sub detach_dbX02分組人員(ByVal entity As X02分組人員)
            Me.SendPropertyChanging()
            entity.v人事 = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' Each instance stands for one row of dbo.X02分組人員. Its primary key is made of two columns, 組別
    ''' and 人員, and each of them is also the foreign key behind one of the two references.
    ''' </summary>
    <Table(Name:="dbo.X02分組人員")> _
    Public Class X02分組人員
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _組別 As Char

        Private _人員 As Integer

        Private _順序 As System.Nullable(Of Integer)

        Private _vX01人事資料 As System.Data.Linq.EntityRef(Of X01人事)

        Private _vX03業務分組 As System.Data.Linq.EntityRef(Of X03業務分組)

        Public Sub New()
            MyBase.New()
            Me._vX01人事資料 = New System.Data.Linq.EntityRef(Of X01人事)()

            Me._vX03業務分組 = New System.Data.Linq.EntityRef(Of X03業務分組)()

        End Sub

        ''' <summary>
        ''' 組別 is part of the primary key and is guarded like the other foreign keys: it cannot be
        ''' changed directly once v業務分組 is loaded or assigned.
        ''' </summary>
        <Column(Storage:="_組別", DbType:="NChar(1) NOT NULL", IsPrimaryKey:=True)> _
Public Property 組別() As Char
            Get
                Return Me._組別
            End Get
            Set(ByVal value As Char)
                If ((Me._組別 = value) _
                            = False) Then
                    If Me._vX03業務分組.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If

                    Me.SendPropertyChanging()
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The second half of the key; it is locked the same way once v人事 is loaded or assigned.
        ''' </summary>
        <Column(Storage:="_人員", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 人員() As Integer
            Get
                Return Me._人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._人員 = value) _
                            = False) Then
                    If Me._vX01人事資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If

                    Me.SendPropertyChanging()
                    Me._人員 = value
                    Me.SendPropertyChanged("人員")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Links 人員 to X01人事.序. This is the other side of X01人事.db分組, and this setter is what keeps
        ''' that set up to date.
        ''' </summary>
        <Association(Name:="X01人事_X02分組人員", Storage:="_vX01人事資料", ThisKey:="人員", OtherKey:="序", IsForeignKey:=True)> _
        Public Property v人事 As X01人事
            Get
                Return Me._vX01人事資料.Entity
            End Get
            Set(ByVal value As X01人事)
                Dim previousValue As X01人事 = Me._vX01人事資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vX01人事資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        ' Clearing Entity before removing this row from the old person's db分組
                        ' means the detach callback, which sets v人事 to Nothing, finds nothing left
                        ' to change.
                        Me._vX01人事資料.Entity = Nothing
                        previousValue.db分組.Remove(Me)
                    End If

                    Me._vX01人事資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db分組.Add(Me)
                        ' Writes the key field directly for the same reason as in X01人事: the 人員
                        ' setter would throw now that the reference is assigned.
                        Me._人員 = value.序
                    Else
                        ' _人員 is a non-nullable Integer, so losing the person stores 0 in this key
                        ' column.
                        Me._人員 = 0
                    End If

                    Me.SendPropertyChanged("v人事")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With DeleteOnNull, setting v業務分組 to Nothing and then submitting deletes this row instead
        ''' of saving it without a group. DeleteRule records the CASCADE rule that the database
        ''' applies when a group row is deleted.
        ''' </summary>
        <Association(Name:="X03業務分組_X02分組人員", Storage:="_vX03業務分組", ThisKey:="組別", OtherKey:="組別", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)> _
        Public Property v業務分組 As X03業務分組
            Get
                Return Me._vX03業務分組.Entity
            End Get
            Set(ByVal value As X03業務分組)
                Dim previousValue As X03業務分組 = Me._vX03業務分組.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vX03業務分組.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._vX03業務分組.Entity = Nothing
                        previousValue.db分組人員.Remove(Me)
                    End If

                    Me._vX03業務分組.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db分組人員.Add(Me)
                        ' Copies the group's 組別 into this row's key, which keeps the composite
                        ' primary key in line with the reference.
                        Me._組別 = value.組別
                    Else
                        ' For a Char field, Nothing becomes the null character, ChrW(0), not an
                        ' empty value.
                        Me._組別 = Nothing
                    End If

                    Me.SendPropertyChanged("v業務分組")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' As in the other classes, this shared empty-name args object is reused for every
        ''' PropertyChanging event on this type.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If

        End Sub
    End Class
End Namespace
