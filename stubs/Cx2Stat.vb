' Stand-in for the printer's status library (Cx2Stat) and for the printer behind it, which are not
' here. It answers from the printer's state, kept in a text file of KEY=value lines, and records in
' that file what it is sent. stubs/printer.txt is the shipped starting state and is never written;
' the file in use is named by the environment variable DS2_PRINTER, else it is the copy beside the
' program. The file is read on every call, so a change to it shows at the next call.
Public Module Cx2Stat
    Private ReadOnly Ports As New List(Of String)
    Private ReadOnly CwdIndexName() As String = {"300", "600", "SLOW"}
    Private UpdateMode As Boolean

    ''' <summary>The port name that CvInitialize got last, "" before then.</summary>
    Friend ConnectedPort As String = ""

    Private Function StatePath() As String
        Dim path As String = System.Environment.GetEnvironmentVariable("DS2_PRINTER")
        If String.IsNullOrEmpty(path) Then path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "printer.txt")
        Return path
    End Function

    Private Function LoadState() As Dictionary(Of String, String)
        Dim state As New Dictionary(Of String, String)
        For Each line As String In IO.File.ReadAllLines(StatePath())
            Dim eq As Integer = line.IndexOf("="c)
            If eq > 0 AndAlso Not line.StartsWith("#") Then state(line.Substring(0, eq).Trim()) = line.Substring(eq + 1)
        Next
        Return state
    End Function

    Private Sub SaveState(ByVal state As Dictionary(Of String, String))
        Dim lines As New List(Of String)
        lines.Add("# State of the stand-in printer (stubs/Cx2Stat.vb)")
        For Each kv As KeyValuePair(Of String, String) In state
            lines.Add(kv.Key & "=" & kv.Value)
        Next
        IO.File.WriteAllLines(StatePath(), lines)
    End Sub

    ''' <summary>The state value under key, "" when the state lacks it.</summary>
    Friend Function StateValue(ByVal key As String) As String
        Dim value As String = Nothing
        If Not LoadState().TryGetValue(key, value) Then value = ""
        Return value
    End Function

    Private Function IsOpen(ByVal port As Integer) As Boolean
        Return port >= 0 AndAlso port < Ports.Count
    End Function

    ''' <summary>Splits ESC "P" + group (6) + item (16) + 8-character field + payload.</summary>
    Private Function ParseCommand(ByVal cmd As String, ByRef group As String, ByRef item As String, ByRef payload As String) As Boolean
        If cmd Is Nothing OrElse cmd.Length < 32 OrElse Not cmd.StartsWith(ChrW(27) & "P") Then Return False
        group = cmd.Substring(2, 6).Trim()
        item = cmd.Substring(8, 16).Trim()
        payload = cmd.Substring(32)
        Return True
    End Function

    ''' <summary>Writes text over the start of retBuf, as a native call fills a buffer, and returns its length.</summary>
    Private Function PutReply(ByRef retBuf As String, ByVal text As String, ByVal retBufSize As Integer) As Integer
        If text.Length > retBufSize Then text = text.Substring(0, retBufSize)
        If retBuf Is Nothing OrElse retBuf.Length <= text.Length Then
            retBuf = text
        Else
            retBuf = text & retBuf.Substring(text.Length)
        End If
        Return text.Length
    End Function

    Private Function ReadText(ByVal port As Integer, ByVal key As String, ByRef retBuf As String, ByVal prefix As String, ByVal suffix As String) As Integer
        If Not IsOpen(port) Then Return -1
        Dim value As String = Nothing
        If Not LoadState().TryGetValue(key, value) Then Return -1
        Return PutReply(retBuf, prefix & value & suffix, Integer.MaxValue)
    End Function

    Private Function ReadNumber(ByVal port As Integer, ByVal key As String) As Integer
        If Not IsOpen(port) Then Return -1
        Dim value As String = Nothing
        Dim n As Integer
        If LoadState().TryGetValue(key, value) AndAlso Integer.TryParse(value, n) Then Return n
        Return -1
    End Function

    Private Function Store(ByVal port As Integer, ByVal ParamArray keyValues() As String) As Boolean
        If Not IsOpen(port) Then Return False
        Dim state As Dictionary(Of String, String) = LoadState()
        For i As Integer = 0 To keyValues.Length - 2 Step 2
            state(keyValues(i)) = keyValues(i + 1)
        Next
        SaveState(state)
        Return True
    End Function

    Private Function Sum16(ByVal data() As Byte, ByVal dataLen As Integer) As String
        Dim sum As Integer = 0
        For i As Integer = 0 To dataLen - 1
            sum = (sum + data(i)) And &HFFFF
        Next
        Return sum.ToString("X4")
    End Function

    Public Function CvInitialize(ByVal portName As String) As Integer
        If portName Is Nothing OrElse portName.IndexOf("USB") < 0 Then Return -1
        Try
            LoadState()
        Catch ex As IO.IOException
            Return -1
        End Try
        ConnectedPort = portName
        If Not Ports.Contains(portName) Then Ports.Add(portName)
        Return Ports.IndexOf(portName)
    End Function

    Public Function RegisterPrinterName(ByVal port As Integer, ByVal printerName As String) As Integer
        Return If(IsOpen(port), 1, -1)
    End Function

    ''' <summary>A read of the INFO and MNT_RD groups answers the value stored under the item.</summary>
    Public Function CvGetCommandEX(ByVal port As Integer, ByVal cmd As String, ByVal cmdLen As Integer, ByRef retBuf As String, ByVal retBufSize As Integer) As Integer
        Dim group As String = "", item As String = "", payload As String = ""
        If Not IsOpen(port) OrElse Not ParseCommand(Left(cmd, cmdLen), group, item, payload) Then Return -1
        If group <> "INFO" AndAlso group <> "MNT_RD" Then Return -1
        Dim value As String = Nothing
        If Not LoadState().TryGetValue(item, value) Then Return -1
        Return PutReply(retBuf, value, retBufSize)
    End Function

    ''' <summary>
    ''' A binary read: log records for INFO ERR_LOG and ERR_LOG_DETAIL, else the body that CvSetData
    ''' stored under the item. The reply is written into the caller's Byte array.
    ''' </summary>
    Public Function CvGetCommandEX_(ByVal port As Integer, ByVal cmd As IntPtr, ByVal cmdLen As Integer, ByRef retBuf As Object, ByVal retBufSize As Integer) As Integer
        Dim cmdBytes(cmdLen - 1) As Byte
        System.Runtime.InteropServices.Marshal.Copy(cmd, cmdBytes, 0, cmdLen)
        Dim group As String = "", item As String = "", payload As String = ""
        If Not IsOpen(port) OrElse Not ParseCommand(Text.Encoding.ASCII.GetString(cmdBytes), group, item, payload) Then Return -1
        Dim state As Dictionary(Of String, String) = LoadState()
        Dim data() As Byte = Nothing
        If group = "INFO" AndAlso (item = "ERR_LOG" OrElse item = "ERR_LOG_DETAIL") Then
            Dim recNo As Integer = CInt(Val(Left(payload, 8)))
            If recNo = 0 Then
                data = LogInfo(state)
            ElseIf state.ContainsKey("LOG_RECORD_" & recNo) Then
                data = HexBytes(state("LOG_RECORD_" & recNo))
            End If
        ElseIf group = "MNT_RD" AndAlso state.ContainsKey(item) Then
            data = HexBytes(state(item))
        End If
        If data Is Nothing Then Return -1
        Dim buf() As Byte = CType(retBuf, Byte())
        Dim n As Integer = Math.Min(Math.Min(data.Length, retBufSize), buf.Length)
        Array.Copy(data, buf, n)
        Return n
    End Function

    Private Function HexBytes(ByVal hex As String) As Byte()
        Dim data(hex.Length \ 2 - 1) As Byte
        For i As Integer = 0 To data.Length - 1
            data(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
        Next
        Return data
    End Function

    ''' <summary>Log record 0: the 224-byte summary, big-endian, built from the state.</summary>
    Private Function LogInfo(ByVal state As Dictionary(Of String, String)) As Byte()
        Dim rec(223) As Byte
        Dim putText = Sub(pos As Integer, size As Integer, key As String)
                          Dim b() As Byte = Text.Encoding.UTF8.GetBytes(If(state.ContainsKey(key), state(key), ""))
                          Array.Copy(b, 0, rec, pos, Math.Min(b.Length, size))
                      End Sub
        putText(4, 8, "PRDCT_NAME")
        putText(12, 32, "SERIAL_NUMBER")
        putText(44, 16, "FIRMWARE_VERSION")
        For i As Integer = 0 To 2
            putText(68 + 34 * i, 32, "CWD_VERSION_" & CwdIndexName(i))
            Dim sum As Integer = If(state.ContainsKey("CWD_CHECKSUM_" & CwdIndexName(i)), Convert.ToInt32(state("CWD_CHECKSUM_" & CwdIndexName(i)), 16), 0)
            rec(100 + 34 * i) = CByte(sum >> 8)
            rec(101 + 34 * i) = CByte(sum And &HFF)
        Next
        Dim count As Integer = state.Keys.Where(Function(k) k.StartsWith("LOG_RECORD_")).Count()
        rec(222) = CByte(count >> 8)
        rec(223) = CByte(count And &HFF)
        Return rec
    End Function

    ''' <summary>
    ''' MNT_WT stores its text payload (up to the first CR or NUL) under the item, or where the read
    ''' of that setting looks for it; CNTRL actions are accepted.
    ''' </summary>
    Public Function SetCommand(ByVal port As Integer, ByVal cmd As String, ByVal cmdLen As Integer) As Boolean
        Dim group As String = "", item As String = "", payload As String = ""
        If Not IsOpen(port) OrElse Not ParseCommand(Left(cmd, cmdLen), group, item, payload) Then Return False
        If group = "CNTRL" Then Return True
        If group <> "MNT_WT" Then Return False
        Dim value As String = payload.Split(ControlChars.Cr, ControlChars.NullChar)(0)
        Select Case item
            Case "PRINTER_ID_SET" : item = "SERIAL_NUMBER"
            Case "PANEL_POS" : item = "PANEL_POS_RES" : value = "PPS=" & value & ";"
            Case "HEAD_RESIST" : value = "RES=" & value
            Case "HEAD_RESIST_RANK" : value = "RER=" & value
            Case "HEAD_VERSION" : value = "VER=" & value
            Case "HELEM_NUM" : value = "HEN=" & value
        End Select
        Return Store(port, item, value)
    End Function

    ''' <summary>A binary MNT_WT: 32-byte command header, then the body, stored as hex under the item.</summary>
    Public Function CvSetData(ByVal port As Integer, ByVal data() As Byte, ByVal dataLen As Integer) As Boolean
        Dim group As String = "", item As String = "", payload As String = ""
        If dataLen < 32 OrElse Not ParseCommand(Text.Encoding.ASCII.GetString(data, 0, 32), group, item, payload) OrElse group <> "MNT_WT" Then Return False
        Return Store(port, item, BitConverter.ToString(data, 32, dataLen - 32).Replace("-", ""))
    End Function

    ''' <summary>
    ''' Colour data: the 16-bit sum of the bytes received becomes the checksum of all three tables;
    ''' their number is kept as CWD_SIZE.
    ''' </summary>
    Public Function CvSetColorDataWrite(ByVal port As Integer, ByVal data() As Byte, ByVal dataLen As Integer) As Boolean
        Dim sum As String = Sum16(data, dataLen)
        Return Store(port, "CWD_CHECKSUM_300", sum, "CWD_CHECKSUM_600", sum, "CWD_CHECKSUM_SLOW", sum, "CWD_SIZE", dataLen.ToString())
    End Function

    Public Function SetColorDataVersion(ByVal port As Integer, ByVal version As String, ByVal versionLen As Integer) As Boolean
        Dim name As String = Left(version, versionLen)
        Return Store(port, "CWD_VERSION_300", name, "CWD_VERSION_600", name, "CWD_VERSION_SLOW", name)
    End Function

    Public Function SetColorDataClear(ByVal port As Integer) As Integer
        Return If(Store(port, "CWD_VERSION_300", "", "CWD_VERSION_600", "", "CWD_VERSION_SLOW", "", _
                              "CWD_CHECKSUM_300", "0000", "CWD_CHECKSUM_600", "0000", "CWD_CHECKSUM_SLOW", "0000"), 0, -1)
    End Function

    ''' <summary>dpiIndex 0, 1, 2 = 300 dpi, 600 dpi, slow.</summary>
    Public Function GetColorDataVersionRes(ByVal port As Integer, ByRef retBuf As String, ByVal dpiIndex As Integer) As Integer
        If dpiIndex < 0 OrElse dpiIndex > 2 Then Return -1
        Return ReadText(port, "CWD_VERSION_" & CwdIndexName(dpiIndex), retBuf, "", "")
    End Function

    Public Function GetColorDataChecksumRes(ByVal port As Integer, ByRef retBuf As String, ByVal dpiIndex As Integer) As Integer
        If dpiIndex < 0 OrElse dpiIndex > 2 Then Return -1
        Return ReadText(port, "CWD_CHECKSUM_" & CwdIndexName(dpiIndex), retBuf, "", "")
    End Function

    Public Function SetFirmwUpdateMode(ByVal port As Integer) As Boolean
        UpdateMode = IsOpen(port)
        Return UpdateMode
    End Function

    ''' <summary>Accepted only in update mode; records the size and 16-bit sum of what it got.</summary>
    Public Function CvSetFirmwDataWrite(ByVal port As Integer, ByVal data() As Byte, ByVal dataLen As Integer) As Boolean
        If Not UpdateMode Then Return False
        UpdateMode = False
        Return Store(port, "FIRMWARE_SIZE", dataLen.ToString(), "FIRMWARE_SUM", Sum16(data, dataLen))
    End Function

    ''' <summary>SENSOR holds 16 comma-separated counts; slot n of 9 characters has its value at 9n-4.</summary>
    Public Function CvGetSensorInfo(ByVal port As Integer, ByRef retBuf As String) As Integer
        Dim value As String = Nothing
        If Not IsOpen(port) OrElse Not LoadState().TryGetValue("SENSOR", value) Then Return -1
        Dim reply As New Text.StringBuilder
        Dim counts() As String = value.Split(","c)
        For n As Integer = 1 To 16
            reply.Append("S" & n.ToString("00") & "=" & CInt(Val(If(n <= counts.Length, counts(n - 1), "0"))).ToString("000") & ", ")
        Next
        Return PutReply(retBuf, reply.ToString(), Integer.MaxValue)
    End Function

    Public Function CvGetResolutionH(ByVal port As Integer) As Integer
        Return ReadNumber(port, "RESOLUTION_H")
    End Function

    Public Function CvGetResolutionV(ByVal port As Integer) As Integer
        Return ReadNumber(port, "RESOLUTION_V")
    End Function

    Public Function CvGetCounterL(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_L")
    End Function

    Public Function CvGetCounterA(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_A")
    End Function

    Public Function CvGetCounterB(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_B")
    End Function

    Public Function GetCounterL(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_L")
    End Function

    Public Function GetCounterA(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_A")
    End Function

    Public Function GetCounterB(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_B")
    End Function

    Public Function GetCounterP(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_P")
    End Function

    Public Function GetCounterM(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_M")
    End Function

    Public Function GetCounterMatte(ByVal port As Integer) As Integer
        Return ReadNumber(port, "COUNTER_MATTE")
    End Function

    Public Function GetMediaCounter(ByVal port As Integer) As Integer
        Return ReadNumber(port, "MEDIA_COUNTER")
    End Function

    Public Function GetMediaCounterH(ByVal port As Integer) As Integer
        Return ReadNumber(port, "MEDIA_COUNTER_H")
    End Function

    Public Function GetFreeBuffer(ByVal port As Integer) As Integer
        Return ReadNumber(port, "FREE_BUFFER")
    End Function

    Public Function CvSetClearCounterA(ByVal port As Integer) As Boolean
        Return Store(port, "COUNTER_A", "0")
    End Function

    Public Function CvSetClearCounterB(ByVal port As Integer) As Boolean
        Return Store(port, "COUNTER_B", "0")
    End Function

    Public Function SetClearCounterM(ByVal port As Integer) As Boolean
        Return Store(port, "COUNTER_M", "0")
    End Function

    Public Function GetStatus(ByVal port As Integer) As Integer
        Return ReadNumber(port, "STATUS")
    End Function

    ''' <summary>The media code and a CR, both counted.</summary>
    Public Function CvGetMedia(ByVal port As Integer, ByRef retBuf As String) As Integer
        Return ReadText(port, "MEDIA", retBuf, "", vbCr)
    End Function

    Public Function CvGetMediaCounter(ByVal port As Integer) As Integer
        Return ReadNumber(port, "MEDIA_COUNTER")
    End Function

    ''' <summary>"ML", the lot number, CR and NUL, all counted.</summary>
    Public Function CvGetMediaLotNo(ByVal port As Integer, ByRef retBuf As String) As Integer
        Return ReadText(port, "MEDIA_LOT", retBuf, "ML", vbCr & vbNullChar)
    End Function

    ''' <summary>COLOR_OFFSET: 8 hex digits, one byte each for yellow, magenta, cyan and OP.</summary>
    Public Function CvGetMediaColorOffset(ByVal port As Integer) As Integer
        Dim value As String = Nothing
        If Not IsOpen(port) OrElse Not LoadState().TryGetValue("COLOR_OFFSET", value) Then Return -1
        Return Convert.ToInt32(value, 16)
    End Function
End Module
