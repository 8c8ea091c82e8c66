' Declares the controls and state of a form derived from frm最底層傳檔, and disposes its component
' container on close. The public Ret_ fields are exposed for other code to read. Private fields
' hold two LINQ data contexts, pricing data tiers, binding sources and selection collections.
' Every field initializer runs when the object is built, before the constructor calls
' InitializeComponent.
Imports Vic
Imports OK.Function
Imports System.ComponentModel
Imports OK
Imports System.Data.Linq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class A12華山傳檔更名Form
    Inherits frm最底層傳檔

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' Components are disposed only on an explicit Dispose (disposing True), not during
            ' finalization, and only if the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so methods can attach to its events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents vvLabel加工項目 As System.Windows.Forms.Label
    Friend WithEvents VicText送貨地點 As Vic.VicText
    Friend WithEvents vvBtn放大圖片 As System.Windows.Forms.Button
    Friend WithEvents vvChk代寄 As System.Windows.Forms.CheckBox
    Friend WithEvents vvPanel計算費用 As System.Windows.Forms.Panel
    Friend WithEvents vv91Label印刷費 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents vv9Label幣別 As System.Windows.Forms.Label
    Friend WithEvents vv91Label總計 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents vv91Label稅額 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents vv91Label加工費 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vvBtn計算費用 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents vvPictureBoxA As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

#Region " 回傳變數 "
    ''' <summary>
    ''' Every return value starts as an empty string, zero or False.
    ''' </summary>
    Public Ret_新檔紀錄 As String = ""
    Public Ret_新檔全名 As String = "" '新檔名加副檔名
    Public Ret_PP序號 As Integer = 0
    Public Ret_免運費 As Boolean = False
    Public Ret_單位 As String = ""
    ''' <summary>
    ''' The reference-typed return values (Ret_Bs加工對應, Ret_Lst序, Ret_LstCHK) start as Nothing, so
    ''' readers must check for Nothing.
    ''' </summary>
    Public Ret_Bs加工對應 As BindingSource
    Public Ret_樣式 As String = ""
    Public Ret_模大 As String = ""
    Public Ret_種數 As String = ""
    Public Ret_數量 As String = ""
    Public Ret_X12序號 As Integer = 0
    Public Ret_品名規格 As String = ""
    Public Ret_摘要 As String = ""
    Public Ret_說明 As String = ""
    Public Ret_雙面 As Boolean = False
    Public Ret_美工序號 As Integer = 0
    Public Ret_大圖 As Boolean = False
    Public Ret_尺寸 As String = ""
    Public Ret_送貨方式 As Integer = 0
    Public Ret_補做 As Boolean = False
    Public Ret_Lst序 As List(Of Integer)
    Public Ret_LstCHK As List(Of CheckBox)
#End Region

    ''' <summary>
    ''' Both data contexts open against the same ConnString as soon as the form object is
    ''' constructed.
    ''' </summary>
    Private m_Dc訂單 As New OK.DC訂單DataContext(ConnString)
    Private m_Dc價目 As New OK.DC價目DataContext(ConnString) '標準(複版,非複價格)
    Private m_取至階層數 As Integer = 1
    Private m_主階ing As Boolean = False
    Private m_尾階ing As Boolean = False
    ''' <summary>
    ''' This list and the dictionary below are created eagerly, so they are never Nothing.
    ''' </summary>
    Private m_Lst已選加工的序 As New List(Of Integer)
    Private m_Dict As New Dictionary(Of Integer, Integer())
    Private m_DictTit As Integer = 0
    ''' <summary>
    ''' m_City and m_ds合版 are declared WithEvents, so their events can be handled with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents m_City As New City_Class(ConnString)
    Private m_Iss開始秀圖 As Boolean = False
    Private m_ds加工 As OK.A22價目.加工DataTier
    Private m_bs對應 As BindingSource
    Private WithEvents m_ds合版 As OK.A22價目.合版DataTier
    Private m_bs價格 As BindingSource

    Private m_bs分類 As New List(Of BindingSource)
    Private m_大分類 As OK.A22價目.PA1主階
    Private m_尾階 As OK.A22價目.PA2尾階
    Private m_尾階序號 As Integer = 0
    Private m_更名 As Class合版更名
    ''' <summary>
    ''' Price selection defaults to MIN and delivery location to 印刷廠.
    ''' </summary>
    Private m_價格區分 As frm.A1.E3_價格區分 = frm.A1.E3_價格區分.MIN
    Private m_送貨地點 As frm.A1.E1_送貨地點 = frm.A1.E1_送貨地點.印刷廠

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
