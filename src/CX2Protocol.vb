' Turns a printer protocol's status codes and binary log messages into numbers, labels and CSV
' text. Convert_FwStatusToSDKStatus maps decimal firmware codes to bit codes whose group bit
' (0x10000, 0x20000, 0x40000 or 0x80000) Convert_StatusToString and Convert_APIStatusToStr test to
' pick a label. Text replies made of semicolon-separated three-letter tags are read by the Parse
' methods of the adjustment and ribbon structures. Binary log messages are read by
' LogInfoStruct.Parse and LogRecordStruct.Parse through private helpers that decode big-endian
' fields at fixed offsets. Each log structure then gives a header line and a matching contents
' line, so a caller parses first and formats after.
Option Explicit On
''' <summary>
''' Members are module-level, so callers reach them without an instance; the byte helpers are
''' private and are used only by the Parse methods of the log structures below.
''' </summary>
Public Module CX2Protocol
    ''' <summary>
    ''' Copies size bytes from pos into a new array, reverses it and reads the start, so on a
    ''' little-endian host the field is decoded big-endian: bytes FF 38 give -200. pos + size must
    ''' stay within srcData or Array.Copy throws, and size 0 leaves an empty array that BitConverter
    ''' rejects.
    ''' </summary>
    Private Function Convert_byteToInt16(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As Int16
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToInt16(tmp, 0)
    End Function
    ''' <summary>
    ''' Same big-endian read, unsigned: 01 2C gives 300. With size 4 the reversed copy puts the last
    ''' two bytes first, so only the low 16 bits of the field come back: 00 00 01 05 gives 261.
    ''' </summary>
    Private Function Convert_byteToUint16(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As UInt16
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToUInt16(tmp, 0)
    End Function
    ''' <summary>
    ''' Signed 32-bit big-endian read: FF FF FF FE gives -2.
    ''' </summary>
    Private Function Convert_byteToInt32(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As Int32
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToInt32(tmp, 0)
    End Function
    ''' <summary>
    ''' Unsigned 32-bit big-endian read: 00 01 00 00 gives 65536.
    ''' </summary>
    Private Function Convert_byteToUint32(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As UInt32
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToUInt32(tmp, 0)
    End Function
    ''' <summary>
    ''' Signed 64-bit big-endian read; size must be at least 8 or BitConverter finds the copy too
    ''' short.
    ''' </summary>
    Private Function Convert_byteToInt64(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As Int64
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToInt64(tmp, 0)
    End Function
    ''' <summary>
    ''' Unsigned 64-bit big-endian read, used for the 8-byte tag serial number of a log record.
    ''' </summary>
    Private Function Convert_byteToUint64(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As UInt64
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        Array.Reverse(tmp)
        Return BitConverter.ToUInt64(tmp, 0)
    End Function
    ''' <summary>
    ''' Decodes exactly size bytes as UTF-8 with no trimming, so zero padding in a fixed-width field
    ''' stays in the string as NUL characters.
    ''' </summary>
    Private Function Convert_byteToString(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As String
        Dim tmp(size - 1) As Byte
        Array.Copy(srcData, pos, tmp, 0, size)
        ' Carriage returns are replaced by NUL, the same character as the padding.
        Return Replace(System.Text.Encoding.UTF8.GetString(tmp), vbCr, Chr(0))
    End Function
    Private Function Convert_byteToHexString(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer) As String
        ' Reads the field as a big-endian UInt64 and writes it as 16 upper-case hex digits with
        ' leading zeros: 00 .. 00 12 34 gives "0000000000001234".
        Return Convert_byteToUint64(srcData, pos, size).ToString("X16")
    End Function
    'Return Value for Client Program.
    Public Function Convert_FwStatusToSDKStatus(ByVal uiStat As UInt32) As UInteger
        ' Firmware codes are decimal and results are bit codes; for example 1300 becomes &H20002,
        ' which Convert_StatusToString and Convert_APIStatusToStr both turn into "Paper Jam".
        Select Case uiStat
            Case 0
                Return &H10001     'Idle
            Case 1
                Return &H10002     'Printing
            Case 2
                Return &H10004     'STAND STILL
            Case 500
                Return &H10020     'Head cooling down
            Case 510
                Return &H10040     'Motor cooling down
            Case 900
                Return &H18000     'Standby mode
            Case 1000
                Return &H20001     'Cover open
            Case 1010
                Return &H20020     'Scrap box error 
            Case 1100
                Return &H10008     'Print Error, Paper end
            Case 1200
                Return &H10010     'Print Error, Ribbon end
            Case 1300
                Return &H20002     'Paper jam
            Case 1400
                Return &H20004     'Ribbon Error
            Case 1500
                Return &H20008     'PAPER DEFINITION ERR (Detection Part Error)
            Case 1600
                Return &H20010     'Data Error 
            Case 2000
                Return &H40001     'HEAD VOLTAGE ERR
            Case 2100
                Return &H40002     'HEAD POSITION ERR
            Case 2200
                Return &H40004     'FAN STOPPED
            Case 2300
                Return &H40008     'CUTTER Error
            Case 2400
                Return &H40010     'Pinchroller position error
            Case 2500
                Return &H40020     'Illeagal head temperature
            Case 2600
                Return &H40040     'Illeagal media temperature
            Case 2700
                Return &H40080     'Ribbon tention error
            Case 2800
                Return &H40100     'RFID Module Error
            ' 2610 sits out of numeric order; each Case is a distinct constant, so its place in
            ' the list does not change the result.
            Case 2610
                Return &H40200     'Illegal motor temperature
            Case 3000
                Return &H80001     'System error
            ' Any code not listed, such as 1234, gets the same &H80001 as 3000, so after this step
            ' an unknown code cannot be told apart from a reported system error.
            Case Else
                Return &H80001
        End Select
    End Function

    'Return Value for GUI Log Program
    Public Function Convert_StatusToString(ByVal uiStat As UInt32) As String
        ' Stays "Unknown" whenever a group bit matches but the exact value has no case: &H20003
        ' carries the 0x20000 bit, matches nothing in that table, and later groups are not tried.
        Dim ret As String = "Unknown"
        ' &H80000000 carries none of the group bits tested below, so it is checked first and gets
        ' its own "Error" label.
        If uiStat = &H80000000UI Then
            ret = "Error"
        Else
            ' Groups are tried from 0x10000 upward and a nonzero And counts as True; only the
            ' first group bit found is used, so &H30001 is looked up only in the 0x10000 table and
            ' returns "Unknown".
            If (uiStat And &H10000) Then
                Select Case uiStat
                    Case &H10001    'Idle
                        ret = "Idle"
                    Case &H10002    '0x00010002 Printing
                        ret = "Printing"
                    Case &H10004    '0x00010004 Printing Error, STAND STILL
                        ret = "STANDSTILL"
                    Case &H10008    '0x00010008 Print Error, Paper end
                        ret = "Paper End"
                    Case &H10010    '0x00010010 Print Error, Ribbon end
                        ret = "Ribbon End"
                    Case &H10020    '0x00010020 Print Error, Head cooling down
                        ret = "Head Cooling Down"
                    Case &H10040    '0x00010040 Print Error, Motor cooling down
                        ret = "Motor Cooling Down"
                    Case &H18000    '0x00018000 Standby mode
                        ret = "Standby Mode"
                End Select
            ElseIf (uiStat And &H20000) Then
                Select Case uiStat
                    Case &H20001    '0x00020001 Cover open
                        ret = "Cover Open"
                    Case &H20002    '0x00020002 Paper Jam
                        ret = "Paper Jam"
                    Case &H20004    '0x00020004 Ribbon Error
                        ret = "Ribbon Error"
                    Case &H20008    '0x00020008 PAPER DEFINITION ERR (Detection Part Error)
                        ret = "Paper definition Error"
                    Case &H20010    '0x00020010 Data Error 
                        ret = "Data Error"
                    Case &H20020    '0x00020020 Scrap box error 
                        ret = "Scrap Box Error"
                End Select
            ElseIf (uiStat And &H40000) Then
                Select Case uiStat
                    Case &H40001    '0x00040001 HEAD VOLTAGE ERR
                        ret = "Head Voltage Error"
                    Case &H40002    '0x00040002 HEAD POSITION ERR
                        ret = "Head Position Error"
                    Case &H40004    '0x00040004 FAN STOPPED
                        ret = "Power Supply Fan Stopped"
                    Case &H40008    '0x00040008 CUTTER Error
                        ret = "Cutter Error"
                    Case &H40010    '0x00040010 Pinchroller position error
                        ret = "Pinch Roller Position Error"
                    Case &H40020    '0x00040020 Illeagal head temperature
                        ret = "Illegal Head Temperature"
                    Case &H40040    '0x00040040 Illeagal media temperature
                        ret = "Illegal Media Temperature"
                    Case &H40080    '0x00040080 Ribbon tention error
                        ret = "Ribbon Tention Error"
                    Case &H40100    '0x00040100 RFID Module Error
                        ret = "RFID Module Error"
                    Case &H40200    '0x00040200 Illegal motor temperature
                        ret = "Illegal Motor Temperature"
                End Select
            ElseIf (uiStat And &H80000) Then
                ret = "SYSTEM ERROR"
            ElseIf (uiStat And &H100000) Then
                Select Case uiStat
                    Case &H100001   'Idle
                        ret = "Flash Program Idle"
                    Case &H100002   '0x00100002 Printing
                        ret = "Flash Program Writing"
                    Case &H100008   '0x00100008 Print Error, Paper end
                        ret = "Flash Program Data Error"
                    Case &H100010   '0x00100010 Print Error, Ribbon end
                        ret = "Flash Program Device Error"
                    Case &H100020   '0x00100020 Print Error, Head cooling down
                        ret = "Flash Program Error"
                End Select
            End If
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Labels firmware codes directly, skipping the bit-code step; the labels match
    ''' Convert_StatusToString's except that 900 reads "Sleep Mode" here and "Standby Mode" there,
    ''' and 3000 reads "SYSTEM ERROR".
    ''' </summary>
    Public Function Convert_FwStatusToStr(ByVal uiStat As UInt32) As String
        ' Static locals keep their values between calls, so the slot index carries on from one
        ' unknown code to the next.
        Static largeBuf(2) As String
        Static largeBufIdx As Integer = 0
        Dim ret As String
        Select Case uiStat
            Case 0
                ret = "Idle"
            Case 1
                ret = "Printing"
            Case 2
                ret = "STANDSTILL"
            Case 500
                ret = "Head Cooling Down"
            Case 510
                ret = "Motor Cooling Down"
            Case 900
                ret = "Sleep Mode"
            Case 1000
                ret = "Cover Open"
            Case 1010
                ret = "Scrap Box Error"
            Case 1100
                ret = "Paper End"
            Case 1200
                ret = "Ribbon End"
            Case 1300
                ret = "Paper Jam"
            Case 1400
                ret = "Ribbon Error"
            Case 1500
                ret = "Paper definition Error"
            Case 1600
                ret = "Data Error"
            Case 2000
                ret = "Head Voltage Error"
            Case 2100
                ret = "Head Position Error"
            Case 2200
                ret = "Power Supply Fan Stopped"
            Case 2300
                ret = "Cutter Error"
            Case 2400
                ret = "Pinch Roller Position Error"
            Case 2500
                ret = "Illegal Head Temperature"
            Case 2600
                ret = "Illegal Media Temperature"
            Case 2700
                ret = "Ribbon Tention Error"
            Case 2800
                ret = "RFID Module Error"
            Case 2610
                ret = "Illegal Motor Temperature"
            Case 3000
                ret = "SYSTEM ERROR"
            Case Else
                ' The index goes 1, 0, 1, 0 over successive unknown codes, and the code itself is
                ' returned in decimal: 1234 gives "1234".
                largeBufIdx = largeBufIdx + 1
                largeBufIdx = largeBufIdx Mod 2
                largeBuf(largeBufIdx) = uiStat.ToString
                ret = largeBuf(largeBufIdx)
        End Select
        Return ret
    End Function

    ''' <summary>
    ''' Same groups and labels as Convert_StatusToString, but for a signed Integer, returning at the
    ''' first match. There is no separate top-bit check: the Integer with only the top bit set is
    ''' negative with no group bit, so it gives "Unknown" rather than "Error".
    ''' </summary>
    Public Function Convert_APIStatusToStr(ByVal stat As Integer) As String
        If (stat And &H10000) Then
            Select Case stat
                Case &H10001    'Idle
                    Return "Idle"
                Case &H10002    '0x00010002 Printing
                    Return "Printing"
                Case &H10004    '0x00010004 Printing Error, STAND STILL
                    Return "STANDSTILL"
                Case &H10008    '0x00010008 Print Error, Paper end
                    Return "Paper End"
                Case &H10010    '0x00010010 Print Error, Ribbon end
                    Return "Ribbon End"
                Case &H10020    '0x00010020 Print Error, Head cooling down
                    Return "Head Cooling Down"
                Case &H10040    '0x00010040 Print Error, Motor cooling down
                    Return "Motor Cooling Down"
                Case &H18000    '0x00018000 Standby mode
                    Return "Standby Mode"
            End Select
        ElseIf (stat And &H20000) Then
            Select Case stat
                Case &H20001    '0x00020001 Cover open
                    Return "Cover Open"
                Case &H20002    '0x00020002 Paper Jam
                    Return "Paper Jam"
                Case &H20004    '0x00020004 Ribbon Error
                    Return "Ribbon Error"
                Case &H20008    '0x00020008 PAPER DEFINITION ERR (Detection Part Error)
                    Return "Paper definition Error"
                Case &H20010    '0x00020010 Data Error 
                    Return "Data Error"
                Case &H20020    '0x00020020 Scrap box error 
                    Return "Scrap Box Error"
            End Select
        ElseIf (stat And &H40000) Then
            Select Case stat
                Case &H40001    '0x00040001 HEAD VOLTAGE ERR
                    Return "Head Voltage Error"
                Case &H40002    '0x00040002 HEAD POSITION ERR
                    Return "Head Position Error"
                Case &H40004    '0x00040004 FAN STOPPED
                    Return "Power Supply Fan Stopped"
                Case &H40008    '0x00040008 CUTTER Error
                    Return "Cutter Error"
                Case &H40010    '0x00040010 Pinchroller position error
                    Return "Pinch Roller Position Error"
                Case &H40020    '0x00040020 Illeagal head temperature
                    Return "Illegal Head Temperature"
                Case &H40040    '0x00040040 Illeagal media temperature
                    Return "Illegal Media Temperature"
                Case &H40080    '0x00040080 Ribbon tention error
                    Return "Ribbon Tention Error"
                Case &H40100    '0x00040100 RFID Module Error
                    Return "RFID Module Error"
                Case &H40200    '0x00040200 Illegal motor temperature
                    Return "Illegal Motor Temperature"
            End Select
        ElseIf (stat And &H80000) Then
            Return "SYSTEM ERROR"
        ElseIf (stat And &H100000) Then
            Select Case stat
                Case &H100001   'Idle
                    Return "Flash Program Idle"
                Case &H100002   '0x00100002 Printing
                    Return "Flash Program Writing"
                Case &H100008   '0x00100008 Print Error, Paper end
                    Return "Flash Program Data Error"
                Case &H100010   '0x00100010 Print Error, Ribbon end
                    Return "Flash Program Device Error"
                Case &H100020   '0x00100020 Print Error, Head cooling down
                    Return "Flash Program Error"
            End Select
        End If
        ' Reached when no group bit is set, or a group matched with no exact case, as &H40003
        ' does.
        Return "Unknown"
    End Function

    ''' <summary>
    ''' Maps each listed media code to a print size label; every other code, 0 included, gives
    ''' "Unknown".
    ''' </summary>
    Public Function Convert_MediaCodeToString(ByVal uiCode As UInt32) As String
        Select Case uiCode
            Case 200
                Return "5x3.5"
            Case 210
                Return "5x7"
            Case 301
                Return "6x4"
            Case 310
                Return "6x8"
            Case 400
                Return "6x9"
        End Select
        Return "Unknown"
    End Function

    ''' <summary>
    ''' Holds a motor adjustment reply: m_status from the STS entry, m_correctVal from COR, and the
    ''' number of other tags.
    ''' </summary>
    Public Structure AdjustMotorResultRec
        Dim m_status As Integer
        Dim m_correctVal As Integer
        ''' <summary>
        ''' Count of unrecognised tags from the last Parse; it is the only field reset at the start
        ''' of each call.
        ''' </summary>
        Dim m_unknown As Integer
        ''' <summary>
        ''' Splits on ";" and reads each entry as a three-letter tag, one separator character and a
        ''' value: "STS=0; COR=-12" sets m_status 0 and m_correctVal -12. A tag absent from the
        ''' reply leaves its field at its earlier value. Returns True unless Integer.Parse throws on
        ''' a non-numeric value.
        ''' </summary>
        Public Function Parse(ByVal strResult As String) As Boolean
            Dim strlst() As String
            Dim strVal As String
            Dim strTag As String
            m_unknown = 0
            strlst = Split(strResult, ";")
            For ii As Integer = 0 To strlst.Length - 1
                ' Trim removes spaces around the entry, so "STS=0; COR=-12" splits into entries
                ' that both start with their tag.
                strlst(ii) = Trim(strlst(ii))
                strTag = ""
                ' Entries under four characters, such as the empty piece after a trailing ";", are
                ' skipped; a four-character entry like "STS=" gets through with an empty value and
                ' makes Integer.Parse throw.
                If strlst(ii).Length >= 4 Then
                    strTag = Left(strlst(ii), 3)
                    ' The fourth character is dropped whatever it is, so "COR:5" and "COR=5" read
                    ' the same.
                    strVal = Right(strlst(ii), strlst(ii).Length - 4)
                    Select Case strTag
                        Case "STS"
                            Me.m_status = Integer.Parse(strVal)
                        Case "COR"
                            Me.m_correctVal = Integer.Parse(strVal)
                        Case Else
                            m_unknown = m_unknown + 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Holds a panel position reply: the PPS value plus the count of other tags.
    ''' </summary>
    Public Structure PanelPosRec
        Dim m_pps As Integer
        Dim m_unknown As Integer
        ''' <summary>
        ''' Same tag, separator and value reading as AdjustMotorResultRec.Parse; a reply without PPS
        ''' leaves m_pps unchanged and still returns True.
        ''' </summary>
        Public Function Parse(ByVal strResult As String) As Boolean
            Dim strlst() As String
            Dim strVal As String
            Dim strTag As String
            m_unknown = 0
            strlst = Split(strResult, ";")
            For ii As Integer = 0 To strlst.Length - 1
                strlst(ii) = Trim(strlst(ii))
                strTag = ""
                If strlst(ii).Length >= 4 Then
                    strTag = Left(strlst(ii), 3)
                    strVal = Right(strlst(ii), strlst(ii).Length - 4)
                    Select Case strTag
                        Case "PPS"
                            Me.m_pps = Integer.Parse(strVal)
                        Case Else
                            m_unknown = m_unknown + 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Holds a color sensor adjustment reply: status and gate time, plus for each of R, G and B a
    ''' raw reading (IS?), an adjusted reading (AS?) and a hexadecimal gain (GA?) split into its two
    ''' bytes.
    ''' </summary>
    Public Structure AdjustColoSensorResult
        Dim m_status As UInteger
        Dim m_gateTime As UInteger
        Dim m_colorSensR As AdjustColoSensorRec
        Dim m_colorSensG As AdjustColoSensorRec
        Dim m_colorSensB As AdjustColoSensorRec
        Dim m_unknown As Integer
        ''' <summary>
        ''' Entries may come in any order, and a tag given twice keeps the later value; only
        ''' m_unknown is reset before reading.
        ''' </summary>
        Public Function Parse(ByVal strResult As String) As Boolean
            Dim strlst() As String
            Dim strVal As String
            Dim strTag As String
            m_unknown = 0
            strlst = Split(strResult, ";")
            For ii As Integer = 0 To strlst.Length - 1
                strlst(ii) = Trim(strlst(ii))
                strTag = ""
                If strlst(ii).Length >= 4 Then
                    strTag = Left(strlst(ii), 3)
                    strVal = Right(strlst(ii), strlst(ii).Length - 4)
                    Select Case strTag
                        Case "STS"
                            Me.m_status = Integer.Parse(strVal)
                        ' The channel records are structure fields of Me, so these assignments
                        ' change this record in place.
                        Case "ISR"
                            Me.m_colorSensR.m_rawValue = Integer.Parse(strVal)
                        Case "ISG"
                            Me.m_colorSensG.m_rawValue = Integer.Parse(strVal)
                        Case "ISB"
                            Me.m_colorSensB.m_rawValue = Integer.Parse(strVal)
                        Case "ASR"
                            Me.m_colorSensR.m_adjValue = Integer.Parse(strVal)
                        Case "ASG"
                            Me.m_colorSensG.m_adjValue = Integer.Parse(strVal)
                        Case "ASB"
                            Me.m_colorSensB.m_adjValue = Integer.Parse(strVal)
                        Case "TIM"
                            Me.m_gateTime = Integer.Parse(strVal)
                        ' Gains are read as hexadecimal: "GAR=0A1F" gives m_gain 2591,
                        ' m_gainOffset 10 from the high byte and m_gainCoef 31 from the low byte.
                        ' Any bits above the second byte stay in m_gainOffset.
                        Case "GAR"
                            Me.m_colorSensR.m_gain = Convert.ToUInt32(strVal, 16)
                            Me.m_colorSensR.m_gainOffset = Me.m_colorSensR.m_gain >> 8
                            Me.m_colorSensR.m_gainCoef = Me.m_colorSensR.m_gain And &HFF
                        Case "GAG"
                            Me.m_colorSensG.m_gain = Convert.ToUInt32(strVal, 16)
                            Me.m_colorSensG.m_gainOffset = Me.m_colorSensG.m_gain >> 8
                            Me.m_colorSensG.m_gainCoef = Me.m_colorSensG.m_gain And &HFF
                        Case "GAB"
                            Me.m_colorSensB.m_gain = Convert.ToUInt32(strVal, 16)
                            Me.m_colorSensB.m_gainOffset = Me.m_colorSensB.m_gain >> 8
                            Me.m_colorSensB.m_gainCoef = Me.m_colorSensB.m_gain And &HFF
                        Case Else
                            m_unknown = m_unknown + 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure


    ''' <summary>
    ''' Holds a color ribbon status reply: status, gate time and a per-channel gain split into
    ''' offset and coefficient, in the same entry format as AdjustColoSensorResult.
    ''' </summary>
    Public Structure ColorRibonStatus
        Dim m_status As UInteger
        Dim m_gateTime As UInteger
        Dim m_colorR As ColorRibonStatusRec
        Dim m_colorG As ColorRibonStatusRec
        Dim m_colorB As ColorRibonStatusRec
        Dim m_unknown As Integer
        Public Function Parse(ByVal strResult As String) As Boolean
            Dim strlst() As String
            Dim strVal As String
            Dim strTag As String
            m_unknown = 0
            strlst = Split(strResult, ";")
            For ii As Integer = 0 To strlst.Length - 1
                strlst(ii) = Trim(strlst(ii))
                If strlst(ii).Length >= 4 Then
                    strTag = Left(strlst(ii), 3)
                    strVal = Right(strlst(ii), strlst(ii).Length - 4)
                    Select Case strTag
                        Case "STS"
                            m_status = Integer.Parse(strVal)
                        Case "TIM"
                            m_gateTime = Integer.Parse(strVal)
                        ' Only STS, TIM and the three GA tags are known here; IS and AS entries
                        ' count as unknown.
                        Case "GAR"
                            m_colorR.m_gain = Convert.ToUInt32(strVal, 16)
                            m_colorR.m_gainOffset = Me.m_colorR.m_gain >> 8
                            m_colorR.m_gainCoef = Me.m_colorR.m_gain And &HFF
                        Case "GAG"
                            m_colorG.m_gain = Convert.ToUInt32(strVal, 16)
                            m_colorG.m_gainOffset = Me.m_colorG.m_gain >> 8
                            m_colorG.m_gainCoef = Me.m_colorG.m_gain And &HFF
                        Case "GAB"
                            m_colorB.m_gain = Convert.ToUInt32(strVal, 16)
                            m_colorB.m_gainOffset = Me.m_colorB.m_gain >> 8
                            m_colorB.m_gainCoef = Me.m_colorB.m_gain And &HFF
                        Case Else
                            m_unknown = m_unknown + 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Holds the summary record of a log message. Parse fills it only from a message whose first
    ''' four bytes are zero; any other message leaves every field but recNo as it was.
    ''' </summary>
    Public Structure LogInfoStruct
        'Log Information Parameter.
        Public recNo As UInt32              'Number of record 0:Total Info Data, 1-:Log Record#No 
        Public model As String              'Model Name.
        Public serialNo As String           'Serial Number.
        Public version As String            'Firmware Version.
        Public cwdVersion300 As String      'Resolution:300 CWD Version.
        Public cwdCheckSum300 As UInt16     'Resolution:300 CWD CheckSum.
        Public cwdVersion600 As String      'Resolution:600 CWD Version.
        Public cwdCheckSum600 As UInt16     'Resolution:600 CWD CheckSum.
        Public cwdVersionSlow As String     'Slow CWD Version.
        Public cwdCheckSumSlow As UInt16    'Slow CWD Checksum.
        Public headReg As UInt16            'Registration Adjustment
        Public heatRank As Int16            'Heat Adjustment
        Public printPosOffset As Int16      'Print Position Offset
        Public cutPosOffset As Int16        'Cut Position Offset
        Public gateTime As UInt16           'Color Sensor Gate Time
        Public factoryGainR As UInt16       'Factory Color Sens Gain - RED
        Public factoryGainG As UInt16       'Factory Color Sens Gain - GREEN
        Public factoryGainB As UInt16       'Factory Color Sens Gain - BLUE
        Public numOfRec As UInt16           'Number of Status Log Data.
        ''' <summary>
        ''' Column names in the same order as ContentsString; each gain gets three columns, the full
        ''' value, its high byte as offset and its low byte as coefficient. This line has no
        ''' trailing comma, while ContentsString ends with one.
        ''' </summary>
        Public Function HeaderString() As String
            Dim buf As String = "Model, SerialNo, Version, " _
                                + "CWDVersion300, CWDCheckSum300, " _
                                + "CWDVersion600, CWDCheckSum600, " _
                                + "CWDVersionSlow, CWDCheckSumSlow, " _
                                + "HeadReg, HeatRank, PrintPosOffset[mm], CutPosOffset[mm], " _
                                + "GateTime, " _
                                + "GainRed, GainRed-offset, GainRed-coef, " _
                                + "GainGreen, GainGreen-offset, GainGreen-coef, " _
                                + "GainBlue, GainBlue-offset, GainBlue-coef, " _
                                + "NumberOfRecord"
            Return buf
        End Function
        ''' <summary>
        ''' Values are joined with commas and no quoting, so the string fields go out with any NUL
        ''' padding they carry. Offsets are divided by 10 with one decimal and a "." point:
        ''' printPosOffset -15 gives "-1.5". A gain of 0x0A1F gives "0x0A1F,10,31".
        ''' </summary>
        Public Function ContentsString() As String
            Dim buf As String = String.Concat({model, ",", serialNo, ",", version, ",", _
                                cwdVersion300, ",", cwdCheckSum300.ToString, ",", _
                                cwdVersion600, ",", cwdCheckSum600.ToString, ",", _
                                cwdVersionSlow, ",", cwdCheckSumSlow.ToString, ",", _
                                headReg.ToString, ",", heatRank.ToString, ",", _
                                (printPosOffset / 10).ToString("0.0", Globalization.CultureInfo.InvariantCulture), ",", _
                                (cutPosOffset / 10).ToString("0.0", Globalization.CultureInfo.InvariantCulture), ",", _
                                gateTime.ToString, _
                                 ",0x", factoryGainR.ToString("X4"), ",", (factoryGainR >> 8).ToString, ",", (factoryGainR And &HFF).ToString, _
                                 ",0x", factoryGainG.ToString("X4"), ",", (factoryGainG >> 8).ToString, ",", (factoryGainG And &HFF).ToString, _
                                 ",0x", factoryGainB.ToString("X4"), ",", (factoryGainB >> 8).ToString, ",", (factoryGainB And &HFF).ToString, _
                                 ",", numOfRec.ToString, _
                                 ","})
            Return buf
        End Function
        ''' <summary>
        ''' A summary message must hold at least 224 bytes, ending with numOfRec at offset 220, or a
        ''' helper's copy throws. If the first four bytes are not zero, only recNo is set and the
        ''' result is False.
        ''' </summary>
        Public Function Parse(ByRef msgData() As Byte) As Boolean
            Dim pos As Integer = 0
            Dim size As Integer = 0

            size = 4
            recNo = Convert_byteToUint32(msgData, pos, size)
            If recNo <> 0 Then
                'Do Nothing.
            Else
                ' model is 8 bytes at offset 4, serialNo 32 bytes at 12 and version 16 bytes at
                ' 44.
                pos = pos + size
                size = 8
                model = Convert_byteToString(msgData, pos, size)                    'Model
                pos = pos + size
                size = 32
                serialNo = Convert_byteToString(msgData, pos, size)                 'Serial Number
                pos = pos + size
                size = 16
                version = Convert_byteToString(msgData, pos, size)                  'Version
                pos = pos + size
                ' Bytes 60 to 67 are skipped, so cwdVersion300 starts at 68.
                pos = pos + 8
                size = 32
                cwdVersion300 = Convert_byteToString(msgData, pos, size)            'CWD Version Resolution:300
                pos = pos + size
                size = 2
                ' Each 32-byte CWD version is followed by its 2-byte checksum: version and
                ' checksum for 300 at 68 and 100, for 600 at 102 and 134, for slow at 136 and 168.
                cwdCheckSum300 = Convert_byteToUint16(msgData, pos, size)           'CWD CheckSum Resolution:300
                pos = pos + size
                size = 32
                cwdVersion600 = Convert_byteToString(msgData, pos, size)            'CWD Version Resolution:600
                pos = pos + size
                size = 2
                cwdCheckSum600 = Convert_byteToUint16(msgData, pos, size)           'CWD CheckSum Resolution:600
                pos = pos + size
                size = 32
                cwdVersionSlow = Convert_byteToString(msgData, pos, size)           'CWD Version Slow Spped
                pos = pos + size
                size = 2
                cwdCheckSumSlow = Convert_byteToUint16(msgData, pos, size)          'CWD CheckSum Slow Speed
                pos = pos + size
                ' Bytes 170 to 203 are skipped, so headReg is read at 204.
                pos = pos + 34
                size = 2
                headReg = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                size = 2
                ' heatRank is stored with an offset of 10, removed on the next line: raw 12 gives
                ' 2 and raw 7 gives -3.
                heatRank = Convert_byteToUint16(msgData, pos, size)
                heatRank = heatRank - 10
                pos = pos + size
                size = 2
                ' The two position offsets, at 208 and 210, are read signed, unlike the other
                ' 2-byte fields; ContentsString shows them divided by 10.
                printPosOffset = Convert_byteToInt16(msgData, pos, size)
                pos = pos + size
                size = 2
                cutPosOffset = Convert_byteToInt16(msgData, pos, size)
                pos = pos + size
                size = 2
                ' gateTime and the three factory gains follow at 212, 214, 216 and 218.
                gateTime = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                size = 2
                factoryGainR = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                size = 2
                factoryGainG = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                size = 2
                factoryGainB = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                size = 4
                ' numOfRec takes four bytes at 220, but only the low 16 bits are kept: 00 00 01 05
                ' gives 261.
                numOfRec = Convert_byteToUint16(msgData, pos, size)
                pos = pos + size
                Return True
            End If
            Return False
        End Function

    End Structure

    ''' <summary>
    ''' Holds one log entry. Parse reads the fields in wire order, and the two pairs of header and
    ''' contents methods format them as CSV, passing some raw readings through CX2ConvertAD.
    ''' </summary>
    Public Structure LogRecordStruct
        Dim recNo As Integer                'Log Record No.
        Dim errCode As UInt32               'Error Code.
        Dim printerSts As UInt32            'Printer Status.
        Dim errPosition As UInt32           'Error occured position.
        Dim elapsedTime As UInt32           'elapsed time from last initialize rom
        Dim tagSerialNo As UInt64           'Printer Tag serial no.
        Dim mediaCode As UInt32             'Media Code.
        Dim mediaType As UInt32             'Media Type.
        Dim ribonLotNo As String            'Ribon Lot no.
        Dim mediaCapacity As UInt32         'Media Capacity.
        Dim pageCount As UInt32             'Page Count.
        Dim ribonDiameter As UInt32         'Ribon Diameter.
        Dim ribonDiameterLvFwd As Byte      'Ribon Diameter Level Forward.
        Dim ribonDiameterLvRew As Byte      'Ribon Diameter Level REwind.
        Dim headTemp As UInt16              'Head Temp.
        Dim mediaTemp As UInt16             'Media Temp.
        Dim humidityTemp As UInt16          'Humid Temp.
        Dim headVolt As UInt16              'Head Voltage.
        Dim headPosSens1 As UInt16          'Head Position Sens1.
        Dim headPosSens2 As UInt16          'Head Position Sens2.
        Dim ribonHomePosSens As UInt16      'Ribon Home Position Sens.
        Dim ribonSensCenter As UInt16       'Ribon Sens Center.
        Dim ribonSensRight As UInt16        'Ribon Sens Right.
        Dim ribonSensRed As UInt16          'Ribon Sens Red.
        Dim ribonSensGreen As UInt16        'Ribon Sens Green.
        Dim ribonSensBlue As UInt16         'Ribon Sens Blue.
        Dim endSens As UInt16               'Sens End.
        Dim sizeSens As UInt16              'Sens Size.
        Dim outSens As UInt16               'Sens Out.
        Dim markSens As UInt16              'Mark Sens.
        Dim cutterHomePosLeft As Byte       'Cutter Home Position Left.
        Dim cutterHomePosRight As Byte      'Cutter Home Position Right.
        Dim breakSens As Byte               'Break Sens.
        Dim coverSens As Byte               'Cover Sens.
        Dim dustBoxSens As Byte             'Dust Box Sens.
        Dim coolFunErrSignal As Byte        'Cool Fun Error Signal.
        Dim colorSensGainR As UInt16        'Color Sens Gain - RED component.
        Dim colorSensGainG As UInt16        'Color Sens Gain - Green component.
        Dim colorSensGainB As UInt16        'Color Sens Gain - Blue component.
        Dim printResolution As UInt32       'Print Resolution, 0:Slow Speed, 1:300dpi, 2:600dpi
        Dim lifeCount As UInt32             'Life Coun.
        Dim paperPos As UInt32              'Paper Position.
        Dim ribonPos As UInt32              'Ribon Position.
        Dim ribonTension As UInt32          'Ribon Tention
        Dim motorDutyMain As UInt16         'MOtor Duty.
        Dim motorDutyRewind As UInt16       'Motor Duty rewind.
        Dim headPulseLife As UInt32         'Head Pulse Life.
        Dim headDistanceLife As UInt32      'head mecanical distance .
        Dim cutMotorLife As UInt32          'Cut motor life.
        Dim headupMotorLife As UInt32       'HeadUp Motor Life.
        Dim ribonTensionMotorLife As UInt32     'Ribon tension motor life.
        Dim ribonFwdMotorLife As UInt32     'Ribon forward motor life.
        Dim ribonRewMotorLife As UInt32     'Ribon rewind motor life.
        Dim coolFunLife As UInt32           'Cool fun life.
        ''' <summary>
        ''' Column list for ContentsString. Several readings get two columns, the converted value
        ''' then the raw value, as HeadTemp[C] then HeadTemp(Raw). SystemClock holds elapsedTime,
        ''' ColorSensRed/Green/Blue hold ribonSensRed/Green/Blue, and ColorGain columns hold the
        ''' colorSensGain fields.
        ''' </summary>
        Public Function HeaderString() As String
            Dim buf As String = "RecNo,ErrorCode,PrinterSts,ErrPosition,SystemClock," _
                                + "TagSerialNo,MediaCode,MediaType,RibonLotNo,MediaCapacity,PageCount," _
                                + "RibonDiameter,RibonDiameterLvFwd,RibonDiameterLvRew," _
                                + "HeadTemp[C],HeadTemp(Raw),MediaTemp[C],MediaTemp(Raw),Humidity[%],Humidity(Raw),HeadVoltage[V],HeadVoltage(Raw)," _
                                + "HeadPosSens1,HeadPosSens2,RibonHomePosSens," _
                                + "RibonSensCenter[V],RibonSensCenter(Raw),RibonSensRight[V],RibonSensRight(Raw)," _
                                + "ColorSensRed,ColorSensGreen,ColorSensBlue,ColorGainRed,ColorGainGreen,ColorGainBlue," _
                                + "PaperSensEnd[V],PaperSensEnd(Raw),PaperSensSize[V],PaperSensSize(Raw),PaperSensOut[V],PaperSensOut(Raw),PaperSensMark[V],PaperSensMark(Raw)," _
                                + "CutterHomePosLeft,CutterHomePosRight,BreakSens,CoverSens,DustBoxSens,CoolFunErrSignal," _
                                + "PrintResolution," _
                                + "LifeCount,PaperPos,RibonPos,RibonTension,MotorDuty(Main),MotorDuty(Rewind),HeadPulseLife,HeadDistanceLife," _
                                + "CutMotorLife,HeadupMotorLife,RibonTensionMotorLife,RibonFwdMotorLife,RibonRewMotorLife,CoolFunLife,"
            Return buf
        End Function
        ''' <summary>
        ''' Must stay in step with HeaderString. Ribbon color readings are divided by 10, so 1234
        ''' prints as "123.4". Gains print as "0x" plus four hex digits and tagSerialNo as 16 hex
        ''' digits. Converted values use two decimals in the invariant culture, so the decimal point
        ''' stays "." and never adds a column.
        ''' </summary>
        Public Function ContentsString() As String
            Dim buf As String = String.Concat({recNo.ToString, ",", errCode.ToString, ",", printerSts.ToString, ",", errPosition.ToString, ",", elapsedTime.ToString, ",", _
                                 tagSerialNo.ToString("X16"), ",", mediaCode.ToString, ",", mediaType.ToString, ",", ribonLotNo, ",", mediaCapacity.ToString, ",", pageCount.ToString, ",", _
                                 ribonDiameter.ToString, ",", ribonDiameterLvFwd.ToString, ",", ribonDiameterLvRew.ToString, ",", _
                                   CX2ConvertAD.ConvTemperature(headTemp).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", headTemp.ToString, ",", CX2ConvertAD.ConvTemperature(mediaTemp).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", mediaTemp.ToString, ",", _
                                   CX2ConvertAD.ConvHumidity(humidityTemp, mediaTemp).ToString, ",", humidityTemp.ToString, ",", _
                                   CX2ConvertAD.ConvHeadVoltage(headVolt).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", headVolt.ToString, ",", _
                                 headPosSens1.ToString, ",", headPosSens2.ToString, ",", ribonHomePosSens.ToString, ",", _
                                   CX2ConvertAD.ConvVoltage50(ribonSensCenter).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", ribonSensCenter.ToString, ",", CX2ConvertAD.ConvVoltage50(ribonSensRight).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", ribonSensRight.ToString, ",", _
                                 (ribonSensRed / 10).ToString(Globalization.CultureInfo.InvariantCulture), ",", (ribonSensGreen / 10).ToString(Globalization.CultureInfo.InvariantCulture), ",", (ribonSensBlue / 10).ToString(Globalization.CultureInfo.InvariantCulture), _
                                 ",0x", colorSensGainR.ToString("X4"), ",0x", colorSensGainG.ToString("X4"), ",0x", colorSensGainB.ToString("X4"), ",", _
                                   CX2ConvertAD.ConvVoltage50(endSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", endSens.ToString, ",", _
                                   CX2ConvertAD.ConvVoltage50(sizeSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", sizeSens.ToString, ",", _
                                   CX2ConvertAD.ConvVoltage50(outSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", outSens.ToString, ",", _
                                   CX2ConvertAD.ConvVoltage33(markSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", markSens.ToString, ",", _
                                      cutterHomePosLeft.ToString, ",", cutterHomePosRight.ToString, ",", breakSens.ToString, ",", coverSens.ToString, ",", dustBoxSens.ToString, ",", coolFunErrSignal.ToString, ",", _
                                printResolution.ToString, ",", lifeCount.ToString, ",", paperPos.ToString, ",", ribonPos.ToString, ",", ribonTension.ToString, ",", motorDutyMain.ToString, ",", motorDutyRewind.ToString, ",", headPulseLife.ToString, ",", headDistanceLife.ToString, ",", _
                                 cutMotorLife.ToString, ",", headupMotorLife.ToString, ",", ribonTensionMotorLife.ToString, ",", ribonFwdMotorLife.ToString, ",", ribonRewMotorLife.ToString, ",", _
                                 coolFunLife.ToString, ","})
            Return buf
        End Function
        ''' <summary>
        ''' Shorter column set, to match ContentsStringShrink; it leaves out raw values, positions,
        ''' flags and life counters other than LifeCount.
        ''' </summary>
        Public Function HeaderStringShrink() As String
            Dim buf As String = "RecNo,ErrorCode,PrinterSts," _
                                + "TagSerialNo,MediaCode,MediaType,RibonLotNo,MediaCapacity,PageCount," _
                                + "HeadTemp[C],MediaTemp[C],Humidity[%],HeadVoltage[V]," _
                                + "RibonSensCenter[V],RibonSensRight[V]," _
                                + "ColorSensRed,ColorSensGreen,ColorSensBlue," _
                                + "PaperSensEnd[V],PaperSensSize[V],PaperSensOut[V],PaperSensMark[V]," _
                                + "LifeCount,"
            Return buf
        End Function
        ''' <summary>
        ''' Unlike ContentsString, temperatures use the default number format in the invariant
        ''' culture, and the ribbon color readings are printed raw, not divided by 10, under the
        ''' same ColorSens column names.
        ''' </summary>
        Public Function ContentsStringShrink() As String
            Dim buf As String = String.Concat({recNo.ToString, ",", errCode.ToString, ",", printerSts.ToString, ",", _
                                tagSerialNo.ToString("X16"), ",", mediaCode.ToString, ",", mediaType.ToString, ",", ribonLotNo, ",", mediaCapacity.ToString, ",", pageCount.ToString, ",", _
                               CX2ConvertAD.ConvTemperature(headTemp).ToString(Globalization.CultureInfo.InvariantCulture), ",", CX2ConvertAD.ConvTemperature(mediaTemp).ToString(Globalization.CultureInfo.InvariantCulture), ",", _
                                CX2ConvertAD.ConvHumidity(humidityTemp, mediaTemp).ToString, ",", CX2ConvertAD.ConvHeadVoltage(headVolt).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", _
                                CX2ConvertAD.ConvVoltage50(ribonSensCenter).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", CX2ConvertAD.ConvVoltage50(ribonSensRight).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", _
                                ribonSensRed.ToString, ",", ribonSensGreen.ToString, ",", ribonSensBlue.ToString, ",", _
                                CX2ConvertAD.ConvVoltage50(endSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", CX2ConvertAD.ConvVoltage50(sizeSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", CX2ConvertAD.ConvVoltage50(outSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", CX2ConvertAD.ConvVoltage33(markSens).ToString("F2", Globalization.CultureInfo.InvariantCulture), ",", _
                                lifeCount.ToString, ","})
            Return buf
        End Function
        ''' <summary>
        ''' Reads an entry of at least 192 bytes at fixed big-endian offsets, with no check of recNo
        ''' or length. A shorter buffer makes a copy or an index throw rather than return False, and
        ''' every call that finishes returns True.
        ''' </summary>
        Public Function Parse(ByRef msgData() As Byte) As Boolean
            Dim pos As Integer = 0
            Dim size As Integer = 0
            size = 4
            ' The record number takes 4 bytes, all of them read: 00 00 00 2A gives 42 and
            ' 00 00 9C 40 gives 40000.
            recNo = Convert_byteToInt32(msgData, pos, size)
            pos = pos + size
            size = 4
            ' errCode, printerSts, errPosition and elapsedTime follow as 4-byte fields at 4, 8, 12
            ' and 16.
            errCode = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            printerSts = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            errPosition = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            elapsedTime = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 8
            ' tagSerialNo is 8 bytes at offset 20; mediaCode and mediaType follow at 28 and 32.
            tagSerialNo = Convert_byteToUint64(msgData, pos, size)
            pos = pos + size
            size = 4
            mediaCode = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            mediaType = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 16
            ' ribonLotNo is 16 bytes at 36 and keeps any NUL padding.
            ribonLotNo = Convert_byteToString(msgData, pos, size)
            pos = pos + size
            size = 4
            ' mediaCapacity, pageCount and ribonDiameter are 4 bytes each at 52, 56 and 60.
            mediaCapacity = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            pageCount = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonDiameter = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 1
            ' Single-byte fields are taken straight from the array, with no helper call; these two
            ' are at 64 and 65.
            ribonDiameterLvFwd = msgData(pos)
            pos = pos + size
            size = 1
            ribonDiameterLvRew = msgData(pos)
            pos = pos + size
            ' Bytes 66 to 79 are skipped, so headTemp starts at 80.
            pos = pos + 14
            size = 2
            ' Sixteen 2-byte readings follow without gaps, from headTemp at 80 to markSens at 110.
            headTemp = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            mediaTemp = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            humidityTemp = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            headVolt = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            headPosSens1 = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            headPosSens2 = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonHomePosSens = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonSensCenter = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonSensRight = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonSensRed = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonSensGreen = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            ribonSensBlue = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            endSens = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            sizeSens = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            outSens = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            markSens = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 1
            ' Six single-byte values follow at 112 to 117.
            cutterHomePosLeft = msgData(pos)
            pos = pos + size
            size = 1
            cutterHomePosRight = msgData(pos)
            pos = pos + size
            size = 1
            breakSens = msgData(pos)
            pos = pos + size
            size = 1
            coverSens = msgData(pos)
            pos = pos + size
            size = 1
            dustBoxSens = msgData(pos)
            pos = pos + size
            size = 1
            coolFunErrSignal = msgData(pos)
            pos = pos + size
            size = 2
            ' The three color sensor gains are at 118, 120 and 122.
            colorSensGainR = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            colorSensGainG = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            colorSensGainB = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            ' Bytes 124 to 127 are skipped, so printResolution is read at 128.
            pos = pos + 4
            size = 4
            printResolution = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ' lifeCount, paperPos, ribonPos and ribonTension are 4 bytes each at 132, 136, 140 and
            ' 144.
            lifeCount = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            paperPos = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonPos = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonTension = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 2
            ' The two motor duty values are 2 bytes each, at 148 and 150.
            motorDutyMain = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            size = 2
            motorDutyRewind = Convert_byteToUint16(msgData, pos, size)
            pos = pos + size
            ' Bytes 152 to 159 are skipped; the eight 4-byte life counters then run from 160 to
            ' 191, the last byte of the entry.
            pos = pos + 8
            size = 4
            headPulseLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            headDistanceLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            cutMotorLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            headupMotorLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonTensionMotorLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonFwdMotorLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            ribonRewMotorLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            size = 4
            coolFunLife = Convert_byteToUint32(msgData, pos, size)
            pos = pos + size
            Return True
        End Function
    End Structure


    ''' <summary>
    ''' Per-channel values for AdjustColoSensorResult; Parse derives m_gainOffset and m_gainCoef
    ''' from m_gain each time a gain tag is read.
    ''' </summary>
    Public Structure AdjustColoSensorRec
        Dim m_rawValue As UInteger
        Dim m_adjValue As UInteger
        Dim m_gain As UInteger
        Dim m_gainOffset As UInteger
        Dim m_gainCoef As UInteger
    End Structure

    ''' <summary>
    ''' Per-channel gain for ColorRibonStatus, split into high-byte offset and low-byte coefficient
    ''' by its Parse.
    ''' </summary>
    Public Structure ColorRibonStatusRec
        Dim m_gain As UInteger
        Dim m_gainOffset As UInteger
        Dim m_gainCoef As UInteger
    End Structure
End Module
