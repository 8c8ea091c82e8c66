' Maps rows of East.Tb排程02電腦部到位 to a LINQ to SQL entity that uses the same change-notification
' pattern as Tb排程01裁切部到位. Each setter raises PropertyChanging, writes its field and raises
' PropertyChanged, but only when the value differs. After the mapped columns, a final region adds
' three read-only properties with no Column attribute, so LINQ to SQL neither loads nor saves
' them. They are computed on each read from fields that the mapped setters already maintain. Two
' of them pass the supplier fields to helper functions on Data_東莞, and the third picks one of four
' single-character progress fields according to 用版識別.
Namespace DC67
    ''' <summary>
    ''' Same schema-qualified table naming as the other entity; the two classes share several column
    ''' names but are separate mappings with no link between them in code.
    ''' </summary>
    <System.Data.Linq.Mapping.Table(Name:="East.Tb排程02電腦部到位")> _
    Public Class Tb排程02電腦部到位
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

#Region "Entity Columns"
        ''' <summary>
        ''' Backing field for the primary key; it is 0 on a new object until assigned or loaded.
        ''' </summary>
        Private _D39序號 As Integer

        Private _簽核日期 As System.Nullable(Of Date)

        ''' <summary>
        ''' Read by 用版識別S to decide which progress character to expose; as a Byte it ranges from 0
        ''' to 255.
        ''' </summary>
        Private _用版識別 As Byte

        Private _製程大綱 As Byte

        Private _材料客供 As Boolean

        ''' <summary>
        ''' Bit columns map to Boolean fields, which start as False on a new object.
        ''' </summary>
        Private _轉發外 As Boolean

        Private _工單編號 As String

        Private _工單名稱 As String

        Private _工單組別 As Integer

        Private _項目 As String

        Private _項目順序 As System.Nullable(Of Integer)

        Private _製程名稱 As String

        Private _摘要 As String

        Private _數量 As String

        ''' <summary>
        ''' This field and the three after it each back an NVarChar(1) column, and they are the
        ''' candidates that 用版識別S chooses between.
        ''' </summary>
        Private _進度印刷用版S As System.Nullable(Of Char)

        Private _進度上光菲林S As System.Nullable(Of Char)

        Private _進度燙金菲林S As System.Nullable(Of Char)

        Private _進度擊凸菲林S As System.Nullable(Of Char)

        ''' <summary>
        ''' Read by both 代號 and 廠商 below; it may be Nothing because its column allows NULL.
        ''' </summary>
        Private _廠商代號 As String

        Private _廠商簡稱 As String

        ''' <summary>
        ''' Backs a NOT NULL column yet starts as Nothing, so it must be set before a new row is
        ''' inserted.
        ''' </summary>
        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _進度 As Byte

        ''' <summary>
        ''' 到位 and 到位S are independent fields; setting one never updates the other.
        ''' </summary>
        Private _到位 As Byte

        Private _進度S As System.Nullable(Of Char)

        Private _到位S As System.Nullable(Of Char)

        Private _預交日期 As System.Nullable(Of Date)

        Private _工單日期 As Date

#End Region

        ''' <summary>
        ''' Leaves every field at its type default; with 用版識別 at 0, a new object's 用版識別S yields
        ''' String.Empty.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' The primary key lets LINQ to SQL find the row for updates and deletes and keys identity
        ''' tracking inside a DataContext.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
        Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D39序號 = value)  _
                            = false) Then
                    ' Raising the changing event first lets a tracking DataContext record the
                    ' original key before it is overwritten.
                    Me.SendPropertyChanging
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable.Equals: Nothing equals Nothing, while Nothing against a date counts as
                ' a change and fires both events.
                If (Me._簽核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_用版識別", DbType:="TinyInt NOT NULL")> _
        Public Property 用版識別() As Byte
            Get
                Return Me._用版識別
            End Get
            Set(ByVal value As Byte)
                ' Changing 用版識別 raises PropertyChanged only for "用版識別", not for the computed
                ' 用版識別S, even though that result may change too.
                If ((Me._用版識別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._用版識別 = value
                    Me.SendPropertyChanged("用版識別")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")> _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set(ByVal value As Byte)
                If ((Me._製程大綱 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_材料客供", DbType:="Bit NOT NULL")> _
        Public Property 材料客供() As Boolean
            Get
                Return Me._材料客供
            End Get
            Set(ByVal value As Boolean)
                If ((Me._材料客供 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._材料客供 = value
                    Me.SendPropertyChanged("材料客供")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_轉發外", DbType:="Bit NOT NULL")> _
        Public Property 轉發外() As Boolean
            Get
                Return Me._轉發外
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉發外 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._轉發外 = value
                    Me.SendPropertyChanged("轉發外")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' Ordinal, case-sensitive comparison that accepts Nothing on either side, so
                ' replacing Nothing with any string fires the events.
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does not check the NVarChar(100) limit; an overlong value is only checked by
        ''' the database when the row is saved.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單名稱 = value
                    Me.SendPropertyChanged("工單名稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_項目順序", DbType:="Int")> _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(160) is the widest text column in this class; the length check is again left to
        ''' the database.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_摘要", DbType:="NVarChar(160)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")> _
        Public Property 進度印刷用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用版S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' Char equality is exact, so 'a' replacing 'A' is a change, while Nothing over
                ' Nothing is skipped.
                If (Me._進度印刷用版S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度印刷用版S = value
                    Me.SendPropertyChanged("進度印刷用版S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度上光菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度上光菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度上光菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度上光菲林S = value
                    Me.SendPropertyChanged("進度上光菲林S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度燙金菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度燙金菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度燙金菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度燙金菲林S = value
                    Me.SendPropertyChanged("進度燙金菲林S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度擊凸菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度擊凸菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度擊凸菲林S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度擊凸菲林S = value
                    Me.SendPropertyChanged("進度擊凸菲林S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' A change here alters what 代號 and 廠商 return, but the only notification raised
                ' carries the name "廠商代號", not those two names.
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike 廠商代號, this code column is NOT NULL, so a new row needs a value here before it is
        ''' inserted.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt NOT NULL column mapped to Byte, kept separate from the nullable single-character
        ''' 到位S below.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_到位", DbType:="TinyInt NOT NULL")> _
        Public Property 到位() As Byte
            Get
                Return Me._到位
            End Get
            Set(ByVal value As Byte)
                If ((Me._到位 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._到位 = value
                    Me.SendPropertyChanged("到位")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_進度S", DbType:="NVarChar(1)")> _
        Public Property 進度S() As System.Nullable(Of Char)
            Get
                Return Me._進度S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._進度S = value
                    Me.SendPropertyChanged("進度S")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like 進度S, a one-character column that may be NULL; in the setter, Nothing and any
        ''' character compare as different.
        ''' </summary>
        <System.Data.Linq.Mapping.Column(Storage:="_到位S", DbType:="NVarChar(1)")> _
        Public Property 到位S() As System.Nullable(Of Char)
            Get
                Return Me._到位S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._到位S.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._到位S = value
                    Me.SendPropertyChanged("到位S")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_預交日期", DbType:="Date")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._預交日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        <System.Data.Linq.Mapping.Column(Storage:="_工單日期", DbType:="Date NOT NULL")> _
        Public Property 工單日期() As Date
            Get
                Return Me._工單日期
            End Get
            Set(ByVal value As Date)
                ' Date equality includes the time of day, so a different time on the same day
                ' still triggers both events.
                If ((Me._工單日期 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._工單日期 = value
                    Me.SendPropertyChanged("工單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required by INotifyPropertyChanging; raised from SendPropertyChanging before each real
        ''' change.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Required by INotifyPropertyChanged; raised from SendPropertyChanged after each real
        ''' change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Attachment Handlers"
#End Region
        ''' <summary>
        ''' Shared across all instances and every property, so the changing event never names the
        ''' property; only the changed event does.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Protected Overridable Sub SendPropertyChanging()
            ' Checks for handlers through VB's hidden PropertyChangingEvent field, so nothing is
            ' raised when none are attached.
            If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
                ' A new args object on each call carries the specific property name to listeners.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

#Region "非資料庫欄位"

        ''' <summary>
        ''' Bindable(true) offers this property for data binding, and RefreshProperties.Repaint asks
        ''' a property grid to repaint after it changes; with no Column attribute, it is outside the
        ''' table mapping.
        ''' </summary>
        <System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 代號() As String
            Get
                ' The result comes entirely from Data_東莞.Data_東莞_廠商代號_X, given the current 廠商代號
                ' field, and is recomputed on every read without caching.
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property

        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(true)> _
        Public ReadOnly Property 廠商() As String
            Get
                ' Passes both supplier fields to Data_東莞.Data_東莞_廠商簡稱_X, so the result depends on
                ' 廠商代號 as well as on 廠商簡稱.
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property

        ''' <summary>
        ''' Read-only and computed, so to change its result you set 用版識別 or one of the four progress
        ''' characters.
        ''' </summary>
        <System.ComponentModel.Bindable(true), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 用版識別S() As String
            Get
                ' Chooses a progress field by 用版識別: 2 through 5 all read 進度印刷用版S, 6 reads 進度上光菲林S,
                ' 7 reads 進度燙金菲林S and 8 reads 進度擊凸菲林S. For example, with 用版識別 = 7 and 進度燙金菲林S
                ' holding 'B', the property returns "B".
                Select Case Me._用版識別
                    Case 2

                        ' CType turns the stored character into a one-character string; cases 2
                        ' through 5 all return this same field.
                        Return CType(Me._進度印刷用版S, String)

                    Case 3

                        Return CType(Me._進度印刷用版S, String)

                    Case 4

                        Return CType(Me._進度印刷用版S, String)

                    Case 5

                        Return CType(Me._進度印刷用版S, String)

                    Case 6

                        ' Cases 6, 7 and 8 each map to a field of their own.
                        Return CType(Me._進度上光菲林S, String)

                    Case 7

                        Return CType(Me._進度燙金菲林S, String)

                    Case 8

                        Return CType(Me._進度擊凸菲林S, String)

                    ' Any other value, including 0, 1 and 9 through 255, returns String.Empty
                    ' without reading any progress field.
                    Case Else

                        Return String.Empty

                End Select
            End Get
        End Property

#End Region

    End Class

End Namespace
