' Define two result-row classes for LINQ to SQL that are bound to no table: each property carries
' a Column attribute whose Storage names its private field, so a result set with matching column
' names is copied straight into the fields without running the setters. The first holds a single
' integer column; the second holds seven columns of one row, including two NVarChar(4000) strings.
' The setters store a value only when it differs, using String.Equals for strings and
' Nullable.Equals for the nullable SmallInt.
Namespace DC17
''' <summary>
''' Its only column, 序號, is Int NOT NULL, so a result row always supplies an Integer and a new
''' object starts at 0.
''' </summary>
Public Class vsp_Insert印品分類結果
    Private _序號 As Integer
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_序號", DBType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me._序號 = value
            End If
        End Set
    End Property
End Class

Public Class vsp_Select印品下階結果
    Private _序號 As Integer
    Private _項目 As String
    Private _合圖雕 As Byte
    ''' <summary>
    ''' 階層S and 父階層S are nullable NVarChar(4000) strings; the setters copy them whole and do not
    ''' parse them.
    ''' </summary>
    Private _階層S As String
    Private _父階層S As String
    Private _階層數 As System.Nullable(Of Short)
    Private _停用 As Boolean

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_序號", DBType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._序號 = value) _
                        = False) Then
                Me._序號 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_項目", DBType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = False) Then
                Me._項目 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_合圖雕", DBType:="TinyInt NOT NULL")> _
    Public Property 合圖雕() As Byte
        Get
            Return Me._合圖雕
        End Get
        Set(ByVal value As Byte)
            If ((Me._合圖雕 = value) _
                        = False) Then
                Me._合圖雕 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_階層S", DBType:="NVarChar(4000)")> _
    Public Property 階層S() As String
        Get
            Return Me._階層S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._階層S, value) = False) Then
                Me._階層S = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_父階層S", DBType:="NVarChar(4000)")> _
    Public Property 父階層S() As String
        Get
            Return Me._父階層S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._父階層S, value) = False) Then
                Me._父階層S = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_階層數", DBType:="SmallInt")> _
    Public Property 階層數() As System.Nullable(Of Short)
        Get
            Return Me._階層數
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Nullable.Equals is needed here because = with Nothing on either side yields Nothing,
            ' which If treats as False, so switching between Nothing and a number would be
            ' skipped.
            If (Me._階層數.Equals(value) = False) Then
                Me._階層數 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_停用", DBType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) _
                        = False) Then
                Me._停用 = value
            End If
        End Set
    End Property
End Class
End Namespace
