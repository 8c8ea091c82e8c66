' Defines three plain result shapes whose properties carry LINQ to SQL column mappings but no
' table mapping and no change notification. Lsp_M3材料配方結果 pairs two M1序號 values with a quantity,
' item details and a separate price; the two Lsp_MS3 classes hold the same item columns with a 來源
' code and a nullable 總數量, one led by 分類 and 分類2, the other by 領料部門. The mapper fills the private
' fields through the Storage names, and the guarded setters only assign, so the objects are simple
' holders with no events or validation.
Namespace DC51
    ''' <summary>
    ''' Has no Table attribute and implements no notification interface, so the mapper cannot insert
    ''' or update it as a table row; its setters still allow edits in memory.
    ''' </summary>
    Public Class Lsp_M3材料配方結果
        Private _M1序號P As Integer

        ''' <summary>
        ''' Storage points the mapper at _M1序號P, so loaded values bypass the setter; M1序號P and M1序號C
        ''' are separate Int columns, neither marked as a key, and nothing here keeps rows unique.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號P", DbType:="Int NOT NULL")> _
        Public Property M1序號P() As Integer
            Get
                Return Me._M1序號P
            End Get
            Set(ByVal value As Integer)
                ' The check guards only the assignment; with no events to raise, setting an equal
                ' value and setting a different one end in the same state.
                If ((Me._M1序號P = value) = False) Then
                    Me._M1序號P = value
                End If
            End Set
        End Property

        Private _M1序號C As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號C", DbType:="Int NOT NULL")> _
        Public Property M1序號C() As Integer
            Get
                Return Me._M1序號C
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號C = value) = False) Then
                    Me._M1序號C = value
                End If
            End Set
        End Property

        Private _數量 As Decimal

        ''' <summary>
        ''' SmallMoney maps to Decimal with four places after the point and a range of about
        ''' ±214,748, so values read from it stay inside those bounds; values set in code are not
        ''' checked.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="SmallMoney NOT NULL")> _
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) = False) Then
                    Me._數量 = value
                End If
            End Set
        End Property

        Private _料號 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                ' String.Equals is ordinal, so "abc" and "ABC" count as different and the field is
                ' replaced; Nothing and "" also count as different.
                If (String.Equals(Me._料號, value) = False) Then
                    Me._料號 = value
                End If
            End Set
        End Property

        Private _品名規格 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me._品名規格 = value
                End If
            End Set
        End Property

        Private _分類 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me._分類 = value
                End If
            End Set
        End Property

        Private _分類2 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me._分類2 = value
                End If
            End Set
        End Property

        Private _單位 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me._單位 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL like 數量, so an unset price is 0 rather than Nothing.
        ''' </summary>
        Private _另計單價 As Decimal
        ''' <summary>
        ''' [Get,Set]"另計單價"
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計單價", DbType:="SmallMoney NOT NULL")> _
        Public Property 另計單價() As Decimal
            Get
                Return Me._另計單價
            End Get
            Set(ByVal value As Decimal)
                ' Single-line form of the same guard the other setters use; the result is
                ' identical.
                If ((Me._另計單價 = value) = False) Then Me._另計單價 = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shares 料號, 品名規格, 單位, M1序號, 來源 and 總數量 with Lsp_MS3出庫部門統計結果, which has 領料部門 in place of 分類
    ''' and 分類2; the two are unrelated types, so code handling both cannot pass one where the other
    ''' is expected.
    ''' </summary>
    Public Class Lsp_MS3出庫料號統計結果
        Private _分類 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(20)")> _
        Public Property 分類() As String
            Get
                Return Me._分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類, value) = False) Then
                    Me._分類 = value
                End If
            End Set
        End Property

        Private _分類2 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(20)")> _
        Public Property 分類2() As String
            Get
                Return Me._分類2
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._分類2, value) = False) Then
                    Me._分類2 = value
                End If
            End Set
        End Property

        Private _料號 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me._料號 = value
                End If
            End Set
        End Property

        Private _品名規格 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me._品名規格 = value
                End If
            End Set
        End Property

        Private _單位 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me._單位 = value
                End If
            End Set
        End Property

        Private _M1序號 As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me._M1序號 = value
                End If
            End Set
        End Property

        Private _來源 As String

        ''' <summary>
        ''' VarChar(3) NOT NULL with CanBeNull:=False: the mapper expects every row to carry at most
        ''' three non-Unicode characters here, unlike the nullable NVarChar columns around it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源", DbType:="VarChar(3) NOT NULL", CanBeNull:=False)> _
        Public Property 來源() As String
            Get
                Return Me._來源
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來源, value) = False) Then
                    Me._來源 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable because the column allows NULL; a row with no total gives Nothing, not 0, so
        ''' callers summing it must handle HasValue being False.
        ''' </summary>
        Private _總數量 As System.Nullable(Of Decimal)

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總數量", DbType:="Decimal(0,0)")> _
        Public Property 總數量() As System.Nullable(Of Decimal)
            Get
                Return Me._總數量
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Nullable Equals compares presence and value: Nothing against Nothing is equal
                ' and skips the assignment, while Nothing against 0 is unequal and stores 0.
                If (Me._總數量.Equals(value) = False) Then
                    Me._總數量 = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same guarded-assignment setters and no notification as the class above; 領料部門 takes the place
    ''' of the 分類 and 分類2 columns of Lsp_MS3出庫料號統計結果.
    ''' </summary>
    Public Class Lsp_MS3出庫部門統計結果
        Private _領料部門 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(20)")> _
        Public Property 領料部門() As String
            Get
                Return Me._領料部門
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._領料部門, value) = False) Then
                    Me._領料部門 = value
                End If
            End Set
        End Property

        Private _料號 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
        Public Property 料號() As String
            Get
                Return Me._料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._料號, value) = False) Then
                    Me._料號 = value
                End If
            End Set
        End Property

        Private _品名規格 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
        Public Property 品名規格() As String
            Get
                Return Me._品名規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名規格, value) = False) Then
                    Me._品名規格 = value
                End If
            End Set
        End Property

        Private _單位 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me._單位 = value
                End If
            End Set
        End Property

        Private _M1序號 As Integer

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")> _
        Public Property M1序號() As Integer
            Get
                Return Me._M1序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._M1序號 = value) = False) Then
                    Me._M1序號 = value
                End If
            End Set
        End Property

        Private _來源 As String

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源", DbType:="VarChar(3) NOT NULL", CanBeNull:=False)> _
        Public Property 來源() As String
            Get
                Return Me._來源
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._來源, value) = False) Then
                    Me._來源 = value
                End If
            End Set
        End Property

        Private _總數量 As System.Nullable(Of Decimal)

        ''' <summary>
        ''' As in the sibling class, Nothing here means the column was NULL for that row, which is
        ''' distinct from a total of 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總數量", DbType:="Decimal(0,0)")> _
        Public Property 總數量() As System.Nullable(Of Decimal)
            Get
                Return Me._總數量
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._總數量.Equals(value) = False) Then
                    Me._總數量 = value
                End If
            End Set
        End Property
    End Class

End Namespace
