' Provides a LINQ to SQL data context over the system-setting tables: postal county and town
' codes, holidays, accounts, delivery methods and places, stop reasons, print modes, edit locks,
' settings and parameters. Each read-only property returns the context's Table for one mapped
' entity class. Queries written against that Table are translated to SQL and run when enumerated.
' Inserts are queued with InsertOnSubmit and written by SubmitChanges on the same instance. The
' class is partial, and VbClass_A____ adds query helpers to it that use these tables through the
' same connection.
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")> _
Partial Public Class DC11系統設定DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    ''' <summary>
    ''' Shared by every instance built without an explicit mapping source, so the model read from
    ''' the entity classes' attributes is reused instead of being rebuilt per context.
    ''' </summary>
    Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
    
    Public Sub New()
        ' Reads the connection string from the application settings, so a context made this way
        ' always opens the configured database.
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    
    ''' <summary>
    ''' The overloads that take a mapping source use the caller's source and bypass the shared
    ''' field.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public ReadOnly Property X31郵遞區號縣市() As System.Data.Linq.Table(Of DC11.X31郵遞區號縣市)
        Get
            Return Me.GetTable(Of DC11.X31郵遞區號縣市)()
        End Get
    End Property
    
    Public ReadOnly Property X32郵遞區號鄉鎮() As System.Data.Linq.Table(Of DC11.X32郵遞區號鄉鎮)
        Get
            Return Me.GetTable(Of DC11.X32郵遞區號鄉鎮)()
        End Get
    End Property
    
    Public ReadOnly Property 系統設定() As System.Data.Linq.Table(Of DC11.系統設定)
        Get
            Return Me.GetTable(Of DC11.系統設定)()
        End Get
    End Property
    
    Public ReadOnly Property 印刷方式() As System.Data.Linq.Table(Of DC11.印刷方式)
        Get
            Return Me.GetTable(Of DC11.印刷方式)()
        End Get
    End Property
    
    Public ReadOnly Property X99編輯中() As System.Data.Linq.Table(Of DC11.X99編輯中)
        Get
            Return Me.GetTable(Of DC11.X99編輯中)()
        End Get
    End Property
    
    Public ReadOnly Property X01帳號() As System.Data.Linq.Table(Of DC11.X01帳號)
        Get
            Return Me.GetTable(Of DC11.X01帳號)()
        End Get
    End Property
    
    Public ReadOnly Property SS送貨方式() As System.Data.Linq.Table(Of DC11.SS送貨方式)
        Get
            Return Me.GetTable(Of DC11.SS送貨方式)()
        End Get
    End Property
    
    Public ReadOnly Property X12送貨地點() As System.Data.Linq.Table(Of DC11.X12送貨地點)
        Get
            Return Me.GetTable(Of DC11.X12送貨地點)()
        End Get
    End Property
    
    Public ReadOnly Property P06停機原因() As System.Data.Linq.Table(Of DC11.P06停機原因)
        Get
            Return Me.GetTable(Of DC11.P06停機原因)()
        End Get
    End Property
    
    Public ReadOnly Property X33假日日期() As System.Data.Linq.Table(Of DC11.X33假日日期)
        Get
            Return Me.GetTable(Of DC11.X33假日日期)()
        End Get
    End Property
    
    Public ReadOnly Property 系統設定相片() As System.Data.Linq.Table(Of DC11.系統設定相片)
        Get
            Return Me.GetTable(Of DC11.系統設定相片)()
        End Get
    End Property
    
    Public ReadOnly Property 系統設定2() As System.Data.Linq.Table(Of DC11.系統設定2)
        Get
            Return Me.GetTable(Of DC11.系統設定2)()
        End Get
    End Property
    
    Public ReadOnly Property 系統參數() As System.Data.Linq.Table(Of DC11.系統參數)
        Get
            Return Me.GetTable(Of DC11.系統參數)()
        End Get
    End Property
End Class
