Partial Public Class Ds合版價目
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsp_Select印品紙重磅數DataTable
        Inherits Global.System.Data.TypedTableBase(Of vsp_Select印品紙重磅數Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ds合版價目 = New Ds合版價目()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vsp_Select印品紙重磅數DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PA1主階Row
        Inherits Global.System.Data.DataRow
        
        Private tablePA1主階 As PA1主階DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePA1主階 = CType(Me.Table,PA1主階DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tablePA1主階.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tablePA1主階.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 單位() As String
            Get
                Return CType(Me(Me.tablePA1主階.單位Column),String)
            End Get
            Set
                Me(Me.tablePA1主階.單位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 任意數量() As Boolean
            Get
                Return CType(Me(Me.tablePA1主階.任意數量Column),Boolean)
            End Get
            Set
                Me(Me.tablePA1主階.任意數量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格表() As Byte
            Get
                Return CType(Me(Me.tablePA1主階.價格表Column),Byte)
            End Get
            Set
                Me(Me.tablePA1主階.價格表Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格區分() As Byte
            Get
                Return CType(Me(Me.tablePA1主階.價格區分Column),Byte)
            End Get
            Set
                Me(Me.tablePA1主階.價格區分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 類型() As Byte
            Get
                Return CType(Me(Me.tablePA1主階.類型Column),Byte)
            End Get
            Set
                Me(Me.tablePA1主階.類型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 免運費() As Boolean
            Get
                Return CType(Me(Me.tablePA1主階.免運費Column),Boolean)
            End Get
            Set
                Me(Me.tablePA1主階.免運費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 說明() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA1主階.說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA1主階' 中資料行 '說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA1主階.說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 點數() As Decimal
            Get
                Return CType(Me(Me.tablePA1主階.點數Column),Decimal)
            End Get
            Set
                Me(Me.tablePA1主階.點數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格位數() As Integer
            Get
                Return CType(Me(Me.tablePA1主階.價格位數Column),Integer)
            End Get
            Set
                Me(Me.tablePA1主階.價格位數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 價格取捨() As Byte
            Get
                Return CType(Me(Me.tablePA1主階.價格取捨Column),Byte)
            End Get
            Set
                Me(Me.tablePA1主階.價格取捨Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公版() As Boolean
            Get
                Return CType(Me(Me.tablePA1主階.公版Column),Boolean)
            End Get
            Set
                Me(Me.tablePA1主階.公版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大圖() As Boolean
            Get
                Return CType(Me(Me.tablePA1主階.大圖Column),Boolean)
            End Get
            Set
                Me(Me.tablePA1主階.大圖Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 基本才() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePA1主階.基本才Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA1主階' 中資料行 '基本才' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA1主階.基本才Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is說明Null() As Boolean
            Return Me.IsNull(Me.tablePA1主階.說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set說明Null()
            Me(Me.tablePA1主階.說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is基本才Null() As Boolean
            Return Me.IsNull(Me.tablePA1主階.基本才Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set基本才Null()
            Me(Me.tablePA1主階.基本才Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPP印品Rows() As PP印品Row()
            If (Me.Table.ChildRelations("PA1_PP") Is Nothing) Then
                Return New PP印品Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PA1_PP")),PP印品Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PA2尾階Row
        Inherits Global.System.Data.DataRow
        
        Private tablePA2尾階 As PA2尾階DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePA2尾階 = CType(Me.Table,PA2尾階DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP序號() As Integer
            Get
                Return CType(Me(Me.tablePA2尾階.PP序號Column),Integer)
            End Get
            Set
                Me(Me.tablePA2尾階.PP序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品名() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '品名' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 檔名代號() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.檔名代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '檔名代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.檔名代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計價參考() As Byte
            Get
                Return CType(Me(Me.tablePA2尾階.計價參考Column),Byte)
            End Get
            Set
                Me(Me.tablePA2尾階.計價參考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 參考序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.參考序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '參考序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.參考序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 倍率金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.倍率金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '倍率金額' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.倍率金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 說明() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.說明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '說明' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.說明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 額外選單() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.額外選單Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '額外選單' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.額外選單Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 耗材費() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.耗材費Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '耗材費' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.耗材費Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 列印寬度() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.列印寬度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '列印寬度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.列印寬度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 損耗寬度() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.損耗寬度Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '損耗寬度' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.損耗寬度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1序號() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.M1序號Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 'M1序號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.M1序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 免運費金額() As Integer
            Get
                Return CType(Me(Me.tablePA2尾階.免運費金額Column),Integer)
            End Get
            Set
                Me(Me.tablePA2尾階.免運費金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 預設廠商() As String
            Get
                Try 
                    Return CType(Me(Me.tablePA2尾階.預設廠商Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PA2尾階' 中資料行 '預設廠商' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePA2尾階.預設廠商Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品名Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品名Null()
            Me(Me.tablePA2尾階.品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is檔名代號Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.檔名代號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set檔名代號Null()
            Me(Me.tablePA2尾階.檔名代號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is參考序號Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.參考序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set參考序號Null()
            Me(Me.tablePA2尾階.參考序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is倍率金額Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.倍率金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set倍率金額Null()
            Me(Me.tablePA2尾階.倍率金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is說明Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.說明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set說明Null()
            Me(Me.tablePA2尾階.說明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is額外選單Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.額外選單Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set額外選單Null()
            Me(Me.tablePA2尾階.額外選單Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is耗材費Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.耗材費Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set耗材費Null()
            Me(Me.tablePA2尾階.耗材費Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is列印寬度Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.列印寬度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set列印寬度Null()
            Me(Me.tablePA2尾階.列印寬度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is損耗寬度Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.損耗寬度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set損耗寬度Null()
            Me(Me.tablePA2尾階.損耗寬度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM1序號Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.M1序號Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM1序號Null()
            Me(Me.tablePA2尾階.M1序號Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is預設廠商Null() As Boolean
            Return Me.IsNull(Me.tablePA2尾階.預設廠商Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set預設廠商Null()
            Me(Me.tablePA2尾階.預設廠商Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPP印品Rows() As PP印品Row()
            If (Me.Table.ChildRelations("PA2_PP") Is Nothing) Then
                Return New PP印品Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PA2_PP")),PP印品Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PP印品Row
        Inherits Global.System.Data.DataRow
        
        Private tablePP印品 As PP印品DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePP印品 = CType(Me.Table,PP印品DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 序號() As Integer
            Get
                Return CType(Me(Me.tablePP印品.序號Column),Integer)
            End Get
            Set
                Me(Me.tablePP印品.序號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目() As String
            Get
                Return CType(Me(Me.tablePP印品.項目Column),String)
            End Get
            Set
                Me(Me.tablePP印品.項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 資料型態() As Byte
            Get
                Return CType(Me(Me.tablePP印品.資料型態Column),Byte)
            End Get
            Set
                Me(Me.tablePP印品.資料型態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 階層S() As String
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.階層SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '階層S' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.階層SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 父階層S() As String
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.父階層SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '父階層S' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.父階層SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 階層數() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.階層數Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '階層數' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.階層數Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 'Order' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 檔名代號() As String
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.檔名代號Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '檔名代號' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.檔名代號Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公版() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.公版Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '公版' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.公版Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大圖() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.大圖Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '大圖' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.大圖Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順序() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePP印品.順序Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PP印品' 中資料行 '順序' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePP印品.順序Column) = value
            End Set
        End Property
        
    End Class
    
End Class
