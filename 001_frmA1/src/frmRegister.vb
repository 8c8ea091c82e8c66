' Shows a registration dialog that ties a registration code to the volume serial number of one
' drive. On load, the form reads that serial through WMI, turns it into a 12-digit identifier
' shown to the user, and keeps the raw serial for the OK handler. The OK handler checks the typed
' code against check digits derived from that identifier. The shared functions also work without
' the form, so vIsRegistered repeats the same read-and-check for a stored code. The drive letter
' must be set before the form loads, because Load reads it once.
Imports System.Management
Imports System.Security.Cryptography
Imports System.Text

Public Class frmRegister
    ''' <summary>
    ''' Filled by Load and read by OK_Click; if it were still Nothing, vCheckRegCode would return
    ''' False.
    ''' </summary>
    Private m_diskSN As String                  ' 硬碟序號
    Private m_RegOK As Boolean = False
    Private m_DriverLetter As Char = "C"c       ' 硬碟磁區符號
    ''' <summary>
    ''' 註冊碼
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property vRegCode() As String
        Get
            Return RegCodeTextBox.Text
        End Get
    End Property
    ''' <summary>
    ''' 使用者
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property vRegUser() As String
        Get
            Return RegUserTextBox.Text
        End Get
    End Property
#Region "宣告 <硬碟磁區Letter>"
    ''' <summary>
    ''' 設定/讀取 硬碟磁區符號
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("範例科技"), _
    System.ComponentModel.Description("識別碼來源的磁碟機代號"), _
    System.ComponentModel.DefaultValue("C"c)> _
    Public Property vDriveLetter() As Char
        Get
            Return m_DriverLetter
        End Get
        Set(ByVal Value As Char)
            ' Non-letter values are ignored and the previous letter (C by default) is kept.
            If Char.IsLetter(Value) Then
                m_DriverLetter = Value
            End If
        End Set
    End Property
#End Region
    ''' <summary>
    ''' 取得硬碟序號
    ''' </summary>
    ''' <param name="driveLetter"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function vGetDiskSerialNumber(ByVal driveLetter As Char) As String
        Dim objPath As String
        Dim disk As ManagementObject
        Dim vid As String

        ' WMI object path keyed by the drive's DeviceID, e.g. Win32_LogicalDisk='C:'.
        objPath = String.Format("Win32_LogicalDisk='{0}:'", driveLetter)
        disk = New ManagementObject(objPath)
        ' VolumeSerialNumber comes back as a hex string, which vConvertDsikSN parses.
        vid = CStr(disk.Item("VolumeSerialNumber"))
        Return vid
    End Function
    ''' <summary>
    ''' 將硬碟序號轉成識別碼
    ''' </summary>
    ''' <param name="diskSn">硬碟序號</param>
    ''' <returns>識別碼</returns>
    ''' <remarks></remarks>
    Public Shared Function vConvertDsikSN(ByVal diskSn As String) As String
        ' Reads the hex serial as an unsigned 32-bit number, writes it in decimal, appends a fixed
        ' digit suffix and keeps 12 characters; e.g. "1A2B3C4D" gives 439041101, then
        ' "439041101240".
        Return (Convert.ToUInt32(diskSn, 16).ToString & "24061984").Substring(0, 12)
    End Function
    ''' <summary>
    ''' 使用Sha1編碼法產生雜湊碼
    ''' </summary>
    ''' <param name="source">原始資料</param>
    ''' <returns>Base64 字串</returns>
    ''' <remarks></remarks>
    Public Shared Function vGenerateHashCode(ByVal source As String) As String
        Dim hash As HashAlgorithm
        Dim hashdata() As Byte
        Dim result() As Byte

        ' SHA-1 over the UTF-8 bytes gives 20 bytes, which become a 28-character Base64 string;
        ' the other methods here don't call it.
        hash = New SHA1CryptoServiceProvider()
        hashdata = Encoding.UTF8.GetBytes(source)
        result = hash.ComputeHash(hashdata)
        Return Convert.ToBase64String(result)
    End Function
    ''' <summary>
    ''' 檢查註冊碼正確性
    ''' </summary>
    ''' <param name="diskSN">硬碟序號</param>
    ''' <param name="regCode">註冊碼</param>
    ''' <returns>True：註冊碼正確</returns>
    ''' <remarks></remarks>
    Public Shared Function vCheckRegCode(ByVal diskSN As String, ByVal regCode As String) As Boolean
        If String.IsNullOrEmpty(diskSN) OrElse String.IsNullOrEmpty(regCode) Then
            Return False
        End If
        ' Only the first 12 characters are compared later, so any extra characters are ignored.
        If regCode.Length < 12 Then
            Return False
        End If
        Dim vid As Char() = vConvertDsikSN(diskSN).ToCharArray
        Dim hid As Char() = "84074912".ToCharArray
        Dim tid(11) As Char
        Dim i, c As Integer
        ' Digits 0–7 are each identifier digit plus the matching fixed digit, mod 10; for
        ' identifier "439041101240" they are 2,7,9,7,8,0,2,2.
        For i = 0 To 7
            tid(i) = CChar(CStr((Val(vid(i)) + Val(hid(i))) Mod 10))
        Next
        c = 0
        For i = 0 To 3
            c = CInt(c + Val(tid(i)))
        Next
        ' Digit 8 is the sum of digits 0–3 mod 10 (25 gives 5); digit 9 is the same over digits
        ' 4–7 (12 gives 2).
        tid(8) = CChar(CStr(c Mod 10))
        c = 0
        For i = 4 To 7
            c = CInt(c + Val(tid(i)))
        Next
        tid(9) = CChar(CStr(c Mod 10))
        c = 0
        ' Digit 10 sums identifier positions 8–11 rather than tid: 1+2+4+0 gives 7.
        For i = 8 To 11
            c = CInt(c + Val(vid(i)))
        Next
        tid(10) = CChar(CStr(c Mod 10))
        c = 0
        For i = 0 To 10
            c = CInt(c + Val(tid(i)))
        Next
        ' Digit 11 is the sum of digits 0–10 mod 10 (51 gives 1), so the example's expected code
        ' is "279780225271".
        tid(11) = CChar(CStr(c Mod 10))
        For i = 0 To 11
            ' Compared position by position; the first mismatch fails the check.
            If CStr(tid(i)) <> New String(regCode.ToCharArray(i, 1)) Then
                Return False
            End If
        Next i
        Return True
    End Function
    ''' <summary>
    ''' 從已註冊資料檢查是否否已註冊
    ''' </summary>
    ''' <param name="driveLetter">來源的磁碟機代號</param>
    ''' <param name="regCode">註冊碼</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function vIsRegistered(ByVal driveLetter As Char, ByVal regCode As String) As Boolean
        If String.IsNullOrEmpty(regCode) Then
            Return False
        End If
        ' Reads the serial again here, so the result follows the current disk and not a value
        ' stored by the form.
        Dim diskSN As String = vGetDiskSerialNumber(driveLetter)
        Return vCheckRegCode(diskSN, regCode)
    End Function
    ''' <summary>
    ''' 確定按鈕 - 確認註冊碼是否正確
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        '--- 檢查註冊碼輸入是否為空白
        If String.IsNullOrEmpty(RegCodeTextBox.Text) Then
            MsgBox("註冊碼尚未輸入...", MsgBoxStyle.Information, Me.Text)
            RegCodeTextBox.Focus()
            Exit Sub
        End If
        '--- 檢查註冊碼是否正確
        m_RegOK = vCheckRegCode(m_diskSN, RegCodeTextBox.Text)
        '--- 確認註冊碼是否正確
        If m_RegOK Then
            MsgBox(String.Format("註冊碼 {0} 啟用成功，請妥善保存，謝謝!!", _
                                 RegCodeTextBox.Text), _
                   MsgBoxStyle.Information, _
                   Me.Text)
            ' A caller using ShowDialog sees OK only on a valid code; Cancel_Click returns Cancel.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox("註冊碼錯誤，請重新輸入或聯絡 [範例科技] 以取得合法註冊碼!!", _
                   MsgBoxStyle.Critical, _
                   Me.Text)
            ' The dialog stays open so the user can try again.
            RegCodeTextBox.Clear()
        End If
    End Sub
    ''' <summary>
    ''' 放棄按鈕 - 結束整個程式
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        MsgBox("尚未註冊啟用，請聯絡 [範例科技] 以取得合法註冊碼!!", _
               MsgBoxStyle.Exclamation, _
               Me.Text)
        RegCodeTextBox.Clear()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '--- 取得硬碟序號，轉為識別碼 ---
        m_diskSN = vGetDiskSerialNumber(m_DriverLetter)
        ' The identifier shown here is the value the registration code is derived from.
        RegIDTextBox.Text = vConvertDsikSN(m_diskSN)
    End Sub
End Class
