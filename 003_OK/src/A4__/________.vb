' Defines a plain row class that LINQ to SQL fills from query results through ColumnAttribute
' mappings. The class has no TableAttribute and raises no change events, so a DataContext has
' nothing to track or submit for it. Each mapped setter stores a value only when it differs, and
' Code128 builds a barcode string from B9C序號 each time it is read.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq

Namespace A4工單
''' <summary>
''' The members line up with result columns by their Storage names. An instance carries one result
''' row.
''' </summary>
Public Class vsp_Select轉發明細結果
    Private _O2序號 As Int32
    Private _B9C序號 As Int32
    Private _訂單號碼 As String
    Private _來源檔名 As String
    Private _品名 As String
    Private _摘要 As String
    Private _廠商代號 As String

    ''' <summary>
    ''' Setters skip equal values but raise no notifications, so the comparison only avoids a
    ''' redundant write.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL")> _
    Public Property O2序號() As Int32
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._O2序號 = value) _
                        = False) Then
                Me._O2序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B9C序號", DbType:="Int NOT NULL")> _
    Public Property B9C序號() As Int32
        Get
            Return Me._B9C序號
        End Get
        Set(ByVal value As Int32)
            If ((Me._B9C序號 = value) _
                        = False) Then
                Me._B9C序號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(20) NOT NULL in this result shape.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me._訂單號碼 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源檔名", DbType:="NVarChar(250)")> _
    Public Property 來源檔名() As String
        Get
            Return Me._來源檔名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._來源檔名, value) = False) Then
                Me._來源檔名 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me._品名 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me._摘要 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' RefreshProperties.All asks bound property views to requery every property when this one
    ''' changes.
    ''' </summary>
    <Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.All)> _
    Public Property Code128() As String
        Get
            ' A new FontEncoder is built on every read, and the result is not cached.
            Dim barcode As New FontEncoder
            ' B9C序號 is zero-padded to at least eight digits before encoding, so 123 becomes
            ' 00000123. A value with more digits is passed in full.
            Return barcode.Code128(_B9C序號.ToString("00000000"), 0, False)
        End Get
        Set(ByVal value As String)

        End Set
    End Property

End Class
End Namespace
