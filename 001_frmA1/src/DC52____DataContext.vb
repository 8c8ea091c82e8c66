' Gives typed LINQ to SQL access to one database: a DataContext subclass exposes many tables
' through GetTable, wraps a stored procedure, and adds query helpers. The constructors differ only
' in where the connection and mapping source come from. The order-number helper scans candidate
' numbers until one is unused in D11訂單. The process helpers read D13製程 rows by order sequence and
' D02機台 rows by three matching keys, and each query runs against the database when it is
' evaluated.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports frm.A1.DC52

''' <summary>
''' The Database attribute supplies the database name in the attribute-based mapping that every
''' constructor passes to the base class.
''' </summary>
<Database(Name:="seltetra")> _
Public Class DC52合版訂單DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared, so every instance built without an explicit mapping source reuses one
    ''' AttributeMappingSource, and the attribute model is read once per source rather than once per
    ''' context.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        ' The parameterless constructor takes its connection string from the application settings,
        ' so changing the target database means editing that setting.
        MyBase.New(My.MySettings.Default.建明美術ConnectionString1, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Here the parameter named mappingSource hides the shared field, so the caller's source is
    ''' used instead of the shared one.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each table property calls GetTable on every access. Queries built on it run only when
    ''' enumerated or when a method such as FirstOrDefault or ToArray is called.
    ''' </summary>
    Public ReadOnly Property Z01傳檔紀錄() As System.Data.Linq.Table(Of Z01傳檔紀錄)
        Get
            Return Me.GetTable(Of Z01傳檔紀錄)()
        End Get
    End Property

    Public ReadOnly Property D12另計() As System.Data.Linq.Table(Of D12另計)
        Get
            Return Me.GetTable(Of D12另計)()
        End Get
    End Property

    Public ReadOnly Property D02機台() As System.Data.Linq.Table(Of D02機台)
        Get
            Return Me.GetTable(Of D02機台)()
        End Get
    End Property

    Public ReadOnly Property D06配方() As System.Data.Linq.Table(Of D06配方)
        Get
            Return Me.GetTable(Of D06配方)()
        End Get
    End Property

    Public ReadOnly Property D05配方() As System.Data.Linq.Table(Of D05配方)
        Get
            Return Me.GetTable(Of D05配方)()
        End Get
    End Property

    Public ReadOnly Property D15傳出() As System.Data.Linq.Table(Of D15傳出)
        Get
            Return Me.GetTable(Of D15傳出)()
        End Get
    End Property

    Public ReadOnly Property D96電腦檔名() As System.Data.Linq.Table(Of D96電腦檔名)
        Get
            Return Me.GetTable(Of D96電腦檔名)()
        End Get
    End Property

    Public ReadOnly Property D03價格() As System.Data.Linq.Table(Of D03價格)
        Get
            Return Me.GetTable(Of D03價格)()
        End Get
    End Property

    Public ReadOnly Property D03價格V() As System.Data.Linq.Table(Of D03價格V)
        Get
            Return Me.GetTable(Of D03價格V)()
        End Get
    End Property

    Public ReadOnly Property D15傳出V() As System.Data.Linq.Table(Of D15傳出V)
        Get
            Return Me.GetTable(Of D15傳出V)()
        End Get
    End Property

    Public ReadOnly Property D16配件V() As System.Data.Linq.Table(Of D16配件V)
        Get
            Return Me.GetTable(Of D16配件V)()
        End Get
    End Property

    Public ReadOnly Property D14擱置() As System.Data.Linq.Table(Of D14擱置)
        Get
            Return Me.GetTable(Of D14擱置)()
        End Get
    End Property

    Public ReadOnly Property D14擱置V() As System.Data.Linq.Table(Of D14擱置V)
        Get
            Return Me.GetTable(Of D14擱置V)()
        End Get
    End Property

    Public ReadOnly Property D13製程() As System.Data.Linq.Table(Of D13製程)
        Get
            Return Me.GetTable(Of D13製程)()
        End Get
    End Property

    Public ReadOnly Property D13製程V() As System.Data.Linq.Table(Of D13製程V)
        Get
            Return Me.GetTable(Of D13製程V)()
        End Get
    End Property

    Public ReadOnly Property D16配件() As System.Data.Linq.Table(Of D16配件)
        Get
            Return Me.GetTable(Of D16配件)()
        End Get
    End Property

    Public ReadOnly Property D02機台V() As System.Data.Linq.Table(Of D02機台V)
        Get
            Return Me.GetTable(Of D02機台V)()
        End Get
    End Property

    Public ReadOnly Property D06配方V() As System.Data.Linq.Table(Of D06配方V)
        Get
            Return Me.GetTable(Of D06配方V)()
        End Get
    End Property

    Public ReadOnly Property Qa01加工單() As System.Data.Linq.Table(Of Qa01加工單)
        Get
            Return Me.GetTable(Of Qa01加工單)()
        End Get
    End Property

    Public ReadOnly Property Tm進度03工單() As System.Data.Linq.Table(Of Tm進度03工單)
        Get
            Return Me.GetTable(Of Tm進度03工單)()
        End Get
    End Property

    Public ReadOnly Property Tm12配件加工() As System.Data.Linq.Table(Of Tm12配件加工)
        Get
            Return Me.GetTable(Of Tm12配件加工)()
        End Get
    End Property

    Public ReadOnly Property D11訂單() As System.Data.Linq.Table(Of D11訂單)
        Get
            Return Me.GetTable(Of D11訂單)()
        End Get
    End Property

    Public ReadOnly Property D11訂單V() As System.Data.Linq.Table(Of D11訂單V)
        Get
            Return Me.GetTable(Of D11訂單V)()
        End Get
    End Property

    ''' <summary>
    ''' The Function attribute binds this method to the stored procedure named there.
    ''' ExecuteMethodCall reads the attributes from the reflected MethodInfo, passes d11序號 as the
    ''' Int parameter and returns the procedure's return value cast to Integer.
    ''' </summary>
    <[Function](Name:="Gra.Lsp_調整D11訂單")> _
    Public Function Lsp_調整D11訂單(<Parameter(Name:="D11序號", DbType:="Int")> ByVal d11序號 As Integer?) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, System.Reflection.MethodInfo), d11序號)
        Return CType(result.ReturnValue, Integer)
    End Function

    ''' <summary>
    ''' Runs the procedure for one order and discards its integer result.
    ''' </summary>
    Public Sub Take_寫入_調整D11訂單(ByVal nnD11序號 As Integer)
        Lsp_調整D11訂單(nnD11序號)
    End Sub
    ''' <summary>
    ''' Calls the procedure once per element in array order, each as a separate database call, so an
    ''' empty array makes no calls. A Nothing array throws at Count.
    ''' </summary>
    Public Sub Take_寫入_調整D11訂單(ByVal ArrD11序號() As Integer)
        Dim D11序號 As Integer = 0
        For ia As Integer = 0 To ArrD11序號.Count - 1
            D11序號 = ArrD11序號(ia)
            Lsp_調整D11訂單(D11序號)
        Next
    End Sub

    ''4碼
    Public Function Take_新訂單號碼() As String
        ' Builds the date prefix from Mai_現在時間, so the number depends on that value's date and not
        ' on the database clock.
        Dim tt As String = Vic.Mai_Module.Mai_現在時間.ToString("yyyyMMdd")
        Dim su單號 As String = ""
        Dim rr As D11訂單
        ' Each candidate is the yyyyMMdd prefix plus a four-digit counter: prefix 0001, then
        ' prefix 0002, and so on. Each candidate costs one query. If every counter through 9999
        ' exists, the loop ends and the prefix 9999 candidate is returned anyway.
        For static1 As Integer = 1 To 9999
            su單號 = tt & static1.ToString("0000")
            ' FirstOrDefault becomes a single-row SQL query on 訂單號碼. A Nothing result means the
            ' candidate is unused and the loop stops.
            rr = D11訂單.FirstOrDefault(Function(客戶) 客戶.訂單號碼 = su單號)
            If rr Is Nothing Then
                Exit For
            End If
        Next
        Return su單號
    End Function

    ''' <summary>
    ''' True when at least one D13製程 row has the given D11序號.
    ''' </summary>
    Public Function Take_製程_是否有製程(nnD11序 As Integer) As Boolean
        Dim qr = From 客戶 In D13製程 Where 客戶.D11序號 = nnD11序 Select 客戶.序
        ' ToArray loads every matching 序 value and then checks the length, so the cost grows with
        ' the number of process rows.
        Dim NEAR As Boolean = (qr.ToArray.Length > 0)
        Return NEAR
    End Function

    ''' <summary>
    ''' Joins the machine names of the order's process rows with "+". For names A, B and C, IssH
    ''' False gives "A+B+C" and IssH True stops after the second name, giving "A+B". No ordering is
    ''' applied, so the name order follows what the database returns.
    ''' </summary>
    Public Function Take_製程_串接名稱(nnD11序 As Integer, IssH As Boolean) As String
        Dim qr = (From 客戶 In D13製程 Where 客戶.D11序號 = nnD11序 Select 客戶.機台名稱).ToArray
        Dim ss機台 As String = String.Empty
        For static1 As Integer = 0 To qr.Length - 1
            Dim s機台 As String = qr(static1)
            If (static1 = 0) Then
                ss機台 = s機台
            Else
                ss機台 = ss機台 & "+" & s機台
            End If

            ' Checked after the append, so with IssH set the result holds at most two names. With
            ' only one row, the result is just that name.
            If (IssH AndAlso static1 > 0) Then
                Exit For
            End If
        Next

        Return ss機台
    End Function

    ''' <summary>
    ''' Returns 序 of the first D02機台 row whose 合圖雕, 機台名稱 and 工作項目 all match, or 0 when none does.
    ''' Callers must therefore treat 0 as not found.
    ''' </summary>
    Public Function Take_製程_取得_D02序號(ByVal ee合圖雕 As EH_合圖雕, ByVal ss機台名稱 As String, ByVal ss工作項目 As String) As Integer
        Dim r As Integer = 0
        Dim dd As D02機台 = D02機台.FirstOrDefault(Function(客戶) 客戶.合圖雕 = ee合圖雕 AndAlso 客戶.機台名稱 = ss機台名稱 AndAlso 客戶.工作項目 = ss工作項目)
        If (dd IsNot Nothing) Then
            Return dd.序
        End If
        Return r
    End Function

End Class
