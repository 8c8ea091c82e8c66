' LINQ to SQL entity classes that Dc排班DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A42排班

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.VCP工單付印")>  _
    Partial Public Class VCP工單付印
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared PropertyChangingEventArgs with an empty property name serves every setter of
        ''' this class, so no new object is created on each change. LINQ to SQL's change tracker
        ''' listens to PropertyChanging to copy the entity's original values before the first edit,
        ''' and it does not need the property name for that.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' These backing fields are named by the ColumnAttribute Storage settings, so LINQ to SQL
        ''' writes them directly when it materializes a row and no change events fire during a load.
        ''' Checked column by column, the value-typed fields are Nullable exactly where the column
        ''' allows NULL.
        ''' </summary>
        Private _工單編號 As String
        Private _客戶 As String
        Private _品名 As String
        Private _業務姓名 As String
        Private _工務姓名 As String
        ''' <summary>
        ''' Holds the key that the P02機台 association in the second partial block matches against
        ''' P02機台.序. Nothing means the row names no machine.
        ''' </summary>
        Private _機台序號 As System.Nullable(Of Integer)
        Private _印刷摘要 As String
        Private _付印時間 As System.Nullable(Of Date)
        Private _版到 As Boolean
        ''' <summary>
        ''' Double matches the SQL Float column, and the setter compares with exact binary equality.
        ''' If this field holds 0.1 + 0.2 (0.30000000000000004), a later assignment of 0.3 counts as
        ''' a change and raises both events.
        ''' </summary>
        Private _紙到 As Double
        Private _付印數量 As System.Nullable(Of Integer)
        Private _磅數 As String
        Private _紙名 As String
        ''' <summary>
        ''' The TinyInt column is held as Byte, so only 0 through 255 fit. A caller converting a
        ''' larger Integer fails at that conversion, before the setter runs.
        ''' </summary>
        Private _進度 As Byte
        Private _起始台號 As Integer
        Private _台號編台 As String
        ''' <summary>
        ''' The field name follows the column 印刷序號, but the public property mapped to it is 序號. LINQ
        ''' queries on this class must therefore use 序號.
        ''' </summary>
        Private _印刷序號 As Integer
        Private _印刷方式 As Byte
        Private _印刷名稱 As String
        Private _前版數 As Integer
        Private _後版數 As Integer
        Private _版數 As Integer
        Private _組數 As Integer
        Private _模數 As System.Nullable(Of Boolean)
        Private _抽離 As System.Nullable(Of Boolean)
        Private _出貨日期 As System.Nullable(Of Date)
        Private _項目 As String
        Private _付印規格 As String
        Private _付印尺寸 As String
        Private _板 As String
        Private _看印人員 As String
        Private _墨客 As Integer

        ''' <summary>
        ''' Leaves every field at its type default: strings and Nullable fields are Nothing, numbers
        ''' 0, Booleans False, and the P02機台 reference empty. A new row for insert therefore needs
        ''' 工單編號, 客戶, 台號編台, 印刷名稱 and 付印尺寸 set, because their NOT NULL columns reject Nothing at
        ''' SubmitChanges.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' UpdateCheck.Never, here and on every column in this file, keeps original values out of
        ''' the WHERE clause of the generated UPDATE and DELETE. Only the primary key identifies the
        ''' row, the last SubmitChanges wins, and no change conflict is reported for these columns.
        ''' The setter does not check the 12-character limit; only the database enforces it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                ' Object.Equals handles Nothing on either side. Assigning Nothing to a field that
                ' already holds Nothing, or assigning an equal string, raises no events and leaves
                ' the entity unmodified in the change tracker.
                If Object.Equals(Me._工單編號, value) = False Then
                    ' The Changing event must come before the assignment. The tracker copies the
                    ' original values when it sees this event; with the order swapped it would
                    ' record the new value as original, and SubmitChanges would find nothing to
                    ' update.
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    ' The name passed is the property name, not the field name, because listeners
                    ' such as data bindings match on it.
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 客戶() As String
            Get
                Return Me._客戶
            End Get
            Set
                If Object.Equals(Me._客戶, value) = False Then
                    Me.SendPropertyChanging
                    Me._客戶 = value
                    Me.SendPropertyChanged("客戶")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set
                If Object.Equals(Me._品名, value) = False Then
                    Me.SendPropertyChanging
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set
                If Object.Equals(Me._業務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 工務姓名() As String
            Get
                Return Me._工務姓名
            End Get
            Set
                If Object.Equals(Me._工務姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._工務姓名 = value
                    Me.SendPropertyChanged("工務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable(Of Integer) is compared through Object.Equals, which boxes both sides. Two
        ''' empty values both box to Nothing and count as equal, while 5 against Nothing counts as a
        ''' change.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台序號", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 機台序號() As System.Nullable(Of Integer)
            Get
                Return Me._機台序號
            End Get
            Set
                If Object.Equals(Me._機台序號, value) = False Then
                    Me.SendPropertyChanging
                    Me._機台序號 = value
                    Me.SendPropertyChanged("機台序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷摘要", DbType:="NVarChar(60)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷摘要() As String
            Get
                Return Me._印刷摘要
            End Get
            Set
                If Object.Equals(Me._印刷摘要, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷摘要 = value
                    Me.SendPropertyChanged("印刷摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only whole minutes within the years 1900 to 2079. Seconds set here
        ''' are rounded away when the row is saved, and a date outside that range fails at
        ''' SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印時間", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印時間() As System.Nullable(Of Date)
            Get
                Return Me._付印時間
            End Get
            Set
                If Object.Equals(Me._付印時間, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印時間 = value
                    Me.SendPropertyChanged("付印時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No CanBeNull setting is needed because Boolean cannot hold Nothing. Like every
        ''' non-Nullable value type in this file, its setter compares with = instead of
        ''' Object.Equals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版到() As Boolean
            Get
                Return Me._版到
            End Get
            Set
                If (Me._版到 = value) = False Then
                    Me.SendPropertyChanging
                    Me._版到 = value
                    Me.SendPropertyChanged("版到")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙到", DbType:="Float NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙到() As Double
            Get
                Return Me._紙到
            End Get
            Set
                ' Under IEEE rules NaN never equals NaN. If the field holds NaN, assigning NaN
                ' again still raises both events.
                If (Me._紙到 = value) = False Then
                    Me.SendPropertyChanging
                    Me._紙到 = value
                    Me.SendPropertyChanged("紙到")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印數量", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印數量() As System.Nullable(Of Integer)
            Get
                Return Me._付印數量
            End Get
            Set
                If Object.Equals(Me._付印數量, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印數量 = value
                    Me.SendPropertyChanged("付印數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set
                If Object.Equals(Me._磅數, value) = False Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙名", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 紙名() As String
            Get
                Return Me._紙名
            End Get
            Set
                If Object.Equals(Me._紙名, value) = False Then
                    Me.SendPropertyChanging
                    Me._紙名 = value
                    Me.SendPropertyChanged("紙名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                ' Byte comparison with = is exact, so setting 進度 from 3 to 3 raises nothing, and 3
                ' to 4 raises both events.
                If (Me._進度 = value) = False Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始台號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 起始台號() As Integer
            Get
                Return Me._起始台號
            End Get
            Set
                If (Me._起始台號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._起始台號 = value
                    Me.SendPropertyChanged("起始台號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL with CanBeNull False; a new entity starts with Nothing here, and the insert
        ''' fails unless a string of at most 30 characters is assigned.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 台號編台() As String
            Get
                Return Me._台號編台
            End Get
            Set
                If Object.Equals(Me._台號編台, value) = False Then
                    Me.SendPropertyChanging
                    Me._台號編台 = value
                    Me.SendPropertyChanged("台號編台")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the table's only primary key, read from column 印刷序號 into property 序號. It is not
        ''' IsDbGenerated, so the caller must set it before insert. LINQ to SQL refuses, at
        ''' SubmitChanges, a change to an identity member of an entity it already tracks.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="印刷序號", Storage:="_印刷序號", DbType:="Int NOT NULL", IsPrimaryKey:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序號() As Integer
            Get
                Return Me._印刷序號
            End Get
            Set
                If (Me._印刷序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷序號 = value
                    ' The event names the property 序號, not the column 印刷序號.
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷方式() As Byte
            Get
                Return Me._印刷方式
            End Get
            Set
                If (Me._印刷方式 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷方式 = value
                    Me.SendPropertyChanged("印刷方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column holds at most 8 characters and is NOT NULL, so Nothing passes this setter but
        ''' fails when the row is saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷名稱() As String
            Get
                Return Me._印刷名稱
            End Get
            Set
                If Object.Equals(Me._印刷名稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷名稱 = value
                    Me.SendPropertyChanged("印刷名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 前版數() As Integer
            Get
                Return Me._前版數
            End Get
            Set
                If (Me._前版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._前版數 = value
                    Me.SendPropertyChanged("前版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 後版數() As Integer
            Get
                Return Me._後版數
            End Get
            Set
                If (Me._後版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._後版數 = value
                    Me.SendPropertyChanged("後版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 版數() As Integer
            Get
                Return Me._版數
            End Get
            Set
                If (Me._版數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._版數 = value
                    Me.SendPropertyChanged("版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組數() As Integer
            Get
                Return Me._組數
            End Get
            Set
                If (Me._組數 = value) = False Then
                    Me.SendPropertyChanging
                    Me._組數 = value
                    Me.SendPropertyChanged("組數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The nullable Bit has three states: Nothing, True and False. Object.Equals tells Nothing
        ''' apart from False, so a change from Nothing to False raises both events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 模數() As System.Nullable(Of Boolean)
            Get
                Return Me._模數
            End Get
            Set
                If Object.Equals(Me._模數, value) = False Then
                    Me.SendPropertyChanging
                    Me._模數 = value
                    Me.SendPropertyChanged("模數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_抽離", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 抽離() As System.Nullable(Of Boolean)
            Get
                Return Me._抽離
            End Get
            Set
                If Object.Equals(Me._抽離, value) = False Then
                    Me.SendPropertyChanging
                    Me._抽離 = value
                    Me.SendPropertyChanged("抽離")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出貨日期() As System.Nullable(Of Date)
            Get
                Return Me._出貨日期
            End Get
            Set
                If Object.Equals(Me._出貨日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If Object.Equals(Me._項目, value) = False Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印規格() As String
            Get
                Return Me._付印規格
            End Get
            Set
                If Object.Equals(Me._付印規格, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印規格 = value
                    Me.SendPropertyChanged("付印規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL and limited to 18 characters. The setter enforces neither; the database does
        ''' when the row is saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 付印尺寸() As String
            Get
                Return Me._付印尺寸
            End Get
            Set
                If Object.Equals(Me._付印尺寸, value) = False Then
                    Me.SendPropertyChanging
                    Me._付印尺寸 = value
                    Me.SendPropertyChanged("付印尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(1) holds a single character, and a longer string is rejected by the database
        ''' when saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_板", DbType:="NVarChar(1)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 板() As String
            Get
                Return Me._板
            End Get
            Set
                If Object.Equals(Me._板, value) = False Then
                    Me.SendPropertyChanging
                    Me._板 = value
                    Me.SendPropertyChanged("板")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX), so the database imposes no practical length limit on this column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_看印人員", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 看印人員() As String
            Get
                Return Me._看印人員
            End Get
            Set
                If Object.Equals(Me._看印人員, value) = False Then
                    Me.SendPropertyChanging
                    Me._看印人員 = value
                    Me.SendPropertyChanged("看印人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL; a new entity starts at 0, and 0 is written on insert unless the caller
        ''' sets another value.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_墨客", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 墨客() As Integer
            Get
                Return Me._墨客
            End Get
            Set
                If (Me._墨客 = value) = False Then
                    Me.SendPropertyChanging
                    Me._墨客 = value
                    Me.SendPropertyChanged("墨客")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised by SendPropertyChanging before each field update; LINQ to SQL subscribes when it
        ''' begins tracking the entity.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this with the shared empty-name args, so a handler cannot tell which
        ''' property is about to change.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Unlike the Changing side, each call builds new args carrying the property name given by
        ''' the setter.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="PWork.PW3印刷組別")>  _
    Partial Public Class PW3印刷組別
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each entity class keeps its own shared empty-name args, used the same way as in VCP工單付印.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序 As Integer
        ''' <summary>
        ''' Key of the owning PW1排程 row. The vPW1排程 setter in the second partial block writes this
        ''' field directly.
        ''' </summary>
        Private _排班序號 As Integer
        Private _印刷序號 As Integer
        Private _組別 As String
        Private _完工 As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' With IsDbGenerated and IDENTITY, LINQ to SQL leaves this column out of the INSERT.
        ''' AutoSync.OnInsert reads the generated value back into _序, so a new row's 序 goes from 0
        ''' to the database's next identity value after SubmitChanges. A value set before insert is
        ''' not stored.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If (Me._序 = value) = False Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain Int key with no check against PW1排程. Setting it directly does not change what
        ''' vPW1排程 already holds.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_排班序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 排班序號() As Integer
            Get
                Return Me._排班序號
            End Get
            Set
                If (Me._排班序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._排班序號 = value
                    Me.SendPropertyChanged("排班序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 印刷序號() As Integer
            Get
                Return Me._印刷序號
            End Get
            Set
                If (Me._印刷序號 = value) = False Then
                    Me.SendPropertyChanging
                    Me._印刷序號 = value
                    Me.SendPropertyChanged("印刷序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 組別() As String
            Get
                Return Me._組別
            End Get
            Set
                If Object.Equals(Me._組別, value) = False Then
                    Me.SendPropertyChanging
                    Me._組別 = value
                    Me.SendPropertyChanged("組別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL; a new row starts False and is inserted as False unless set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 完工() As Boolean
            Get
                Return Me._完工
            End Get
            Set
                If (Me._完工 = value) = False Then
                    Me.SendPropertyChanging
                    Me._完工 = value
                    Me.SendPropertyChanged("完工")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class PW3印刷組別

        ''' <summary>
        ''' EntityRef holds the related PW1排程 and records whether it has been loaded or assigned.
        ''' LINQ to SQL fills it through the Storage name when it materializes a row, which gives
        ''' deferred loading.
        ''' </summary>
        Private _vPW1排程 As System.Data.Linq.EntityRef(Of PW1排程)

        ''' <summary>
        ''' IsForeignKey True marks this side as holding the key: ThisKey 排班序號 here matches OtherKey
        ''' 序 on PW1排程, so many PW3印刷組別 rows can point at one PW1排程.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PW1排程_PW3印刷組別", Storage:="_vPW1排程", ThisKey:="排班序號", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property vPW1排程() As PW1排程
            Get
                ' The first read may run a query to load the parent, when the entity came from a
                ' DataContext with deferred loading enabled.
                Return Me._vPW1排程.Entity
            End Get
            Set
                ' The HasLoadedOrAssignedValue test lets the first assignment through even when it
                ' equals the current value, for example Nothing. The reference is then marked as
                ' assigned, and a later read does not query the database. Reading Entity in the
                ' first test can itself trigger that load.
                If ((Object.Equals(Me._vPW1排程.Entity, value) = False) OrElse (Me._vPW1排程.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._vPW1排程.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Copies the parent's key into the field rather than through the 排班序號
                        ' property, so no separate 排班序號 event fires; the single Changing event
                        ' above has already captured the original state. For example, assigning a
                        ' PW1排程 whose 序 is 7 sets 排班序號 to 7.
                        Me._排班序號 = value.序
                    End If
                    ' The Changed event names the association property, not the key column.
                    Me.SendPropertyChanged("vPW1排程")
                End If
            End Set
        End Property
    End Class

    Partial Public Class VCP工單付印

        ''' <summary>
        ''' Reference to the P02機台 row, loaded through the nullable 機台序號 key.
        ''' </summary>
        Private _P02機台 As System.Data.Linq.EntityRef(Of P02機台)

        ''' <summary>
        ''' ThisKey 機台序號 is Nullable(Of Integer), which makes the relation optional: a row whose
        ''' 機台序號 is null has no P02機台 to load, and the getter returns Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02機台_VCP工單付印", Storage:="_P02機台", ThisKey:="機台序號", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property P02機台() As P02機台
            Get
                Return Me._P02機台.Entity
            End Get
            Set
                ' Same test as in vPW1排程: it skips equal values only after the reference has been
                ' loaded or assigned once.
                If ((Object.Equals(Me._P02機台.Entity, value) = False) OrElse (Me._P02機台.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._P02機台.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' value.序 widens into Nullable(Of Integer). A machine with 序 3 sets 機台序號
                        ' to 3 without raising 機台序號 events.
                        Me._機台序號 = value.序
                    End If
                    Me.SendPropertyChanged("P02機台")
                End If
            End Set
        End Property
    End Class
End Namespace
