' Defines a row shape that LINQ to SQL can fill from a query result. The row holds the vendor key
' 廠商代號, the names 廠商簡稱 and 簡稱左, the currency 币別, the tax fields 稅別 and 稅率, the one-character 分帳,
' and four Double amounts: 更早, M3, M2 and M1. There is no Table attribute, so the type is not tied
' to a table and only holds rows that a query returns. Each Column attribute names its backing
' field through Storage, so LINQ to SQL writes those fields directly when it builds a row and
' bypasses the setters; only code that assigns the properties goes through the compare-then-assign
' setters.
Imports System.Data.Linq.Mapping

Imports Microsoft.VisualBasic.Strings

Namespace DC68
    ''' <summary>
    ''' No constructor is declared, so the implicit public parameterless one remains, and LINQ to
    ''' SQL needs it to create each result row before filling the fields.
    ''' </summary>
    Public Class Lsp_未付統計結果

#Region " Constructor "


#End Region

#Region " Private Members "

#End Region

#Region " Public Interface "

#Region " Properties "
        ''' <summary>
        ''' VarChar(8) only describes the column; the setter still accepts a string of any length,
        ''' including Nothing.
        ''' </summary>
        Private _廠商代號 As String
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side, so a Nothing field
                ' compared with a Nothing value gives True and the assignment is skipped; neither
                ' branch raises any change notification.
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property


        Private _廠商簡稱 As String
        ''' <summary>
        ''' NVarChar holds Unicode text, unlike the VarChar key and currency columns.
        ''' </summary>
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property

        Private _币別 As String
        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._币別, value) = False) Then
                    Me._币別 = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Int NOT NULL maps to a non-nullable Integer, so a row whose field was never filled reads
        ''' 0 rather than Nothing.
        ''' </summary>
        Private _稅別 As Integer
        <Column(Storage:="_稅別", DbType:="Int NOT NULL")> _
        Public Property 稅別() As Integer
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Integer)
                If ((Me._稅別 = value) = False) Then
                    Me._稅別 = value
                End If
            End Set
        End Property


        Private _稅率 As Decimal
        <Column(Storage:="_稅率", DbType:="Decimal(0,0) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If ((Me._稅率 = value) = False) Then
                    Me._稅率 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A non-nullable Char mapped to a one-character column; until it is filled it holds
        ''' Chr(0), not a space.
        ''' </summary>
        Private _分帳 As Char
        <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
        Public Property 分帳() As Char
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Char)
                If ((Me._分帳 = value) = False) Then
                    Me._分帳 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 簡稱左 has the same NVarChar(12) mapping and setter shape as 廠商簡稱 but its own backing
        ''' field, so the two values are independent.
        ''' </summary>
        Private _簡稱左 As String
        <Column(Storage:="_簡稱左", DbType:="NVarChar(12)")> _
        Public Property 簡稱左() As String
            Get
                Return Me._簡稱左
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱左, value) = False) Then
                    Me._簡稱左 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 更早, M3, M2 and M1 share the Float NOT NULL mapping onto Double, so each reads 0 until
        ''' filled, and each setter's test is an exact floating-point comparison.
        ''' </summary>
        Private _更早 As Double
        <Column(Storage:="_更早", DbType:="Float NOT NULL")> _
        Public Property 更早() As Double
            Get
                Return Me._更早
            End Get
            Set(ByVal value As Double)
                If ((Me._更早 = value) = False) Then
                    Me._更早 = value
                End If
            End Set
        End Property


        Private _M3 As Double
        <Column(Storage:="_M3", DbType:="Float NOT NULL")> _
        Public Property M3() As Double
            Get
                Return Me._M3
            End Get
            Set(ByVal value As Double)
                If ((Me._M3 = value) = False) Then
                    Me._M3 = value
                End If
            End Set
        End Property

        Private _M2 As Double
        <Column(Storage:="_M2", DbType:="Float NOT NULL")> _
        Public Property M2() As Double
            Get
                Return Me._M2
            End Get
            Set(ByVal value As Double)
                If ((Me._M2 = value) = False) Then
                    Me._M2 = value
                End If
            End Set
        End Property

        Private _M1 As Double
        <Column(Storage:="_M1", DbType:="Float NOT NULL")> _
        Public Property M1() As Double
            Get
                Return Me._M1
            End Get
            Set(ByVal value As Double)
                If ((Me._M1 = value) = False) Then
                    Me._M1 = value
                End If
            End Set
        End Property


#End Region

#End Region

    End Class
End Namespace
