' Maps rows of two tables in the East schema to LINQ to SQL entity objects through Table and
' Column attributes, so a DataContext can query, load, track and write them. Every mapped property
' works the same way. Its Column attribute names a private Storage field that LINQ to SQL fills
' directly when loading. Its setter compares the new value with that field, calls
' SendPropertyChanging before assigning, and calls SendPropertyChanged with the property name
' afterwards. That order lets a tracking DataContext capture the original value before it is
' overwritten, and lets bound controls refresh after the change. Tb29已排未完 also exposes two
' read-only strings computed from stored fields and not persisted, while D39外發明細 maps only two
' columns, one generated by the database on insert.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports VIC
Imports System.ComponentModel
Namespace DC67


    ''' <summary>
    ''' Maps the table East.Tb29已排未完 with D47序號 as its only primary-key column, so within one
    ''' DataContext LINQ to SQL identifies each loaded instance by that value alone and two query
    ''' results with the same D47序號 resolve to the same object.
    ''' </summary>
    <Table(Name:="East.Tb29已排未完")> _
    Public Class Tb29已排未完
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' One shared instance with an empty property name is passed on every PropertyChanging
        ''' raise, so no arguments are allocated per change; listeners learn that the object is
        ''' about to change but not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
            New PropertyChangingEventArgs(String.Empty)


        ''' <summary>
        ''' The Column attributes name these fields as Storage, so LINQ to SQL writes them directly
        ''' when materializing rows and loading raises no change events; only assignments through
        ''' the public properties do.
        ''' </summary>
        Private _D47序號 As Integer
        Private _D39序號 As Integer
        ''' <summary>
        ''' String columns declared NOT NULL still start as Nothing here because the constructor
        ''' sets nothing, so a new instance needs them assigned before it is inserted or the write
        ''' fails on the NOT NULL rule.
        ''' </summary>
        Private _班別 As String

        Private _廠商代號 As String
        Private _廠商簡稱 As String
        ''' <summary>
        ''' Until assigned this holds Date.MinValue (0001-01-01), which the SQL date type can store,
        ''' so an unset date is written rather than rejected.
        ''' </summary>
        Private _日期 As Date
        Private _順序 As Integer
        ''' <summary>
        ''' Byte fields back TinyInt columns, so both sides share the range 0 to 255.
        ''' </summary>
        Private _目前 As Byte
        Private _工單編號 As String
        Private _工單組別 As Integer

        Private _進度 As Byte
        Private _製程名稱 As String
        Private _項目 As String
        ''' <summary>
        ''' Each Nullable(Of Char) field backs an NVarChar(1) column: it holds one character or no
        ''' value, and no value is stored as NULL.
        ''' </summary>
        Private _進度印刷用紙S As System.Nullable(Of Char)
        Private _進度印刷用版S As System.Nullable(Of Char)
        Private _進度上光菲林S As System.Nullable(Of Char)
        Private _進度上光用版S As System.Nullable(Of Char)
        Private _進度軋盒刀模S As System.Nullable(Of Char)
        Private _進度燙金菲林S As System.Nullable(Of Char)
        Private _進度燙金用版S As System.Nullable(Of Char)
        Private _進度擊凸菲林S As System.Nullable(Of Char)
        Private _進度擊凸用版S As System.Nullable(Of Char)
        Private _進度裱紙坑紙S As System.Nullable(Of Char)
        Private _刀模號 As String
        ''' <summary>
        ''' Backs a SmallMoney column, which keeps four decimal places within about plus or minus
        ''' 214,748.36; a larger Decimal fits in the field but fails when the row is written.
        ''' </summary>
        Private _付印模數 As System.Nullable(Of Decimal)
        Private _印刷版號 As String
        Private _凸版號 As String
        Private _燙版號 As String
        Private _裁紙來料S As System.Nullable(Of Char)
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _規格 As String
        Private _數量放損 As String
        Private _類別 As String

        ''' <summary>
        ''' Backs a nullable Bit column, giving three states: True, False and NULL.
        ''' </summary>
        Private _UV As System.Nullable(Of Boolean)
        Private _版數 As Integer
        ''' <summary>
        ''' 數量 is stored as text (NVarChar(20)) while 完成數量 and 前關數量 are integers, so a caller
        ''' comparing them must convert 數量 first.
        ''' </summary>
        Private _數量 As String
        Private _完成數量 As Integer
        Private _顏色 As String
        ''' <summary>
        ''' These Int NOT NULL fields default to 0, a value the database accepts, so leaving them
        ''' unset is not caught on insert.
        ''' </summary>
        Private _ID訂單量 As Integer
        Private _前關數量 As Integer

        ''' <summary>
        ''' Only the base constructor runs, so every field keeps its language default: Nothing for
        ''' strings, 0 for numbers, no value for the nullables.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The key is not marked IsDbGenerated, so the database does not supply it; the caller must
        ''' assign it before the instance is inserted.
        ''' </summary>
        <Column(Storage:="_D47序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D47序號() As Integer
            Get
                Return Me._D47序號
            End Get
            Set(ByVal value As Integer)
                ' The equality guard skips both notifications when the value is unchanged, so
                ' reassigning the loaded value reports no change to the tracker or to bound
                ' controls.
                If ((Me._D47序號 = value) _
                            = False) Then
                    ' This must run before the field is written: a DataContext listening to
                    ' PropertyChanging copies the entity's current values at that moment, and a
                    ' later call would record the new value as the original.
                    Me.SendPropertyChanging()
                    Me._D47序號 = value
                    ' The name must match the property exactly, because bindings match on this
                    ' string; a misspelled name leaves bound controls showing the old value.
                    Me.SendPropertyChanged("D47序號")
                End If
            End Set
        End Property

        <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
         Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D39序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts Nothing and strings of any length; the NVarChar(8) length and NOT
        ''' NULL rule are not checked here and only apply when the row is written.
        ''' </summary>
        <Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 班別() As String
            Get
                Return Me._班別
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals treats two Nothing values as equal, compares ordinally and
                ' case-sensitively, and treats Nothing and "" as different, so changing "A" to "a"
                ' or Nothing to "" raises both events.
                If (String.Equals(Me._班別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._班別 = value
                    Me.SendPropertyChanged("班別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is VarChar, unlike the NVarChar columns around it, so characters outside the
        ''' column's code page may be replaced when stored.
        ''' </summary>
        <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The SQL date type keeps no time of day, so a time part assigned here is dropped on write
        ''' and the value reloads at midnight.
        ''' </summary>
        <Column(Storage:="_日期", DbType:="Date NOT NULL")> _
        Public Property 日期() As Date
            Get
                Return Me._日期
            End Get
            Set(ByVal value As Date)
                ' Date.Compare looks at ticks only and ignores Kind, so the same clock time marked
                ' Local in one value and Utc in the other counts as unchanged.
                If (Date.Compare(Me._日期, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property

        <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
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
        ''' Converting a number above 255 to Byte fails in the caller before this setter runs, so
        ''' the TinyInt range is enforced at assignment.
        ''' </summary>
        <Column(Storage:="_目前", DbType:="TinyInt NOT NULL")> _
        Public Property 目前() As Byte
            Get
                Return Me._目前
            End Get
            Set(ByVal value As Byte)
                If ((Me._目前 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._目前 = value
                    Me.SendPropertyChanged("目前")
                End If
            End Set
        End Property


        <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the raw TinyInt value that 進度S turns into display text.
        ''' </summary>
        <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Not a Column, so LINQ to SQL neither reads nor writes it; Bindable(True) offers it to
        ''' data binding, and RefreshProperties.Repaint asks a property grid to repaint after
        ''' changes. No PropertyChanged is raised under this name; its text changes when the 進度
        ''' setter runs and announces "進度".
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 進度S() As String
            Get
                ' The text comes from Data_Module.Data_進度 given the stored byte; nothing is
                ' cached, so every read calls it again.
                Return Data_Module.Data_進度(_進度)
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 版數版S() As String
            Get
                ' Builds text from two stored fields: first the 進度印刷用版S character, then the string
                ' form of whatever VFunction.IsNull returns for 版數 with 0 as its second argument.
                ' It is not mapped, and no notification names it.
                Return (_進度印刷用版S & VFunction.IsNull(_版數, 0).ToString)
            End Get
        End Property

        <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 項目 and every string column after it up to 類別 are nullable, so Nothing here is written as
        ''' NULL instead of failing.
        ''' </summary>
        <Column(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Column(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")> _
        Public Property 進度印刷用紙S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用紙S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                ' Equals is called on the Nullable structure itself, so it works when the field
                ' has no value. No value matches no value, while no value against 'A' counts as a
                ' change.
                If (Me._進度印刷用紙S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度印刷用紙S = value
                    Me.SendPropertyChanged("進度印刷用紙S")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Also supplies the first character of 版數版S; changing it raises notifications only under
        ''' "進度印刷用版S".
        ''' </summary>
        <Column(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")> _
             Public Property 進度印刷用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度印刷用版S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度印刷用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度印刷用版S = value
                    Me.SendPropertyChanged("進度印刷用版S")
                End If
            End Set
        End Property
        <Column(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度上光菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度上光菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度上光菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度上光菲林S = value
                    Me.SendPropertyChanged("進度上光菲林S")
                End If
            End Set
        End Property
        <Column(Storage:="_進度上光用版S", DbType:="NVarChar(1)")> _
            Public Property 進度上光用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度上光用版S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度上光用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度上光用版S = value
                    Me.SendPropertyChanged("進度上光用版S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度軋盒刀模S", DbType:="NVarChar(1)")> _
             Public Property 進度軋盒刀模S() As System.Nullable(Of Char)
            Get
                Return Me._進度軋盒刀模S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度軋盒刀模S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度軋盒刀模S = value
                    Me.SendPropertyChanged("進度軋盒刀模S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度燙金菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度燙金菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度燙金菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度燙金菲林S = value
                    Me.SendPropertyChanged("進度燙金菲林S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度燙金用版S", DbType:="NVarChar(1)")> _
              Public Property 進度燙金用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度燙金用版S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度燙金用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度燙金用版S = value
                    Me.SendPropertyChanged("進度燙金用版S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")> _
           Public Property 進度擊凸菲林S() As System.Nullable(Of Char)
            Get
                Return Me._進度擊凸菲林S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度擊凸菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度擊凸菲林S = value
                    Me.SendPropertyChanged("進度擊凸菲林S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度擊凸用版S", DbType:="NVarChar(1)")> _
           Public Property 進度擊凸用版S() As System.Nullable(Of Char)
            Get
                Return Me._進度擊凸用版S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度擊凸用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度擊凸用版S = value
                    Me.SendPropertyChanged("進度擊凸用版S")
                End If
            End Set
        End Property

        <Column(Storage:="_進度裱紙坑紙S", DbType:="NVarChar(1)")> _
        Public Property 進度裱紙坑紙S() As System.Nullable(Of Char)
            Get
                Return Me._進度裱紙坑紙S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._進度裱紙坑紙S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度裱紙坑紙S = value
                    Me.SendPropertyChanged("進度裱紙坑紙S")
                End If
            End Set
        End Property

        <Column(Storage:="_刀模號", DbType:="NVarChar(30)")> _
        Public Property 刀模號() As String
            Get
                Return Me._刀模號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模號 = value
                    Me.SendPropertyChanged("刀模號")
                End If
            End Set
        End Property

        <Column(Storage:="_付印模數", DbType:="SmallMoney")> _
        Public Property 付印模數() As System.Nullable(Of Decimal)
            Get
                Return Me._付印模數
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Nullable(Of Decimal).Equals compares numeric values, so changing 1.0 to 1.00
                ' raises nothing, while going from no value to 0 counts as a change.
                If (Me._付印模數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        <Column(Storage:="_印刷版號", DbType:="NVarChar(30)")> _
        Public Property 印刷版號() As String
            Get
                Return Me._印刷版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷版號 = value
                    Me.SendPropertyChanged("印刷版號")
                End If
            End Set
        End Property

        <Column(Storage:="_凸版號", DbType:="NVarChar(30)")> _
        Public Property 凸版號() As String
            Get
                Return Me._凸版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._凸版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._凸版號 = value
                    Me.SendPropertyChanged("凸版號")
                End If
            End Set
        End Property

        <Column(Storage:="_燙版號", DbType:="NVarChar(30)")> _
        Public Property 燙版號() As String
            Get
                Return Me._燙版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._燙版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._燙版號 = value
                    Me.SendPropertyChanged("燙版號")
                End If
            End Set
        End Property

        <Column(Storage:="_裁紙來料S", DbType:="NVarChar(1)")> _
        Public Property 裁紙來料S() As System.Nullable(Of Char)
            Get
                Return Me._裁紙來料S
            End Get
            Set(ByVal value As System.Nullable(Of Char))
                If (Me._裁紙來料S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裁紙來料S = value
                    Me.SendPropertyChanged("裁紙來料S")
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
        <Column(Storage:="_紙別名稱", DbType:="NVarChar(18)")> _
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

        <Column(Storage:="_規格", DbType:="NVarChar(20)")> _
        Public Property 規格() As String
            Get
                Return Me._規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._規格 = value
                    Me.SendPropertyChanged("規格")
                End If
            End Set
        End Property

        <Column(Storage:="_數量放損", DbType:="NVarChar(20)")> _
        Public Property 數量放損() As String
            Get
                Return Me._數量放損
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量放損, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量放損 = value
                    Me.SendPropertyChanged("數量放損")
                End If
            End Set
        End Property

        <Column(Storage:="_類別", DbType:="NVarChar(18)")> _
        Public Property 類別() As String
            Get
                Return Me._類別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._類別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._類別 = value
                    Me.SendPropertyChanged("類別")
                End If
            End Set
        End Property


        <Column(Storage:="_UV", DbType:="Bit")> _
         Public Property UV() As System.Nullable(Of Boolean)
            Get
                Return Me._UV
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                ' Moving between Nothing and either True or False raises both events, since no
                ' value never equals a value.
                If (Me._UV.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UV = value
                    Me.SendPropertyChanged("UV")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Also feeds the number part of 版數版S; changing it raises notifications only under "版數".
        ''' </summary>
        <Column(Storage:="_版數", DbType:="Int NOT NULL")> _
        Public Property 版數() As Integer
            Get
                Return Me._版數
            End Get
            Set(ByVal value As Integer)
                If ((Me._版數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._版數 = value
                    Me.SendPropertyChanged("版數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as text up to 20 characters; callers that need a number must parse it, and
        ''' nothing here checks that it is numeric.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class ties 完成數量 to 前關數量 or ID訂單量; any such rule must be kept by the
        ''' caller.
        ''' </summary>
        <Column(Storage:="_完成數量", DbType:="Int NOT NULL")> _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._完成數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' At NVarChar(200) this is the widest text column in the class; longer text passes the
        ''' setter and fails only when written.
        ''' </summary>
        <Column(Storage:="_顏色", DbType:="NVarChar(200)")> _
          Public Property 顏色() As String
            Get
                Return Me._顏色
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色 = value
                    Me.SendPropertyChanged("顏色")
                End If
            End Set
        End Property

        <Column(Storage:="_ID訂單量", DbType:="Int NOT NULL")> _
        Public Property ID訂單量() As Integer

            Get
                Return Me._ID訂單量
            End Get
            Set(ByVal value As Integer)
                If ((Me._ID訂單量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._ID訂單量 = value
                    Me.SendPropertyChanged("ID訂單量")
                End If
            End Set
        End Property

        <Column(Storage:="_前關數量", DbType:="Int NOT NULL")> _
           Public Property 前關數量() As Integer
            Get
                Return Me._前關數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._前關數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._前關數量 = value
                    Me.SendPropertyChanged("前關數量")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic keeps each event's delegate in a hidden field named after the event with
        ''' the suffix Event, which the Send methods below test.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected and Overridable so a derived entity can extend it; an override must still
        ''' raise before the field changes, because every setter relies on that order.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' Testing the hidden delegate field skips the raise when nobody is subscribed;
            ' RaiseEvent would also do nothing then.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, Tb29已排未完.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new PropertyChangedEventArgs carrying the name is created on each raise, but
                ' only when a listener exists.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class


    ''' <summary>
    ''' Maps to the table East.D39工單明細 and declares only two of its columns, so LINQ to SQL reads
    ''' and writes no other column through this class.
    ''' </summary>
    <Table(Name:="East.D39工單明細")> _
    Public Class D39外發明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' A separate shared instance used the same way as the one in Tb29已排未完, passed on every
        ''' PropertyChanging raise of this class.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
            New PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer
        Private _外發順序 As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsDbGenerated leaves this column out of the INSERT, and AutoSync.OnInsert reads the
        ''' generated value back into _序號 after the insert; a new instance therefore holds 0 until
        ''' SubmitChanges finishes, and a value set by hand never becomes the stored key.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' Because LINQ to SQL writes the Storage field directly, the key read back after
                ' an insert arrives without these notifications.
                If ((Me._序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property


        ''' <summary>
        ''' The only non-key column mapped here; nothing in this class keeps its values unique or in
        ''' sequence.
        ''' </summary>
        <Column(Storage:="_外發順序", DbType:="Int NOT NULL")> _
        Public Property 外發順序() As Integer
            Get
                Return Me._外發順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._外發順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._外發順序 = value
                    Me.SendPropertyChanged("外發順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised with the shared empty-name arguments, so listeners learn only that some property
        ''' of this row is about to change.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            ' Same guard as in Tb29已排未完: skips the raise when nobody is subscribed.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, D39外發明細.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' Allocates the arguments only when a listener exists, carrying the exact name passed
            ' by the setter.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
