' Stand-in for the maker's library under its older name (Pridania): the same types as Vic,
' reached through inheritance or forwarding so the code exists once. Written from the callers in
' frm.A1. (Pridania.DataV.VConnStringBuilder is in VicDataMath.vb.)
Imports System.Data.Sql
Imports System.Runtime.CompilerServices

Namespace Pridania
    Public Enum E0_操作模式
        預設 = Vic.E0_操作模式.預設
        新增 = Vic.E0_操作模式.新增
        修改 = Vic.E0_操作模式.修改
        刪除 = Vic.E0_操作模式.刪除
        查詢 = Vic.E0_操作模式.查詢
    End Enum
    Public Enum E0_發包方式
        自製 = Vic.E0_發包方式.自製
        外包 = Vic.E0_發包方式.外包
    End Enum
    Public Enum EI_訂單分帳
        X稅票 = Vic.EI_訂單分帳.X稅票
        T轉廠 = Vic.EI_訂單分帳.T轉廠
        E貿易 = Vic.EI_訂單分帳.E貿易
        N三不 = Vic.EI_訂單分帳.N三不
    End Enum
    Public Enum E_FormatString
        無 = Vic.E_FormatString.無
        YYYYMMDDHHMM000 = Vic.E_FormatString.YYYYMMDDHHMM000
    End Enum

    Public Class frm最底層
        Inherits Vic.frm最底層
    End Class

    Public Class frm基底增修
        Inherits Vic.frm基底增修
        Public Shadows Property v1操作模式 As E0_操作模式
            Get
                Return CType(MyBase.v1操作模式, E0_操作模式)
            End Get
            Set(ByVal value As E0_操作模式)
                MyBase.v1操作模式 = CType(value, Vic.E0_操作模式)
            End Set
        End Property
    End Class

    Public Class PridaniaLabel
        Inherits Vic.VicLabel
    End Class
    Public Class PridaniaRich
        Inherits Vic.VicRich
    End Class
    Public Class PridaniaText
        Inherits Vic.VicText
    End Class
    Public Class VBindingToolBar
        Inherits Vic.VBindingToolBar
    End Class
    Public Class VDataGridView
        Inherits Vic.VDataGridView
        Public Overloads Sub vSetColumn(ByVal index As Integer, ByVal dataPropertyName As String, ByVal width As Integer,
                                        ByVal format As E_FormatString, Optional ByVal header As String = Nothing)
            MyBase.vSetColumn(index, dataPropertyName, width, CType(format, Vic.E_FormatString), header)
        End Sub
    End Class

    Public Module VFunction
        Public Const vbKeyReturn As Integer = 13
        Public Property ConnString As String
            Get
                Return Vic.VFunction.ConnString
            End Get
            Set(ByVal value As String)
                Vic.VFunction.ConnString = value
            End Set
        End Property
        Public Function IsNull(Of T)(ByVal value As Object, ByVal [default] As T) As T
            Return Vic.VFunction.IsNull(Of T)(value, [default])
        End Function
    End Module

    Public Module Func
        Public Function StartOpen(ByVal path As String) As Boolean
            Return Vic.Func.StartOpen(path)
        End Function
    End Module

    Public Module Mai_Module
        Public Property Mai_軟體識別 As String
            Get
                Return Vic.Mai_Module.Mai_軟體識別
            End Get
            Set(ByVal value As String)
                Vic.Mai_Module.Mai_軟體識別 = value
            End Set
        End Property
        Public Function Mai_現在時間() As Date
            Return Vic.Mai_Module.Mai_現在時間()
        End Function
    End Module

    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module Win32
    End Module
    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module ToolsMsg
    End Module
End Namespace

Namespace Pridania.Win
    ''' <summary>Imported by callers, nothing used.</summary>
    Public Module Forms6
    End Module
End Namespace

Namespace Pridania.DataV
    Public Enum E_登入驗證模式
        WIN = Vic.DataV.E_登入驗證模式.WIN
        SQL = Vic.DataV.E_登入驗證模式.SQL
    End Enum

    Public Module DataV
        ''' <summary>
        ''' "server\instance" names of the SQL Server instances the LAN announces. Mono has no SQL Browser
        ''' scan (GetDataSources throws NotImplementedException): no server is found there.
        ''' </summary>
        Public Function GetSQLServers() As String()
            Dim list As New List(Of String)
            Dim dt As DataTable
            Try
                dt = SqlDataSourceEnumerator.Instance.GetDataSources()
            Catch ex As NotImplementedException
                Return list.ToArray()
            End Try
            For Each r As DataRow In dt.Rows
                Dim name = r("ServerName").ToString()
                Dim inst = If(TypeOf r("InstanceName") Is DBNull, "", r("InstanceName").ToString())
                list.Add(If(inst = "", name, name & "\" & inst))
            Next
            Return list.ToArray()
        End Function
    End Module
End Namespace
