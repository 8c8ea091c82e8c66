' Maps rows of VPublic.V異動明細C onto plain objects for LINQ to SQL. Each object holds the 建檔日期/人員/電腦
' and 修改日期/人員/電腦 groups, a 資料表 number, a text key PKeyChar and a 備註. No column is marked
' IsPrimaryKey and the class raises no change events. LINQ to SQL neither tracks nor submits
' changes for an entity without a primary key, so these objects serve reads. Each setter writes
' its field only when the value differs.
Imports OK.A00系統
Namespace A00系統
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="VPublic.V異動明細C")>  _
Partial Public Class V異動明細C
    
    ''' <summary>
    ''' 建檔日期 is nullable while 建檔人員 and 建檔電腦 are NOT NULL, so a row may carry both texts with no
    ''' date, and readers must handle Nothing.
    ''' </summary>
    Private _建檔日期 As System.Nullable(Of Date)
    
    Private _建檔人員 As String
    
    Private _建檔電腦 As String
    
    Private _修改日期 As System.Nullable(Of Date)
    
    Private _修改人員 As String
    
    Private _修改電腦 As String
    
    Private _資料表 As System.Nullable(Of Integer)
    
    Private _PKeyChar As String
    
    Private _備註 As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔日期", DbType:="SmallDateTime")>  _
    Public Property 建檔日期() As System.Nullable(Of Date)
        Get
            Return Me._建檔日期
        End Get
        Set
            ' Nullable Equals finds Nothing against Nothing equal, so nothing is written; Nothing
            ' against any date differs, and the field is replaced.
            If (Me._建檔日期.Equals(Value) = false) Then
                Me._建檔日期 = Value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false only describes the column to the mapping; the setter still stores Nothing
    ''' if given it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔人員", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 建檔人員() As String
        Get
            Return Me._建檔人員
        End Get
        Set
            If (String.Equals(Me._建檔人員, Value) = false) Then
                Me._建檔人員 = Value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_建檔電腦", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 建檔電腦() As String
        Get
            Return Me._建檔電腦
        End Get
        Set
            If (String.Equals(Me._建檔電腦, Value) = false) Then
                Me._建檔電腦 = Value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' 修改日期 is nullable like 建檔日期, while the 修改人員 and 修改電腦 columns are NOT NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改日期", DbType:="SmallDateTime")>  _
    Public Property 修改日期() As System.Nullable(Of Date)
        Get
            Return Me._修改日期
        End Get
        Set
            If (Me._修改日期.Equals(Value) = false) Then
                Me._修改日期 = Value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改人員", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 修改人員() As String
        Get
            Return Me._修改人員
        End Get
        Set
            If (String.Equals(Me._修改人員, Value) = false) Then
                Me._修改人員 = Value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_修改電腦", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property 修改電腦() As String
        Get
            Return Me._修改電腦
        End Get
        Set
            If (String.Equals(Me._修改電腦, Value) = false) Then
                Me._修改電腦 = Value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料表", DbType:="Int")>  _
    Public Property 資料表() As System.Nullable(Of Integer)
        Get
            Return Me._資料表
        End Get
        Set
            If (Me._資料表.Equals(Value) = false) Then
                Me._資料表 = Value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Where V異動明細I has an integer PKeyInt, this view has PKeyChar, nullable text of up to 16
    ''' characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PKeyChar", DbType:="NVarChar(16)")>  _
    Public Property PKeyChar() As String
        Get
            Return Me._PKeyChar
        End Get
        Set
            If (String.Equals(Me._PKeyChar, Value) = false) Then
                Me._PKeyChar = Value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL with up to 60 characters, unlike the nullable 10-character 備註 of 操作紀錄.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60) NOT NULL", CanBeNull:=false)>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, Value) = false) Then
                Me._備註 = Value
            End If
        End Set
    End Property
End Class
End Namespace
