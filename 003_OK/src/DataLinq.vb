' Exposes a LINQ to SQL data context for the database named in its Database attribute. Read-only
' properties hand out Table(Of T) query roots for the types in A7帳款, and the Function region maps
' stored procedures and one scalar function onto .NET methods. Queries built on the table
' properties are deferred until enumerated, while each Function method runs its database call
' immediately through ExecuteMethodCall. Every constructor passes straight to the base
' DataContext, and the three that take no mapping source share one static attribute-based source.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

''' <summary>
''' LINQ to SQL uses this Database name when the connection does not name a database, and for
''' CreateDatabase. The server and catalog actually used come from whichever connection a
''' constructor receives.
''' </summary>
<Database(Name:="承興印刷")> _
Public Class DC帳款DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared so that every context built without a mappingSource argument reuses one
    ''' AttributeMappingSource. That source caches the model it builds from the Table, Column and
    ''' Function attributes, so new contexts do not repeat the reflection work.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Reads the connection string from application settings, so the target server is chosen by
    ''' configuration rather than by the caller.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.承興印刷ConnectionString, mappingSource)
    End Sub

    ''' <summary>
    ''' Per the base DataContext, the string may be a connection string or a database file path.
    ''' </summary>
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' In this overload and the next, the parameter named mappingSource shadows the shared field.
    ''' The caller's source is therefore used instead of the cached attribute one, and an
    ''' XmlMappingSource passed here would override the attributes on this class.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Each table property returns GetTable for its type, and repeated calls on one context give
    ''' back the same Table instance. Nothing is queried until a LINQ expression over the table is
    ''' enumerated. GetTable throws if the type is not mapped as a table in the active mapping
    ''' source.
    ''' </summary>
    ReadOnly Property X11客戶資料() As Table(Of A7帳款.X11客戶資料)
        Get
            Return Me.GetTable(Of A7帳款.X11客戶資料)()
        End Get
    End Property


    ReadOnly Property X21廠商資料() As Table(Of A7帳款.X21廠商資料)
        Get
            Return Me.GetTable(Of A7帳款.X21廠商資料)()
        End Get
    End Property

    ReadOnly Property X23廠商帳務() As Table(Of A7帳款.X23廠商帳務)
        Get
            Return Me.GetTable(Of A7帳款.X23廠商帳務)()
        End Get
    End Property

    ReadOnly Property VAP統籌付款() As Table(Of A7帳款.VAP統籌付款)
        Get
            Return Me.GetTable(Of A7帳款.VAP統籌付款)()
        End Get
    End Property

    ReadOnly Property VPB前期未付() As Table(Of A7帳款.VPB前期未付)
        Get
            Return Me.GetTable(Of A7帳款.VPB前期未付)()
        End Get
    End Property

    ReadOnly Property XL3貨幣匯率() As Table(Of A7帳款.XL3貨幣匯率)
        Get
            Return Me.GetTable(Of A7帳款.XL3貨幣匯率)()
        End Get
    End Property

    ReadOnly Property X13客戶帳務() As Table(Of A7帳款.X13客戶帳務)
        Get
            Return Me.GetTable(Of A7帳款.X13客戶帳務)()
        End Get
    End Property

    ReadOnly Property VCA代工帳款() As Table(Of A7帳款.VCA代工帳款)
        Get
            Return Me.GetTable(Of A7帳款.VCA代工帳款)()
        End Get
    End Property

    ReadOnly Property VA應收統計() As Table(Of A7帳款.VA應收統計)
        Get
            Return Me.GetTable(Of A7帳款.VA應收統計)()
        End Get
    End Property

    ReadOnly Property 付款明細() As Table(Of A7帳款.付款明細)
        Get
            Return Me.GetTable(Of A7帳款.付款明細)()
        End Get
    End Property

    ReadOnly Property 應付沖帳() As Table(Of A7帳款.應付沖帳)
        Get
            Return Me.GetTable(Of A7帳款.應付沖帳)()
        End Get
    End Property

    ReadOnly Property 應付票據() As Table(Of A7帳款.應付票據)
        Get
            Return Me.GetTable(Of A7帳款.應付票據)()
        End Get
    End Property

    ReadOnly Property VPD付款明細() As Table(Of A7帳款.VPD付款明細)
        Get
            Return Me.GetTable(Of A7帳款.VPD付款明細)()
        End Get
    End Property

    ReadOnly Property VAN付款月結餘額() As Table(Of A7帳款.VAN付款月結餘額)
        Get
            Return Me.GetTable(Of A7帳款.VAN付款月結餘額)()
        End Get
    End Property

    ReadOnly Property VPA應付對帳() As Table(Of A7帳款.VPA應付對帳)
        Get
            Return Me.GetTable(Of A7帳款.VPA應付對帳)()
        End Get
    End Property

    ReadOnly Property VPE付款票據() As Table(Of A7帳款.VPE付款票據)
        Get
            Return Me.GetTable(Of A7帳款.VPE付款票據)()
        End Get
    End Property

    ReadOnly Property VA2現金帳款統計() As Table(Of A7帳款.VA2現金帳款統計)
        Get
            Return Me.GetTable(Of A7帳款.VA2現金帳款統計)()
        End Get
    End Property

    ReadOnly Property VA1月結帳款統計() As Table(Of A7帳款.VA1月結帳款統計)
        Get
            Return Me.GetTable(Of A7帳款.VA1月結帳款統計)()
        End Get
    End Property

    ReadOnly Property VA4應收帳款統計() As Table(Of A7帳款.VA4應收帳款統計)
        Get
            Return Me.GetTable(Of A7帳款.VA4應收帳款統計)()
        End Get
    End Property

    ReadOnly Property VSA出貨帳款() As Table(Of A7帳款.VSA出貨帳款)
        Get
            Return Me.GetTable(Of A7帳款.VSA出貨帳款)()
        End Get
    End Property

    ReadOnly Property VA6應付帳款統計() As Table(Of A7帳款.VA6應付帳款統計)
        Get
            Return Me.GetTable(Of A7帳款.VA6應付帳款統計)()
        End Get
    End Property

#Region "Function"
    ''' <summary>
    ''' Every Function-attributed method follows one pattern. ExecuteMethodCall reads the Function
    ''' and Parameter attributes from MethodInfo.GetCurrentMethod, so the attribute on the method
    ''' itself names the procedure, and arguments must be passed in the order of the method's
    ''' parameters. Moving the call into a helper would make GetCurrentMethod return the helper and
    ''' break the mapping.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select前期未付")> _
     Public Function Select前期未付(<Parameter(DbType:="NChar(4)")> ByVal 帳款年月 As String) As ISingleResult(Of A7帳款.VPB前期未付)
        ' With no Name in the Parameter attribute, the .NET parameter name 帳款年月 becomes the SQL
        ' parameter name, so renaming the argument changes the call sent to the database.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 帳款年月)
        ' The result set materializes as VPB前期未付 objects and can be enumerated only once. Call
        ' ToList first if the rows must be read twice.
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VPB前期未付))
    End Function
    ''' <summary>
    ''' Returns the same type as Select前期未付 but takes a date. Nothing is sent as NULL, and
    ''' SmallDateTime rounds the time of day to the minute.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select前期未付Date")> _
     Public Function Select前期未付Date(<Parameter(DbType:="SmallDateTime")> ByVal 日期 As Nullable(Of Date)) As ISingleResult(Of A7帳款.VPB前期未付)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 日期)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VPB前期未付))
    End Function

    ''' <summary>
    ''' The four update procedures return Integer, which LINQ to SQL takes from the procedure's
    ''' RETURN value, not from a row count. They are Friend, so only this assembly can call them.
    ''' 月份S and 月份E are declared Char(4) and passed as given.
    ''' </summary>
    <[Function](Name:="Account.vsp_Update應收沖銷")> _
   Friend Function vsp_Update應收沖銷(
   <Parameter(DbType:="Bit")> ByVal 沖銷 As System.Nullable(Of Boolean),
   <Parameter(DbType:="Char(4)")> ByVal 月份S As String,
   <Parameter(DbType:="Char(4)")> ByVal 月份E As String,
   <Parameter(DbType:="TinyInt")> ByVal 結帳方式 As System.Nullable(Of Byte)
   ) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 沖銷, 月份S, 月份E, 結帳方式)
        Return CType(result.ReturnValue, Integer)
    End Function

    ''' <summary>
    ''' Takes the same arguments as vsp_Update應收關帳 plus a fifth, 客戶, declared VarChar(8).
    ''' </summary>
    <[Function](Name:="Account.vsp_Update應收關帳by客戶")> _
     Friend Function vsp_Update應收關帳by客戶(
     <Parameter(DbType:="Bit")> ByVal 關帳 As System.Nullable(Of Boolean),
     <Parameter(DbType:="Char(4)")> ByVal 月份S As String,
     <Parameter(DbType:="Char(4)")> ByVal 月份E As String,
     <Parameter(DbType:="TinyInt")> ByVal 結帳方式 As System.Nullable(Of Byte),
     <Parameter(DbType:="VarChar(8)")> ByVal 客戶 As String
     ) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 關帳, 月份S, 月份E, 結帳方式, 客戶)
        Return CType(result.ReturnValue, Integer)
    End Function

    <[Function](Name:="Account.vsp_Update應收沖銷by客戶")> _
   Friend Function vsp_Update應收沖銷by客戶(
   <Parameter(DbType:="Bit")> ByVal 沖銷 As System.Nullable(Of Boolean),
   <Parameter(DbType:="Char(4)")> ByVal 月份S As String,
   <Parameter(DbType:="Char(4)")> ByVal 月份E As String,
   <Parameter(DbType:="TinyInt")> ByVal 結帳方式 As System.Nullable(Of Byte),
   <Parameter(DbType:="VarChar(8)")> ByVal 客戶 As String
   ) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 沖銷, 月份S, 月份E, 結帳方式, 客戶)
        Return CType(result.ReturnValue, Integer)
    End Function

    <[Function](Name:="Account.vsp_Update應收關帳")> _
  Friend Function vsp_Update應收關帳(
     <Parameter(DbType:="Bit")> ByVal 關帳 As System.Nullable(Of Boolean),
     <Parameter(DbType:="Char(4)")> ByVal 月份S As String,
     <Parameter(DbType:="Char(4)")> ByVal 月份E As String,
     <Parameter(DbType:="TinyInt")> ByVal 結帳方式 As System.Nullable(Of Byte)
  ) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 關帳, 月份S, 月份E, 結帳方式)
        Return CType(result.ReturnValue, Integer)
    End Function

    ''' <summary>
    ''' IsComposable marks a scalar function. Inside a LINQ query over these tables, the call is
    ''' translated into the SQL text. Called directly, it makes its own round trip to select the
    ''' function's value.
    ''' </summary>
    <[Function](Name:="dbo.vfn_Get匯兌倍率", IsComposable:=True)> _
     Public Function Get匯兌倍率(<Parameter(DbType:="Char(4)")> ByVal 月份 As [String], <Parameter(DbType:="Bit")> ByVal 銷進 As [Nullable](Of [Boolean]), <Parameter(DbType:="TinyInt")> ByVal 幣別 As [Nullable](Of Byte)) As [Nullable](Of Decimal)
        ' A NULL from the function arrives as Nothing, so callers must handle a missing value
        ' before doing arithmetic with the result.
        Return CType((CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 月份, 銷進, 幣別), IExecuteResult)).ReturnValue, [Nullable](Of Decimal))
    End Function

    ''' <summary>
    ''' Not a mapped database function. SingleOrDefault is translated into a WHERE on 廠商代號 and
    ''' returns Nothing when no row matches. It throws InvalidOperationException when more than one
    ''' row matches.
    ''' </summary>
    Public Function Get廠商(ByVal sno As String) As A7帳款.X21廠商資料
        Return Me.X21廠商資料.SingleOrDefault(Function(r) r.廠商代號 = sno)
    End Function
    <[Function](Name:="Account.vsp_Select代工月份對帳")> _
    Public Function Select代工月份對帳(<Parameter(DbType:="Char(4)")> ByVal 年月 As String) As ISingleResult(Of A7帳款.VCA代工帳款)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 年月)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VCA代工帳款))
    End Function

    ''' <summary>
    ''' The Name settings bind dateS and dateD to the SQL parameters DateS and DateD. The Date type
    ''' discards any time of day, so a value of 3 p.m. is sent as just its day.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select代工區間對帳")> _
 Public Function Select代工區間對帳(<Parameter(Name:="DateS", DbType:="Date")> ByVal dateS As System.Nullable(Of Date), <Parameter(Name:="DateD", DbType:="Date")> ByVal dateD As System.Nullable(Of Date)) As ISingleResult(Of A7帳款.VCA代工帳款)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), dateS, dateD)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VCA代工帳款))
    End Function

    <[Function](Name:="Account.vsp_Select應收年度統計")> _
    Public Function Select應收年度統計(<Parameter(DbType:="Char(2)")> ByVal 年度 As String) As ISingleResult(Of A7帳款.VA應收統計)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 年度)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VA應收統計))
    End Function

    <[Function](Name:="Account.vsp_Select應付月份對帳")> _
   Public Function Select應付月份對帳(<Parameter(DbType:="NVarChar(4)")> ByVal 年月 As String) As ISingleResult(Of A7帳款.VPA應付對帳)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), 年月)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VPA應付對帳))
    End Function

    ''' <summary>
    ''' Unlike the 代工 and 出貨 range procedures, these bounds are SmallDateTime, so the time of day is
    ''' kept, to the minute, instead of being dropped.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select應付區間對帳")>
    Public Function Select應付區間對帳(<Parameter(DbType:="SmallDateTime")> ByVal 日期S As Nullable(Of Date), <Parameter(DbType:="SmallDateTime")> ByVal 日期E As Nullable(Of Date)) As ISingleResult(Of A7帳款.VPA應付對帳)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 日期S, 日期E)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VPA應付對帳))
    End Function

    ''' <summary>
    ''' Public, unlike the 應收 update procedures, and its Integer is the procedure's RETURN value.
    ''' Rows the procedure changes are not reflected in entities already loaded into this context
    ''' until those entities are refreshed.
    ''' </summary>
    <[Function](Name:="Account.vsp_Update應付沖銷")> _
     Public Function Update應付沖銷(<Parameter(DbType:="NVarChar(8)")> ByVal 廠商代號 As String, <Parameter(DbType:="Char(4)")> ByVal 應付月份 As String, <Parameter(DbType:="Bit")> ByVal 沖銷 As Nullable(Of Boolean)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 廠商代號, 應付月份, 沖銷)
        Return CType(result.ReturnValue, Integer)
    End Function

    ''' <summary>
    ''' The result element type is vsp_Select應付月份統計結果, not one of the types exposed by the table
    ''' properties above.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select應付月份統計")> _
    Public Function vsp_Select應付月份統計(<Parameter(DbType:="Char(4)")> ByVal 年月 As String) As ISingleResult(Of A7帳款.vsp_Select應付月份統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 年月)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.vsp_Select應付月份統計結果))
    End Function

    <[Function](Name:="Account.vsp_Select出貨月份對帳")> _
    Public Function vsp_Select出貨月份對帳(<Parameter(DbType:="Char(4)")> ByVal 年月 As String) As ISingleResult(Of A7帳款.VSA出貨帳款)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), 年月)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VSA出貨帳款))
    End Function

    ''' <summary>
    ''' Uses the same DateS and DateD binding and Date typing as Select代工區間對帳. It returns VSA出貨帳款,
    ''' the same type as vsp_Select出貨月份對帳 and the VSA出貨帳款 property, so month and range results can
    ''' feed the same consuming code.
    ''' </summary>
    <[Function](Name:="Account.vsp_Select出貨區間對帳")> _
    Public Function vsp_Select出貨區間對帳(<Parameter(Name:="DateS", DbType:="Date")> ByVal dateS As System.Nullable(Of Date), <Parameter(Name:="DateD", DbType:="Date")> ByVal dateD As System.Nullable(Of Date)) As ISingleResult(Of A7帳款.VSA出貨帳款)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), dateS, dateD)
        Return CType(result.ReturnValue, ISingleResult(Of A7帳款.VSA出貨帳款))
    End Function

#End Region

End Class
