' Wraps a printer maintenance command protocol on the port GetCvPort.CvPort, sending everything
' through Cx2Stat calls. Most functions build a 32-character header with SetCommandStr: ESC, "P",
' a 6-character group, a 16-character name and an 8-character argument field. They then append a
' short body, usually ended by CR and NUL. String reads pass that header to CvGetCommandEX with
' the shared 512-character rb and return its first r characters. Byte reads go through
' GetCommandByte, which pins a UTF-8 copy of the command. Bulk writes load a comma-separated or
' binary file, zero-pad it to a multiple of 32 bytes and pass one buffer to CvSetData or a related
' call.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.FileIO

Module Module2
    ''' <summary>
    ''' Passed through Chr in SetCommandStr, so each header it builds starts with character code 27
    ''' followed by "P".
    ''' </summary>
    Private Const ESC As Short = 27    ' Esc key

    ''' <summary>
    ''' Win32 Sleep from kernel32, in milliseconds; it blocks the calling thread, as in the 5000 ms
    ''' wait of PRINTER_FWUPD_FLASH_REWRITE.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' Reply buffer of 512 NUL characters shared by the string reads, which pass it with size 512
    ''' and keep only its first r characters. Every read that names rb reuses this one string.
    ''' PRINTER_INFO_Sensor and GetCommandByte declare their own rb, which hides it.
    ''' </summary>
    Private rb As String = New String(Chr(0), 512)
    ''' <summary>
    ''' Builds the header: ESC, "P", s1 padded to 6, s2 padded to 16, then the 8-character argument
    ''' field, 32 characters in all when the names fit. Example: "MNT_WT", "MEDIA", 8 gives ESC "P"
    ''' "MNT_WT" "MEDIA" plus 11 spaces "00000008". PadRight never truncates, so a name over 16
    ''' characters or an ar above 99999999 makes the header longer. The ByRef arguments are not
    ''' changed.
    ''' </summary>
    Private Function SetCommandStr(ByRef s1 As String, ByRef s2 As String, ByRef ar As Integer) As String
        Dim header As String

        header = Chr(ESC) & "P" & s1.PadRight(6, " "c) & s2.PadRight(16, " "c)

        ' Any negative ar, which callers write as -1 for commands without a body, blanks the field
        ' with 8 spaces instead of a number.
        If ar < 0 Then
            SetCommandStr = header & Space(8)
        Else
            SetCommandStr = header & Format(ar, "00000000")
        End If
    End Function

    ''' <summary>
    ''' Sends a command whose reply is binary. Cmd is encoded as UTF-8 and pinned, so the native
    ''' call gets a fixed address, and the reply goes into the caller's byte array. dwCmdLen is
    ''' passed unchanged; callers pass Cmd.Length, which equals the byte count because every command
    ''' they build is ASCII. The native result comes back as is; the error-log queries count only
    ''' values above 0 as success.
    ''' </summary>
    Public Function GetCommandByte(ByVal lPortNum As Integer, _
    ByVal Cmd As String, _
    ByVal dwCmdLen As Integer, _
    ByRef rb As Byte(), _
    ByVal dwRetBuffSize As Integer) As Integer
        Dim cmdByte As Byte() = System.Text.Encoding.UTF8.GetBytes(Cmd)
        ' Pinned because the address from AddrOfPinnedObject stays valid only while the collector
        ' cannot move the array.
        Dim h As GCHandle = GCHandle.Alloc(cmdByte, GCHandleType.Pinned)
        Dim rtn As Integer
        rtn = Cx2Stat.CvGetCommandEX_(lPortNum, h.AddrOfPinnedObject(), dwCmdLen, rb, dwRetBuffSize)
        ' Released right after the call, so the pointer must not be used once the function
        ' returns.
        h.Free()
        Return rtn
    End Function

    'Printer Information
    Public Function PRINTER_INFO_Sensor() As String
        ' Uses CvGetSensorInfo instead of a command header, with its own 255-character buffer. A
        ' result of 0 or more is the reply length taken from the left; a negative one gives "".
        Dim rtn As Long
        Dim rb As String = New String(Chr(0), 255)
        rtn = Cx2Stat.CvGetSensorInfo(GetCvPort.CvPort, rb)
        If rtn >= 0 Then
            PRINTER_INFO_Sensor = Left(rb, CInt(rtn))
        Else
            PRINTER_INFO_Sensor = ""
        End If
    End Function

    ''' <summary>
    ''' Read pattern used by most MNT_RD and INFO getters: blank argument field, no body. A
    ''' non-negative r is the reply length, e.g. r = 10 returns the first 10 characters of rb. Zero
    ''' and a negative result both give "", so callers cannot tell an empty reply from a failure.
    ''' </summary>
    Public Function PRINTER_INFO_SerialNo() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "INFO"
        CMD2 = "SERIAL_NUMBER"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_INFO_SerialNo = Left(rb, CInt(r))
        Else
            PRINTER_INFO_SerialNo = ""
        End If
    End Function

    ''' <summary>
    ''' Reads PRDCT_NAME, the name that PRINTER_MNTW_ProductName writes with its space-padded body.
    ''' </summary>
    Public Function PRINTER_INFO_ProductName() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1

        CMD1 = "MNT_RD"
        CMD2 = "PRDCT_NAME"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_INFO_ProductName = Left(rb, CInt(r))
        Else
            PRINTER_INFO_ProductName = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAD_SERIAL, the name that PRINTER_MNTW_HeadSerial writes.
    ''' </summary>
    Public Function PRINTER_INFO_HeadSerialNo() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1

        CMD1 = "MNT_RD"
        CMD2 = "HEAD_SERIAL"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_INFO_HeadSerialNo = Left(rb, CInt(r))
        Else
            PRINTER_INFO_HeadSerialNo = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAD_LOT, the name that PRINTER_MNTW_HeadLotNo writes.
    ''' </summary>
    Public Function PRINTER_INFO_HeadLotNo() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1

        CMD1 = "MNT_RD"
        CMD2 = "HEAD_LOT"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_INFO_HeadLotNo = Left(rb, CInt(r))
        Else
            PRINTER_INFO_HeadLotNo = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the raw reply text. The write side sends this value as "HR" plus four digits, but
    ''' nothing here parses the reply.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadRank() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HEAD_RANK"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadRank = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadRank = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAT_SETTING, the same name PRINTER_MNTW_HeatRank writes as "HS" plus three digits.
    ''' </summary>
    Public Function PRINTER_MNTR_HeatRank() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HEAT_SETTING"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeatRank = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeatRank = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAD_RESIST; the write counterpart sends four digits.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadResistance() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HEAD_RESIST"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadResistance = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadResistance = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAD_RESIST_RANK; the write counterpart sends a signed 8-character number.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadResistanceRank() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HEAD_RESIST_RANK"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadResistanceRank = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadResistanceRank = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HEAD_VERSION; the write counterpart sends four digits.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadInformationVersion() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HEAD_VERSION"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadInformationVersion = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadInformationVersion = ""
        End If
    End Function

    ''' <summary>
    ''' Reads HELEM_NUM, the name PRINTER_MNTW_HElementNum writes.
    ''' </summary>
    Public Function PRINTER_MNTR_HElementNum() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HELEM_NUM"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HElementNum = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HElementNum = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the reply text unparsed; the write side sends "PPA", a sign and three digits.
    ''' </summary>
    Public Function PRINTER_MNTR_PrintPosAdj() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "PRINT_POS_ADJUST"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_PrintPosAdj = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_PrintPosAdj = ""
        End If
    End Function

    ''' <summary>
    ''' Same read as the print-position one, for CUT_POS_ADJUST.
    ''' </summary>
    Public Function PRINTER_MNTR_CutPosAdj() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "CUT_POS_ADJUST"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_CutPosAdj = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_CutPosAdj = ""
        End If
    End Function

    ''' <summary>
    ''' Same read for HD_CENTER_ADJUST.
    ''' </summary>
    Public Function PRINTER_MNTR_CenterPosAdj() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1
        CMD1 = "MNT_RD"
        CMD2 = "HD_CENTER_ADJUST"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_CenterPosAdj = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_CenterPosAdj = ""
        End If
    End Function

    ''' <summary>
    ''' Goes through GetColorDataVersionRes with dpi passed unchanged. Unlike the command reads, it
    ''' returns the text "Error" on a negative result, so callers must check for that string rather
    ''' than for "".
    ''' </summary>
    Public Function PRINTER_MNTR_Version(ByVal dpi As Integer) As String
        Dim r As Long
        r = Cx2Stat.GetColorDataVersionRes(GetCvPort.CvPort, rb, dpi)
        If r >= 0 Then
            PRINTER_MNTR_Version = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_Version = "Error"
        End If
    End Function

    ''' <summary>
    ''' Same shape as PRINTER_MNTR_Version, using GetColorDataChecksumRes, and also returns "Error"
    ''' on a negative result.
    ''' </summary>
    Public Function PRINTER_MNTR_Checksum(ByVal dpi As Integer) As String
        Dim r As Long
        r = Cx2Stat.GetColorDataChecksumRes(GetCvPort.CvPort, rb, dpi)
        If r >= 0 Then
            PRINTER_MNTR_Checksum = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_Checksum = "Error"
        End If
    End Function

    ''' <summary>
    ''' Returns the native result of SetColorDataClear unchanged.
    ''' </summary>
    Public Function PRINTER_MNTR_Clear() As Integer
        Dim r As Integer
        r = Cx2Stat.SetColorDataClear(GetCvPort.CvPort)
        Return r
    End Function

    ''' <summary>
    ''' Sends sv as it is, with its character count as the length.
    ''' </summary>
    Public Function PRINTER_TBLW_Version(ByVal sv As String) As Boolean
        Dim r As Boolean
        r = Cx2Stat.SetColorDataVersion(GetCvPort.CvPort, sv, Len(sv))
        Return r
    End Function

    ''' <summary>
    ''' The argument field 8 counts "MT", five digits and CR: c = 12 gives "MT00012" and CR. Unlike
    ''' most writes here, no NUL follows.
    ''' </summary>
    Public Function PRINTER_MNTW_Media(ByVal c As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "MEDIA"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & "MT" & Format(c, "00000") & vbCr
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_Media = r
    End Function

    ''' <summary>
    ''' c is inserted unchecked after a fixed argument field of 4. A two-character c fills that
    ''' field together with CR and NUL.
    ''' </summary>
    Public Function PRINTER_MNTW_CounterClear(ByVal c As String) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "COUNTER_CLEAR"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & c & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_CounterClear = r
    End Function

    ''' <summary>
    ''' The body "HR", four digits, CR and NUL is 8 characters, matching the argument field: rank 3
    ''' gives "HR0003". A rank above 9999 or below zero makes Format return a longer or signed
    ''' string.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadRank(ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_RANK"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & "HR" & Format(rank, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadRank = r
    End Function

    ''' <summary>
    ''' The argument field 4 counts the four digits, and CR and NUL follow them: value 350 gives
    ''' "0350".
    ''' </summary>
    Public Function PRINTER_MNTW_HeadResistance(ByVal value As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_RESIST"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(value, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadResistance = r
    End Function

    ''' <summary>
    ''' Same layout as the head-resistance write: version 2 gives "0002", then CR and NUL.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadInformationVersion(ByVal version As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_VERSION"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(version, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadInformationVersion = r
    End Function

    ''' <summary>
    ''' The argument field 8 matches the eight-character number that either branch produces; CR and
    ''' NUL are added after it.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadResistanceRank(ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_RESIST_RANK"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        ' Both branches give 8 characters, because D7 counts digits only and the sign is extra.
        ' Example: 25 gives "00000025", 0 gives "00000000" and -25 gives "-0000025".
        If rank >= 0 Then
            cmd = cmd & rank.ToString("D8")
        Else
            cmd = cmd & rank.ToString("D7")
        End If

        cmd = cmd & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadResistanceRank = r
    End Function

    ''' <summary>
    ''' Four digits, CR and NUL, as in the other four-digit writes: num 64 gives "0064".
    ''' </summary>
    Public Function PRINTER_MNTW_HElementNum(ByVal num As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HELEM_NUM"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(num, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HElementNum = r
    End Function

    ''' <summary>
    ''' Ignores one trailing CR on the input by shortening the length used. The body always totals
    ''' 32 characters to match the argument field: the text, CR, NUL and 30 minus its length in
    ''' spaces. For example, "AB12" gives 4 + 2 + 26. Text of 31 characters or more sends nothing
    ''' and returns False.
    ''' </summary>
    Public Function PRINTER_MNTW_Serial(ByVal serial As String) As Boolean
        Dim Len_serial As Integer
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        ' Right returns "" for an empty string, so an empty serial keeps length 0 and sends CR,
        ' NUL and 30 spaces.
        If Right(serial, 1) = vbCr Then
            Len_serial = Len(serial) - 1
        Else
            Len_serial = Len(serial)
        End If
        CMD1 = "MNT_WT"
        CMD2 = "PRINTER_ID_SET"
        ar = 32
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If Len_serial < (31) Then
            cmd = cmd & Left(serial, Len_serial) & vbCr & vbNullChar & Space(30 - Len_serial)
            r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        End If
        PRINTER_MNTW_Serial = r
    End Function

    ''' <summary>
    ''' Accepts up to 16 characters after dropping one trailing CR. The body is the text, CR, NUL
    ''' and 16 minus its length in spaces, so it is always 18 characters: a 10-character name gives
    ''' 10 + 2 + 6. Longer input returns False without sending.
    ''' </summary>
    Public Function PRINTER_MNTW_ProductName(ByVal productName As String) As Boolean
        Dim Len_productName As Integer
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        If Right(productName, 1) = vbCr Then
            Len_productName = Len(productName) - 1
        Else
            Len_productName = Len(productName)
        End If
        CMD1 = "MNT_WT"
        CMD2 = "PRDCT_NAME"
        ar = 16
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If Len_productName < (17) Then
            cmd = cmd & Left(productName, Len_productName) & vbCr & vbNullChar & Space(16 - Len_productName)
            r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        End If
        PRINTER_MNTW_ProductName = r
    End Function

    ''' <summary>
    ''' Same length rule and padding as the product-name write, for HEAD_SERIAL.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadSerial(ByVal serial As String) As Boolean
        Dim Len_serial As Integer
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        If Right(serial, 1) = vbCr Then
            Len_serial = Len(serial) - 1
        Else
            Len_serial = Len(serial)
        End If
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_SERIAL"
        ar = 16
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If Len_serial < (17) Then
            cmd = cmd & Left(serial, Len_serial) & vbCr & vbNullChar & Space(16 - Len_serial)
            r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        End If
        PRINTER_MNTW_HeadSerial = r
    End Function

    ''' <summary>
    ''' Same length rule and padding as the product-name write, for HEAD_LOT.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadLotNo(ByVal lotNo As String) As Boolean
        Dim Len_lotNo As Integer
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        If Right(lotNo, 1) = vbCr Then
            Len_lotNo = Len(lotNo) - 1
        Else
            Len_lotNo = Len(lotNo)
        End If
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_LOT"
        ar = 16
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If Len_lotNo < (17) Then
            cmd = cmd & Left(lotNo, Len_lotNo) & vbCr & vbNullChar & Space(16 - Len_lotNo)
            r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        End If
        PRINTER_MNTW_HeadLotNo = r
    End Function

    ''' <summary>
    ''' "HS", three digits, CR and two NULs make 8 characters, the argument field: rank 7 gives
    ''' "HS007".
    ''' </summary>
    Public Function PRINTER_MNTW_HeatRank(ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HEAT_SETTING"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & "HS" & Format(rank, "000") & vbCr & vbNullChar & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeatRank = r
    End Function

    ''' <summary>
    ''' Three digits, then CR and NUL, after an argument field of 8: 300 gives "300". Values of 1000
    ''' or more give more digits.
    ''' </summary>
    Public Function PRINTER_MNTW_Resolution(ByVal resolution As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "RESOLUTION"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(resolution, "000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_Resolution = r
    End Function

    ''' <summary>
    ''' A sign is always sent. "000" keeps the minus of a negative value, and "+000" adds a literal
    ''' plus otherwise. So -5 gives "PPA-005", 0 gives "PPA+000" and 12 gives "PPA+012". With the CR
    ''' that is 8 characters, the argument field. Magnitudes above 999 widen the number.
    ''' </summary>
    Public Function PRINTER_MNTW_PrintPosAdj(ByVal pos As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "PRINT_POS_ADJUST"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If pos < 0 Then
            cmd = cmd & "PPA" & Format(pos, "000") & vbCr
        Else
            cmd = cmd & "PPA" & Format(pos, "+000") & vbCr
        End If
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_PrintPosAdj = r
    End Function

    ''' <summary>
    ''' Same signed three-digit layout as the print-position write, with the prefix "CPA".
    ''' </summary>
    Public Function PRINTER_MNTW_CutPosAdj(ByVal pos As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "CUT_POS_ADJUST"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If pos < 0 Then
            cmd = cmd & "CPA" & Format(pos, "000") & vbCr
        Else
            cmd = cmd & "CPA" & Format(pos, "+000") & vbCr
        End If
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_CutPosAdj = r
    End Function

    ''' <summary>
    ''' Same signed three-digit layout, with the prefix "HCA".
    ''' </summary>
    Public Function PRINTER_MNTW_CenterPosAdj(ByVal pos As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "HD_CENTER_ADJUST"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If pos < 0 Then
            cmd = cmd & "HCA" & Format(pos, "000") & vbCr
        Else
            cmd = cmd & "HCA" & Format(pos, "+000") & vbCr
        End If
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_CenterPosAdj = r
    End Function

    ''' <summary>
    ''' dens and rank are each four digits, so the argument field 8 counts both: dens 1 and rank 20
    ''' give "00010020", then CR and NUL.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadRegistCor(ByVal dens As Integer, ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "COR_BASE"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(dens, "0000") & Format(rank, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadRegistCor = r
    End Function

    ''' <summary>
    ''' dens goes after the header as four digits with CR and NUL, and the argument field 4 counts
    ''' those digits. The reply comes back through the shared rb.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadRegistCor(ByVal dens As Integer) As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "COR_BASE"
        ar = 4
        st = SetCommandStr(CMD1, CMD2, ar)
        st = st & Format(dens, "0000") & vbCr & vbNullChar
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadRegistCor = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadRegistCor = ""
        End If
    End Function

    ''' <summary>
    ''' Same two-number layout as the COR_BASE write, under COR_EXT1.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadRegistExt1Cor(ByVal dens As Integer, ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "COR_EXT1"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(dens, "0000") & Format(rank, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadRegistExt1Cor = r
    End Function

    ''' <summary>
    ''' Same as the COR_BASE read, under COR_EXT1.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadRegistExt1Cor(ByVal dens As Integer) As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "COR_EXT1"
        ar = 4
        st = SetCommandStr(CMD1, CMD2, ar)
        st = st & Format(dens, "0000") & vbCr & vbNullChar
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadRegistExt1Cor = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadRegistExt1Cor = ""
        End If
    End Function

    ''' <summary>
    ''' Same two-number layout, under COR_EXT2.
    ''' </summary>
    Public Function PRINTER_MNTW_HeadRegistExt2Cor(ByVal dens As Integer, ByVal rank As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "COR_EXT2"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(dens, "0000") & Format(rank, "0000") & vbCr & vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNTW_HeadRegistExt2Cor = r
    End Function

    ''' <summary>
    ''' Same as the COR_BASE read, under COR_EXT2.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadRegistExt2Cor(ByVal dens As Integer) As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "COR_EXT2"
        ar = 4
        st = SetCommandStr(CMD1, CMD2, ar)
        st = st & Format(dens, "0000") & vbCr & vbNullChar
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_HeadRegistExt2Cor = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_HeadRegistExt2Cor = ""
        End If
    End Function

    ''' <summary>
    ''' Loads comma-separated 16-bit values from fname, any number per line, in file order. It sends
    ''' them as one block: a header whose argument field holds the value count, each value as two
    ''' bytes with the high byte first, then zeros up to a multiple of 32. On a malformed line or a
    ''' field outside 0..65535 it shows a message box and returns False without sending. Otherwise
    ''' it returns whether CvSetData gave a non-zero result.
    ''' </summary>
    Public Function PRINTER_MNTW_DotResistanceData(ByVal fname As String) As Boolean
        ' The upper bound is 2560, so there are 2561 slots; fs counts how many are filled.
        Dim data As UShort() = New UShort(2560) {}
        Dim fs As Integer = 0
        Dim i, j As Integer
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fname)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim rowStart As Integer

            'Loop through all fields in the file.
            'If any lines are corrupt, report an error and stop.
            While Not MyReader.EndOfData
                Try
                    ' rowStart marks where this row began, so the error message can pick the
                    ' failing field: with rowStart 10 and fs 12 it shows currentRow(2), the third
                    ' field.
                    rowStart = fs
                    currentRow = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        ' Long.Parse throws on text that is not an integer, and CUShort throws
                        ' outside 0..65535. A value past slot 2560 throws on the index. All three
                        ' end in the general handler below.
                        data(fs) = CUShort(Long.Parse(currentField))
                        fs = fs + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    ' Exit Function returns the default False; the Using block still disposes the
                    ' parser.
                    Exit Function
                Catch l_ex As Exception
                    MsgBox("[Error] Illegal Data!! Index = " & fs & " DATA = " & currentRow(fs - rowStart))
                    Exit Function
                Finally
                End Try
            End While
        End Using
        Dim CMD1, CMD2 As String, ar As Integer, st As String
        Dim stBuff As Byte()
        Dim datBuff As Byte()
        Dim fOfs As Integer
        CMD1 = "MNT_WT"
        CMD2 = "DOT_RES"
        ' The argument field carries the number of values, not bytes: 3 values give "00000003"
        ' although 6 data bytes follow.
        ar = fs
        st = SetCommandStr(CMD1, CMD2, ar)
        ' Code page 932 encoding. Every header character is ASCII, so stBuff has one byte per
        ' character, 32 here.
        stBuff = System.Text.Encoding.GetEncoding(932).GetBytes(st)
        ' The extra 32 in the upper bound leaves room for the up to 31 padding bytes added in the
        ' Finally block.
        datBuff = New Byte(st.Length + fs * 2 + 32) {} '// ヘッダコマンド長+データ数（バイト）分のバッファ長でバッファ作成
        fOfs = 0
        For i = 0 To stBuff.Length - 1
            '// ヘッダコマンド部分のコピー
            datBuff(i) = stBuff(i)
            fOfs = fOfs + 1
        Next i
        Try
            For i = 0 To fs - 1
                '// データ長毎のコピー
                datBuff(fOfs) = CInt(((data(i) And 65280) / 256))
                ' Mod 256 leaves a value already masked with And 255 unchanged.
                datBuff(fOfs + 1) = ((data(i)) And 255) Mod 256
                fOfs = fOfs + 2
            Next i
        Catch ex As Exception
        Finally
            '// 32バイト境界への拡張
            j = (32 - fOfs Mod 32) Mod 32
            ' j is the number of zeros needed to reach a multiple of 32; the outer Mod makes it 0
            ' when fOfs is already aligned. For example, 3 values give fOfs 38, 38 Mod 32 = 6 and
            ' j = 26, 64 in all; 16 values give fOfs 64 and j = 0.
            For i = fOfs To fOfs + j - 1 '// 不足分を0でクリア
                datBuff(i) = 0
            Next i
            fOfs = fOfs + j
        End Try
        ' The length sent is the padded count fOfs, not the array size. A non-zero native result
        ' counts as success.
        PRINTER_MNTW_DotResistanceData = Cx2Stat.CvSetData(GetCvPort.CvPort, datBuff, fOfs) <> 0
    End Function
    ''' <summary>
    ''' Asks for the stored table with no payload, only CR and NUL after an argument field of 4. The
    ''' caller's array and size go to GetCommandByte, and the native result is returned
    ''' uninterpreted.
    ''' </summary>
    Public Function PRINTER_MNTR_DotResistanceData(ByRef rcvdata As Byte(), ByVal bufsize As Integer) As Integer
        Dim cmd As String
        Dim ar As Integer
        Dim r As Integer
        Dim CMD1, CMD2 As String
        CMD1 = "MNT_RD"
        CMD2 = "DOT_RES"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd + vbCr + vbNullChar
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length, rcvdata, bufsize)
        Return r
    End Function

    ''' <summary>
    ''' Same file format as the dot-resistance loader, but each field is one byte, up to 15361 of
    ''' them. Padding happens before the header, so the argument field holds the padded byte count:
    ''' 100 values give 100 Mod 32 = 4, 28 zeros and "00000128".
    ''' </summary>
    Public Function PRINTER_MNTW_HeadCorrectionData(ByVal fname As String) As Boolean
        Dim data As Byte() = New Byte(15360) {}
        Dim fs As Integer = 0
        Dim i, j As Integer
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fname)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim rowStart As Integer

            'Loop through all fields in the file.
            'If any lines are corrupt, report an error and stop.
            While Not MyReader.EndOfData
                Try
                    rowStart = fs
                    currentRow = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        ' CByte throws for values outside 0..255, and the general handler reports
                        ' that field's position.
                        data(fs) = CByte(Long.Parse(currentField))
                        fs = fs + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    Exit Function
                Catch l_ex As Exception
                    MsgBox("[Error] Illegal Data!! Index = " & fs & " DATA = " & currentRow(fs - rowStart))
                    Exit Function
                Finally
                End Try
            End While
        End Using
        '// 32バイト境界への拡張
        j = (32 - fs Mod 32) Mod 32
        For i = fs To fs + j - 1 '// 不足分を0でクリア
            data(i) = 0
        Next i
        fs = fs + j
        Dim CMD1, CMD2 As String, ar As Integer, st As String
        Dim stBuff As Byte()
        Dim datBuff As Byte()
        CMD1 = "MNT_WT"
        CMD2 = "HEAD_COR"
        ar = fs
        st = SetCommandStr(CMD1, CMD2, ar)
        stBuff = System.Text.Encoding.GetEncoding(932).GetBytes(st)
        ' The upper bound st.Length + fs leaves one spare element; only st.Length + fs bytes are
        ' sent.
        datBuff = New Byte(st.Length + fs) {}
        For i = 0 To stBuff.Length - 1
            '// ヘッダコマンド部分のコピー
            datBuff(i) = stBuff(i)
        Next i
        ' The data follows the header directly at offset stBuff.Length, 32 here, since the header
        ' is single-byte.
        For i = 0 To fs - 1
            '// データ長毎のコピー
            datBuff(stBuff.Length + i) = data(i)
        Next i
        ' st.Length equals stBuff.Length here because the header is ASCII, so the count sent is
        ' the header plus the padded data.
        PRINTER_MNTW_HeadCorrectionData = Cx2Stat.CvSetData(GetCvPort.CvPort, datBuff, st.Length + fs) <> 0
    End Function

    ''' <summary>
    ''' ofs is sent as four digits followed by CR and NUL: ofs 256 gives "0256". Values above 9999
    ''' widen it past the 4 the argument field states.
    ''' </summary>
    Public Function PRINTER_MNTR_HeadCorrectionData(ByVal ofs As Integer, ByRef rcvdata As Byte(), ByVal bufsize As Integer) As Integer
        Dim cmd As String
        Dim ar As Integer
        Dim r As Integer
        Dim CMD1, CMD2 As String
        CMD1 = "MNT_RD"
        CMD2 = "HEAD_COR"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(ofs, "0000") & vbCr & vbNullChar
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length, rcvdata, bufsize)
        Return r
    End Function

    ''' <summary>
    ''' Same as the head-correction loader, with room for 80001 bytes and the name DIST_COR. The
    ''' argument field again holds the padded byte count.
    ''' </summary>
    Public Function PRINTER_MNTW_DistortedCorrectionData(ByVal fname As String) As Boolean
        Dim data As Byte() = New Byte(80000) {}
        Dim fs As Integer = 0
        Dim i, j As Integer
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fname)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim rowStart As Integer

            'Loop through all fields in the file.
            'If any lines are corrupt, report an error and stop.
            While Not MyReader.EndOfData
                Try
                    rowStart = fs
                    currentRow = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        data(fs) = CByte(Long.Parse(currentField))
                        fs = fs + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    Exit Function
                Catch l_ex As Exception
                    MsgBox("[Error] Illegal Data!! Index = " & fs & " DATA = " & currentRow(fs - rowStart))
                    Exit Function
                Finally
                End Try
            End While
        End Using
        '// 32バイト境界への拡張
        j = (32 - fs Mod 32) Mod 32
        For i = fs To fs + j - 1 '// 不足分を0でクリア
            data(i) = 0
        Next i
        fs = fs + j
        Dim CMD1, CMD2 As String, ar As Integer, st As String
        Dim stBuff As Byte()
        Dim datBuff As Byte()
        CMD1 = "MNT_WT"
        CMD2 = "DIST_COR"
        ar = fs
        st = SetCommandStr(CMD1, CMD2, ar)
        stBuff = System.Text.Encoding.GetEncoding(932).GetBytes(st)
        datBuff = New Byte(st.Length + fs) {}
        For i = 0 To stBuff.Length - 1
            '// ヘッダコマンド部分のコピー
            datBuff(i) = stBuff(i)
        Next i
        For i = 0 To fs - 1
            '// データ長毎のコピー
            datBuff(stBuff.Length + i) = data(i)
        Next i
        PRINTER_MNTW_DistortedCorrectionData = Cx2Stat.CvSetData(GetCvPort.CvPort, datBuff, st.Length + fs) <> 0
    End Function

    ''' <summary>
    ''' Maps dpi codes to the four-digit argument sent: 0 gives "0300", 1 gives "0600", 2 gives
    ''' "0610", and any other value, negatives included, gives "0620".
    ''' </summary>
    Public Function PRINTER_MNTR_DistortedCorrectionData(ByVal dpi As Integer, ByRef rcvdata As Byte(), ByVal bufsize As Integer) As Integer
        Dim cmd As String
        Dim d As Integer
        Dim ar As Integer
        Dim r As Integer
        Dim CMD1, CMD2 As String
        CMD1 = "MNT_RD"
        CMD2 = "DIST_COR"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If dpi = 0 Then
            d = 300
        ElseIf dpi = 1 Then
            d = 600
        ElseIf dpi = 2 Then
            d = 610
        Else
            d = 620
        End If
        cmd = cmd & Format(d, "0000") & vbCr & vbNullChar
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length, rcvdata, bufsize)
        Return r
    End Function

    ''' <summary>
    ''' Sends a raw file with no command header. Its bytes are read one at a time into an 80001-byte
    ''' array, zero-padded to a multiple of 32 and passed to CvSetColorDataWrite, so a 100-byte file
    ''' goes out as 128. File number 1 is fixed and must not already be open.
    ''' </summary>
    Public Function PRINTER_TBLW_AllData(ByVal fname As String) As Boolean
        Dim data As Byte() = New Byte(80000) {}
        Dim fs As Integer = 0
        Dim i, j As Integer
        FileOpen(1, fname, OpenMode.Binary, OpenAccess.Read)
        Try
            Dim size As Integer = LOF(1)

            For i = 0 To size - 1
                ' FileGet with a Byte target reads one byte at the current position, so the loop
                ' runs LOF times.
                FileGet(1, data(fs))
                fs = fs + 1

            Next i
        Finally
            ' Closed on an error too, such as a file too large for the array, so number 1 is free.
            FileClose(1)
        End Try

        '// 32バイト境界への拡張
        j = (32 - fs Mod 32) Mod 32
        For i = fs To fs + j - 1 '// 不足分を0でクリア
            data(i) = 0
        Next i
        fs = fs + j

        PRINTER_TBLW_AllData = Cx2Stat.CvSetColorDataWrite(GetCvPort.CvPort, data, fs) <> 0

    End Function

    ''' <summary>
    ''' Same as the dot-resistance loader, with up to 361 16-bit values, MOTOR_COR as the name and
    ''' the value count in the argument field. Each value is sent high byte first, and the buffer is
    ''' padded to 32 bytes.
    ''' </summary>
    Public Function PRINTER_MNTW_MotorCorrectionData(ByVal fname As String) As Boolean
        Dim data As UShort() = New UShort(360) {}
        Dim fs As Integer = 0
        Dim i, j As Integer

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fname)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim rowStart As Integer

            'Loop through all fields in the file.
            'If any lines are corrupt, report an error and stop.
            While Not MyReader.EndOfData
                Try
                    rowStart = fs
                    currentRow = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        data(fs) = CUShort(Long.Parse(currentField))
                        fs = fs + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    Exit Function
                Catch l_ex As Exception
                    MsgBox("[Error] Illegal Data!! Index = " & fs & " DATA = " & currentRow(fs - rowStart))
                    Exit Function
                Finally
                End Try
            End While
        End Using

        Dim CMD1, CMD2 As String, ar As Integer, st As String
        Dim stBuff As Byte()
        Dim datBuff As Byte()
        Dim fOfs As Integer
        CMD1 = "MNT_WT"
        CMD2 = "MOTOR_COR"
        ar = fs
        st = SetCommandStr(CMD1, CMD2, ar)
        stBuff = System.Text.Encoding.GetEncoding(932).GetBytes(st)
        datBuff = New Byte(st.Length + fs * 2 + 32) {} '// ヘッダコマンド長+データ数（バイト）分のバッファ長でバッファ作成

        fOfs = 0
        For i = 0 To stBuff.Length - 1
            '// ヘッダコマンド部分のコピー
            datBuff(i) = stBuff(i)
            fOfs = fOfs + 1
        Next i
        Try
            For i = 0 To fs - 1
                '// データ長毎のコピー
                datBuff(fOfs) = CInt(((data(i) And 65280) / 256))
                datBuff(fOfs + 1) = ((data(i)) And 255) Mod 256
                fOfs = fOfs + 2
            Next i
        Catch ex As Exception
        Finally
            '// 32バイト境界への拡張
            j = (32 - fOfs Mod 32) Mod 32
            For i = fOfs To fOfs + j - 1 '// 不足分を0でクリア
                datBuff(i) = 0
            Next i
            fOfs = fOfs + j
        End Try

        PRINTER_MNTW_MotorCorrectionData = Cx2Stat.CvSetData(GetCvPort.CvPort, datBuff, fOfs) <> 0
    End Function
    ''' <summary>
    ''' ofs is sent as four digits with CR and NUL, and the reply goes into the caller's array
    ''' through GetCommandByte.
    ''' </summary>
    Public Function PRINTER_MNTR_MotorCorrectionData(ByVal ofs As Integer, ByRef rcvdata As Byte(), ByVal bufsize As Integer) As Integer
        Dim cmd As String
        Dim ar As Integer
        Dim r As Integer
        Dim CMD1, CMD2 As String
        CMD1 = "MNT_RD"
        CMD2 = "MOTOR_COR"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd & Format(ofs, "0000") & vbCr & vbNullChar
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length, rcvdata, bufsize)
        Return r
    End Function
    ''' <summary>
    ''' Sends a header with a blank argument field and no body, returning the SetCommand result as
    ''' an Integer.
    ''' </summary>
    Public Function PRINTER_MNTW_InitShipping() As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "INIT_SHIP"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function

    ''' <summary>
    ''' Returns False at once when SetFirmwUpdateMode returns 0. Otherwise it blocks the calling
    ''' thread for 5 seconds before returning True, so any caller continues only after that pause.
    ''' </summary>
    Public Function PRINTER_FWUPD_FLASH_REWRITE() As Boolean
        PRINTER_FWUPD_FLASH_REWRITE = False
        If Cx2Stat.SetFirmwUpdateMode(GetCvPort.CvPort) = 0 Then
            Exit Function
        End If

        Call Sleep(5000)

        PRINTER_FWUPD_FLASH_REWRITE = True
    End Function

    ''' <summary>
    ''' Reads the whole file through fixed file number 1 into a 10240001-byte array. It pads the
    ''' data with zeros and passes it with the padded size to CvSetFirmwDataWrite, returning True on
    ''' a non-zero result.
    ''' </summary>
    Public Function PRINTER_FW(ByVal fname As String) As Boolean
        ' data is a Byte array and pad a single Byte.
        Dim data(), pad As Byte
        Dim fs, i As Integer
        ReDim data(10240000)
        fs = 0
        FileOpen(1, fname, OpenMode.Binary, OpenAccess.Read)
        Try
            Dim size As Integer = LOF(1)

            For i = 0 To size - 1
                FileGet(1, data(fs))
                fs = fs + 1
            Next i
        Finally
            FileClose(1)
        End Try

        '// 32バイト境界への拡張
        pad = 32 - fs Mod 32
        ' pad here is 32 - fs Mod 32, without the outer Mod used elsewhere, so it ranges from 1 to
        ' 32. fs 100 gives 28 and 128 bytes, while an aligned fs 64 adds 32 zeros for 96.
        For i = fs To fs + pad - 1 '// 不足分を0でクリア
            data(i) = 0
        Next i
        fs = fs + pad

        PRINTER_FW = Cx2Stat.CvSetFirmwDataWrite(GetCvPort.CvPort, data, fs) <> 0

    End Function

    ''' <summary>
    ''' Bare CNTRL header with a blank argument field and no body.
    ''' </summary>
    Public Function PRINTER_CNTRL_AjustColorSensor() As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "CNTRL"
        CMD2 = "CSNS_ADJUST"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function
    ''' <summary>
    ''' Unlike the reads that use rb, the caller supplies the string and its size and gets back the
    ''' raw count. Cutting rxBuff to that count is left to the caller.
    ''' </summary>
    Public Function PRINTER_MNT_RD_ColorSensGain(ByRef rxBuff As String, ByVal buffSize As Integer) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "CSNS_ADJ_RES"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize)
        Return r
    End Function
    ''' <summary>
    ''' Bare CNTRL header, as in the color-sensor adjustment.
    ''' </summary>
    Public Function PRINTER_CNTRL_MeasDiameter() As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "CNTRL"
        CMD2 = "RBN_DIA_DETECT"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function

    ''' <summary>
    ''' The caller owns rxBuff and its size and receives the raw count, as in the color-sensor gain
    ''' read.
    ''' </summary>
    Public Function PRINTER_MNT_RD_ColorRibonStatus(ByRef rxBuff As String, ByVal buffSize As Integer) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "RBN_DET_RES"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize)
        Return r
    End Function

    ''' <summary>
    ''' Sends no CR or NUL after the number. It is True only when GetCommandByte returns more than
    ''' 0, so an empty reply counts as failure.
    ''' </summary>
    Public Function PRINTER_ERR_LOG_QueryLog(ByVal recNo As Integer, ByVal rxBuff As Byte(), ByVal buffSize As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "INFO"
        CMD2 = "ERR_LOG"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        ' 8 characters either way, as in QueryStdLog: -1 gives "-0000001", 7 gives "00000007".
        cmd = cmd + recNo.ToString(If(recNo < 0, "D7", "D8"))
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize) > 0
        Return r
    End Function


    ''' <summary>
    ''' Same command, number format and success rule as PRINTER_ERR_LOG_QueryLog; only rxBuff is
    ''' passed ByRef here.
    ''' </summary>
    Public Function PRINTER_ERR_LOG_QueryStdLog(ByVal recNo As Integer, ByRef rxBuff As Byte(), ByVal buffSize As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "INFO"
        CMD2 = "ERR_LOG"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If recNo < 0 Then
            cmd = cmd + recNo.ToString("D7")
        Else
            cmd = cmd + recNo.ToString("D8")
        End If

        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize) > 0
        Return r
    End Function
    ''' <summary>
    ''' "80", CR and NUL make the 4 characters that the argument field states.
    ''' </summary>
    Public Function PRINTER_ERR_LOG_Enable() As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "ERR_LOG_DET_ENB"  ' // Enable only
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd + "80" + vbCr + vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function

    ''' <summary>
    ''' Calls PRINTER_ERR_LOG_Enable before every query and returns False without querying when that
    ''' write fails. It then sends ERR_LOG_DETAIL with recNo as exactly 8 characters, as in the
    ''' plain log query.
    ''' </summary>
    Public Function PRINTER_ERR_LOG_QueryDetailLog(ByVal recNo As Integer, ByRef rxBuff As Byte(), ByVal buffSize As Integer) As Boolean
        If Not PRINTER_ERR_LOG_Enable() Then
            Return False
        End If

        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "INFO"
        CMD2 = "ERR_LOG_DETAIL"
        ar = 8
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If recNo < 0 Then
            cmd = cmd + recNo.ToString("D7")
        Else
            cmd = cmd + recNo.ToString("D8")
        End If
        r = GetCommandByte(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize) > 0
        Return r
    End Function

    ''' <summary>
    ''' Header with a blank argument field and no body.
    ''' </summary>
    Public Function PRINTER_ERR_LOG_RequetRecord() As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "ERR_LOG_REC_REQ"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function
    ''' <summary>
    ''' msgBody is appended unchanged after an argument field of 16. Nothing here checks its length
    ''' or adds CR or NUL, so that is up to the caller. The ByRef string is not modified.
    ''' </summary>
    Public Function PRINTER_CTRL_ControlActuator(ByRef msgBody As String) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "CNTRL"
        CMD2 = "ACT_CONTROL"
        ar = 16
        cmd = SetCommandStr(CMD1, CMD2, ar)
        cmd = cmd + msgBody
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function

    ''' <summary>
    ''' The raw count and the caller-supplied buffer, as in the other CNTRL result reads.
    ''' </summary>
    Public Function PRINTER_MNT_RD_ControlActuator(ByRef rxBuff As String, ByVal buffSize As Integer) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "ACT_CTRL_RES"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize)
        Return r
    End Function

    ''' <summary>
    ''' "01" or "00", then CR and NUL: 4 characters, matching the argument field.
    ''' </summary>
    Public Function PRINTER_MNT_WT_SetUSBiSerial(ByVal bUse As Boolean) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "USB_ISERI_SET"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If bUse Then
            cmd = cmd + "01"
        Else
            cmd = cmd + "00"
        End If
        cmd = cmd + vbCr + vbNullChar
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function

    ''' <summary>
    ''' Reads under MNT_RD with the same name USB_ISERI_SET that the write uses, into the caller's
    ''' buffer.
    ''' </summary>
    Public Function PRINTER_MNT_RD_GetUSBiSerial(ByRef rxBuff As String, ByVal buffSize As Integer) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "USB_ISERI_SET"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize)
        Return r
    End Function

    ''' <summary>
    ''' Returns the native result of GetCounterP unchanged.
    ''' </summary>
    Public Function PRINTER_GetPageCount() As Integer
        Dim r As Integer
        r = Cx2Stat.GetCounterP(GetCvPort.CvPort)
        Return r
    End Function

    ''' <summary>
    ''' Bare CNTRL header with a blank argument field.
    ''' </summary>
    Public Function PRINTER_CNTRL_AdjustMotor() As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "CNTRL"
        CMD2 = "MOT_COR"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function
    ''' <summary>
    ''' Returns the raw count into the caller's buffer, like the other result reads.
    ''' </summary>
    Public Function PRINTER_MNT_RD_AdjustMotorResult(ByRef rxBuff As String, ByVal buffSize As Integer) As Integer
        Dim r As Integer
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_RD"
        CMD2 = "MOT_COR_RES"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, cmd.Length(), rxBuff, buffSize)
        Return r
    End Function
    ''' <summary>
    ''' Sends pos in tenths with no CR or NUL after the number.
    ''' </summary>
    Public Function PRINTER_MNT_WT_PanelPosition(ByVal pos As Single) As Boolean
        Dim wk As Integer
        Dim r As Boolean
        Dim CMD1, CMD2 As String, ar As Integer, cmd As String
        CMD1 = "MNT_WT"
        CMD2 = "PANEL_POS"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        ' Assigning to Integer rounds to nearest, ties to even: 12.3 gives 123 and 0.25 gives 2,
        ' so "0123" and "0002" go out. Negatives use D3, so -1.5 gives -15 and "-015", still the 4
        ' characters of the argument field.
        wk = pos * 10.0
        If wk < 0 Then
            cmd = cmd & wk.ToString("D3")
        Else
            cmd = cmd & wk.ToString("D4")
        End If
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Return r
    End Function
    ''' <summary>
    ''' Reads into the shared rb and returns the first r characters, or "" on a negative result.
    ''' </summary>
    Public Function PRINTER_MNT_RD_PanelPosition() As String
        Dim r As Long
        Dim CMD1 As String, CMD2 As String, ar As Integer, cmd As String
        CMD1 = "MNT_RD"
        CMD2 = "PANEL_POS_RES"
        ar = -1
        cmd = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, cmd, Len(cmd), rb, 512)
        If r >= 0 Then
            PRINTER_MNT_RD_PanelPosition = Left(rb, CInt(r))
        Else
            PRINTER_MNT_RD_PanelPosition = ""
        End If
    End Function

    ''' <summary>
    ''' Same read pattern for STANDBY_TIME: blank argument field, reply cut to length r.
    ''' </summary>
    Public Function PRINTER_MNTR_StandbyTime() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1

        CMD1 = "MNT_RD"
        CMD2 = "STANDBY_TIME"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_StandbyTime = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_StandbyTime = ""
        End If
    End Function

    ''' <summary>
    ''' A negative time sends nothing and still returns True. Otherwise it sends four digits with no
    ''' CR or NUL: 30 gives "0030", and values over 9999 give more digits.
    ''' </summary>
    Public Function PRINTER_MNT_WT_StandbyTime(time As Integer) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "STANDBY_TIME"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If (time >= 0) Then
            cmd = cmd & time.ToString("D4")
            r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        Else
            r = True
        End If
        PRINTER_MNT_WT_StandbyTime = r
    End Function

    ''' <summary>
    ''' Same rb-based read for END_KEEP_MODE.
    ''' </summary>
    Public Function PRINTER_MNTR_MNT_RD_EndKeepMode() As String
        Dim r As Long
        Dim CMD1, CMD2, st As String
        Dim ar As Integer = -1

        CMD1 = "MNT_RD"
        CMD2 = "END_KEEP_MODE"
        st = SetCommandStr(CMD1, CMD2, ar)
        r = Cx2Stat.CvGetCommandEX(GetCvPort.CvPort, st, Len(st), rb, 512)
        If r >= 0 Then
            PRINTER_MNTR_MNT_RD_EndKeepMode = Left(rb, CInt(r))
        Else
            PRINTER_MNTR_MNT_RD_EndKeepMode = ""
        End If
    End Function

    ''' <summary>
    ''' "01" or "00", then CR and NUL, filling the argument field of 4.
    ''' </summary>
    Public Function PRINTER_MNT_WT_EndKeepMode(ByVal bEnable As Boolean) As Boolean
        Dim r As Boolean
        Dim CMD1, CMD2, cmd As String
        Dim ar As Integer
        CMD1 = "MNT_WT"
        CMD2 = "END_KEEP_MODE"
        ar = 4
        cmd = SetCommandStr(CMD1, CMD2, ar)
        If (bEnable = True) Then
            cmd = cmd & "01" + vbCr + vbNullChar
        Else
            cmd = cmd & "00" + vbCr + vbNullChar
        End If
        r = Cx2Stat.SetCommand(GetCvPort.CvPort, cmd, Len(cmd))
        PRINTER_MNT_WT_EndKeepMode = r
    End Function
End Module
