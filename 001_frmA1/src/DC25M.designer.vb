#If 1 Then
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="calrafen")>  _
Partial Public Class DC25製程估價DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
  #Region "Extensibility Method Definitions"
	Partial Private Sub OnCreated()
	End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(Global.frm.A1.My.MySettings.Default.承興印刷ConnectionString, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property B0B估價編號() As System.Data.Linq.Table(Of DC25.B0B估價編號)
		Get
			Return Me.GetTable(Of DC25.B0B估價編號)
		End Get
	End Property
	
	Public ReadOnly Property B9B估價明細() As System.Data.Linq.Table(Of DC25.B9B估價明細)
		Get
			Return Me.GetTable(Of DC25.B9B估價明細)
		End Get
	End Property
	
    Public ReadOnly Property B9A群組估價() As System.Data.Linq.Table(Of DC25.B9A群組估價)
        Get
            Return Me.GetTable(Of DC25.B9A群組估價)
        End Get
    End Property

    Public ReadOnly Property B9A群組明細() As System.Data.Linq.Table(Of DC25.B9A群組明細)
        Get
            Return Me.GetTable(Of DC25.B9A群組明細)
        End Get
    End Property

	Public ReadOnly Property B1B估價一般明細() As System.Data.Linq.Table(Of DC25.B1B估價一般明細)
		Get
			Return Me.GetTable(Of DC25.B1B估價一般明細)
		End Get
	End Property

	Public ReadOnly Property B2B估價面積明細() As System.Data.Linq.Table(Of DC25.B2B估價面積明細)
		Get
			Return Me.GetTable(Of DC25.B2B估價面積明細)
		End Get
	End Property

    Public ReadOnly Property B3B估價紙張明細() As System.Data.Linq.Table(Of DC25.B3B估價紙張明細)
        Get
            Return Me.GetTable(Of DC25.B3B估價紙張明細)
        End Get
    End Property

	Public ReadOnly Property B5B估價裝訂明細() As System.Data.Linq.Table(Of DC25.B5B估價裝訂明細)
		Get
			Return Me.GetTable(Of DC25.B5B估價裝訂明細)
		End Get
	End Property
	
    Public ReadOnly Property V9B估價明細() As System.Data.Linq.Table(Of DC25.V9B估價明細)
        Get
            Return Me.GetTable(Of DC25.V9B估價明細)
        End Get
    End Property

	Public ReadOnly Property V3B估價紙張明細() As System.Data.Linq.Table(Of DC25.V3B估價紙張明細)
		Get
			Return Me.GetTable(Of DC25.V3B估價紙張明細)
        End Get
    End Property

    Public ReadOnly Property B0B1估價另計() As System.Data.Linq.Table(Of DC25.B0B1估價另計)
        Get
            Return Me.GetTable(Of DC25.B0B1估價另計)
        End Get
    End Property

    Public ReadOnly Property B0B2估價合版() As System.Data.Linq.Table(Of DC25.B0B2估價合版)
        Get
            Return Me.GetTable(Of DC25.B0B2估價合版)
        End Get
    End Property

    Public ReadOnly Property B4B估價印刷明細() As System.Data.Linq.Table(Of DC25.B4B估價印刷明細)
        Get
            Return Me.GetTable(Of DC25.B4B估價印刷明細)
        End Get
    End Property

	Public ReadOnly Property V4B估價印刷明細() As System.Data.Linq.Table(Of DC25.V4B估價印刷明細)
		Get
			Return Me.GetTable(Of DC25.V4B估價印刷明細)
		End Get
    End Property
    Public Function New估價編號(ByVal lno As String) As String
        Dim apm As String = lno
        Dim rs = From r In B0B估價編號 Where r.估價編號 Like apm + "*" Order By r.估價編號 Descending Select r.估價編號
        If rs.Count > 0 Then
            Dim no As String = Left(rs.First, 10)
            Dim i As Integer = CInt(Val(Microsoft.VisualBasic.Right(no, 4))) + 1
            Return apm & i.ToString("0000")
        Else
            Return apm & "0001"
        End If
    End Function
    Public Function New估價續編(ByVal no As String) As String
        Dim apn As String = no
        If String.IsNullOrEmpty(apn) Then Return apn
        If apn.Length > 10 Then
            apn = Left(apn, 10)
        End If

        Dim rs = From r In B0B估價編號 Where r.估價編號 Like apn + "*" Order By r.估價編號 Descending Select r.估價編號
        If rs.Count = 0 Then Return String.Empty  '表示原單號已失效.

        Dim lastNo As String = rs.First
        If lastNo.Length = 10 Then
            Return apn & ".1"
        Else
            Dim lst As String = Microsoft.VisualBasic.Right(lastNo, 1)
            Select Case lst
                Case "9"
                    Return apn & ".A"
                Case "Z"
                    Return String.Empty
                Case Else
                    Return apn & "." & Chr(Asc(lst) + 1)
            End Select
        End If
    End Function

    Public Function Take_估價_另計金額(ByVal ss編號 As String) As Integer
        Dim ssNO = ss編號
        Dim amts() As Decimal
        Dim total As Integer = 0
        amts = (From r In B0B1估價另計 Where r.估價編號 = ssNO Select r.金額).ToArray
        If amts.Length > 0 Then
            For i As Integer = 0 To amts.Length - 1
                total += CInt(amts(i))
            Next
        End If

        Return total
    End Function
    Public Function Take_估價合版_送貨地址S(ByVal ss估價編號 As String) As String
        Dim ssNo = ss估價編號
        Dim rr = B0B2估價合版.SingleOrDefault(Function(r) r.估價編號 = ssNo)
        Dim li As Byte
        Dim ss As String = ""
        If rr IsNot Nothing Then
            li = rr.送貨地址
            ss = li.ToString
        End If

        Return ss
    End Function
    Public Function Take_估價合版_送貨方式(ByVal ss估價編號 As String) As String
        Dim ssno = ss估價編號
        Dim rr = B0B2估價合版.SingleOrDefault(Function(r) r.估價編號 = ssno)
        Dim sd As String = ""
        If rr IsNot Nothing Then
            sd = Vic.VFunction.IsNull(rr.送貨方式, "")
        End If
        Return sd

    End Function
    Public Function Take_估價合版_貨運公司(ByVal ss估價編號 As String) As Integer
        Dim ssno = ss估價編號
        Dim rr = B0B2估價合版.SingleOrDefault(Function(r) r.估價編號 = ssno)
        Dim li As Integer = 0
        If rr IsNot Nothing Then
            li = rr.貨運公司
        End If
        Return li
    End Function
	
End Class
#End If
