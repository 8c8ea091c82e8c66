' Exposes a typed PP印品 dataset row through read-only or simple properties, returning "" or False
' where a nullable column holds null. GetRow turns a DataRowView, such as a binding source's
' current item, into this wrapper, and GetPAB對應 looks up related processing mappings through a
' LINQ to SQL data context.
Imports System.Data.Linq
Imports Vic.VicLINQ

Namespace A22價目
Public Class PP分類Row

    Private m_row As Ds合版價目.PP印品Row
    Friend Sub New(ByVal row As Ds合版價目.PP印品Row)
        Me.m_row = row
    End Sub

    Friend ReadOnly Property PA1() As Ds合版價目.PA1主階Row
        Get
            Return Me.m_row.PA1主階Row
        End Get
    End Property

    Friend ReadOnly Property PA2() As Ds合版價目.PA2尾階Row
        Get
            Return Me.m_row.PA2尾階Row
        End Get
    End Property

    Public ReadOnly Property 序號() As Integer
        Get
            Return Me.m_row.序號
        End Get
    End Property

    Public Property 項目() As String
        Get
            Return Me.m_row.項目
        End Get
        Set(ByVal value As String)
            Me.m_row.項目 = value
        End Set
    End Property

    Public ReadOnly Property 資料型態() As frm.A1.E3_資料型態
        Get
            ' The stored value is parsed into the E3_資料型態 enum each time the property is read.
            Return Vic.Func.EnumParse(Of frm.A1.E3_資料型態)(Me.m_row.資料型態)
        End Get
    End Property

    Public ReadOnly Property 檔名代號() As String
        Get
            If Me.m_row.Is檔名代號Null Then Return ""
            Return Me.m_row.檔名代號
        End Get
    End Property

    Public ReadOnly Property 公版() As Boolean
        Get
            If Me.m_row.Is公版Null Then Return False
            Return Me.m_row.公版
        End Get
    End Property

    Public ReadOnly Property 大圖() As Boolean
        Get
            If Me.m_row.Is大圖Null Then Return False
            Return Me.m_row.大圖
        End Get
    End Property

    Public ReadOnly Property 階層數() As Integer
        Get
            Return Me.m_row.階層數
        End Get
    End Property

    Public ReadOnly Property 順序() As Integer
        Get
            Return Me.m_row.順序
        End Get
    End Property

    Friend ReadOnly Property PPRow() As Ds合版價目.PP印品Row
        Get
            Return Me.m_row
        End Get
    End Property

    Public Function GetPAB對應() As EntitySet(Of PAB加工對應)
        Dim gp As Integer = Me.m_row.序號

        ' Finds the PP階層 entity whose 序號 matches this row and returns its PAB加工對應 set.
        Using dc As DC價目DataContext = New DC價目DataContext(Vic.VFunction.ConnString)
            Return dc.PP階層.SingleOrDefault(Function(r) r.序號 = gp).PAB加工對應
        End Using
    End Function

    ''' <summary>
    ''' Returns Nothing unless the object is a DataRowView whose row is a PP印品Row.
    ''' </summary>
    Public Shared Function GetRow(ByVal row As Object) As PP分類Row
        Dim rv As DataRowView = TryCast(row, DataRowView)
        If rv IsNot Nothing Then
            Dim prow As Ds合版價目.PP印品Row = TryCast(rv.Row, Ds合版價目.PP印品Row)
            If prow IsNot Nothing Then Return New PP分類Row(prow)
        End If
        Return Nothing
    End Function

End Class
End Namespace
