' Receives the result rows of vsp_Select印品紙重磅數 in a plain class mapped only by ColumnAttribute,
' each column matched by property name. Apart from PP序號 and 計價參考, every column allows NULL, so
' those properties use String or Nullable types and a missing value reads as Nothing. LINQ to SQL
' fills the Storage fields directly. The setters, which write only on a difference, apply to
' values assigned in code.
Namespace A22價目
''' <summary>
'''vsp_Select印品紙重磅數 結果
''' </summary>
''' <remarks>
''' </remarks>
Public Class vsp_Select印品紙重磅數結果

#Region " 元件成員 "

    Private _PP序號 As Integer
    ''' <summary>
    ''' NVarChar(MAX) sets no practical length limit, so 品名 can be any length the String holds.
    ''' </summary>
    Private _品名 As String
    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte, so 計價參考 is always 0 to 255 and never Nothing.
    ''' </summary>
    Private _計價參考 As Byte
    Private _參考序號 As System.Nullable(Of Integer)
    ''' <summary>
    ''' SmallMoney spans -214,748.3648 to 214,748.3647 with four decimal places, all held exactly by
    ''' Decimal.
    ''' </summary>
    Private _倍率金額 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' 預設廠商 has the same VarChar(8) width as 廠商代號 in the other classes, but here it may be Nothing.
    ''' </summary>
    Private _預設廠商 As String
    Private _紙重 As System.Nullable(Of Decimal)
    ''' <summary>
    ''' 磅數 arrives as text of up to 30 characters, while 紙重 is numeric. Any arithmetic on 磅數 needs a
    ''' parse first.
    ''' </summary>
    Private _磅數 As String

#End Region

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>
    Public Property PP序號() As Integer
        Get
            Return Me._PP序號
        End Get
        Set(value As Integer)
            If ((Me._PP序號 = value) = False) Then
                Me._PP序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(MAX)")>
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(value As String)
            ' Shared String.Equals handles Nothing on either side without throwing. Replacing
            ' Nothing with an empty string counts as a change.
            If (String.Equals(Me._品名, value) = False) Then
                Me._品名 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價參考", DbType:="TinyInt NOT NULL")>
    Public Property 計價參考() As Byte
        Get
            Return Me._計價參考
        End Get
        Set(value As Byte)
            If ((Me._計價參考 = value) = False) Then
                Me._計價參考 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考序號", DbType:="Int")>
    Public Property 參考序號() As System.Nullable(Of Integer)
        Get
            Return Me._參考序號
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nothing-to-Nothing is skipped. Nothing-to-a-number, or the reverse, is written.
            If (Me._參考序號.Equals(value) = False) Then
                Me._參考序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_倍率金額", DbType:="SmallMoney")>
    Public Property 倍率金額() As System.Nullable(Of Decimal)
        Get
            Return Me._倍率金額
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._倍率金額.Equals(value) = False) Then
                Me._倍率金額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預設廠商", DbType:="VarChar(8)")>
    Public Property 預設廠商() As String
        Get
            Return Me._預設廠商
        End Get
        Set(value As String)
            If (String.Equals(Me._預設廠商, value) = False) Then
                Me._預設廠商 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙重", DbType:="Decimal(0,0)")>
    Public Property 紙重() As System.Nullable(Of Decimal)
        Get
            Return Me._紙重
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._紙重.Equals(value) = False) Then
                Me._紙重 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(30)")>
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(value As String)
            If (String.Equals(Me._磅數, value) = False) Then
                Me._磅數 = value
            End If
        End Set
    End Property

End Class
End Namespace
