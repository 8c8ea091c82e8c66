''' <summary>
''' Stores and reads one record on a Rockey hardware key through the native Rockey entry point. The
''' write and read functions run the same chain: find and open the device, then the user ID, the
''' module flags and the text stored from offset 500, then close. The first step that fails shows a
''' message box, and the remaining steps are skipped. Every step works through the shared module
''' fields handle, lp1, lp2, p1 to p4 and the byte buffer, all passed by reference. So each step
''' sets the fields it needs before the call and picks its results out of them afterwards.
''' </summary>
Public Module Pass_Module

    Private Const RY_FIND As Integer = 1
    Private Const RY_FIND_NEXT As Integer = 2
    Private Const RY_OPEN As Integer = 3
    Private Const RY_CLOSE As Integer = 4
    Private Const RY_RANDOM As Integer = 7
    Private Const RY_SEED As Integer = 8
    Private Const RY_WRITE_USERID As Integer = 9
    Private Const RY_READ_USERID As Integer = 10
    Private Const RY_SET_MOUDLE As Integer = 11
    Private Const RY_CHECK_MOUDLE As Integer = 12
    Private Const RY_WRITE_ARITHMETIC As Integer = 13
    Private Const RY_CALCULATE1 As Integer = 14
    Private Const RY_CALCULATE2 As Integer = 15
    Private Const RY_CALCULATE3 As Integer = 16
    Private Const RY_DECREASE As Integer = 17
    Private Const RY_SET_COUNTER As Integer = 20
    Private Const RY_GET_COUNTER As Integer = 21
    Private Const RY_DEC_COUNTER As Integer = 22
    Private Const RY_SET_TIMER As Integer = 23
    Private Const RY_GET_TIMER As Integer = 24
    Private Const RY_ADJUST_TIMER As Integer = 25
    Private Const RY_SET_RSAKEY_N As Integer = 29
    Private Const RY_SET_RSAKEY_D As Integer = 30
    Private Const RY_SET_DES_KEY As Integer = 41
    Private Const RY_DES_ENC As Integer = 42
    Private Const RY_DES_DEC As Integer = 43
    Private Const RY_RSA_ENC As Integer = 44
    Private Const RY_RSA_DEC As Integer = 45
    Private Const RY_READ_EX As Integer = 46
    Private Const RY_WRITE_EX As Integer = 47
    Private Const RY_SET_COUNTER_EX As Integer = 160
    Private Const RY_GET_COUNTER_EX As Integer = 161
    Private Const RY_SET_TIMER_EX As Integer = 162
    Private Const RY_GET_TIMER_EX As Integer = 163
    Private Const RY_ADJUST_TIMER_EX As Integer = 164


    ''' <summary>
    ''' These are in/out arguments shared by every Rockey call. A value left by one call stays in
    ''' place for the next call unless a step overwrites it.
    ''' </summary>
    Private m_lp1 As UInteger
    Private m_lp2 As UInteger
    Private m_p1 As UInt16
    Private m_p2 As UInt16
    Private m_p3 As UInt16
    Private m_p4 As UInt16
    ''' <summary>
    ''' The buffer has 1025 elements (0 to 1024). Passing m_buffer(0) ByRef hands the native call
    ''' the start of the array, so text written here can be at most 1024 characters plus the
    ''' terminator.
    ''' </summary>
    Private m_buffer(1024) As Byte
    Private m_Handle As UInt16 = 0
    Private m_DeviceID As UInt32 = 0
    Private m_UserID As UInt32 = 0

    Private m_MemoryLow As String = ""
    Private m_MemoryHigh As String = ""
    ''' <summary>
    ''' The module holds 64 flags, one per device module index from 0 to 63.
    ''' </summary>
    Private m_Module(63) As Byte

    ''' <summary>
    ''' C_分隔外 ends the text in device memory, and C_分隔內 separates the fields within it.
    ''' </summary>
    Private Const C_分隔外 As Char = "~"c          '"~"
    Private Const C_分隔內 As Char = "!"c

    ''' <summary>加密鎖func</summary>
    <System.Runtime.InteropServices.DllImport("Ry4S.dll", EntryPoint:="Rockey")> _
    Private Function Rockey_Ry4S(ByVal func As Short, ByRef handle As UInt16, ByRef lp1 As UInt32, ByRef lp2 As UInt32, ByRef p1 As UInt16, ByRef p2 As UInt16, ByRef p3 As UInt16, ByRef p4 As UInt16, ByRef buffer As Byte) As Short
    End Function
    ''' <summary>Where the device library Ry4S.dll is not installed (it is Windows-only: under Mono it never
    ''' is), Rockey answers as the library does when no dongle is plugged in: error 3 (ERR_NO_ROCKEY), so
    ''' every caller takes its own failure path.</summary>
    Public Function Rockey(ByVal func As Short, ByRef handle As UInt16, ByRef lp1 As UInt32, ByRef lp2 As UInt32, ByRef p1 As UInt16, ByRef p2 As UInt16, ByRef p3 As UInt16, ByRef p4 As UInt16, ByRef buffer As Byte) As Short
        ' The native call returns 0 on success. Callers use the Short directly as a Boolean
        ' condition, so any nonzero code counts as failure.
        Try
            Return Rockey_Ry4S(func, handle, lp1, lp2, p1, p2, p3, p4, buffer)
        Catch ex As DllNotFoundException
            Return 3
        End Try
    End Function


    ''' <summary>
    ''' The value is turned into little-endian bytes. For example, &amp;H1A2B3 gives "1A2B3", which
    ''' is padded to "01A2B3" and split into pairs, so F = {&amp;HB3, &amp;HA2, &amp;H01}. A
    ''' negative Long gives 16 hex digits, which makes 8 bytes.
    ''' </summary>
    Private Function Conver_Hex(ByVal L As Long) As System.Array
        Dim H As String
        Dim F() As Byte
        Dim T As Integer
        H = Hex(L)
        If (H.Length Mod 2) <> 0 Then
            H = "0" & H
        End If
        ReDim F((H.Length / 2) - 1)
        For T = 0 To ((H.Length / 2) - 1)
            F((H.Length / 2) - 1 - T) = Convert.ToByte(H.Substring(2 * T, 2), 16)
        Next T
        Return F
    End Function

    ''' <summary>
    ''' Fixed values are loaded into p1 to p4 before RY_FIND, and the handle and device ID are
    ''' reset. RY_FIND returns the device ID in lp1, and RY_OPEN then fills m_Handle.
    ''' </summary>
    Private Function pass_Open() As Boolean
        m_p1 = Convert.ToUInt16(50252)
        m_p2 = Convert.ToUInt16(51448)
        m_p3 = Convert.ToUInt16(1945)
        m_p4 = Convert.ToUInt16(50235)
        m_DeviceID = 0
        m_Handle = 0

        If Rockey(RY_FIND, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        ' The device ID is copied out before RY_OPEN, because that call also takes lp1 by
        ' reference and may change it.
        m_DeviceID = m_lp1

        If Rockey(RY_OPEN, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' This uses the handle that pass_Open stored.
    ''' </summary>
    Private Function pass_Close() As Boolean
        If Rockey(RY_CLOSE, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>密碼鎖_寫入</summary>
    Public Function Fun_密碼鎖_寫入(ByVal ss0抬頭 As String, ByVal ss1資料庫 As String, ByVal ss2產品 As String, ByVal ss3主機 As String, ByVal ss4帳號 As String, _
                           ByVal ss5密碼 As String, ByVal ss6UserID As String, ByVal ss7Module01010 As String) As Boolean

        Dim _R As Boolean = False

        Cursor.Current = Cursors.WaitCursor

        ' The six fields are joined with "!". A field that contains "!" would split into extra
        ' fields when read back. A "~" anywhere in the text ends it early when read back.
        m_MemoryHigh = ss0抬頭 & C_分隔內 & ss1資料庫 & C_分隔內 & ss2產品 & C_分隔內 & ss3主機 & C_分隔內 & ss4帳號 & C_分隔內 & ss5密碼
        ' The string is converted implicitly to UInt32, so text that is not a whole number in that
        ' range throws.
        m_UserID = ss6UserID

        ' Each character becomes one flag byte, so "101" gives m_Module(0)=1, (1)=0 and (2)=1.
        ' Indexes past the string keep their earlier values, and the string may hold at most 64
        ' characters.
        For ii As Integer = 0 To ss7Module01010.Length - 1
            m_Module(ii) = CByte(ss7Module01010.Substring(ii, 1))
        Next

        ' Open must come first and close must come last. A failure skips every later step,
        ' including close.
        If pass_Open() = False Then
            MsgBox("Err: pass_Open")
        ElseIf UserID_Write() = False Then
            MsgBox("Err: UserID_Write")
        ElseIf Module_Write() = False Then
            MsgBox("Err: Module_Write")
        ElseIf MomeryHigh_Write() = False Then
            MsgBox("Err: MomeryHigh_Write")
        ElseIf pass_Close() = False Then
            MsgBox("Err: Close")
        Else
            _R = True
        End If

        Cursor.Current = Cursors.Default

        Return _R
    End Function

    ''' <summary>密碼鎖_讀取</summary>
    ''' <returns>(0):抬頭、 (1):資料庫、 (2):產品、 (3):主機、 (4):帳號、 (5):密碼、 (6):USER_ID、 (7):Module 、 (8):Device_ID</returns>
    Public Function Fun_密碼鎖_讀取() As String()
        Cursor.Current = Cursors.WaitCursor

        Dim ss0抬頭, ss1資料庫, ss2產品, ss3主機, ss4帳號, ss5密碼, ss6UserID, ss7Module As String
        Dim ss8Device_ID As String
        Dim _RR() As String = {"", "", "", "", "", "", "", "", ""}

        ' A failure here only shows a message, and parsing still goes ahead. If the chain stops
        ' before MomeryHigh_Read, m_MemoryHigh still holds what the last write or read left in it.
        If pass_Open() = False Then
            MsgBox("Err: pass_Open")
        ElseIf UserID_Read() = False Then
            MsgBox("Err: UserID_Read")
        ElseIf Module_Read() = False Then
            MsgBox("Err: Module_Read")
        ElseIf MomeryHigh_Read() = False Then
            MsgBox("Err: MomeryHigh_Read")
        ElseIf pass_Close() = False Then
            MsgBox("Err: Close")
        End If

        ' Fewer than six parts gives back nine empty strings. Parts after the sixth are ignored.
        If m_MemoryHigh.Split(C_分隔內).Length < 6 Then
            Cursor.Current = Cursors.Default
            Return _RR
        End If

        ss0抬頭 = m_MemoryHigh.Split(C_分隔內)(0)
        ss1資料庫 = m_MemoryHigh.Split(C_分隔內)(1)
        ss2產品 = m_MemoryHigh.Split(C_分隔內)(2)
        ss3主機 = m_MemoryHigh.Split(C_分隔內)(3)
        ss4帳號 = m_MemoryHigh.Split(C_分隔內)(4)
        ss5密碼 = m_MemoryHigh.Split(C_分隔內)(5)

        ss6UserID = CStr(m_UserID)
        ss7Module = ""
        ss8Device_ID = CStr(m_DeviceID)

        ' This builds one digit per flag, which makes 64 digits.
        For ii As Integer = 0 To m_Module.Length - 1
            ss7Module = ss7Module & m_Module(ii).ToString
        Next


        _RR(0) = ss0抬頭
        _RR(1) = ss1資料庫
        _RR(2) = ss2產品
        _RR(3) = ss3主機
        _RR(4) = ss4帳號
        _RR(5) = ss5密碼
        _RR(6) = ss6UserID
        _RR(7) = ss7Module
        _RR(8) = ss8Device_ID

        Cursor.Current = Cursors.Default
        Return _RR
    End Function

    '寫入USER_ID

#Region "讀寫_UserID"

    Private Function UserID_Write() As Boolean

        ' lp1 carries the ID into the device.
        m_lp1 = m_UserID
        If Rockey(RY_WRITE_USERID, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        Return True
    End Function

    Private Function UserID_Read() As Boolean
        If Rockey(RY_READ_USERID, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        ' The device returns the ID in lp1.
        m_UserID = m_lp1
        Return True
    End Function
#End Region

    '寫入字串
    Private Function MomeryLow_Write() As Boolean
        ' This writes from offset 0. Convert.ToByte(Char) throws for any character above code 255.
        ' p2 is the length including the "~" terminator, so "abc" sends 4 bytes.
        For ii As Integer = 0 To m_MemoryLow.Length - 1
            m_buffer(ii) = Convert.ToByte(m_MemoryLow(ii))
        Next
        m_buffer(m_MemoryLow.Length) = Convert.ToByte(C_分隔外)

        m_p1 = Convert.ToUInt16(0)
        m_p2 = Convert.ToUInt16(m_MemoryLow.Length + 1)

        If Rockey(RY_WRITE_EX, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        Return True
    End Function

    Private Function MomeryLow_Read() As Boolean
        ' This reads 500 bytes from offset 0, the area below the text written at offset 500.
        m_p1 = Convert.ToUInt16(0)
        m_p2 = Convert.ToUInt16(500)
        m_MemoryLow = ""

        If Rockey(RY_READ_EX, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If

        ' Each byte maps to the character with the same code. The scan stops at the first "~".
        For ii As Integer = 0 To Convert.ToInt32(m_p2)
            If Convert.ToChar(m_buffer(ii)) = C_分隔外 Then
                Exit For
            End If
            m_MemoryLow &= Convert.ToChar(m_buffer(ii))
        Next

        Return True
    End Function

    '寫入字串
    Private Function MomeryHigh_Write() As Boolean
        ' Each character must have a code of 255 or less, or Convert.ToByte throws. For example,
        ' Chinese field text cannot be stored.
        For ii As Integer = 0 To m_MemoryHigh.Length - 1
            m_buffer(ii) = Convert.ToByte(m_MemoryHigh(ii))
        Next

        m_buffer(m_MemoryHigh.Length) = Convert.ToByte(C_分隔外)

        ' The text starts at device offset 500. p2 counts the text plus the terminator.
        m_p1 = Convert.ToUInt16(500)
        m_p2 = Convert.ToUInt16(m_MemoryHigh.Length + 1)

        If Rockey(RY_WRITE_EX, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If
        Return True
    End Function


    Private Function MomeryHigh_Read() As Boolean
        m_p1 = Convert.ToUInt16(500)
        ' This reads 1000 bytes starting at offset 500.
        m_p2 = Convert.ToUInt16(1000)
        m_MemoryHigh = ""

        If Rockey(RY_READ_EX, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
            Return False
        End If

        ' The scan stops at the first "~", undoing the terminator added by MomeryHigh_Write.
        For ii As Integer = 0 To Convert.ToInt32(m_p2)
            If Convert.ToChar(m_buffer(ii)) = C_分隔外 Then
                Exit For
            End If
            m_MemoryHigh &= Convert.ToChar(m_buffer(ii))
        Next

        Return True
    End Function

    ''' <summary>Module_Write</summary>
    ''' <remarks>0~5:5card、6~7:程式代號、8:特別mode、9:單機、10:switch、</remarks>
    Private Function Module_Write() As Boolean
        ' This makes one RY_SET_MOUDLE call per index, 64 in all, with p1 as the index, p2 as the
        ' flag byte and p3 as 0. A failed call stops the loop, so earlier indexes stay written.
        For ii As Integer = 0 To m_Module.Count - 1
            m_p1 = Convert.ToUInt16(ii)                 'info_num
            m_p2 = Convert.ToUInt16(m_Module(ii))
            m_p3 = Convert.ToUInt16(0)

            If Rockey(RY_SET_MOUDLE, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
                Return False
            End If
        Next
        Return True
    End Function


    ''' <summary>Module_Read</summary>
    ''' <remarks>0~5:5card、6~7:程式代號、8:特別mode、9:單機、10:switch、</remarks>
    Private Function Module_Read() As Boolean
        ' Each flag is set to 0 before its call, so indexes from a failed call onward read as 0.
        For ii As Integer = 0 To m_Module.Count - 1
            m_p1 = Convert.ToUInt16(ii)     'info_num
            m_Module(ii) = 0

            If Rockey(RY_CHECK_MOUDLE, m_Handle, m_lp1, m_lp2, m_p1, m_p2, m_p3, m_p4, m_buffer(0)) Then
                Return False
            End If

            ' RY_CHECK_MOUDLE reports the state in p2. Only a 1 maps to 1, so a stored value of 2
            ' reads back as 0.
            m_Module(ii) = IIf(m_p2 = 1, 1, 0)
        Next
        Return True
    End Function

End Module
